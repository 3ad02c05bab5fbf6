' Writes edits made in the main window's display panels back into the XML database entry whose
' Titel matches the text of the selected tree node. Each edit then saves the whole document to
' Hauptfenster.Pfad.
Imports System.Xml.Linq
Public Class Aufgabe

    Public Shared Function Change()
        Dim El As String = Hauptfenster.tvControll.SelectedNode.Text
        Dim n = From B In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                Where B.Descendants("Titel").Value = El
                Select B
        ' The Value property on the query result reads and sets only the first matching element,
        ' so if several entries share a title, the later ones are left unchanged.
        n.Elements("Beschreibung").Value = Hauptfenster.rtbAufAnzBeschr.Text
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)

        Dim Titel As String = n.Elements("Titel").Value
        ' The new title keeps the first 20 characters of the old title and appends the first 10
        ' characters of the new description. For example, a 25-character title and the description
        ' "Neue Beschreibung" give the title's first 20 characters plus "Neue Besch". Mid returns
        ' the whole string when it is shorter than the length asked for.
        Dim Start As String = Mid(Titel, 1, 20)
        Dim Ende As String = Mid(Hauptfenster.rtbAufAnzBeschr.Text, 1, 10)
        Dim NTitel As String = Start + Ende
        n.Elements("Titel").Value = NTitel
        Funktionen.knoten(Titel, NTitel)
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)

    End Function

    Public Shared Function IdeeChange()
        Dim El As String = Hauptfenster.tvControll.SelectedNode.Text
        Dim n = From B In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                Where B.Descendants("Titel").Value = El
                Select B
        ' pnlIdeeAnz shows an idea with a principle, pnlSFAIdeeAnz one without.
        If Hauptfenster.pnlIdeeAnz.Visible = True Then
            n.Elements("Beschreibung").Value = Hauptfenster.rtbIdeeBeschrAnz.Text
            ' Gewaehlt receives the principle text shown in tbIdeePrinAnz.
            n.Elements("Gewaehlt").Value = Hauptfenster.tbIdeePrinAnz.Text
        Else
            n.Elements("Beschreibung").Value = Hauptfenster.rtbSFAIdeeBeschrAnz.Text
        End If
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
    End Function
End Class
