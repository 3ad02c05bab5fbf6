Imports System.Windows.Forms
Imports System
Imports System.Xml.Linq

''' <summary>
''' Dialog that saves an idea with an optional inventive principle as a new Eintrag in the XML
''' database and adds its title to the navigation tree.
''' </summary>
Public Class IdeeTW

    Private Sub cmdTWIdeeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTWIdeeSave.Click
        ' Reloading replaces the shared XDocDB with the file content, so unsaved in-memory changes
        ' are dropped before the entry is added.
        Hauptfenster.XDocDB = XDocument.Load(Hauptfenster.Pfad)
        Dim XElementDatenbank As XElement = (From Element In Hauptfenster.XDocDB.Descendants("Datenbank") Select Element).Single()
        Dim XElementEinträge = New XElement("Eintrag") ' als Pfad
        Dim XElementTitel As XElement
        Dim Titel As String
        ' Same title scheme as IdeePNFD; an empty description leaves a trailing space after the
        ' time.
        Titel = System.DateTime.Now.ToString() + " " + Mid(rtbTWIdeeBeschr.Text, 1, 10)
        '####################################################################################
        '                           Abfragen und Schreiben "Gewählt"
        '####################################################################################
        Dim XElementEinträge2 = New XElement("Eintrag")
        Dim XElementVater As XElement
        Dim XElementTitel2 As XElement
        Dim XElementTitel3 As XElement
        Dim XElementVater2 As XElement
        XElementTitel2 = New XElement("Titel", Titel)
        XElementEinträge2.Add(XElementTitel2)
        XElementTitel3 = New XElement("ID", "Idee")
        XElementEinträge2.Add(XElementTitel3)
        ' The list accepts only its forty items, so Gewaehlt holds the full item text, such as "14
        ' - Krümmung", or is empty when no principle was picked.
        XElementVater = New XElement("Gewaehlt", cbTWIdeePrin.Text)
        XElementEinträge2.Add(XElementVater)
        XElementVater2 = New XElement("Beschreibung", rtbTWIdeeBeschr.Text)
        XElementEinträge2.Add(XElementVater2)
        '####################################################################################
        '                           Ende Abfragen und Schreiben "Gewählt"
        '####################################################################################
        '####################################################################################
        '                           Abfragen und Schreiben "Woher" und "zu"
        '####################################################################################
        Dim XElementWoher As XElement
        Dim XElementWoherText As XElement
        Dim XElementZu As XElement
        Dim XElementZuText As XElement
        ' The TW panel is checked before PW; with neither visible, Woher and zu are left out.
        If Hauptfenster.pnlTWAnz.Visible = True Then
            XElementWoher = New XElement("Woher", Hauptfenster.tbTWNameAnz.Text)
            XElementEinträge2.Add(XElementWoher)
            XElementZu = New XElement("zu", Hauptfenster.lbTWZugAnz.Text)
            XElementEinträge2.Add(XElementZu)
        ElseIf Hauptfenster.pnlPWAnz.Visible = True Then
            XElementWoherText = New XElement("Woher", Hauptfenster.tbPWNameAnz.Text)
            XElementEinträge2.Add(XElementWoherText)
            XElementZuText = New XElement("zu", Hauptfenster.lbPWZugAnz.Text)
            XElementEinträge2.Add(XElementZuText)
        End If
        '####################################################################################
        '                           Ende Abfragen und Schreiben "Woher" und "zu"
        '####################################################################################

        '####################################################################################
        '                  Einfügen inweitere TreeNodes des noch selektierten Nodes
        '####################################################################################
        Dim NodeB As TreeNode = Hauptfenster.tvControll.SelectedNode
        ' Requires a selected node and at least three root nodes. The tree is updated before the
        ' save, so a failing save leaves a title in the tree that the file lacks.
        NodeB.Nodes.Add(Titel)
        Hauptfenster.tvControll.Nodes(2).Nodes.Add(Titel)
        '####################################################################################
        '                 Ende Einfügen inweitere TreeNodes des noch selektierten Nodes
        '####################################################################################
        XElementDatenbank.Add(XElementEinträge2)
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
        Me.Close()
    End Sub
End Class
