' Builds and stores TR entries in the XML database held by Hauptfenster, driving a chain of form
' controls. Combo reads the Item lines of the entry named in cbTRinh, keeps those whose component
' appears as a Komp element, and fills the component lists. Kompon then lists the functions of the
' chosen component. Add moves the current choices into the list view and calls Combo again to
' rebuild the lists. Save writes the list view as a new Eintrag and adds a tree node, while the
' Anz methods repeat the same chain on the second set of controls and Change replaces the selected
' entry with their contents.
Imports System.Xml.Linq

Public Class TR
    ''' <summary>
    ''' Rows are added for every Item but filled from the top only for Items whose component is
    ''' listed, so counter i lags behind the row count and the trailing rows stay empty; the later
    ''' loop skips them because splitting an empty cell gives an empty first part.
    ''' </summary>
    Public Shared Function Combo()
        Hauptfenster.dgvTRFA.Rows.Clear()
        Dim i As Integer = 0
        Dim vonFA As String = Hauptfenster.cbTRinh.Text
        ' Compares the value of the first Titel under each Eintrag with the chosen name; Ausg is a
        ' lazy query that is evaluated again by each of the two loops below.
        Dim Ausg As IEnumerable(Of XElement) = _
            From A In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
            Where A.Descendants("Titel").Value = vonFA
            Select A
        Dim Komplist As New List(Of String)
        ' Each Komp element is converted to its text, so the list holds distinct component names
        ' from every matching entry.
        For Each B In Ausg.Descendants("Komp")
            If Komplist.Contains(B) Then
            Else
                Komplist.Add(B)
            End If
        Next
        For Each B In Ausg.Descendants("Item")
            Hauptfenster.dgvTRFA.Rows.Add()
            ' Each Item must hold at least three parts separated by '!=!'; only the first three
            ' are kept, so 'Pumpe!=!Start!=!A!=!x' becomes 'Pumpe!=!Start!=!A' in the grid.
            Dim item() As String = Split(B.Value, "!=!")
            If Komplist.Contains(item(0)) Then
                Hauptfenster.dgvTRFA.Rows(i).Cells(0).Value = item(0) & "!=!" & item(1) & "!=!" & item(2)
                i = i + 1
            End If
        Next
        ' Komboliste
        Dim komp As New List(Of String)
        For Each A As DataGridViewRow In Hauptfenster.dgvTRFA.Rows
            Dim striItem() As String = Split(A.Cells(0).Value, "!=!")
            If Not striItem(0) = "" Then
                If Not komp.Contains(striItem(0)) Then
                    komp.Add(striItem(0))
                End If
            End If
        Next
        ' Komboliste füllen
        Hauptfenster.cbTRKomp.Items.Clear()
        For Each B In komp
            Hauptfenster.cbTRKomp.Items.Add(B)
        Next
        ' Both lists start with the same components; Kompon later removes the chosen one from
        ' cbTRNeuerFT, so that list offers every component except the chosen one.
        Hauptfenster.cbTRNeuerFT.Items.Clear()
        For Each B In komp
            Hauptfenster.cbTRNeuerFT.Items.Add(B)
        Next
    End Function

    ''' <summary>
    ''' Adds each distinct 'function second-part' pair of the chosen component to cbTRFunk; for
    ''' example, grid text 'Pumpe!=!Start!=!A' gives 'Start A'. cbTRFunk is not cleared here, so
    ''' entries from an earlier choice stay until Add clears it.
    ''' </summary>
    Public Shared Function Kompon()
        For Each A As DataGridViewRow In Hauptfenster.dgvTRFA.Rows
            Dim item() As String = Split(A.Cells(0).Value, "!=!")
            If Not item(0) = "" Then
                If item(0) = Hauptfenster.cbTRKomp.Text Then
                    If Not Hauptfenster.cbTRFunk.Items.Contains(item(1) & " " & item(2)) Then
                        Hauptfenster.cbTRFunk.Items.Add(item(1) & " " & item(2))
                    End If
                End If
            End If
        Next
        ' The removed component comes back only when Combo refills the list.
        Hauptfenster.cbTRNeuerFT.Items.Remove(Hauptfenster.cbTRKomp.Text)
    End Function

    ''' <summary>
    ''' Appends one list-view row of four columns in the order Save writes them: component,
    ''' function, new target, rule.
    ''' </summary>
    Public Shared Function Add()
        Dim lvitem As ListViewItem = Hauptfenster.lvTR.Items.Add(Hauptfenster.cbTRKomp.Text)
        lvitem.SubItems.Add(Hauptfenster.cbTRFunk.Text)
        lvitem.SubItems.Add(Hauptfenster.cbTRNeuerFT.Text)
        lvitem.SubItems.Add(Hauptfenster.cbTRrule.Text)
        Hauptfenster.cbTRKomp.Text = Nothing
        Hauptfenster.cbTRFunk.Text = Nothing
        Hauptfenster.cbTRrule.Text = Nothing
        Hauptfenster.cbTRNeuerFT.Text = Nothing
        Hauptfenster.cbTRFunk.Items.Clear()
        ' Rebuilding through Combo restores the component that Kompon removed from cbTRNeuerFT.
        Combo()
    End Function

    Public Shared Function Save()
        ' Nothing is stored when TitelVergeben returns True for the name.
        If TitelVergeben(Hauptfenster.tbTRName.Text) Then Exit Function
        ' Single throws unless the document has exactly one Datenbank element.
        Dim Datenbank As XElement = _
            (From A In Hauptfenster.XDocDB.Descendants("Datenbank")).Single
        Dim Eintrag As New XElement("Eintrag")
        Dim Titel As New XElement("Titel", Hauptfenster.tbTRName.Text)
        Eintrag.Add(Titel)
        Dim ID As New XElement("ID", "TR")
        Eintrag.Add(ID)
        Dim VonFA As New XElement("VonFA", Hauptfenster.cbTRinh.Text)
        Eintrag.Add(VonFA)
        For Each lvi As ListViewItem In Hauptfenster.lvTR.Items
            ' Joins the four columns with '!=!', so a row Pumpe / Start A / Ventil / r1 is stored
            ' as 'Pumpe!=!Start A!=!Ventil!=!r1'.
            Dim item As New XElement("Item", lvi.Text & "!=!" & lvi.SubItems(1).Text & "!=!" & _
                                     lvi.SubItems(2).Text & "!=!" & lvi.SubItems(3).Text)
            Eintrag.Add(item)
        Next
        Datenbank.Add(Eintrag)
        ' The file is written before the tree is updated, so a save that throws leaves the tree
        ' unchanged.
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
        ' The new node goes under the first root node and becomes the selected one.
        Dim NewTreeNode As TreeNode = Hauptfenster.tvControll.Nodes(0).Nodes.Add(Hauptfenster.tbTRName.Text)
        Hauptfenster.tvControll.SelectedNode = NewTreeNode
        Hauptfenster.cmdTRBack.Visible = True
        Hauptfenster.tbTRName.Text = Nothing
    End Function
    ''' <summary>
    ''' Same steps as Combo, applied to the second grid and the Anz controls.
    ''' </summary>
    Public Shared Function ComboAnz()
        Hauptfenster.dgvTRFAAnz.Rows.Clear()
        Dim i As Integer = 0
        Dim vonFA As String = Hauptfenster.cbTRinhAnz.Text
        Dim Ausg As IEnumerable(Of XElement) = _
            From A In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
            Where A.Descendants("Titel").Value = vonFA
            Select A
        Dim Komplist As New List(Of String)
        For Each B In Ausg.Descendants("Komp")
            If Komplist.Contains(B) Then
            Else
                Komplist.Add(B)
            End If
        Next
        For Each B In Ausg.Descendants("Item")
            Hauptfenster.dgvTRFAAnz.Rows.Add()
            Dim item() As String = Split(B.Value, "!=!")
            If Komplist.Contains(item(0)) Then
                Hauptfenster.dgvTRFAAnz.Rows(i).Cells(0).Value = item(0) & "!=!" & item(1) & "!=!" & item(2)
                i = i + 1
            End If
        Next
        ' Komboliste
        Dim komp As New List(Of String)
        For Each A As DataGridViewRow In Hauptfenster.dgvTRFAAnz.Rows
            Dim striItem() As String = Split(A.Cells(0).Value, "!=!")
            If Not striItem(0) = "" Then
                If Not komp.Contains(striItem(0)) Then
                    komp.Add(striItem(0))
                End If
            End If
        Next
        ' Komboliste füllen
        Hauptfenster.cbTRKompAnz.Items.Clear()
        For Each B In komp
            Hauptfenster.cbTRKompAnz.Items.Add(B)
        Next
        Hauptfenster.cbTRNeuerFTAnz.Items.Clear()
        For Each B In komp
            Hauptfenster.cbTRNeuerFTAnz.Items.Add(B)
        Next
    End Function

    ''' <summary>
    ''' Same as Kompon, applied to the Anz controls.
    ''' </summary>
    Public Shared Function KomponAnz()
        For Each A As DataGridViewRow In Hauptfenster.dgvTRFAAnz.Rows
            Dim item() As String = Split(A.Cells(0).Value, "!=!")
            If Not item(0) = "" Then
                If item(0) = Hauptfenster.cbTRKompAnz.Text Then
                    If Not Hauptfenster.cbTRFunkAnz.Items.Contains(item(1) & " " & item(2)) Then
                        Hauptfenster.cbTRFunkAnz.Items.Add(item(1) & " " & item(2))
                    End If
                End If
            End If
        Next
        Hauptfenster.cbTRNeuerFTAnz.Items.Remove(Hauptfenster.cbTRKompAnz.Text)
    End Function

    ''' <summary>
    ''' Same as Add, applied to the Anz controls and ending with ComboAnz.
    ''' </summary>
    Public Shared Function AddAnz()
        Dim lvitem As ListViewItem = Hauptfenster.lvTRAnz.Items.Add(Hauptfenster.cbTRKompAnz.Text)
        lvitem.SubItems.Add(Hauptfenster.cbTRFunkAnz.Text)
        lvitem.SubItems.Add(Hauptfenster.cbTRNeuerFTAnz.Text)
        lvitem.SubItems.Add(Hauptfenster.cbTRruleAnz.Text)
        Hauptfenster.cbTRKompAnz.Text = Nothing
        Hauptfenster.cbTRFunkAnz.Text = Nothing
        Hauptfenster.cbTRruleAnz.Text = Nothing
        Hauptfenster.cbTRNeuerFTAnz.Text = Nothing
        Hauptfenster.cbTRFunkAnz.Items.Clear()
        ComboAnz()
    End Function

    ''' <summary>
    ''' Rewrites the selected entry: the old element is removed, the tree node is renamed, and a new
    ''' Eintrag built from the Anz controls is appended at the end of Datenbank, so the entry moves
    ''' to the last position.
    ''' </summary>
    Public Shared Function Change()
        ' Only the first entry whose title matches the selected node, the one shown, is removed.
        Dim Del As IEnumerable(Of XElement) = _
            From A In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
            Where A.Descendants("Titel").Value = Hauptfenster.tvControll.SelectedNode.Text
            Select A
        ' If no entry matches, nothing is removed and a new entry is still appended.
        Del.Take(1).Remove()

        Hauptfenster.tvControll.SelectedNode.Text = Hauptfenster.tbTRNameAnz.Text
        Dim Datenbank As XElement = _
            (From A In Hauptfenster.XDocDB.Descendants("Datenbank")).Single
        Dim Eintrag As New XElement("Eintrag")
        Dim Titel As New XElement("Titel", Hauptfenster.tbTRNameAnz.Text)
        Eintrag.Add(Titel)
        Dim ID As New XElement("ID", "TR")
        Eintrag.Add(ID)
        Dim VonFA As New XElement("VonFA", Hauptfenster.cbTRinhAnz.Text)
        Eintrag.Add(VonFA)
        For Each lvi As ListViewItem In Hauptfenster.lvTRAnz.Items
            Dim item As New XElement("Item", lvi.Text & "!=!" & lvi.SubItems(1).Text & "!=!" & _
                                     lvi.SubItems(2).Text & "!=!" & lvi.SubItems(3).Text)
            Eintrag.Add(item)
        Next
        Datenbank.Add(Eintrag)
        ' As in Save, the whole document is written to Pfad.
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
    End Function

End Class
