' Saves the task typed into this form as a new Eintrag in the shared XML database and records
' where it came from. It then links the task into the main window. The entry is appended to the
' single Datenbank element and the document is saved to Hauptfenster.Pfad. The same title is then
' added as a tree node under the selected node and under the second root node.
Imports System.Xml.Linq
Public Class AufgabeFreiDef
    Dim XDocAuf As XDocument

    Private Sub cmdSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpeichern.Click

        ' Single throws unless the document holds exactly one Datenbank element.
        Dim xe As XElement = (From A In Hauptfenster.XDocDB.Descendants("Datenbank")).Single
        Dim xa As New XElement("Eintrag")
        ' The title is the current time in the culture's default format, a space, and the first 10
        ' characters of the description. A shorter description is used whole.
        Dim Name As String = DateTime.Now.ToString + " " + Mid(rtbBeschr.Text, 1, 10)
        Dim xa0 As New XElement("Titel", Name)
        xa.Add(xa0)
        Dim xa1 As New XElement("ID", "Aufg")
        xa.Add(xa1)
        Dim xa2 As New XElement("Beschreibung", rtbBeschr.Text)
        xa.Add(xa2)
        ' The first visible panel in this order sets Woher; if none is visible (a task made by Neu
        ' from a method's input panel), the task counts as freely defined.
        If Hauptfenster.pnlWelcome.Visible = True Then
            Dim xa3 As New XElement("Woher", "Frei Definiert")
            xa.Add(xa3)

        ElseIf Hauptfenster.pnl9FDAnz.Visible = True Then
            Dim xa3 As New XElement("Woher", Hauptfenster.tbNFDNameAnz.Text)
            xa.Add(xa3)

        ElseIf Hauptfenster.pnlFAAnz.Visible = True Then
            Dim xa3 As New XElement("Woher", Hauptfenster.tbFANameAnz.Text)
            xa.Add(xa3)

        ElseIf Hauptfenster.pnlIVAnz.Visible = True Then
            Dim xa3 As New XElement("Woher", Hauptfenster.tbIVNameAnz.Text)
            xa.Add(xa3)

        ElseIf Hauptfenster.pnlWBAnz.Visible = True Then
            Dim xa3 As New XElement("Woher", Hauptfenster.tbWBNameAnz.Text)
            xa.Add(xa3)

        ElseIf Hauptfenster.pnlTRAnz.Visible = True Then
            Dim xa3 As New XElement("Woher", Hauptfenster.tbTRNameAnz.Text)
            xa.Add(xa3)

        ElseIf Hauptfenster.pnlFTAnz.Visible = True Then
            Dim xa3 As New XElement("Woher", Hauptfenster.tbFTNameAnz.Text)
            xa.Add(xa3)
        Else
            xa.Add(New XElement("Woher", "Frei Definiert"))
        End If

        xe.Add(xa)

        ' When Aufgabenstellung is not showing, it is closed and the new title goes into the name
        ' box of the first mode whose flag is set. If no flag is set, no box is filled.
        If Aufgabenstellung.Visible = False Then
            Aufgabenstellung.Close()
            If Hauptfenster.EDBBool = True Then
                Hauptfenster.tbEDBAufName.Text = Name
            ElseIf Hauptfenster.pNFDbool = True Then
                Hauptfenster.tbpNFDAufName.Text = Name
            ElseIf Hauptfenster.TWbool = True Then
                Hauptfenster.tbTWBezeichnung.Text = Name
            ElseIf Hauptfenster.PWbool = True Then
                Hauptfenster.tbPWBezeichnung.Text = Name
            ElseIf Hauptfenster.SFAbool = True Then
                Hauptfenster.tbSFABezeichnung.Text = Name
            End If

        End If
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)


        Try
            ' With no node selected, SelectedNode is Nothing and the Add call throws. The catch
            ' then adds the node under the first root node instead.
            Dim knoten As TreeNode = Hauptfenster.tvControll.SelectedNode
            knoten.Nodes.Add(Name)
        Catch ex As Exception
            Dim knoten As TreeNode = Hauptfenster.tvControll.Nodes(0)
            knoten.Nodes.Add(Name)
        End Try
        ' This requires a second root node, which receives every new task regardless of the
        ' selection.
        Hauptfenster.tvControll.Nodes(1).Nodes.Add(Name)
        Me.Close()

    End Sub
End Class
