' Saves an idea entered in this dialog. The handler builds an Eintrag element holding a
' timestamped title, the fixed ID Idee and the entered description. It adds Woher and zu values
' from whichever display panel of Hauptfenster is visible, then appends the entry to the single
' Datenbank element of the shared XDocDB and writes that document to Hauptfenster.Pfad. The same
' title text then becomes a new tree node, so tree nodes and XML entries correspond by title.
Imports System.Windows.Forms
Imports System
Imports System.Xml.Linq

Public Class IdeePNFD


    Private Sub cmdPNFDIdeeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPNFDIdeeSave.Click
        ' Single throws unless the document holds exactly one Datenbank element anywhere in its
        ' tree, so the file must keep that structure.
        Dim XElementDatenbank As XElement = (From Element In Hauptfenster.XDocDB.Descendants("Datenbank") Select Element).Single()
        Dim XElementEinträge = New XElement("Eintrag") ' als Pfad
        Dim Titel As String
        ' Mid returns at most the first 10 characters and an empty string for empty text; a
        ' description of Neue Idee fuer Kunden gives the suffix Neue Idee after the
        ' culture-formatted current time. Two saves in the same second with the same opening text
        ' produce identical titles.
        Titel = System.DateTime.Now.ToString() + " " + Mid(rtbPNFDIdeeBeschr.Text, 1, 10)
        '####################################################################################
        '                           Abfragen und Schreiben "Beschreibung"
        '####################################################################################
        Dim XElementEinträgeTitel = New XElement("Titel", Titel)
        XElementEinträge.Add(XElementEinträgeTitel)
        Dim XElementEinträgeID = New XElement("ID", "Idee")
        XElementEinträge.Add(XElementEinträgeID)
        Dim XElementEinträgeBeschreibung = New XElement("Beschreibung", rtbPNFDIdeeBeschr.Text)
        XElementEinträge.Add(XElementEinträgeBeschreibung)
        '####################################################################################
        '                           Ende Abfragen und Schreiben "Beschreibung"
        '####################################################################################
        '####################################################################################
        '                           Abfragen und Schreiben "Woher" und "zu"
        '####################################################################################
        If Hauptfenster.pnlpNFDAnz.Visible = True Then
            ' The panels are tested in the order pNFD, SFA, EDB, and only the first visible one
            ' supplies Woher and zu; if none is visible the entry has neither element.
            Dim XElementEinträgeWoher = New XElement("Woher", Hauptfenster.tbpNFDNameAnz.Text)
            XElementEinträge.Add(XElementEinträgeWoher)
            Dim XElementEinträgeZu = New XElement("zu", Hauptfenster.lbpNFDZugAnz.Text)
            XElementEinträge.Add(XElementEinträgeZu)
        ElseIf Hauptfenster.pnlSFAAnz.Visible = True Then
            Dim XElementEinträgeWoher = New XElement("Woher", Hauptfenster.tbSFANameAnz.Text)
            XElementEinträge.Add(XElementEinträgeWoher)
            Dim XElementEinträgeZu = New XElement("zu", Hauptfenster.lbSFAZuAnz.Text)
            XElementEinträge.Add(XElementEinträgeZu)
        ElseIf Hauptfenster.pnlEDBAnz.Visible = True Then
            Dim XElementEinträgeWoher = New XElement("Woher", Hauptfenster.tbEDBNameAnz.Text)
            XElementEinträge.Add(XElementEinträgeWoher)
            Dim XElementEinträgeZu = New XElement("zu", Hauptfenster.lbTEDBZugAnz.Text)
            XElementEinträge.Add(XElementEinträgeZu)
        End If
        '####################################################################################
        '                           Ende Abfragen und Schreiben "Woher" und "zu"
        '####################################################################################
        XElementDatenbank.Add(XElementEinträge)
        ' The document is saved before the tree is touched, so a failure in the node steps below
        ' still leaves the entry on disk and the dialog open.
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)

        '####################################################################################
        '                  Einfügen inweitere TreeNodes des noch selektierten Nodes
        '####################################################################################
        Dim NodeB As TreeNode = Hauptfenster.tvControll.SelectedNode
        ' A node must be selected in tvControll; the title is added under it and again under the
        ' third root node, which requires at least three root nodes.
        NodeB.Nodes.Add(Titel)
        Hauptfenster.tvControll.Nodes(2).Nodes.Add(Titel)
        '####################################################################################
        '                 Ende Einfügen inweitere TreeNodes des noch selektierten Nodes
        '####################################################################################
        Me.Close()
    End Sub
End Class
