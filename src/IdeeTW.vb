' Saves an idea with a chosen value. The handler reloads the database file into
' Hauptfenster.XDocDB and builds an Eintrag with a timestamped title, the ID Idee, the Gewaehlt
' value from cbTWIdeePrin and the description. It adds Woher and zu from the visible TW or PW
' panel. The title is added to the tree before the entry is appended to the single Datenbank
' element and the document is written back to Hauptfenster.Pfad.
Imports System.Windows.Forms
Imports System
Imports System.Xml.Linq

Public Class IdeeTW

    Private Sub cmdTWIdeeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTWIdeeSave.Click
        ' Reloading from Pfad replaces the shared in-memory document, so any changes made to
        ' XDocDB elsewhere and not yet saved are dropped before this entry is added.
        Hauptfenster.XDocDB = XDocument.Load(Hauptfenster.Pfad)
        Dim XElementDatenbank As XElement = (From Element In Hauptfenster.XDocDB.Descendants("Datenbank") Select Element).Single()
        Dim Titel As String
        ' Same title scheme as the PNFD dialog: the current time plus at most the first 10
        ' description characters; it is also the text of the new tree nodes.
        Titel = System.DateTime.Now.ToString() + " " + Mid(rtbTWIdeeBeschr.Text, 1, 10)
        '####################################################################################
        '                           Abfragen und Schreiben "Gewählt"
        '####################################################################################
        Dim XElementEinträge = New XElement("Eintrag")
        Dim XElementGewaehlt As XElement
        Dim XElementTitel As XElement
        Dim XElementID As XElement
        Dim XElementBeschreibung As XElement
        XElementTitel = New XElement("Titel", Titel)
        XElementEinträge.Add(XElementTitel)
        XElementID = New XElement("ID", "Idee")
        XElementEinträge.Add(XElementID)
        XElementGewaehlt = New XElement("Gewaehlt", cbTWIdeePrin.Text)
        XElementEinträge.Add(XElementGewaehlt)
        XElementBeschreibung = New XElement("Beschreibung", rtbTWIdeeBeschr.Text)
        XElementEinträge.Add(XElementBeschreibung)
        '####################################################################################
        '                           Ende Abfragen und Schreiben "Gewählt"
        '####################################################################################
        '####################################################################################
        '                           Abfragen und Schreiben "Woher" und "zu"
        '####################################################################################
        Dim XElementWoher As XElement
        Dim XElementZu As XElement
        If Hauptfenster.pnlTWAnz.Visible = True Then
            ' TW is checked before PW; if neither panel is visible the entry carries no Woher or
            ' zu element.
            XElementWoher = New XElement("Woher", Hauptfenster.tbTWNameAnz.Text)
            XElementEinträge.Add(XElementWoher)
            XElementZu = New XElement("zu", Hauptfenster.lbTWZugAnz.Text)
            XElementEinträge.Add(XElementZu)
        ElseIf Hauptfenster.pnlPWAnz.Visible = True Then
            XElementWoher = New XElement("Woher", Hauptfenster.tbPWNameAnz.Text)
            XElementEinträge.Add(XElementWoher)
            XElementZu = New XElement("zu", Hauptfenster.lbPWZugAnz.Text)
            XElementEinträge.Add(XElementZu)
        End If
        '####################################################################################
        '                           Ende Abfragen und Schreiben "Woher" und "zu"
        '####################################################################################

        '####################################################################################
        '                  Einfügen inweitere TreeNodes des noch selektierten Nodes
        '####################################################################################
        Dim NodeB As TreeNode = Hauptfenster.tvControll.SelectedNode
        ' These tree updates run before the entry is appended and saved, so an exception here,
        ' such as no selected node or fewer than three root nodes, keeps the entry out of the
        ' file.
        NodeB.Nodes.Add(Titel)
        Hauptfenster.tvControll.Nodes(2).Nodes.Add(Titel)
        '####################################################################################
        '                 Ende Einfügen inweitere TreeNodes des noch selektierten Nodes
        '####################################################################################
        XElementDatenbank.Add(XElementEinträge)
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
        Me.Close()
    End Sub
End Class
