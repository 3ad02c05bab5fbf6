' Shows the details of the entry that matches the node selected in Hauptfenster.tvControll,
' reading them from the XML document Hauptfenster.XDocDB. The single shared method finds every
' <Eintrag> under <Datenbank> whose <Titel> equals the node text. It then branches on that entry's
' <ID> to pick one display panel, hides every other listed panel, places the chosen one at (259,
' 31) and copies the entry's child elements into that panel's controls. Data flows one way, from
' the XML and the tree selection into the form; apart from clearing five Boolean fields in the
' later branches, nothing on Hauptfenster is changed except controls. A single outer Try/Catch
' swallows every failure, so a broken entry leaves the display partly updated and raises no
' message.
Imports System.io
''' <summary>
''' Has no fields and only the shared Treeview function, so it is called on the class itself, and
''' every effect lands on controls and fields reached through Hauptfenster.
''' </summary>
Public Class TreeviewClass
    ''' <summary>
    ''' Declared without a return type, so it returns Object, and because nothing assigns or returns
    ''' a value it always yields Nothing; callers see its result only in the changed panels and
    ''' controls. It reads Hauptfenster.tvControll.SelectedNode, Hauptfenster.XDocDB and
    ''' Hauptfenster.links, so those must hold current values before each call. Calling it for
    ''' another node repeats the whole hide-and-show cycle, which is how only the chosen panel among
    ''' those listed stays visible after a matched entry is shown.
    ''' </summary>
    Public Shared Function Treeview()
        ' Any exception from here to the end, such as a SelectedNode that is Nothing, a split
        ' result with too few parts or a grid row index out of range, lands in the empty Catch at
        ' the bottom. The method then stops silently and leaves whatever panels and controls it
        ' had already changed in that partial state.
        Try
            ' V is materialised with ToList, so it is a snapshot of every entry title at this
            ' moment, used only to check whether the selected node names an entry at all.
            ' List.Contains compares titles as exact, case-sensitive strings, and an entry without
            ' a <Titel> contributes Nothing to the list.
            Dim V = (From A In Hauptfenster.XDocDB.<Datenbank>.<Eintrag>
                Select A.<Titel>.Value).ToList
            ' Z is left as a deferred query, so every Z...<Name> lookup below re-runs the filter
            ' against XDocDB and the node text as they are when that line executes. If several
            ' entries share the title, Z holds all of them and each lookup's Value takes the first
            ' matching element in document order, so the first entry that has a given child
            ' element supplies it. If a child element is absent from all of them, Value is
            ' Nothing.
            Dim Z = From B In Hauptfenster.XDocDB.<Datenbank>.<Eintrag>
                Where B.<Titel>.Value = Hauptfenster.tvControll.SelectedNode.Text
                Select B

            ' Index is the node's position among its siblings, not its depth, so this fires for
            ' the first child under any parent as well as for the first root node; the string "0"
            ' is converted to a number for the comparison. The block shows the welcome panel but
            ' does not return: if the same node's text also matches an entry, the matching branch
            ' below runs afterwards and hides the welcome panel again.
            If Hauptfenster.tvControll.SelectedNode.Index = "0" Then
                ' Hides both the plain and the ...Anz variant of each panel. The same list is
                ' repeated in every branch below, so a panel added to the form must be added to
                ' each list, or it can stay visible when another entry is chosen.
                Hauptfenster.pnl9FD.Visible = False
                Hauptfenster.pnl9FDAnz.Visible = False
                Hauptfenster.pnlFA.Visible = False
                Hauptfenster.pnlFAAnz.Visible = False
                Hauptfenster.pnlIV.Visible = False
                Hauptfenster.pnlIVAnz.Visible = False
                Hauptfenster.pnlWB.Visible = False
                Hauptfenster.pnlWBAnz.Visible = False
                Hauptfenster.pnlTR.Visible = False
                Hauptfenster.pnlTRAnz.Visible = False
                Hauptfenster.pnlFT.Visible = False
                Hauptfenster.pnlFTAnz.Visible = False
                Hauptfenster.pnlEDB.Visible = False
                Hauptfenster.pnlEDBAnz.Visible = False
                Hauptfenster.pnlpNFD.Visible = False
                Hauptfenster.pnlpNFDAnz.Visible = False
                Hauptfenster.pnlTW.Visible = False
                Hauptfenster.pnlPW.Visible = False
                Hauptfenster.pnlTWAnz.Visible = False
                Hauptfenster.pnlPWAnz.Visible = False
                Hauptfenster.pnlSFA.Visible = False
                Hauptfenster.pnlSFAAnz.Visible = False
                Hauptfenster.pnlAufgabeAnz.Visible = False
                Hauptfenster.pnlIdeeAnz.Visible = False
                Hauptfenster.pnlSFAIdeeAnz.Visible = False
                ' The welcome panel gets the same location (259, 31) and the same 810 by 600 size
                ' as most detail panels below, so they all occupy one area of the form and only
                ' visibility decides which one is seen.
                Hauptfenster.pnlWelcome.Location = New System.Drawing.Point(259, 31)
                Hauptfenster.pnlWelcome.Width = 810
                Hauptfenster.pnlWelcome.Height = 600
                Hauptfenster.pnlWelcome.Visible = True
            End If

            ' Details are shown only while Hauptfenster.links is True; when it is False the method
            ' ends after the welcome check and leaves the current panels as they are. The
            ' V.Contains test that follows likewise skips any node whose text matches no entry
            ' title, so selecting such a node changes nothing here.
            If Hauptfenster.links = True Then
                'Anschließend wird die Ausgabe der Neuen Funktion erstellt
                If V.Contains(Hauptfenster.tvControll.SelectedNode.Text) Then
                    ' Dispatches on the matched entry's <ID>. Each ElseIf re-runs the lookup and
                    ' compares exact text, so an ID in different case, with extra spaces, or not
                    ' among the values tested here falls through every branch and leaves the
                    ' display unchanged.
                    If Z...<ID>.Value = "NFD" Then
                        '9FD
                        Hauptfenster.pnl9FDAnz.Location = New System.Drawing.Point(259, 31)
                        Hauptfenster.pnl9FDAnz.Width = 810
                        Hauptfenster.pnl9FDAnz.Height = 600
                        Hauptfenster.pnlWelcome.Visible = False
                        Hauptfenster.pnl9FD.Visible = False
                        Hauptfenster.pnl9FDAnz.Visible = True
                        Hauptfenster.pnlFA.Visible = False
                        Hauptfenster.pnlFAAnz.Visible = False
                        Hauptfenster.pnlIV.Visible = False
                        Hauptfenster.pnlIVAnz.Visible = False
                        Hauptfenster.pnlWB.Visible = False
                        Hauptfenster.pnlWBAnz.Visible = False
                        Hauptfenster.pnlTR.Visible = False
                        Hauptfenster.pnlTRAnz.Visible = False
                        Hauptfenster.pnlFT.Visible = False
                        Hauptfenster.pnlFTAnz.Visible = False
                        Hauptfenster.pnlEDB.Visible = False
                        Hauptfenster.pnlEDBAnz.Visible = False
                        Hauptfenster.pnlpNFD.Visible = False
                        Hauptfenster.pnlpNFDAnz.Visible = False
                        Hauptfenster.pnlTW.Visible = False
                        Hauptfenster.pnlPW.Visible = False
                        Hauptfenster.pnlTWAnz.Visible = False
                        Hauptfenster.pnlPWAnz.Visible = False
                        Hauptfenster.pnlSFA.Visible = False
                        Hauptfenster.pnlSFAAnz.Visible = False
                        Hauptfenster.pnlAufgabeAnz.Visible = False
                        Hauptfenster.pnlIdeeAnz.Visible = False
                        Hauptfenster.pnlSFAIdeeAnz.Visible = False
                        ' Every branch up to SFA hides its own cmd...Back button before filling
                        ' its panel, while the Aufg and Idee branches hide none.
                        Hauptfenster.cmdNFDBack.Visible = False
                        ' Each child element's text is copied straight into its control. A missing
                        ' element yields Nothing, which empties the control, so no text is left
                        ' over from the previously shown entry.
                        Hauptfenster.tbNFDNameAnz.Text = Z...<Titel>.Value
                        Hauptfenster.tbNFDJetztAnz.Text = Z...<Jetzt>.Value
                        Hauptfenster.tbNFDVorAnz.Text = Z...<Vor>.Value
                        Hauptfenster.tbNFDNachAnz.Text = Z...<Nach>.Value
                        Hauptfenster.rtbNFDSubVorAnz.Text = Z...<SubVor>.Value
                        Hauptfenster.rtbNFDSysVorAnz.Text = Z...<SysVor>.Value
                        Hauptfenster.rtbNFDSuperVorAnz.Text = Z...<SuperVor>.Value
                        Hauptfenster.rtbNFDSubJetztAnz.Text = Z...<SubJetzt>.Value
                        Hauptfenster.rtbNFDSysJetztAnz.Text = Z...<SysJetzt>.Value
                        Hauptfenster.rtbNFDSuperJetztAnz.Text = Z...<SuperJetzt>.Value
                        Hauptfenster.rtbNFDSubNachAnz.Text = Z...<SubNach>.Value
                        Hauptfenster.rtbNFDSysNachAnz.Text = Z...<SysNach>.Value
                        Hauptfenster.rtbNFDSuperNachAnz.Text = Z...<SuperNach>.Value
                    ElseIf Z...<ID>.Value = "FA" Then

                        '---------------------------------------------------------------------------
                        '----------------------Funktionsanalyse-------------------------------------
                        '---------------------------------------------------------------------------
                        Hauptfenster.pnlFAAnz.Location = New System.Drawing.Point(259, 31)
                        Hauptfenster.pnlFAAnz.Width = 810
                        Hauptfenster.pnlFAAnz.Height = 600
                        Hauptfenster.pnlWelcome.Visible = False
                        Hauptfenster.pnl9FD.Visible = False
                        Hauptfenster.pnl9FDAnz.Visible = False
                        Hauptfenster.pnlFA.Visible = False
                        Hauptfenster.pnlFAAnz.Visible = True
                        Hauptfenster.pnlIV.Visible = False
                        Hauptfenster.pnlIVAnz.Visible = False
                        Hauptfenster.pnlWB.Visible = False
                        Hauptfenster.pnlWBAnz.Visible = False
                        Hauptfenster.pnlTR.Visible = False
                        Hauptfenster.pnlTRAnz.Visible = False
                        Hauptfenster.pnlFT.Visible = False
                        Hauptfenster.pnlFTAnz.Visible = False
                        Hauptfenster.pnlEDB.Visible = False
                        Hauptfenster.pnlEDBAnz.Visible = False
                        Hauptfenster.pnlpNFD.Visible = False
                        Hauptfenster.pnlpNFDAnz.Visible = False
                        Hauptfenster.pnlTW.Visible = False
                        Hauptfenster.pnlPW.Visible = False
                        Hauptfenster.pnlTWAnz.Visible = False
                        Hauptfenster.pnlPWAnz.Visible = False
                        Hauptfenster.pnlSFA.Visible = False
                        Hauptfenster.pnlSFAAnz.Visible = False
                        Hauptfenster.pnlAufgabeAnz.Visible = False
                        Hauptfenster.pnlIdeeAnz.Visible = False
                        Hauptfenster.pnlSFAIdeeAnz.Visible = False

                        Hauptfenster.cmdFABack.Visible = False
                        ' Resets the FA display before filling it: the list view, the first tab of
                        ' tcFAAnz, the cbFAFktTraeger text, and both the rows and the columns of
                        ' dgvFAIntAnz. Nothing from the previously shown FA entry survives.
                        ' Columns are cleared again before the grid is rebuilt, which changes
                        ' nothing on a grid that is already empty.
                        Hauptfenster.lvFktmodAnz.Items.Clear()
                        ' The string "0" is converted to the integer 0, so the first tab is
                        ' selected each time an FA entry is opened.
                        Hauptfenster.tcFAAnz.SelectedIndex = "0"
                        Hauptfenster.cbFAFktTraeger.Text = Nothing
                        Hauptfenster.dgvFAIntAnz.Rows.Clear()
                        Hauptfenster.dgvFAIntAnz.Columns.Clear()

                        Hauptfenster.tbFANameAnz.Text = Z...<Titel>.Value
                        Hauptfenster.tbFASysAnz.Text = Z...<Sys>.Value
                        Hauptfenster.rtbFAHfktAnz.Text = Z...<Fkt>.Value

                        ' Zeile indexes the row just added. This relies on the grid holding no data
                        ' rows after Clear, so Rows.Add places the new row at index Zeile.
                        Dim Zeile = 0
                        ' Each <Komp> becomes one row of dgvFAKompKompAnz, with its text in column
                        ' 0, in document order.
                        Hauptfenster.dgvFAKompKompAnz.Rows.Clear()

                        For Each Var In Z...<Komp>
                            Hauptfenster.dgvFAKompKompAnz.Rows.Add()
                            Hauptfenster.dgvFAKompKompAnz.Rows(Zeile).Cells(0).Value = Var.Value
                            Zeile += 1
                        Next
                        ' Deselects the grid's first cell so no cell appears highlighted. This
                        ' needs a row 0 to exist: if the grid has none, the exception jumps to the
                        ' outer Catch, and everything after this line in the FA branch, including
                        ' the interaction grid and the function list, stays unfilled.
                        Hauptfenster.dgvFAKompKompAnz.Rows(0).Cells(0).Selected = False


                        ' The counter is reset because it now indexes the second grid, which is
                        ' cleared just below so its rows again start at 0.
                        Zeile = 0
                        Hauptfenster.dgvFAKompSuperAnz.Rows.Clear()

                        For Each Var In Z...<Super>
                            Hauptfenster.dgvFAKompSuperAnz.Rows.Add()
                            Hauptfenster.dgvFAKompSuperAnz.Rows(Zeile).Cells(0).Value = Var.Value
                            Zeile += 1
                        Next
                        ' Same deselection for the second grid, with the same row 0 requirement
                        ' and the same effect if the row is missing.
                        Hauptfenster.dgvFAKompSuperAnz.Rows(0).Cells(0).Selected = False

                        ' Tiefe holds the <Rows> text as a String. The loop bound Tiefe - 1
                        ' converts it to a number, so "3" runs d = 0, 1, 2. A non-numeric <Rows>
                        ' makes that conversion throw, which ends the method through the outer
                        ' Catch.
                        Dim Tiefe = Z...<Rows>.Value
                        Hauptfenster.dgvFAIntAnz.Columns.Clear()
                        For d = 0 To Tiefe - 1
                            Dim s As New DataGridViewTextBoxCell
                            Dim c As New DataGridViewColumn(s)
                            ' Rows.Add is called once per added column, so rows and columns grow
                            ' together. With Tiefe = 3 the grid has three text columns, built from
                            ' a DataGridViewTextBoxCell template, and three added rows before any
                            ' cell is written.
                            Hauptfenster.dgvFAIntAnz.Columns.Add(c)
                            Hauptfenster.dgvFAIntAnz.Rows.Add()
                        Next

                        ' temp2 is the grid row being filled and temp1 the next column in it. Each
                        ' <Cell> is "row!=!text", and cells must arrive grouped by row in
                        ' ascending order starting at 0. A cell whose row part differs from temp2
                        ' is taken as the start of row temp2 + 1, without checking its actual
                        ' number.
                        Dim temp1 = 0
                        Dim temp2 = 0

                        For Each Var In Z...<Cell>
                            Dim posRow = Split(Var.Value, "!=!")
                            ' Trace with the cells "0!=!A", "0!=!B", "1!=!C", "1!=!+". A goes to
                            ' row 0, column 0 and heads column 1. B goes to (0, 1) and is painted
                            ' light gray, since column 1 equals row 0 + 1. C starts row 1 through
                            ' the Else branch, lands in (1, 0) and heads column 2. "+" lands in
                            ' (1, 1) and turns green. So column 0 holds each row's label, and
                            ' column r + 1 is headed by row r's label.
                            If posRow(0) = temp2 Then
                                ' temp1 is 0 here only for the very first cell of all, because
                                ' every later row is started by the Else branch, which leaves
                                ' temp1 at 1. So this path only names column 1 after row 0's
                                ' label.
                                If temp1 = 0 Then
                                    ' Guarded on its own because Columns(1) does not exist when
                                    ' Tiefe is 1. The failure is dropped, and the cell value below
                                    ' is still written.
                                    Try
                                        Hauptfenster.dgvFAIntAnz.Columns(temp2 + 1).HeaderText = posRow(1)
                                    Catch ex As Exception
                                    End Try
                                End If
                                ' The cell write itself is unguarded: a row with more cells than
                                ' there are columns, or a row number past the grid's rows, throws
                                ' into the outer Catch and stops the method with the grid half
                                ' filled.
                                Hauptfenster.dgvFAIntAnz.Rows(temp2).Cells(temp1).Value = posRow(1)
                                ' The cell at column r + 1 of row r is where a row meets its own
                                ' column, and it is always painted light gray whatever text it
                                ' holds. Every other cell is coloured only for exactly "+" (green)
                                ' or exactly "-" (red); any other text keeps the default colour.
                                If temp1 = (temp2 + 1) Then
                                    Hauptfenster.dgvFAIntAnz.Rows(temp2).Cells(temp1).Style.BackColor = Color.LightGray
                                Else
                                    If posRow(1) = "+" Then
                                        Hauptfenster.dgvFAIntAnz.Rows(temp2).Cells(temp1).Style.BackColor = Color.Green
                                    ElseIf posRow(1) = "-" Then
                                        Hauptfenster.dgvFAIntAnz.Rows(temp2).Cells(temp1).Style.BackColor = Color.Red
                                    End If
                                End If
                                temp1 = temp1 + 1
                            Else
                                ' A cell with a new row number starts the next grid row: temp2
                                ' advances by one, temp1 returns to column 0, and the cell's text
                                ' becomes the row's label there.
                                temp1 = 0
                                temp2 = temp2 + 1
                                Hauptfenster.dgvFAIntAnz.Rows(temp2).Cells(temp1).Value = posRow(1)
                                ' Guarded because the last row has no column to head. With Tiefe =
                                ' 3, row 2 would need Columns(3), but only columns 0 to 2 exist,
                                ' so that header is skipped silently.
                                Try
                                    Hauptfenster.dgvFAIntAnz.Columns(temp2 + 1).HeaderText = posRow(1)
                                Catch ex As Exception
                                End Try

                                ' The label occupies column 0, so the next cell of this row goes
                                ' to column 1.
                                temp1 = 1
                            End If
                        Next

                        ' Paints the cells of row Tiefe gray, which is the row right after the
                        ' Tiefe rows the loop added; with Tiefe = 3 that is row 3, cells 0 to 2.
                        ' This line has no inner Try, so if the grid holds no such row the
                        ' exception ends the method and the function list below is not filled.
                        For i As Integer = 0 To Tiefe - 1
                            Hauptfenster.dgvFAIntAnz.Rows(Tiefe).Cells(i).Style.BackColor = Color.Gray
                        Next

                        ' Removes the second-to-last row, counted from RowCount after all
                        ' additions, and freezes column 0 so the row labels stay in view when the
                        ' grid scrolls sideways. Both steps share one Try, so if the removal
                        ' fails, the column is not frozen either.
                        Try
                            Hauptfenster.dgvFAIntAnz.Rows.RemoveAt(Hauptfenster.dgvFAIntAnz.RowCount - 2)
                            Hauptfenster.dgvFAIntAnz.Columns(0).Frozen = True
                        Catch ex As Exception
                        End Try

                        ' Each <Item> is split on "!=!" into three parts, shown as the list item
                        ' and its two sub-items. An item with fewer than three parts throws at the
                        ' missing index and, with no inner Try, ends the method, leaving all later
                        ' items out of the list.
                        For Each Var In Z...<Item>
                            Dim posRow = Split(Var, "!=!")
                            With Hauptfenster.lvFktmodAnz
                                Dim ich = .Items.Add(posRow(0))
                                ich.SubItems.Add(posRow(1))
                                ich.SubItems.Add(posRow(2))
                            End With
                        Next
                    ElseIf Z...<ID>.Value = "IV" Then
                        '-----------------------------------------------------------------------
                        '---------------------------Inhaltsverzeichnis--------------------------
                        '-----------------------------------------------------------------------
                        Hauptfenster.pnlIVAnz.Location = New System.Drawing.Point(259, 31)
                        Hauptfenster.pnlIVAnz.Width = 810
                        Hauptfenster.pnlIVAnz.Height = 600
                        Hauptfenster.pnlWelcome.Visible = False
                        Hauptfenster.pnl9FD.Visible = False
                        Hauptfenster.pnl9FDAnz.Visible = False
                        Hauptfenster.pnlFA.Visible = False
                        Hauptfenster.pnlFAAnz.Visible = False
                        Hauptfenster.pnlIV.Visible = False
                        Hauptfenster.pnlIVAnz.Visible = True
                        Hauptfenster.pnlWB.Visible = False
                        Hauptfenster.pnlWBAnz.Visible = False
                        Hauptfenster.pnlTR.Visible = False
                        Hauptfenster.pnlTRAnz.Visible = False
                        Hauptfenster.pnlFT.Visible = False
                        Hauptfenster.pnlFTAnz.Visible = False
                        Hauptfenster.pnlEDB.Visible = False
                        Hauptfenster.pnlEDBAnz.Visible = False
                        Hauptfenster.pnlpNFD.Visible = False
                        Hauptfenster.pnlpNFDAnz.Visible = False
                        Hauptfenster.pnlTW.Visible = False
                        Hauptfenster.pnlPW.Visible = False
                        Hauptfenster.pnlTWAnz.Visible = False
                        Hauptfenster.pnlPWAnz.Visible = False
                        Hauptfenster.pnlSFA.Visible = False
                        Hauptfenster.pnlSFAAnz.Visible = False
                        Hauptfenster.pnlAufgabeAnz.Visible = False
                        Hauptfenster.pnlIdeeAnz.Visible = False
                        Hauptfenster.pnlSFAIdeeAnz.Visible = False
                        ' From here on the IV panel shows the <Titel> and a combo of FA titles set
                        ' to the entry's <VonFA> value, followed by one grid row per <Row>.
                        Hauptfenster.cmdIVBack.Visible = False
                        Hauptfenster.tbIVNameAnz.Text = Z...<Titel>.Value
                        ' VD is a deferred query over all entries whose <ID> is exactly "FA",
                        ' yielding their titles, so the combo below always lists the FA entries
                        ' present in the document at this moment.
                        Dim VD = From A1 In Hauptfenster.XDocDB.<Datenbank>.<Eintrag>
                            Where A1.<ID>.Value = "FA"
                            Select A1.<Titel>.Value

                        ' The items are cleared before the FA titles are added, so opening IV
                        ' entries repeatedly does not pile up duplicate titles in the combo.
                        Hauptfenster.cbIVinhAnz.Items.Clear()
                        For Each Var In VD
                            Hauptfenster.cbIVinhAnz.Items.Add(Var)
                        Next
                        Hauptfenster.cbIVinhAnz.Text = Z...<VonFA>.Value
                        Dim Zeile = 0
                        Hauptfenster.dgvIVMainAnz.Rows.Clear()
                        ' Each <Row> is "a!=!b!=!c!=!d". The inner Try keeps short rows: cells up
                        ' to the missing part are filled, and the rest stay empty. Zeile still
                        ' advances, so the next <Row> lands on its own line.
                        For Each VAR In Z...<Row>
                            Hauptfenster.dgvIVMainAnz.Rows.Add()
                            Dim ITEM = Split(VAR.Value, "!=!")
                            Try
                                Hauptfenster.dgvIVMainAnz.Rows(Zeile).Cells(0).Value = ITEM(0)
                                Hauptfenster.dgvIVMainAnz.Rows(Zeile).Cells(1).Value = ITEM(1)
                                Hauptfenster.dgvIVMainAnz.Rows(Zeile).Cells(2).Value = ITEM(2)
                                Hauptfenster.dgvIVMainAnz.Rows(Zeile).Cells(3).Value = ITEM(3)
                            Catch ex As Exception
                            End Try
                            Zeile += 1
                        Next
                        ' Removes the second-to-last row after filling. Unlike the FA grid this
                        ' call has no Try of its own, so with fewer than two rows the index
                        ' becomes negative and the exception ends the method through the outer
                        ' Catch.
                        Hauptfenster.dgvIVMainAnz.Rows.RemoveAt(Hauptfenster.dgvIVMainAnz.RowCount - 2)
                    ElseIf Z...<ID>.Value = "WB" Then
                        '----------------------------------------------------------------------------
                        '--------------Wissensbasis----------------------------------------------
                        '----------------------------------------------------------------------------
                        Hauptfenster.pnlWBAnz.Location = New System.Drawing.Point(259, 31)
                        Hauptfenster.pnlWBAnz.Width = 810
                        Hauptfenster.pnlWBAnz.Height = 600
                        Hauptfenster.pnlWelcome.Visible = False
                        Hauptfenster.pnl9FD.Visible = False
                        Hauptfenster.pnl9FDAnz.Visible = False
                        Hauptfenster.pnlFA.Visible = False
                        Hauptfenster.pnlFAAnz.Visible = False
                        Hauptfenster.pnlIV.Visible = False
                        Hauptfenster.pnlIVAnz.Visible = False
                        Hauptfenster.pnlWB.Visible = False
                        Hauptfenster.pnlWBAnz.Visible = True
                        Hauptfenster.pnlTR.Visible = False
                        Hauptfenster.pnlTRAnz.Visible = False
                        Hauptfenster.pnlFT.Visible = False
                        Hauptfenster.pnlFTAnz.Visible = False
                        Hauptfenster.pnlEDB.Visible = False
                        Hauptfenster.pnlEDBAnz.Visible = False
                        Hauptfenster.pnlpNFD.Visible = False
                        Hauptfenster.pnlpNFDAnz.Visible = False
                        Hauptfenster.pnlTW.Visible = False
                        Hauptfenster.pnlPW.Visible = False
                        Hauptfenster.pnlTWAnz.Visible = False
                        Hauptfenster.pnlPWAnz.Visible = False
                        Hauptfenster.pnlSFA.Visible = False
                        Hauptfenster.pnlSFAAnz.Visible = False
                        Hauptfenster.pnlAufgabeAnz.Visible = False
                        Hauptfenster.pnlIdeeAnz.Visible = False
                        Hauptfenster.pnlSFAIdeeAnz.Visible = False
                        Hauptfenster.cmdWBBack.Visible = False
                        Hauptfenster.tbWBNameAnz.Text = Z...<Titel>.Value
                        ' The string "0" is converted so the first tab of tcBWMainAnz is shown
                        ' each time a WB entry is opened.
                        Hauptfenster.tcBWMainAnz.SelectedIndex = "0"
                        ' Same FA-title query and combo refill as in the IV branch, here filling
                        ' cbWBinhAnz before its text is set to <VonFA>.
                        Dim VD = From A1 In Hauptfenster.XDocDB.<Datenbank>.<Eintrag>
                            Where A1.<ID>.Value = "FA"
                            Select A1.<Titel>.Value

                        Hauptfenster.cbWBinhAnz.Items.Clear()
                        For Each Var In VD
                            Hauptfenster.cbWBinhAnz.Items.Add(Var)
                        Next
                        Hauptfenster.cbWBinhAnz.Text = Z...<VonFA>.Value
                        ' All four grids are cleared before the loops below, so the counter d can
                        ' address each newly added row from index 0 in every grid.
                        Hauptfenster.dgvWBMainAnz.Rows.Clear()
                        Hauptfenster.dgvWBKostenAnz.Rows.Clear()
                        Hauptfenster.dgvWBFunkNormAnz.Rows.Clear()
                        Hauptfenster.dgvWBKostenNormAnz.Rows.Clear()
                        Dim d = 0
                        ' Each <Main> holds two parts, split on "!=!" into columns 0 and 1 of
                        ' dgvWBMainAnz. A missing part throws into the outer Catch and stops the
                        ' remaining WB grids from being filled.
                        For Each Var In Z...<Main>
                            Dim posRow = Split(Var, "!=!")
                            Hauptfenster.dgvWBMainAnz.Rows.Add()
                            Hauptfenster.dgvWBMainAnz.Rows(d).Cells(0).Value = posRow(0)
                            Hauptfenster.dgvWBMainAnz.Rows(d).Cells(1).Value = posRow(1)
                            d += 1
                        Next
                        d = 0
                        ' Each <Cost> must hold four parts for dgvWBKostenAnz, and the same <Cost>
                        ' elements are read twice more below, so one <Cost> produces one row in
                        ' each of three grids. Example: "a!=!b!=!c!=!d" fills a, b, c, d here and
                        ' puts a into column 0 of both the FunkNorm and the KostenNorm grid.
                        For Each Var In Z...<Cost>
                            Dim posRow = Split(Var, "!=!")
                            Hauptfenster.dgvWBKostenAnz.Rows.Add()
                            Hauptfenster.dgvWBKostenAnz.Rows(d).Cells(0).Value = posRow(0)
                            Hauptfenster.dgvWBKostenAnz.Rows(d).Cells(1).Value = posRow(1)
                            Hauptfenster.dgvWBKostenAnz.Rows(d).Cells(2).Value = posRow(2)
                            Hauptfenster.dgvWBKostenAnz.Rows(d).Cells(3).Value = posRow(3)
                            d += 1
                        Next
                        d = 0
                        ' Only the first part of each <Cost> is used here; d is reset so these
                        ' rows also start at index 0.
                        For Each Var In Z...<Cost>
                            Dim posRow = Split(Var, "!=!")
                            Hauptfenster.dgvWBFunkNormAnz.Rows.Add()
                            Hauptfenster.dgvWBFunkNormAnz.Rows(d).Cells(0).Value = posRow(0)
                            d += 1
                        Next
                        d = 0
                        ' Third pass over the same <Cost> elements, again writing only the first
                        ' part, now into dgvWBKostenNormAnz.
                        For Each Var In Z...<Cost>
                            Dim posRow = Split(Var, "!=!")
                            Hauptfenster.dgvWBKostenNormAnz.Rows.Add()
                            Hauptfenster.dgvWBKostenNormAnz.Rows(d).Cells(0).Value = posRow(0)
                            d += 1
                        Next
                    ElseIf Z...<ID>.Value = "TR" Then
                        '----------------------------------------------------------------------------
                        '--------------------Thesaurus Parameter--------------------------------
                        '----------------------------------------------------------------------------
                        Hauptfenster.pnlTRAnz.Location = New System.Drawing.Point(259, 31)
                        Hauptfenster.pnlTRAnz.Width = 810
                        Hauptfenster.pnlTRAnz.Height = 600
                        Hauptfenster.pnlWelcome.Visible = False
                        Hauptfenster.pnl9FD.Visible = False
                        Hauptfenster.pnl9FDAnz.Visible = False
                        Hauptfenster.pnlFA.Visible = False
                        Hauptfenster.pnlFAAnz.Visible = False
                        Hauptfenster.pnlIV.Visible = False
                        Hauptfenster.pnlIVAnz.Visible = False
                        Hauptfenster.pnlWB.Visible = False
                        Hauptfenster.pnlWBAnz.Visible = False
                        Hauptfenster.pnlTR.Visible = False
                        Hauptfenster.pnlTRAnz.Visible = True
                        Hauptfenster.pnlFT.Visible = False
                        Hauptfenster.pnlFTAnz.Visible = False
                        Hauptfenster.pnlEDB.Visible = False
                        Hauptfenster.pnlEDBAnz.Visible = False
                        Hauptfenster.pnlpNFD.Visible = False
                        Hauptfenster.pnlpNFDAnz.Visible = False
                        Hauptfenster.pnlTW.Visible = False
                        Hauptfenster.pnlPW.Visible = False
                        Hauptfenster.pnlTWAnz.Visible = False
                        Hauptfenster.pnlPWAnz.Visible = False
                        Hauptfenster.pnlSFA.Visible = False
                        Hauptfenster.pnlSFAAnz.Visible = False
                        Hauptfenster.pnlAufgabeAnz.Visible = False
                        Hauptfenster.pnlIdeeAnz.Visible = False
                        Hauptfenster.pnlSFAIdeeAnz.Visible = False
                        Hauptfenster.cmdTRBack.Visible = False
                        Hauptfenster.tbTRNameAnz.Text = Z...<Titel>.Value
                        ' Same FA-title query as in the IV and WB branches, filling cbTRinhAnz
                        ' before its text is set to <VonFA>.
                        Dim VD = From R In Hauptfenster.XDocDB.<Datenbank>.<Eintrag>
                            Where R.<ID>.Value = "FA"
                            Select R.<Titel>.Value

                        Hauptfenster.cbTRinhAnz.Items.Clear()
                        For Each Var In VD
                            Hauptfenster.cbTRinhAnz.Items.Add(Var)
                        Next
                        Hauptfenster.cbTRinhAnz.Text = Z...<VonFA>.Value
                        Hauptfenster.dgvTRFAAnz.Rows.Clear()
                        Hauptfenster.lvTRAnz.Items.Clear()
                        ' Each <Item> needs four parts, used as the list item and three sub-items.
                        ' Fewer parts throw into the outer Catch, which leaves later items and the
                        ' TR.ComboAnz call out.
                        For Each Var In Z...<Item>
                            Dim posRow = Split(Var, "!=!")
                            With Hauptfenster.lvTRAnz
                                Dim ich = .Items.Add(posRow(0))
                                ich.SubItems.Add(posRow(1))
                                ich.SubItems.Add(posRow(2))
                                ich.SubItems.Add(posRow(3))
                            End With
                        Next
                        ' Runs as the last step of this branch, after the combo text, the cleared
                        ' grid and the filled list are in place.
                        Call TR.ComboAnz()
                    ElseIf Z...<ID>.Value = "FT" Then

                        '---------------------------------------------------------------------------
                        '---------------Funktionstraeger als Widerspruch schreiben------------------
                        '---------------------------------------------------------------------------
                        Hauptfenster.pnlFTAnz.Location = New System.Drawing.Point(259, 31)
                        Hauptfenster.pnlFTAnz.Width = 810
                        Hauptfenster.pnlFTAnz.Height = 600
                        Hauptfenster.pnlWelcome.Visible = False
                        Hauptfenster.pnl9FD.Visible = False
                        Hauptfenster.pnl9FDAnz.Visible = False
                        Hauptfenster.pnlFA.Visible = False
                        Hauptfenster.pnlFAAnz.Visible = False
                        Hauptfenster.pnlIV.Visible = False
                        Hauptfenster.pnlIVAnz.Visible = False
                        Hauptfenster.pnlWB.Visible = False
                        Hauptfenster.pnlWBAnz.Visible = False
                        Hauptfenster.pnlTR.Visible = False
                        Hauptfenster.pnlTRAnz.Visible = False
                        Hauptfenster.pnlFTAnz.Visible = True
                        Hauptfenster.pnlFT.Visible = False
                        Hauptfenster.pnlEDB.Visible = False
                        Hauptfenster.pnlEDBAnz.Visible = False
                        Hauptfenster.pnlpNFD.Visible = False
                        Hauptfenster.pnlpNFDAnz.Visible = False
                        Hauptfenster.pnlTW.Visible = False
                        Hauptfenster.pnlPW.Visible = False
                        Hauptfenster.pnlTWAnz.Visible = False
                        Hauptfenster.pnlPWAnz.Visible = False
                        Hauptfenster.pnlSFA.Visible = False
                        Hauptfenster.pnlSFAAnz.Visible = False
                        Hauptfenster.pnlAufgabeAnz.Visible = False
                        Hauptfenster.pnlIdeeAnz.Visible = False
                        Hauptfenster.pnlSFAIdeeAnz.Visible = False
                        Hauptfenster.cmdFTBack.Visible = False
                        Hauptfenster.tbFTNameAnz.Text = Z...<Titel>.Value
                        Hauptfenster.tbFTSysAnz.Text = Z...<System>.Value
                        Hauptfenster.tbFTFktAnz.Text = Z...<Funktion>.Value
                        Hauptfenster.tbFTVorAnz.Text = Z...<Vorteil>.Value
                        Hauptfenster.tbFTNachAnz.Text = Z...<Nachteil>.Value
                        Hauptfenster.tbFTKonAnz.Text = Z...<KonSys>.Value
                        ' Only the first two characters of <Basis> are checked. "1 " followed by
                        ' anything selects rbFTBas1Anz, while "10", a bare "1", any other text or
                        ' a missing element selects rbFTBas2Anz.
                        If Mid(Z...<Basis>.Value, 1, 2) = "1 " Then
                            Hauptfenster.rbFTBas1Anz.Checked = True
                        Else
                            Hauptfenster.rbFTBas2Anz.Checked = True
                        End If
                        Hauptfenster.tbFTEigAnz.Text = Z...<Eig>.Value
                    ElseIf Z...<ID>.Value = "EDB" Then

                        '----------------------------------------------------------------------------
                        '--------------Eigene Datenbank----------------------------------------------
                        '----------------------------------------------------------------------------
                        Hauptfenster.pnlEDBAnz.Location = New System.Drawing.Point(259, 31)
                        Hauptfenster.pnlEDBAnz.Width = 810
                        Hauptfenster.pnlEDBAnz.Height = 600
                        ' The EDB branch and every branch after it set these five Boolean fields
                        ' to False before switching panels, so none of them stays True once such
                        ' an entry is shown from the tree.
                        Hauptfenster.pNFDbool = False
                        Hauptfenster.TWbool = False
                        Hauptfenster.PWbool = False
                        Hauptfenster.SFAbool = False
                        Hauptfenster.EDBBool = False
                        Hauptfenster.pnlWelcome.Visible = False
                        Hauptfenster.pnl9FD.Visible = False
                        Hauptfenster.pnl9FDAnz.Visible = False
                        Hauptfenster.pnlFA.Visible = False
                        Hauptfenster.pnlFAAnz.Visible = False
                        Hauptfenster.pnlIV.Visible = False
                        Hauptfenster.pnlIVAnz.Visible = False
                        Hauptfenster.pnlWB.Visible = False
                        Hauptfenster.pnlWBAnz.Visible = False
                        Hauptfenster.pnlTR.Visible = False
                        Hauptfenster.pnlTRAnz.Visible = False
                        Hauptfenster.pnlFT.Visible = False
                        Hauptfenster.pnlFTAnz.Visible = False
                        Hauptfenster.pnlEDB.Visible = False
                        Hauptfenster.pnlEDBAnz.Visible = True
                        Hauptfenster.pnlpNFD.Visible = False
                        Hauptfenster.pnlpNFDAnz.Visible = False
                        Hauptfenster.pnlTW.Visible = False
                        Hauptfenster.pnlPW.Visible = False
                        Hauptfenster.pnlTWAnz.Visible = False
                        Hauptfenster.pnlPWAnz.Visible = False
                        Hauptfenster.pnlSFA.Visible = False
                        Hauptfenster.pnlSFAAnz.Visible = False
                        Hauptfenster.pnlAufgabeAnz.Visible = False
                        Hauptfenster.pnlIdeeAnz.Visible = False
                        Hauptfenster.pnlSFAIdeeAnz.Visible = False
                        Hauptfenster.cmdEDBBack.Visible = False
                        Hauptfenster.tbEDBNameAnz.Text = Z...<Titel>.Value
                        ' Besides the title, the EDB panel shows only the <ZuAufg> text.
                        Hauptfenster.lbTEDBZugAnz.Text = Z...<ZuAufg>.Value
                    ElseIf Z...<ID>.Value = "PNFD" Then

                        '---------------------------------------------------------------------------
                        '----------------------Pseudo Neue Funktion-------------------------------
                        '---------------------------------------------------------------------------
                        Hauptfenster.pnlpNFDAnz.Location = New System.Drawing.Point(259, 31)
                        Hauptfenster.pnlpNFDAnz.Width = 810
                        Hauptfenster.pnlpNFDAnz.Height = 600
                        Hauptfenster.pNFDbool = False
                        Hauptfenster.TWbool = False
                        Hauptfenster.PWbool = False
                        Hauptfenster.SFAbool = False
                        Hauptfenster.EDBBool = False
                        Hauptfenster.pnlWelcome.Visible = False
                        Hauptfenster.pnl9FD.Visible = False
                        Hauptfenster.pnl9FDAnz.Visible = False
                        Hauptfenster.pnlFA.Visible = False
                        Hauptfenster.pnlFAAnz.Visible = False
                        Hauptfenster.pnlIV.Visible = False
                        Hauptfenster.pnlIVAnz.Visible = False
                        Hauptfenster.pnlWB.Visible = False
                        Hauptfenster.pnlWBAnz.Visible = False
                        Hauptfenster.pnlTR.Visible = False
                        Hauptfenster.pnlTRAnz.Visible = False
                        Hauptfenster.pnlFT.Visible = False
                        Hauptfenster.pnlFTAnz.Visible = False
                        Hauptfenster.pnlEDB.Visible = False
                        Hauptfenster.pnlEDBAnz.Visible = False
                        Hauptfenster.pnlpNFD.Visible = False
                        Hauptfenster.pnlpNFDAnz.Visible = True
                        Hauptfenster.pnlTW.Visible = False
                        Hauptfenster.pnlPW.Visible = False
                        Hauptfenster.pnlTWAnz.Visible = False
                        Hauptfenster.pnlPWAnz.Visible = False
                        Hauptfenster.pnlSFA.Visible = False
                        Hauptfenster.pnlSFAAnz.Visible = False
                        Hauptfenster.pnlAufgabeAnz.Visible = False
                        Hauptfenster.pnlIdeeAnz.Visible = False
                        Hauptfenster.pnlSFAIdeeAnz.Visible = False
                        Hauptfenster.cmdPNFDBack.Visible = False
                        ' Uses the same elements as the NFD branch, namely Titel, Jetzt, Vor, Nach
                        ' and the nine Sub, Sys and Super values, plus <ZuAufg>, but writes them
                        ' into the pNFD controls.
                        Hauptfenster.tbpNFDNameAnz.Text = Z...<Titel>.Value
                        Hauptfenster.lbpNFDZugAnz.Text = Z...<ZuAufg>.Value
                        Hauptfenster.tbpNFDAnzTimeSysJetzt.Text = Z...<Jetzt>.Value
                        Hauptfenster.tbpNFDAnztimeSysVor.Text = Z...<Vor>.Value
                        Hauptfenster.tbpNFDAnztimeSysNach.Text = Z...<Nach>.Value
                        Hauptfenster.rtbpNFDSubVorAnz.Text = Z...<SubVor>.Value
                        Hauptfenster.rtbpNFDSysVorAnz.Text = Z...<SysVor>.Value
                        Hauptfenster.rtbpNFDSuperVorAnz.Text = Z...<SuperVor>.Value
                        Hauptfenster.rtbpNFDSubJetztAnz.Text = Z...<SubJetzt>.Value
                        Hauptfenster.rtbpNFDSysJetztAnz.Text = Z...<SysJetzt>.Value
                        Hauptfenster.rtbpNFDSuperJetztAnz.Text = Z...<SuperJetzt>.Value
                        Hauptfenster.rtbpNFDSubNachAnz.Text = Z...<SubNach>.Value
                        Hauptfenster.rtbpNFDSysNachAnz.Text = Z...<SysNach>.Value
                        Hauptfenster.rtbpNFDSuperNachAnz.Text = Z...<SuperNach>.Value
                    ElseIf Z...<ID>.Value = "TW" Then

                        '---------------------------------------------------------------------------
                        '-----------------------Technological Widerspruch---------------------------
                        '---------------------------------------------------------------------------
                        Hauptfenster.pnlTWAnz.Location = New System.Drawing.Point(259, 31)
                        Hauptfenster.pnlTWAnz.Width = 810
                        ' The TW, PW, Aufg and Idee panels are 550 high instead of the 600 used by
                        ' the earlier panels.
                        Hauptfenster.pnlTWAnz.Height = 550
                        Hauptfenster.pNFDbool = False
                        Hauptfenster.TWbool = False
                        Hauptfenster.PWbool = False
                        Hauptfenster.SFAbool = False
                        Hauptfenster.EDBBool = False
                        Hauptfenster.pnlWelcome.Visible = False
                        Hauptfenster.pnl9FD.Visible = False
                        Hauptfenster.pnl9FDAnz.Visible = False
                        Hauptfenster.pnlFA.Visible = False
                        Hauptfenster.pnlFAAnz.Visible = False
                        Hauptfenster.pnlIV.Visible = False
                        Hauptfenster.pnlIVAnz.Visible = False
                        Hauptfenster.pnlWB.Visible = False
                        Hauptfenster.pnlWBAnz.Visible = False
                        Hauptfenster.pnlTR.Visible = False
                        Hauptfenster.pnlTRAnz.Visible = False
                        Hauptfenster.pnlFT.Visible = False
                        Hauptfenster.pnlFTAnz.Visible = False
                        Hauptfenster.pnlEDB.Visible = False
                        Hauptfenster.pnlEDBAnz.Visible = False
                        Hauptfenster.pnlpNFD.Visible = False
                        Hauptfenster.pnlpNFDAnz.Visible = False
                        Hauptfenster.pnlTW.Visible = False
                        Hauptfenster.pnlPW.Visible = False
                        Hauptfenster.pnlTWAnz.Visible = True
                        Hauptfenster.pnlPWAnz.Visible = False
                        Hauptfenster.pnlSFA.Visible = False
                        Hauptfenster.pnlSFAAnz.Visible = False
                        Hauptfenster.pnlAufgabeAnz.Visible = False
                        Hauptfenster.pnlIdeeAnz.Visible = False
                        Hauptfenster.pnlSFAIdeeAnz.Visible = False
                        Hauptfenster.cmdTWBack.Visible = False
                        Hauptfenster.tbTWNameAnz.Text = Z...<Titel>.Value
                        Hauptfenster.lbTWZugAnz.Text = Z...<ZuAufg>.Value
                        Hauptfenster.tbTW1WennAnz.Text = Z...<TW1Wenn>.Value
                        Hauptfenster.tbTW1DannAnz.Text = Z...<TW1Dann>.Value
                        Hauptfenster.tbTW1AberAnz.Text = Z...<TW1Aber>.Value
                        Hauptfenster.tbTW2WennAnz.Text = Z...<TW2Wenn>.Value
                        Hauptfenster.tbTW2DannAnz.Text = Z...<TW2Dann>.Value
                        Hauptfenster.tbTW2AberAnz.Text = Z...<TW2Aber>.Value

                        ' Only the exact value "TW1" checks rbTW1Anz; "TW2", any other text or a
                        ' missing element checks rbTW2Anz.
                        Dim a = Z...<Gewaehlt>.Value

                        If a = "TW1" Then
                            Hauptfenster.rbTW1Anz.Checked = True
                        Else
                            Hauptfenster.rbTW2Anz.Checked = True
                        End If
                        ' cbTW2003Anz is checked only when <TWT> is exactly "checked", and is
                        ' explicitly unchecked otherwise, so the state of a previously shown entry
                        ' does not carry over.
                        Dim b = Z...<TWT>.Value
                        If b = "checked" Then
                            Hauptfenster.cbTW2003Anz.Checked = True
                        Else
                            Hauptfenster.cbTW2003Anz.Checked = False
                        End If

                        Hauptfenster.tbAWWennAnz.Text = Z...<abstrWenn>.Value
                        Hauptfenster.tbAWDannAnz.Text = Z...<abstrDann>.Value
                        Hauptfenster.tbAWAberAnz.Text = Z...<abstrAber>.Value

                        ' cbPara2Anz is emptied before cbPara1Anz is set and again just before its
                        ' own value is assigned, so after these four lines the combos hold this
                        ' entry's <Para1> and <Para2>.
                        Hauptfenster.cbPara2Anz.Text = Nothing
                        Hauptfenster.cbPara1Anz.Text = Z...<Para1>.Value
                        Hauptfenster.cbPara2Anz.Text = Nothing
                        Hauptfenster.cbPara2Anz.Text = Z...<Para2>.Value

                        ' The exact text "Alle verwendet" in <Prin1> switches to a one-line
                        ' display: label 1 shows that text, labels 2 to 4 are hidden, and all four
                        ' number labels are emptied. Any other value restores the "Prinzip 1:"
                        ' caption, shows labels 2 to 4 again and fills the number labels from
                        ' <Prin1> to <Prin4>, so each TW entry resets this layout whichever form
                        ' the previous entry used.
                        If Z...<Prin1>.Value = "Alle verwendet" Then
                            Hauptfenster.lbPrin1Anz.Text = Z...<Prin1>.Value
                            Hauptfenster.lbPrin2Anz.Visible = False
                            Hauptfenster.lbPrin3Anz.Visible = False
                            Hauptfenster.lbPrin4Anz.Visible = False
                            Hauptfenster.lbPrin1NrAnz.Text = Nothing
                            Hauptfenster.lbPrin2NrAnz.Text = Nothing
                            Hauptfenster.lbPrin3NrAnz.Text = Nothing
                            Hauptfenster.lbPrin4NrAnz.Text = Nothing
                        Else
                            Hauptfenster.lbPrin1Anz.Text = "Prinzip 1:"
                            Hauptfenster.lbPrin2Anz.Visible = True
                            Hauptfenster.lbPrin3Anz.Visible = True
                            Hauptfenster.lbPrin4Anz.Visible = True
                            Hauptfenster.lbPrin1NrAnz.Text = Z...<Prin1>.Value
                            Hauptfenster.lbPrin2NrAnz.Text = Z...<Prin2>.Value
                            Hauptfenster.lbPrin3NrAnz.Text = Z...<Prin3>.Value
                            Hauptfenster.lbPrin4NrAnz.Text = Z...<Prin4>.Value
                        End If
                    ElseIf Z...<ID>.Value = "PW" Then

                        '---------------------------------------------------------------------------
                        '--------------------------Physikalischer Widerspruch-----------------------
                        '---------------------------------------------------------------------------
                        Hauptfenster.pnlPWAnz.Location = New System.Drawing.Point(259, 31)
                        Hauptfenster.pnlPWAnz.Width = 810
                        Hauptfenster.pnlPWAnz.Height = 550
                        Hauptfenster.pNFDbool = False
                        Hauptfenster.TWbool = False
                        Hauptfenster.PWbool = False
                        Hauptfenster.SFAbool = False
                        Hauptfenster.EDBBool = False
                        Hauptfenster.pnlWelcome.Visible = False
                        Hauptfenster.pnl9FD.Visible = False
                        Hauptfenster.pnl9FDAnz.Visible = False
                        Hauptfenster.pnlFA.Visible = False
                        Hauptfenster.pnlFAAnz.Visible = False
                        Hauptfenster.pnlIV.Visible = False
                        Hauptfenster.pnlIVAnz.Visible = False
                        Hauptfenster.pnlWB.Visible = False
                        Hauptfenster.pnlWBAnz.Visible = False
                        Hauptfenster.pnlTR.Visible = False
                        Hauptfenster.pnlTRAnz.Visible = False
                        Hauptfenster.pnlFT.Visible = False
                        Hauptfenster.pnlFTAnz.Visible = False
                        Hauptfenster.pnlEDB.Visible = False
                        Hauptfenster.pnlEDBAnz.Visible = False
                        Hauptfenster.pnlpNFD.Visible = False
                        Hauptfenster.pnlpNFDAnz.Visible = False
                        Hauptfenster.pnlTW.Visible = False
                        Hauptfenster.pnlPW.Visible = False
                        Hauptfenster.pnlTWAnz.Visible = False
                        Hauptfenster.pnlPWAnz.Visible = True
                        Hauptfenster.pnlSFA.Visible = False
                        Hauptfenster.pnlSFAAnz.Visible = False
                        Hauptfenster.pnlAufgabeAnz.Visible = False
                        Hauptfenster.pnlIdeeAnz.Visible = False
                        Hauptfenster.pnlSFAIdeeAnz.Visible = False
                        Hauptfenster.cmdPWBack.Visible = False
                        Hauptfenster.tbPWNameAnz.Text = Z...<Titel>.Value
                        Hauptfenster.lbPWZugAnz.Text = Z...<ZuAufg>.Value
                        Hauptfenster.tbPWPara1Anz.Text = Z...<Parameter>.Value
                        Hauptfenster.tbPWSoll1Anz.Text = Z...<Soll1>.Value
                        Hauptfenster.tbPWUm1Anz.Text = Z...<Um1>.Value
                        ' lbPWAnzPara2 repeats the text just written to tbPWPara1Anz, so it must
                        ' follow that assignment; no separate element supplies it.
                        Hauptfenster.lbPWAnzPara2.Text = Hauptfenster.tbPWPara1Anz.Text
                        Hauptfenster.tbPWSoll2Anz.Text = Z...<Soll2>.Value
                        Hauptfenster.tbPWUm2Anz.Text = Z...<Um2>.Value
                        ' tbPWMethAnz is filled here, before the Separation check below reads it
                        ' back, so that check sees this entry's <Methode> and not the previous
                        ' one.
                        Hauptfenster.tbPWMethAnz.Text = Z...<Methode>.Value
                        Hauptfenster.tbPWUMethAnz.Text = Z...<Untermethode>.Value
                        ' Each of the six <PrinN> values is shown twice: as is in lbPWPrinNAnz,
                        ' and in lbPWPrinBezNAnz as "- " followed by what Funktionen.auslesen
                        ' returns for it. The six calls have no Try of their own, so an exception
                        ' from any of them ends the method before the remaining labels and the
                        ' Separation check.
                        Hauptfenster.lbPWPrin1Anz.Text = Z...<Prin1>.Value
                        Hauptfenster.lbPWPrinBez1Anz.Text = "- " & Funktionen.auslesen(Z...<Prin1>.Value)
                        Hauptfenster.lbPWPrin2Anz.Text = Z...<Prin2>.Value
                        Hauptfenster.lbPWPrinBez2Anz.Text = "- " & Funktionen.auslesen(Z...<Prin2>.Value)
                        Hauptfenster.lbPWPrin3Anz.Text = Z...<Prin3>.Value
                        Hauptfenster.lbPWPrinBez3Anz.Text = "- " & Funktionen.auslesen(Z...<Prin3>.Value)
                        Hauptfenster.lbPWPrin4Anz.Text = Z...<Prin4>.Value
                        Hauptfenster.lbPWPrinBez4Anz.Text = "- " & Funktionen.auslesen(Z...<Prin4>.Value)
                        Hauptfenster.lbPWPrin5Anz.Text = Z...<Prin5>.Value
                        Hauptfenster.lbPWPrinBez5Anz.Text = "- " & Funktionen.auslesen(Z...<Prin5>.Value)
                        Hauptfenster.lbPWPrin6Anz.Text = Z...<Prin6>.Value
                        Hauptfenster.lbPWPrinBez6Anz.Text = "- " & Funktionen.auslesen(Z...<Prin6>.Value)
                        ' Only the exact text "Separation" enables the sub-method controls; any
                        ' other method disables them.
                        If Hauptfenster.tbPWMethAnz.Text = "Separation" Then
                            Hauptfenster.cbPWUMethAnz.Enabled = True
                            Hauptfenster.tbPWUMethAnz.Enabled = True
                        Else
                            Hauptfenster.cbPWUMethAnz.Enabled = False
                            Hauptfenster.tbPWUMethAnz.Enabled = False
                        End If
                    ElseIf Z...<ID>.Value = "SFA" Then

                        '---------------------------------------------------------------------------
                        '-----------------------Stoff-Feld-Analyse----------------------------------
                        '---------------------------------------------------------------------------
                        Hauptfenster.pnlSFAAnz.Location = New System.Drawing.Point(259, 31)
                        ' The SFA panel has its own size of 813 by 400, unlike every other panel
                        ' here.
                        Hauptfenster.pnlSFAAnz.Width = 813
                        Hauptfenster.pnlSFAAnz.Height = 400
                        Hauptfenster.pNFDbool = False
                        Hauptfenster.TWbool = False
                        Hauptfenster.PWbool = False
                        Hauptfenster.SFAbool = False
                        Hauptfenster.EDBBool = False
                        Hauptfenster.pnlWelcome.Visible = False
                        Hauptfenster.pnl9FD.Visible = False
                        Hauptfenster.pnl9FDAnz.Visible = False
                        Hauptfenster.pnlFA.Visible = False
                        Hauptfenster.pnlFAAnz.Visible = False
                        Hauptfenster.pnlIV.Visible = False
                        Hauptfenster.pnlIVAnz.Visible = False
                        Hauptfenster.pnlWB.Visible = False
                        Hauptfenster.pnlWBAnz.Visible = False
                        Hauptfenster.pnlTR.Visible = False
                        Hauptfenster.pnlTRAnz.Visible = False
                        Hauptfenster.pnlFT.Visible = False
                        Hauptfenster.pnlFTAnz.Visible = False
                        Hauptfenster.pnlEDB.Visible = False
                        Hauptfenster.pnlEDBAnz.Visible = False
                        Hauptfenster.pnlpNFD.Visible = False
                        Hauptfenster.pnlpNFDAnz.Visible = False
                        Hauptfenster.pnlTW.Visible = False
                        Hauptfenster.pnlPW.Visible = False
                        Hauptfenster.pnlTWAnz.Visible = False
                        Hauptfenster.pnlPWAnz.Visible = False
                        Hauptfenster.pnlSFA.Visible = False
                        Hauptfenster.pnlSFAAnz.Visible = True
                        Hauptfenster.pnlAufgabeAnz.Visible = False
                        Hauptfenster.pnlIdeeAnz.Visible = False
                        Hauptfenster.pnlSFAIdeeAnz.Visible = False
                        Hauptfenster.cmdSFABack.Visible = False
                        Hauptfenster.tbSFANameAnz.Text = Z...<Titel>.Value
                        Hauptfenster.lbSFAZuAnz.Text = Z...<ZuAufg>.Value
                        Hauptfenster.tbSFAFAnz.Text = Z...<F>.Value
                        Hauptfenster.tbSFAS1Anz.Text = Z...<S1>.Value
                        Hauptfenster.tbSFAS2Anz.Text = Z...<S2>.Value
                        ' <Standard> is shown in lbSFALsgwaeAnz whatever it holds, then matched
                        ' exactly against five values. Any other value leaves the name label, the
                        ' description, both pictures and the four arrow buttons as they were for
                        ' the previously shown SFA entry.
                        Dim Standard = Z...<Standard>.Value
                        Hauptfenster.lbSFALsgwaeAnz.Text = Standard
                        ' Pairs share one name label: 1.2.1 with 1.2.2, and 4.1.1 with 4.1.2,
                        ' while 2.1.2 stands alone. cmdSFALinksAnz and cmdSFARechtsAnz follow the
                        ' position within a pair: the first standard of a pair enables only
                        ' Rechts, the second only Links, and 2.1.2 disables both.
                        If Standard = "Standard 1.2.1" Then
                            Hauptfenster.lbSFAGewNameAnz.Text = "Standard 1.2.1 und Standard 1.2.2"
                            Hauptfenster.rtbSFABeschrAnz.Text = "Standard 1.2.1: Wenn im Kontakt zweier Stoffe neben der nützlichen Wirkung eine negative Erscheinung auftritt, das hinzufügen fremder Stoffe erlaubt ist und die Stoffe keinen direkten Kontakt benötigen, dann soll ein dritter, nach Möglichkeit leicht verfügbarer und billiger Stoff S3 zwischen die Stoffe S1 und S2 eingeführt werden."
                            ' pbSFASFM1Anz depends on the group (A1 for 1.2.x, A2 for 2.1.2, A3
                            ' for 4.1.x), while pbSFALsgAnz depends on the standard itself: Lsg1
                            ' to Lsg5, in the order the five standards are tested.
                            Hauptfenster.pbSFASFM1Anz.Image = My.Resources.A1
                            Hauptfenster.pbSFALsgAnz.Image = My.Resources.Lsg1
                            ' cmdSFA4LinksAnz and cmdSFA4RechtsAnz follow the position among the
                            ' three groups 1.2, 2.1.2 and 4.1: the first group enables only the
                            ' right button, 2.1.2 enables both, and 4.1 enables only the left one.
                            Hauptfenster.cmdSFA4LinksAnz.Enabled = False
                            Hauptfenster.cmdSFA4RechtsAnz.Enabled = True
                            Hauptfenster.cmdSFALinksAnz.Enabled = False
                            Hauptfenster.cmdSFARechtsAnz.Enabled = True
                        ElseIf Standard = "Standard 1.2.2" Then
                            Hauptfenster.lbSFAGewNameAnz.Text = "Standard 1.2.1 und Standard 1.2.2"
                            Hauptfenster.rtbSFABeschrAnz.Text = "Standard 1.2.2: Wenn im Kontakt zweier Stoffe neben der nützlichen Wirkung eine negative Erscheinung auftritt, die Stoffe keinen direkten Kontakt benötigen aber das hinzufügen fremder Stoffe unerwünscht ist, dann soll ein dritter Stoff S‘1,2 zwischen die Stoffe S1 und S2 eingeführt werden, der eine Modifikation eines oder beider vorhandenen Stoffe darstellt."
                            Hauptfenster.pbSFALsgAnz.Image = My.Resources.Lsg2
                            Hauptfenster.pbSFASFM1Anz.Image = My.Resources.A1
                            Hauptfenster.cmdSFA4LinksAnz.Enabled = False
                            Hauptfenster.cmdSFA4RechtsAnz.Enabled = True
                            Hauptfenster.cmdSFALinksAnz.Enabled = True
                            Hauptfenster.cmdSFARechtsAnz.Enabled = False
                        ElseIf Standard = "Standard 2.1.2" Then
                            Hauptfenster.lbSFAGewNameAnz.Text = "Standard 2.1.2"
                            Hauptfenster.rtbSFABeschrAnz.Text = "Standard 2.1.2: Wenn die Effektivität und Steuerbarkeit eines vollständigen Stoff-Feld-Modells erhöht werden soll und die vorhandenen Stoffe nicht ersetzt oder geändert werden dürfen, dann ist das Stoff-Feld-Modell zu verdoppeln. Ein zweites, leicht steuerbares Feld F2 wird eingeführt."
                            Hauptfenster.pbSFALsgAnz.Image = My.Resources.Lsg3
                            Hauptfenster.pbSFASFM1Anz.Image = My.Resources.A2
                            Hauptfenster.cmdSFA4LinksAnz.Enabled = True
                            Hauptfenster.cmdSFA4RechtsAnz.Enabled = True
                            Hauptfenster.cmdSFALinksAnz.Enabled = False
                            Hauptfenster.cmdSFARechtsAnz.Enabled = False
                        ElseIf Standard = "Standard 4.1.1" Then
                            Hauptfenster.lbSFAGewNameAnz.Text = "Standard 4.1.1 und Standard 4.1.2"
                            Hauptfenster.rtbSFABeschrAnz.Text = "Standard 4.1.1: Wenn eine Messung oder Erkennung in einem technischen System auszuführen ist, muss zunächst geprüft werden, ob das Problem nicht derart geändert werden kann, dass eine Messung oder Erkennung nicht mehr notwendig ist."
                            Hauptfenster.pbSFALsgAnz.Image = My.Resources.Lsg4
                            Hauptfenster.pbSFASFM1Anz.Image = My.Resources.A3
                            Hauptfenster.cmdSFA4LinksAnz.Enabled = True
                            Hauptfenster.cmdSFA4RechtsAnz.Enabled = False
                            Hauptfenster.cmdSFALinksAnz.Enabled = False
                            Hauptfenster.cmdSFARechtsAnz.Enabled = True
                        ElseIf Standard = "Standard 4.1.2" Then
                            Hauptfenster.lbSFAGewNameAnz.Text = "Standard 4.1.1 und Standard 4.1.2"
                            Hauptfenster.rtbSFABeschrAnz.Text = "Standard 4.1.2: Wenn ein Problem eine Messung oder Erkennung erfordert und es nicht möglich ist, das Problem derart zu ändern, dass keine Messung oder Erkennung notwendig ist, sollen die Eigenschaften einer Kopie des Objektes für die Messung oder Erkennung verarbeitet werden."
                            Hauptfenster.pbSFALsgAnz.Image = My.Resources.Lsg5
                            Hauptfenster.pbSFASFM1Anz.Image = My.Resources.A3
                            Hauptfenster.cmdSFA4LinksAnz.Enabled = True
                            Hauptfenster.cmdSFA4RechtsAnz.Enabled = False
                            Hauptfenster.cmdSFALinksAnz.Enabled = True
                            Hauptfenster.cmdSFARechtsAnz.Enabled = False
                        End If

                    ElseIf Z...<ID>.Value = "Aufg" Then

                        '---------------------------------------------------------------------------
                        '-----------------------Aufgabe---------------------------------------------
                        '---------------------------------------------------------------------------
                        Hauptfenster.pnlAufgabeAnz.Location = New System.Drawing.Point(259, 31)
                        ' The Aufg panel shows only <Woher> and <Beschreibung>; unlike the
                        ' branches above it writes no title field and hides no back button.
                        Hauptfenster.pnlAufgabeAnz.Width = 810
                        Hauptfenster.pnlAufgabeAnz.Height = 550
                        Hauptfenster.pNFDbool = False
                        Hauptfenster.TWbool = False
                        Hauptfenster.PWbool = False
                        Hauptfenster.SFAbool = False
                        Hauptfenster.EDBBool = False
                        Hauptfenster.pnlWelcome.Visible = False
                        Hauptfenster.pnl9FD.Visible = False
                        Hauptfenster.pnl9FDAnz.Visible = False
                        Hauptfenster.pnlFA.Visible = False
                        Hauptfenster.pnlFAAnz.Visible = False
                        Hauptfenster.pnlIV.Visible = False
                        Hauptfenster.pnlIVAnz.Visible = False
                        Hauptfenster.pnlWB.Visible = False
                        Hauptfenster.pnlWBAnz.Visible = False
                        Hauptfenster.pnlTR.Visible = False
                        Hauptfenster.pnlTRAnz.Visible = False
                        Hauptfenster.pnlFT.Visible = False
                        Hauptfenster.pnlFTAnz.Visible = False
                        Hauptfenster.pnlEDB.Visible = False
                        Hauptfenster.pnlEDBAnz.Visible = False
                        Hauptfenster.pnlpNFD.Visible = False
                        Hauptfenster.pnlpNFDAnz.Visible = False
                        Hauptfenster.pnlTW.Visible = False
                        Hauptfenster.pnlPW.Visible = False
                        Hauptfenster.pnlTWAnz.Visible = False
                        Hauptfenster.pnlPWAnz.Visible = False
                        Hauptfenster.pnlSFA.Visible = False
                        Hauptfenster.pnlSFAAnz.Visible = False
                        Hauptfenster.pnlAufgabeAnz.Visible = True
                        Hauptfenster.pnlIdeeAnz.Visible = False
                        Hauptfenster.pnlSFAIdeeAnz.Visible = False
                        Hauptfenster.lbAufZugAnz.Text = Z...<Woher>.Value
                        Hauptfenster.rtbAufAnzBeschr.Text = Z...<Beschreibung>.Value
                    ElseIf Z...<ID>.Value = "Idee" Then

                        '---------------------------------------------------------------------------
                        '----------------------Idee-------------------------------------------------
                        '---------------------------------------------------------------------------
                        If Z...<Gewaehlt>.Value = Nothing Then
                            Hauptfenster.pnlSFAIdeeAnz.Location = New System.Drawing.Point(259, 31)
                            Hauptfenster.pnlSFAIdeeAnz.Width = 810
                            Hauptfenster.pnlSFAIdeeAnz.Height = 550
                            Hauptfenster.pNFDbool = False
                            Hauptfenster.TWbool = False
                            Hauptfenster.PWbool = False
                            Hauptfenster.SFAbool = False
                            Hauptfenster.EDBBool = False
                            Hauptfenster.pnlWelcome.Visible = False
                            Hauptfenster.pnl9FD.Visible = False
                            Hauptfenster.pnl9FDAnz.Visible = False
                            Hauptfenster.pnlFA.Visible = False
                            Hauptfenster.pnlFAAnz.Visible = False
                            Hauptfenster.pnlIV.Visible = False
                            Hauptfenster.pnlIVAnz.Visible = False
                            Hauptfenster.pnlWB.Visible = False
                            Hauptfenster.pnlWBAnz.Visible = False
                            Hauptfenster.pnlTR.Visible = False
                            Hauptfenster.pnlTRAnz.Visible = False
                            Hauptfenster.pnlFT.Visible = False
                            Hauptfenster.pnlFTAnz.Visible = False
                            Hauptfenster.pnlEDB.Visible = False
                            Hauptfenster.pnlEDBAnz.Visible = False
                            Hauptfenster.pnlpNFD.Visible = False
                            Hauptfenster.pnlpNFDAnz.Visible = False
                            Hauptfenster.pnlTW.Visible = False
                            Hauptfenster.pnlPW.Visible = False
                            Hauptfenster.pnlTWAnz.Visible = False
                            Hauptfenster.pnlPWAnz.Visible = False
                            Hauptfenster.pnlSFA.Visible = False
                            Hauptfenster.pnlSFAAnz.Visible = False
                            Hauptfenster.pnlAufgabeAnz.Visible = False
                            Hauptfenster.pnlIdeeAnz.Visible = False
                            Hauptfenster.pnlSFAIdeeAnz.Visible = True
                            ' The SFA idea panel shows <zu>, <Woher> and <Beschreibung> only, with
                            ' no chosen value.
                            Hauptfenster.lbSFAIdeeAnzZug1.Text = Z...<zu>.Value
                            Hauptfenster.lbSFAIdeeAnzZug2.Text = Z...<Woher>.Value
                            Hauptfenster.rtbSFAIdeeBeschrAnz.Text = Z...<Beschreibung>.Value
                        Else
                            Hauptfenster.pnlIdeeAnz.Location = New System.Drawing.Point(259, 31)
                            Hauptfenster.pnlIdeeAnz.Width = 810
                            Hauptfenster.pnlIdeeAnz.Height = 550
                            Hauptfenster.pNFDbool = False
                            Hauptfenster.TWbool = False
                            Hauptfenster.PWbool = False
                            Hauptfenster.SFAbool = False
                            Hauptfenster.EDBBool = False
                            Hauptfenster.pnlWelcome.Visible = False
                            Hauptfenster.pnl9FD.Visible = False
                            Hauptfenster.pnl9FDAnz.Visible = False
                            Hauptfenster.pnlFA.Visible = False
                            Hauptfenster.pnlFAAnz.Visible = False
                            Hauptfenster.pnlIV.Visible = False
                            Hauptfenster.pnlIVAnz.Visible = False
                            Hauptfenster.pnlWB.Visible = False
                            Hauptfenster.pnlWBAnz.Visible = False
                            Hauptfenster.pnlTR.Visible = False
                            Hauptfenster.pnlTRAnz.Visible = False
                            Hauptfenster.pnlFT.Visible = False
                            Hauptfenster.pnlFTAnz.Visible = False
                            Hauptfenster.pnlEDB.Visible = False
                            Hauptfenster.pnlEDBAnz.Visible = False
                            Hauptfenster.pnlpNFD.Visible = False
                            Hauptfenster.pnlpNFDAnz.Visible = False
                            Hauptfenster.pnlTW.Visible = False
                            Hauptfenster.pnlPW.Visible = False
                            Hauptfenster.pnlTWAnz.Visible = False
                            Hauptfenster.pnlPWAnz.Visible = False
                            Hauptfenster.pnlSFA.Visible = False
                            Hauptfenster.pnlSFAAnz.Visible = False
                            Hauptfenster.pnlAufgabeAnz.Visible = False
                            Hauptfenster.pnlIdeeAnz.Visible = True
                            Hauptfenster.pnlSFAIdeeAnz.Visible = False
                            Hauptfenster.lbIdeeAnzZug1.Text = Z...<zu>.Value
                            Hauptfenster.lbIdeeAnzZug2.Text = Z...<Woher>.Value
                            Hauptfenster.rtbIdeeBeschrAnz.Text = Z...<Beschreibung>.Value
                            ' Only this panel of the two shows <Gewaehlt>, which is non-empty
                            ' whenever this branch runs.
                            Hauptfenster.tbIdeePrinAnz.Text = Z...<Gewaehlt>.Value
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Function
End Class
