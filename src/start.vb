Imports System.Xml
Public Class start

    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ' An existing project file is overwritten only when the user agrees.
        If System.IO.File.Exists(tbProjname.Text & ".xml") AndAlso MsgBox("Das Projekt """ & tbProjname.Text & """ besteht bereits. Überschreiben?", MsgBoxStyle.YesNo, "Neues Projekt") <> MsgBoxResult.Yes Then Exit Sub
        ' The stored path is relative ("name.xml"), so saving and reloading both resolve against
        ' the current working directory.
        SaveSetting("TRIZ Basic Software", "User", "Pfad001", tbProjname.Text & ".xml")
        Dim document As New XmlDocument

        Dim xmldec As XmlDeclaration
        xmldec = document.CreateXmlDeclaration("1.0", "UTF-8", Nothing) 'XML-Deklaration
        Dim databases As XmlElement
        databases = document.CreateElement("Datenbank") 'Wurzelelement erzeugen
        ' With an empty document DocumentElement is Nothing, so the declaration is appended; it
        ' must come before the root so it stays the first node.
        document.InsertBefore(xmldec, document.DocumentElement) 'Deklaration als Child von Document
        document.AppendChild(databases) 'databases als Child von Document

        Dim database As XmlElement
        database = document.CreateElement("Eintrag") 'database-Element erzeugen
        document.DocumentElement.PrependChild(database) 'Als Child von databases

        Dim title, id, proj As XmlElement
        title = document.CreateElement("Titel") 'Titel erzeugen
        id = document.CreateElement("ID") 'ID
        proj = document.CreateElement("Projekt") 'Pfad

        Dim titleText, idText, projText As XmlText
        titleText = document.CreateTextNode("Projekt") 'Text-Element für Titel
        idText = document.CreateTextNode("Proj") 'Text-Element für ID
        projText = document.CreateTextNode("") 'Text-Element für Pfad

        database.AppendChild(title) 'Alle Elemente an die jeweiligen Positionen setzen
        database.AppendChild(id)
        database.AppendChild(proj)

        title.AppendChild(titleText)
        id.AppendChild(idText)
        proj.AppendChild(projText)

        document.Save(tbProjname.Text & ".xml") 'Speicherort

        Hauptfenster.Enabled = True
        Hauptfenster.TopMost = True
        ' Setting TopMost and clearing it again brings the main window to the front without
        ' leaving it always on top.
        Hauptfenster.TopMost = False
        Hauptfenster.Text = ("TRIZ Basic Software ||| Projekt: " & tbProjname.Text)
        Hauptfenster.tvControll.Nodes.Item(0).Text = ("Projekt: " & tbProjname.Text)
        Me.Close()
        Hauptfenster.Pfad = "" & GetSetting("TRIZ Basic Software", "User", "Pfad001")
        ' Reloads the file just saved, so the main window works on the same content as on disk.
        Hauptfenster.XDocDB = System.Xml.Linq.XDocument.Load(Hauptfenster.Pfad) 'Laden in Dokument
    End Sub

    Private Sub cmdload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdload.Click
        Dim Datei As String
        Using openFileDialog As OpenFileDialog = New OpenFileDialog
            With openFileDialog
                .Filter = "XML-Datein(*.xml)|*.xml"
                .FilterIndex = 1
                .FileName = ""
                .InitialDirectory = Application.StartupPath
                .Title = "Öffnen..."
                ' Cancelling leaves the settings and the main window unchanged.
                If .ShowDialog() <> DialogResult.OK Then Exit Sub
            End With
            ' Read first: a file that cannot be read as XML leaves the settings unchanged and this
            ' dialog open.
            Try
                Hauptfenster.XDocDB = System.Xml.Linq.XDocument.Load(openFileDialog.FileName) 'Laden in Dokument
            Catch ex As Exception
                MsgBox(ex.Message, , "Fehler")
                Exit Sub
            End Try
            SaveSetting("TRIZ Basic Software", "User", "Pfad001", openFileDialog.FileName)

            Hauptfenster.Pfad = "" & GetSetting("TRIZ Basic Software", "User", "Pfad001")
            Me.Close()

            Hauptfenster.Enabled = True
            Hauptfenster.TopMost = True
            Hauptfenster.TopMost = False
            Dim Dateiname As String = GetFileName(openFileDialog.FileName)
            Dim lngth As Integer = Dateiname.Length
            ' Drops the last four characters, the ".xml" extension: "Projekt1.xml" (12 characters)
            ' gives "Projekt1".
            Datei = Mid(Dateiname, 1, lngth - 4)
            Hauptfenster.Text = ("TRIZ Basic Software ||| Projekt: " & Datei)
            Hauptfenster.tvControll.Nodes.Item(0).Text = (Datei)

            laden()
        End Using
    End Sub
End Class
