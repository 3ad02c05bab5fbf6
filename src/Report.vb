''' <summary>
''' Lets the user build a report from entries of the XML database. The load handler lists entry
''' titles in a tree grouped by title prefix, the Zu button copies the selected tree node into
''' lvAuswahl with a type label, and the Weg, Up and Down buttons remove or reorder rows. After rows
''' are added, removed or moved, Vorschau rebuilds rtbVorschau from scratch: it reloads the database
''' file and writes one block per row in list order, as plain text or, for TR rows, as an RTF table.
''' The save button writes the preview as an RTF file and closes the form. The labels cmdZu_Click
''' writes must equal the strings Vorschau compares, and the title prefixes Vorschau rebuilds must
''' equal those Report_Load filters on.
''' </summary>
Public Class Report
    Dim XDoc As XDocument
    ''' <summary>
    ''' Reloaded from the file at Hauptfenster.Pfad on every Vorschau call. The preview therefore
    ''' reads the file on disk, while Report_Load lists titles from Hauptfenster.XDocDB.
    ''' </summary>
    Dim XDocDB As XDocument
    ''' <summary>
    ''' Together with eltern2, picks the type label in cmdZu_Click. The pairs used match the tree
    ''' positions Report_Load fills: for example eltern2 = 1, eltern = 3 is the WB group at
    ''' tvDB.Nodes(1).Nodes(3), and eltern2 = 0, eltern = 4 is the A node at tvDB.Nodes(4).
    ''' </summary>
    Public eltern As Integer
    Public eltern2 As Integer

    ''' <summary>
    ''' Fills fixed group nodes of tvDB, which must already exist at these indexes or the Nodes(n)
    ''' lookups throw. Each block keeps titles starting with one prefix and adds the text after the
    ''' prefix and its following space. Tests use the prefix's exact length, so a 'PNFD: ' title is
    ''' not caught by the four-character NFD test.
    ''' </summary>
    Private Sub Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Projektbaum füllen
        Dim allekNFD9 = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                        Where Mid(T.Descendants("Titel").Value(), 1, 4) = "NFD:"
                            Select T.Descendants("Titel").Value()
        ' Titles are read from the first Titel descendant of each Eintrag. An entry without one
        ' yields Nothing, which Mid treats as empty, so it matches no prefix.
        Dim kNFD9 = allekNFD9.ToList()

        For Each kNFD9I In kNFD9
            ' Mid is 1-based: start 6 skips the five characters of 'NFD: ', so 'NFD: Pumpe'
            ' becomes 'Pumpe'. A title that is only the prefix gives an empty node text, because
            ' Mid past the end returns an empty string.
            tvDB.Nodes(1).Nodes(0).Nodes.Add(Mid(kNFD9I, 6))
        Next
        '##################################################################################################################

        Dim allekFA = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                        Where Mid(T.Descendants("Titel").Value(), 1, 3) = "FA:"
                            Select T.Descendants("Titel").Value()
        Dim kFA = allekFA.ToList()

        For Each kFAI In kFA
            tvDB.Nodes(1).Nodes(1).Nodes.Add(Mid(kFAI, 5))
        Next
        '##################################################################################################################

        Dim allekIV = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                Where Mid(T.Descendants("Titel").Value(), 1, 3) = "IV:"
                    Select T.Descendants("Titel").Value()
        Dim kIV = allekIV.ToList()

        For Each kIVI In kIV
            tvDB.Nodes(1).Nodes(2).Nodes.Add(Mid(kIVI, 5))
        Next
        '##################################################################################################################
        Dim allekWB = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                Where Mid(T.Descendants("Titel").Value(), 1, 3) = "WB:"
                    Select T.Descendants("Titel").Value()
        Dim kWB = allekWB.ToList()

        For Each kWBI In kWB
            tvDB.Nodes(1).Nodes(3).Nodes.Add(Mid(kWBI, 5))
        Next
        '##################################################################################################################

        Dim allekTR = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                Where Mid(T.Descendants("Titel").Value(), 1, 3) = "TR:"
                    Select T.Descendants("Titel").Value()
        Dim kTR = allekTR.ToList()

        For Each kTRI In kTR
            tvDB.Nodes(1).Nodes(4).Nodes.Add(Mid(kTRI, 5))
        Next
        '##################################################################################################################
        Dim allekFT = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                Where Mid(T.Descendants("Titel").Value(), 1, 3) = "FT:"
                    Select T.Descendants("Titel").Value()
        Dim kFT = allekFT.ToList()

        For Each kFTI In kFT
            tvDB.Nodes(1).Nodes(5).Nodes.Add(Mid(kFTI, 5))
        Next
        '##################################################################################################################
        Dim allekPNFD = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                Where Mid(T.Descendants("Titel").Value(), 1, 5) = "PNFD:"
                    Select T.Descendants("Titel").Value()
        ' The five-character test keeps PNFD titles apart from the NFD ones gathered above.
        Dim kPNFD = allekPNFD.ToList()

        For Each kPNFDI In kPNFD
            ' Start 7 skips 'PNFD: '. These entries go under the second group at tvDB.Nodes(2).
            tvDB.Nodes(2).Nodes(0).Nodes.Add(Mid(kPNFDI, 7))
        Next
        '##################################################################################################################
        Dim allekTW = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
               Where Mid(T.Descendants("Titel").Value(), 1, 3) = "TW:"
                    Select T.Descendants("Titel").Value()
        Dim kTW = allekTW.ToList()

        For Each kTWI In kTW
            tvDB.Nodes(2).Nodes(1).Nodes.Add(Mid(kTWI, 5))
        Next
        '##################################################################################################################
        Dim allekPW = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
               Where Mid(T.Descendants("Titel").Value(), 1, 3) = "PW:"
                    Select T.Descendants("Titel").Value()
        Dim kPW = allekPW.ToList()

        For Each kPWI In kPW
            tvDB.Nodes(2).Nodes(2).Nodes.Add(Mid(kPWI, 5))
        Next
        '##################################################################################################################
        Dim allekSFA = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
               Where Mid(T.Descendants("Titel").Value(), 1, 4) = "SFA:"
                    Select T.Descendants("Titel").Value()
        Dim kSFA = allekSFA.ToList()

        For Each kSFAI In kSFA
            tvDB.Nodes(2).Nodes(3).Nodes.Add(Mid(kSFAI, 6))
        Next
        '##################################################################################################################
        Dim allekA = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
           Where Mid(T.Descendants("Titel").Value(), 1, 2) = "A:"
                Select T.Descendants("Titel").Value()
        ' A two-character test; titles such as 'FA: x' or 'SFA: x' don't match because their first
        ' two characters differ.
        Dim kA = allekA.ToList()

        For Each kAI In kA
            tvDB.Nodes(4).Nodes.Add(Mid(kAI, 4))
        Next
        '##################################################################################################################
        Dim allekI = From T In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
           Where Mid(T.Descendants("Titel").Value(), 1, 2) = "I:"
                Select T.Descendants("Titel").Value()
        Dim kI = allekI.ToList()

        For Each kII In kI
            tvDB.Nodes(5).Nodes.Add(Mid(kII, 4))
        Next

    End Sub
    ''' <summary>
    ''' Appends the selected tree node as a new row and then rebuilds the preview. Any exception is
    ''' swallowed, so a failed add leaves the list and preview unchanged.
    ''' </summary>
    Private Sub cmdZu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZu.Click

        Try
            ' SelectedNode is Nothing when no node is chosen. The resulting NullReferenceException
            ' lands in the empty Catch, so nothing is added and Vorschau is skipped.
            Dim bName As String = tvDB.SelectedNode.Text

            ' eltern and eltern2 are Integers compared with strings; VB converts the string to a
            ' number, so '1' matches 1. A pair outside these cases adds no row, though Vorschau
            ' still runs.
            If eltern2 = "1" And eltern = "0" Then
                ' Column 0 holds the bare name and column 1 the type label. Vorschau rebuilds the
                ' full stored title from both.
                Dim E1 As ListViewItem = lvAuswahl.Items.Add(bName)
                E1.SubItems.Add("NFD")
            ElseIf eltern2 = "1" And eltern = "1" Then
                Dim E1 As ListViewItem = lvAuswahl.Items.Add(bName)
                E1.SubItems.Add("FA")
            ElseIf eltern2 = "1" And eltern = "2" Then
                Dim E1 As ListViewItem = lvAuswahl.Items.Add(bName)
                E1.SubItems.Add("IV")
            ElseIf eltern2 = "1" And eltern = "3" Then
                Dim E1 As ListViewItem = lvAuswahl.Items.Add(bName)
                E1.SubItems.Add("WB")
            ElseIf eltern2 = "1" And eltern = "4" Then
                Dim E1 As ListViewItem = lvAuswahl.Items.Add(bName)
                E1.SubItems.Add("TR")
            ElseIf eltern2 = "1" And eltern = "5" Then
                Dim E1 As ListViewItem = lvAuswahl.Items.Add(bName)
                E1.SubItems.Add("FT")
            ElseIf eltern2 = "2" And eltern = "0" Then
                ' The label is 'pNFD' with a lowercase p, the exact text Vorschau tests for.
                Dim E1 As ListViewItem = lvAuswahl.Items.Add(bName)
                E1.SubItems.Add("pNFD")
            ElseIf eltern2 = "2" And eltern = "1" Then
                Dim E1 As ListViewItem = lvAuswahl.Items.Add(bName)
                E1.SubItems.Add("TW")
            ElseIf eltern2 = "2" And eltern = "2" Then
                Dim E1 As ListViewItem = lvAuswahl.Items.Add(bName)
                E1.SubItems.Add("PW")
            ElseIf eltern2 = "2" And eltern = "3" Then
                Dim E1 As ListViewItem = lvAuswahl.Items.Add(bName)
                E1.SubItems.Add("SFA")
            ElseIf eltern2 = "0" And eltern = "4" Then
                Dim E1 As ListViewItem = lvAuswahl.Items.Add(bName)
                E1.SubItems.Add("A")
            ElseIf eltern2 = "0" And eltern = "5" Then
                Dim E1 As ListViewItem = lvAuswahl.Items.Add(bName)
                E1.SubItems.Add("I")
            End If

            Vorschau()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the focused row, which need not be the selected one. With no focused row FocusedItem
    ''' is Nothing, the exception is swallowed and the preview is left as it was.
    ''' </summary>
    Private Sub cmdWeg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWeg.Click
        Try
            lvAuswahl.Items(lvAuswahl.FocusedItem.Index).Remove()
            Vorschau()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected rows up one place, but only when the topmost selected row isn't already
    ''' first. Rows are walked from the top of the selection down, so each moves into the slot just
    ''' freed above it. For example, A, B, C, D with B and C selected becomes B, C, A, D.
    ''' </summary>
    Private Sub cmdUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUp.Click
        If lvAuswahl.SelectedItems.Count > 0 Then
            If lvAuswahl.SelectedItems.Item(0).Index > 0 Then

                Dim i As Integer
                Dim upItem As ListViewItem
                Dim upIndex As Integer

                For i = 0 To lvAuswahl.SelectedItems.Count - 1 Step +1
                    upItem = lvAuswahl.Items.Item(lvAuswahl.SelectedItems.Item(i).Index - 1)
                    upIndex = lvAuswahl.Items.Item(lvAuswahl.SelectedItems.Item(i).Index).Index
                    ' A ListViewItem can sit at only one place in a list, so a clone is stored.
                    ' Assigning it first replaces upItem, which can then be put back at upIndex.
                    ' For example, A, B, C with B selected: upItem = A, upIndex = 1, Items(0) =
                    ' copy of B, Items(1) = A, giving B, A, C.
                    lvAuswahl.Items.Item(upIndex - 1) = lvAuswahl.SelectedItems.Item(i).Clone
                    lvAuswahl.Items.Item(upIndex) = upItem
                    ' The copy is selected so the moved row stays highlighted for further clicks;
                    ' the original item has been replaced.
                    lvAuswahl.Items.Item(upIndex - 1).Selected = True
                Next

            End If
        End If
        ' Focus and a preview rebuild happen even when no row moved.
        lvAuswahl.Focus()
        Vorschau()
    End Sub
    ''' <summary>
    ''' Mirror of cmdUp_Click. It runs only when the lowest selected row isn't last, and walks the
    ''' selection from its last entry back to its first so the lowest row moves first. For example,
    ''' A, B, C, D with B and C selected becomes A, D, B, C.
    ''' </summary>
    Private Sub cmDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmDown.Click

        If lvAuswahl.SelectedItems.Count > 0 Then

            If lvAuswahl.SelectedItems.Item(lvAuswahl.SelectedItems.Count - 1).Index < lvAuswahl.Items.Count - 1 Then

                Dim i As Integer
                Dim DownItem As ListViewItem
                Dim DownIndex As Integer

                For i = lvAuswahl.SelectedItems.Count - 1 To 0 Step -1
                    DownItem = lvAuswahl.Items.Item(lvAuswahl.SelectedItems.Item(i).Index + 1)
                    DownIndex = lvAuswahl.Items.Item(lvAuswahl.SelectedItems.Item(i).Index).Index
                    ' As in cmdUp_Click, the clone goes in first so DownItem leaves the list
                    ' before it is stored one slot higher.
                    lvAuswahl.Items.Item(DownIndex + 1) = lvAuswahl.SelectedItems.Item(i).Clone
                    lvAuswahl.Items.Item(DownIndex) = DownItem
                    lvAuswahl.Items.Item(DownIndex + 1).Selected = True
                Next
            End If
        End If
        lvAuswahl.Focus()
        Vorschau()


    End Sub
    ''' <summary>
    ''' Starts over by emptying the selection list and the preview; the tree keeps its entries.
    ''' </summary>
    Private Sub cmdNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNeu.Click
        lvAuswahl.Items.Clear()
        rtbVorschau.Text = Nothing
    End Sub
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim alles As New SaveFileDialog()

        alles.Filter = "Rich Text Format (*.rtf)|*.rtf|All files (*.*)|*.*"
        ' The dialog opens on the desktop, and RTF is the first filter, so it is the default.
        alles.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        If alles.ShowDialog() = DialogResult.OK Then
            ' SaveFile with only a path writes RTF, the format the filter offers. The
            ' form closes only after a save; cancelling the dialog keeps it open.
            rtbVorschau.SaveFile(alles.FileName)
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Closes without saving the preview.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Regenerates the whole preview on each call, so moving or removing a row needs no partial
    ''' edit. Each branch rebuilds the stored title as label, colon and space before the name, e.g.
    ''' 'TW' and 'Rohr' give 'TW: Rohr'. It then matches entries whose first Titel equals that
    ''' exactly. Fields read through Value take the first matching element; a missing one
    ''' contributes Nothing, which concatenates as empty text. The function returns nothing, and
    ''' callers ignore it.
    ''' </summary>
    Public Function Vorschau()
        rtbVorschau.Text = Nothing
        ' A missing or unreadable file makes Load throw. Under cmdZu_Click and cmdWeg_Click their
        ' Catch swallows this; under cmdUp_Click and cmDown_Click it is not caught.
        XDocDB = XDocument.Load(Hauptfenster.Pfad)
        Dim iPt As Integer
        Dim i As Integer = lvAuswahl.Items.Count
        For esub As Integer = 0 To i - 1 Step +1
            ' Column 1 is the type label written by cmdZu_Click, and each branch below reacts to
            ' one label.
            If lvAuswahl.Items(esub).SubItems(1).Text = "NFD" Then

            ElseIf lvAuswahl.Items(esub).SubItems(1).Text = "FA" Then

            ElseIf lvAuswahl.Items(esub).SubItems(1).Text = "IV" Then

            ElseIf lvAuswahl.Items(esub).SubItems(1).Text = "WB" Then

            ElseIf lvAuswahl.Items(esub).SubItems(1).Text = "TR" Then
                Dim str3 As String = "TR: " + lvAuswahl.Items(esub).SubItems(0).Text
                ' The query is deferred, so it runs again each time allekTR is enumerated,
                ' including once per row inside the table loop below.
                Dim allekTR = From T In XDocDB.Descendants("Datenbank").Descendants("Eintrag")
               Where T.Descendants("Titel").Value() = str3

                ' Starts at 1 so the table gets one row more than there are Item elements, e.g. 3
                ' items give 4 rows: a header row, then one row per Item.
                Dim iTR = 1
                For Each iT As XElement In allekTR.Descendants("Item")
                    iTR = iTR + 1

                Next

                ' Four columns per row. cellwidth = CInt(5000 / 4) = 1250 twips, so the right cell
                ' edges fall at 1250, 2500, 3750 and 5000.
                iPt = 4
                ' Mid(str3, 5) drops 'TR: ' to leave the name. The \par words start new lines in
                ' the RTF.
                Dim table As String = "\par ---Trimmen---\par Name: " & Mid(str3, 5) & "\par "
                Dim cellwidth As Integer = CInt(5000 / iPt)

                For row1 As Integer = 1 To iTR
                    ' Each row carries its own definition: \trowd starts it, \trqc centres it,
                    ' \trgaph108 sets the cell gap, \trrh280 the row height and \trleft36 the left
                    ' indent.
                    table &= "\trowd \trqc\trgaph108\trrh280\trleft36"
                    For icellx As Integer = 1 To iPt
                        ' Border words for each cell, then its right edge; the third cell, for
                        ' example, ends at \cellx3750.
                        table &= "\clbrdrt\brdrdb\brdrsh\brdrs\clbrdrr\brdrdb" + "\cellx" + (cellwidth * icellx).ToString()
                    Next

                    table &= "\pard"
                    ' The header names the four parts of an Item; each later row holds one Item.
                    Dim Zellen() As String = If(row1 = 1, {"Komponente", "Funktion", "Neuer Funktionstr\'e4ger", "Trimmen-Regel"}, Split(allekTR.Descendants("Item")(row1 - 2).Value, "!=!"))
                    ' Row 2 takes the Item at index 0, and so on. Its text is split on '!=!' into
                    ' cells, e.g. 'a!=!b!=!c!=!d' gives four cells, and an Item with fewer parts
                    ' fills fewer cells. Join places \cell between texts, one more \cell closes
                    ' the last cell, and \row ends the row.
                    table &= "\intbl " & Join(Zellen, "\cell ") & "\cell \row "

                Next
                ' \pard after the last row resets paragraph formatting so later text is not placed
                ' in a cell.
                table &= "\pard"

                ' If the RTF holds no such \par, LastIndexOf returns -1 and Insert throws
                ' ArgumentOutOfRangeException, which is not caught in Vorschau.
                Dim tmpRTF As String = rtbVorschau.Rtf
                ' The table is spliced into the RTF just before the last "\par" that is followed
                ' by the RTF's second-to-last character, not appended through Text, because RTF
                ' control words set through Text would show as literal characters. The other
                ' entries are added with AppendText, which keeps this table.
                rtbVorschau.Rtf = tmpRTF _
                    .Insert(tmpRTF _
                        .LastIndexOf("\par" & tmpRTF(tmpRTF.Length - 2)), table)

            ElseIf lvAuswahl.Items(esub).SubItems(1).Text = "FT" Then
                Dim str9 As String = "FT: " + lvAuswahl.Items(esub).SubItems(0).Text
                Dim allekFT = From T In XDocDB.Descendants("Datenbank").Descendants("Eintrag")
               Where T.Descendants("Titel").Value() = str9
                ' Mid(…, 5) strips 'FT: ' from the name, and Mid(…, 3) drops the first two
                ' characters of Basis.
                Dim eFT As String = "---Feature Transfer---" & vbNewLine & "Name: " & Mid(allekFT.Descendants("Titel").Value(), 5) & vbNewLine & "System: " & allekFT.Descendants("System").Value() & vbNewLine & "Hauptfunktion: " _
                                    & allekFT.Descendants("Funktion").Value() & vbNewLine & "Vorteil: " & allekFT.Descendants("Vorteil").Value() & vbNewLine _
                                    & "Nachteil: " & allekFT.Descendants("Nachteil").Value() & vbNewLine & "Konkurrierendes System: " & allekFT.Descendants("KonSys").Value() _
                                    & vbNewLine & "Basissystem: " & Mid(allekFT.Descendants("Basis").Value(), 3) & vbNewLine & "Zu übertragende Eigenschaft: " & allekFT.Descendants("Eig").Value() & vbNewLine & vbNewLine & vbNewLine

                rtbVorschau.AppendText(eFT)
            ElseIf lvAuswahl.Items(esub).SubItems(1).Text = "pNFD" Then

            ElseIf lvAuswahl.Items(esub).SubItems(1).Text = "TW" Then
                Dim str13 As String = "TW: " + lvAuswahl.Items(esub).SubItems(0).Text
                Dim allekTW = From T In XDocDB.Descendants("Datenbank").Descendants("Eintrag")
               Where T.Descendants("Titel").Value() = str13
                ' Both contradictions and the abstract one are written as WENN/DANN/ABER lines.
                ' Mid(…, 4) drops the first three characters of ZuAufg.
                Dim eTW As String = "---Technischer Widerspruch---" & vbNewLine & "Name: " & Mid(allekTW.Descendants("Titel").Value(), 5) & vbNewLine & "Zur Aufgabe: " & Mid(allekTW.Descendants("ZuAufg").Value(), 4) & vbNewLine & "TW1:" & vbNewLine & "WENN " _
                                    & allekTW.Descendants("TW1Wenn").Value() & vbNewLine & "DANN " & allekTW.Descendants("TW1Dann").Value() & vbNewLine & "ABER " _
                                    & allekTW.Descendants("TW1Aber").Value() & vbNewLine & "TW2:" & vbNewLine & "WENN " & allekTW.Descendants("TW2Wenn").Value() & vbNewLine & "DANN " & allekTW.Descendants("TW2Dann").Value() _
                                    & vbNewLine & "ABER " & allekTW.Descendants("TW2Aber").Value() & vbNewLine & "Gewählt: " & allekTW.Descendants("Gewaehlt").Value() & vbNewLine & "Abstrakter Widerspruch:" & vbNewLine & "WENN " _
                                    & allekTW.Descendants("abstrWenn").Value() & vbNewLine & "DANN " & allekTW.Descendants("abstrDann").Value() & " --> " & allekTW.Descendants("Para1").Value() & vbNewLine _
                                    & "ABER " & allekTW.Descendants("abstrAber").Value() & " --> " & allekTW.Descendants("Para2").Value() & vbNewLine
                ' A Prin1 of '-' replaces the principle lines with 'Alle Prinzipien'; otherwise
                ' Prin1 to Prin4 are listed. The strings left as Nothing concatenate as empty
                ' text.
                If allekTW.Descendants("Prin1").Value() = "-" Then
                    Dim pri0 As String = "Alle Prinzipien" & vbNewLine
                    Dim pri1 As String = Nothing
                    Dim pri2 As String = Nothing
                    Dim pri3 As String = Nothing
                    rtbVorschau.AppendText(eTW + pri0 & pri1 & pri2 & pri3 & vbNewLine & vbNewLine)
                Else
                    Dim pri0 As String = Nothing
                    Dim pri1 As String = "1. Prinzip: " & allekTW.Descendants("Prin1").Value() & vbNewLine
                    Dim pri2 As String = "2. Prinzip: " & allekTW.Descendants("Prin2").Value() & vbNewLine
                    Dim pri3 As String = "3. Prinzip: " & allekTW.Descendants("Prin3").Value() & vbNewLine
                    Dim pri4 As String = "4. Prinzip: " & allekTW.Descendants("Prin4").Value() & vbNewLine
                    rtbVorschau.AppendText(eTW + pri0 & pri1 & pri2 & pri3 & pri4 & vbNewLine & vbNewLine)
                End If

            ElseIf lvAuswahl.Items(esub).SubItems(1).Text = "PW" Then
                Dim str15 As String = "PW: " + lvAuswahl.Items(esub).SubItems(0).Text
                Dim allekPW = From T In XDocDB.Descendants("Datenbank").Descendants("Eintrag")
               Where T.Descendants("Titel").Value() = str15
                ' Parameter is written twice, once before each SOLL/UM pair.
                Dim ePW As String = "---Physikalischer Widerspruch---" & vbNewLine & "Name: " & Mid(allekPW.Descendants("Titel").Value(), 5) & vbNewLine & "Zur Aufgabe: " & Mid(allekPW.Descendants("ZuAufg").Value(), 4) & vbNewLine _
                                    & allekPW.Descendants("Parameter").Value() & vbNewLine & "SOLL " & allekPW.Descendants("Soll1").Value() & vbNewLine _
                                    & "UM " & allekPW.Descendants("Um1").Value() & vbNewLine & "UND " & allekPW.Descendants("Parameter").Value() & vbNewLine & "SOLL " & allekPW.Descendants("Soll2").Value() & vbNewLine _
                                    & "UM " & allekPW.Descendants("Um2").Value() & vbNewLine
                ' The two branches differ only in the ' --> ' suffix. A missing Untermethode gives
                ' Nothing, which VB treats as equal to '', so the method line stays bare.
                If allekPW.Descendants("Untermethode").Value() <> "" Then
                    Dim untermethodePW As String = " --> " & allekPW.Descendants("Untermethode").Value()
                    ' Prin1 to Prin6 are joined with ', ' even when some are empty, so missing
                    ' principles show as consecutive commas.
                    Dim gMethPW As String = "Gewählte Methode: " & allekPW.Descendants("Methode").Value() & untermethodePW & vbNewLine & "Gefundene Prinzipien: " & allekPW.Descendants("Prin1").Value() & ", " & allekPW.Descendants("Prin2").Value() & ", " & allekPW.Descendants("Prin3").Value() & ", " & allekPW.Descendants("Prin4").Value() & ", " & allekPW.Descendants("Prin5").Value() & ", " & allekPW.Descendants("Prin6").Value() & vbNewLine
                    rtbVorschau.AppendText(ePW & gMethPW & vbNewLine & vbNewLine)
                Else
                    Dim untermethodePW As String = ""
                    Dim gMethPW As String = "Gewählte Methode: " & allekPW.Descendants("Methode").Value() & untermethodePW & vbNewLine & "Gefundene Prinzipien: " & allekPW.Descendants("Prin1").Value() & ", " & allekPW.Descendants("Prin2").Value() & ", " & allekPW.Descendants("Prin3").Value() & ", " & allekPW.Descendants("Prin4").Value() & ", " & allekPW.Descendants("Prin5").Value() & ", " & allekPW.Descendants("Prin6").Value() & vbNewLine
                    rtbVorschau.AppendText(ePW & gMethPW & vbNewLine & vbNewLine)
                End If


            ElseIf lvAuswahl.Items(esub).SubItems(1).Text = "SFA" Then
                Dim str18 As String = "SFA: " + lvAuswahl.Items(esub).SubItems(0).Text
                Dim allekSFA = From T In XDocDB.Descendants("Datenbank").Descendants("Eintrag")
               Where T.Descendants("Titel").Value() = str18
                ' Start 6 strips the five characters of 'SFA: ' from the name.
                Dim eSFA As String = "---Stoff-Feld-Analyse---" & vbNewLine & "Name: " & Mid(allekSFA.Descendants("Titel").Value(), 6) & vbNewLine & "Zur Aufgabe: " & Mid(allekSFA.Descendants("ZuAufg").Value(), 4) & vbNewLine & "Feld: " & allekSFA.Descendants("F").Value() & vbNewLine & "Stoff 1: " & allekSFA.Descendants("S1").Value() & vbNewLine & "Stoff 2: " & allekSFA.Descendants("S2").Value() & vbNewLine & "Genutzer Standard: " & allekSFA.Descendants("Standard").Value() & vbNewLine
                rtbVorschau.AppendText(eSFA & vbNewLine & vbNewLine)

            ElseIf lvAuswahl.Items(esub).SubItems(1).Text = "A" Then
                Dim str9 As String = "A: " + lvAuswahl.Items(esub).SubItems(0).Text
                Dim allekA = From T In XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                                Where T.Descendants("Titel").Value() = str9
                ' Mid(…, 4) strips 'A: ' from the name.
                Dim eA As String = "---Aufgabe---" & vbNewLine & "Name: " & Mid(allekA.Descendants("Titel").Value(), 4) & vbNewLine & "Beschreibung: " & allekA.Descendants("Beschreibung").Value() & vbNewLine & "Gefunden durch: " & allekA.Descendants("Woher").Value() & vbNewLine
                rtbVorschau.AppendText(eA & vbNewLine & vbNewLine)

            ElseIf lvAuswahl.Items(esub).SubItems(1).Text = "I" Then
                Dim strI As String = "I: " + lvAuswahl.Items(esub).SubItems(0).Text
                Dim allekI = From T In XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                                Where T.Descendants("Titel").Value() = strI
                Dim eI As String = "---Idee---" & vbNewLine & "Name: " & Mid(allekI.Descendants("Titel").Value(), 4) & vbNewLine & "Beschreibung: " & allekI.Descendants("Beschreibung").Value() & vbNewLine
                ' The Gewaehlt line is written only when that element has text. Both branches then
                ' write the same Zur Aufgabe and Gefunden durch lines, with Mid(…, 4) dropping the
                ' first three characters of zu.
                If allekI.Descendants("Gewaehlt").Value() <> "" Then
                    Dim Gew As String = "Gewähltes Prinzip: " & allekI.Descendants("Gewaehlt").Value() & vbNewLine
                    Dim iaf As String = "Zur Aufgabe: " & Mid(allekI.Descendants("zu").Value(), 4) & vbNewLine & "Gefunden durch: " & allekI.Descendants("Woher").Value() & vbNewLine
                    rtbVorschau.AppendText(eI & Gew & iaf & vbNewLine & vbNewLine)
                Else
                    Dim Gew As String = Nothing
                    Dim iaf As String = "Zur Aufgabe: " & Mid(allekI.Descendants("zu").Value(), 4) & vbNewLine & "Gefunden durch: " & allekI.Descendants("Woher").Value() & vbNewLine
                    rtbVorschau.AppendText(eI & Gew & iaf & vbNewLine & vbNewLine)
                End If

            End If

        Next
    End Function

    ''' <summary>
    ''' Selecting a node does no work on its own; the node is taken into the list only when
    ''' cmdZu_Click runs.
    ''' </summary>
    Private Sub tvDB_AfterSelect(sender As Object, e As System.Windows.Forms.TreeViewEventArgs) Handles tvDB.AfterSelect

    End Sub
End Class
