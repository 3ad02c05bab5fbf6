' Stores a new entry with ID "EDB" that names its linked task, and renames an existing entry. Both
' work on Hauptfenster's in-memory XML document and write it back to Hauptfenster.Pfad after each
' change.
Imports WindowsApplication.Hauptfenster
Public Class EDB

    Public Shared Function save()
        ' Returns without changes when TitelVergeben reports the name as taken.
        If TitelVergeben(Hauptfenster.tbEDBName.Text) Then Exit Function
        ' Single throws unless exactly one Datenbank element exists.
        Dim Datenbank = Hauptfenster.XDocDB...<Datenbank>.Single
        Dim newelem As New XElement("Eintrag")
        Dim elem As New XElement("Titel", Hauptfenster.tbEDBName.Text)
        newelem.Add(elem)
        elem = New XElement("ID", "EDB")
        newelem.Add(elem)
        elem = New XElement("ZuAufg", Hauptfenster.tbEDBAufName.Text)
        newelem.Add(elem)
        Datenbank.Add(newelem)
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
        ' The name is read here, before the input box is cleared below. The new node goes under
        ' the first top-level tree node and is selected, so Change later finds the entry through
        ' the node's text.
        Dim addit As TreeNode = Hauptfenster.tvControll.Nodes(0).Nodes.Add(Hauptfenster.tbEDBName.Text)
        Hauptfenster.tvControll.SelectedNode = addit
        Hauptfenster.cmdEDBBack.Visible = True
        Hauptfenster.pnlEDB.Visible = False
        Hauptfenster.pnlEDBAnz.Visible = True
        Hauptfenster.pnlEDBAnz.Location = New Point(259, 31)
        Hauptfenster.pnlEDBAnz.Width = 810
        Hauptfenster.pnlEDBAnz.Height = 600
        Hauptfenster.tbEDBNameAnz.Text = Hauptfenster.tbEDBName.Text
        Hauptfenster.tbEDBName.Text = Nothing
        Hauptfenster.lbTEDBZugAnz.Text = Hauptfenster.tbEDBAufName.Text
    End Function

    Public Shared Function Change()
        Dim querry = From B In Hauptfenster.XDocDB...<Datenbank>...<Eintrag> _
                    Where B...<Titel>.Value = Hauptfenster.tvControll.SelectedNode.Text _
                    Select B
        ' Sets the Titel of the first matching entry only; the tree node is renamed to match, so
        ' the next lookup by node text still finds it.
        querry.<Titel>.Value = Hauptfenster.tbEDBNameAnz.Text
        Hauptfenster.tvControll.SelectedNode.Text = Hauptfenster.tbEDBNameAnz.Text
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
    End Function
End Class
