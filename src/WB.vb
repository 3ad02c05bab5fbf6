''' <summary>
''' Builds a rating sheet for the components of a stored database entry, draws each component on a
''' function-versus-cost chart, and stores the sheet back in the shared XML document. Two parallel
''' sets of methods do the same work on two sets of form controls: combo, Komp and save act on the
''' creation grids, and comboAnz, KompAnz and Change act on the display grids. A combo method must
''' run first, because it fills the cost grid and both normalization grids with one row per
''' component in the same order, and the Komp method then pairs those grids by row index. Each Komp
''' method rebuilds the shared max and feld lookup table from the current main grid before it turns
''' ratings into points, so the two sets can use that shared state in turn. save and Change write an
''' Eintrag with ID WB and the source title under Datenbank, then save the whole file to
''' Hauptfenster.Pfad.
''' </summary>
Public Class WB
    ''' <summary>
    ''' Highest A number found among the main grid's ratings. maxi or maxiAnz sets it, and it is the
    ''' upper bound when reading feld.
    ''' </summary>
    Private Shared max As Integer
    ''' <summary>
    ''' Lookup table filled from row 1 to max. Columns 0 and 1 hold the upper- and lower-case rating
    ''' text, and column 2 holds its points as a string. Row 0 is not written here, and rows above
    ''' max may still hold values from an earlier, larger run.
    ''' </summary>
    Private Shared feld(150, 2) As String
    'Privater Variablendefinitionsteil
    Public Shared Function aZahl()
        ' Fills feld in reverse so that lower A numbers earn more points. With max 3, row 1 is
        ' A3/a3 worth 1, row 2 is A2/a2 worth 2 and row 3 is A1/a1 worth 3.
        max = maxi()
        Dim s = max
        For i = 1 To max
            feld(i, 0) = "A" & s
            feld(i, 1) = "a" & s
            feld(i, 2) = i
            s -= 1
        Next
    End Function

    ''' <summary>
    ''' Loads the components and items of the entry whose Titel equals cbWBinh.Text and lays out the
    ''' grids Komp needs. The main and cost grids are emptied first, so calling it again replaces
    ''' earlier input.
    ''' </summary>
    Public Shared Function combo()
        Hauptfenster.dgvWBMain.Rows.Clear()
        Hauptfenster.dgvWBKosten.Rows.Clear()
        Dim i As Integer = 0
        'Privater Subroutenteil
        Dim FA =
                     From MainDoc In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                     Where MainDoc...<Titel>.Value = Hauptfenster.cbWBinh.Text
                     Select MainDoc
        ' Component names from every Komp element of the matched entry, in document order. This
        ' order fixes the row order of the cost grid and both normalization grids. If no Titel
        ' matches, the list stays empty and no grid gets rows.
        Dim SollA As New List(Of String)
        For Each A In FA.Descendants("Komp")
            SollA.Add(A.Value)
        Next
        For Each B In FA.Descendants("Item")
            ' Each Item value holds fields separated by "!=!". The first field is the component
            ' name, and only items of a listed component are shown. A matched Item needs at least
            ' three fields, or reading str(2) raises an index error.
            Dim str() As String = Split(B.Value, "!=!")
            If SollA.Contains(str(0)) = True Then
                Hauptfenster.dgvWBMain.Rows.Add()
                ' Rows are added only on a match, so i always points at the newest row. The cell
                ' text is the three fields joined by spaces, and its first word is what Komp later
                ' compares with the component names.
                Hauptfenster.dgvWBMain.Rows(i).Cells(0).Value = str(0) & " " & str(1) & " " & str(2)
                'str(0) =A  str(1)=a  str(2)=  -  oder a-großes a
                i += 1
            End If
        Next

        'Doppelte herausfiltern

        Dim List As New List(Of String)
        For Each item As DataGridViewRow In Hauptfenster.dgvWBMain.Rows
            Dim str() As String = Split(item.Cells(0).Value, " ")
            If str(0) <> "" Then
                If List.Contains(str(0)) <> True Then
                    List.Add(str(0))
                End If
            End If
        Next
        'In Kosten übertragen
        i = 0
        ' One cost row per component. Cells 1 to 3 are left for the user to enter cost figures,
        ' which Komp reads.
        For Each b In SollA
            Hauptfenster.dgvWBKosten.Rows.Add()
            Hauptfenster.dgvWBKosten.Rows(i).Cells(0).Value = b
            i += 1
        Next
        'In Normierung übertragen
        Hauptfenster.dgvWBFunkNorm.Rows.Clear()
        Hauptfenster.dgvWBKostenNorm.Rows.Clear()
        For Each item As DataGridViewRow In Hauptfenster.dgvWBMain.Rows
            Dim str() As String = Split(item.Cells(0).Value, " ")
            If str(0) <> "" Then
                If List.Contains(str(0)) <> True Then
                    List.Add(str(0))
                End If
            End If
        Next
        i = 0
        ' The function and cost normalization grids get the same names in the same order as the
        ' cost grid, so row k means the same component in all three. Komp plots a function row
        ' against the cost row at the same index.
        For Each b In SollA
            Hauptfenster.dgvWBFunkNorm.Rows.Add()
            Hauptfenster.dgvWBFunkNorm.Rows(i).Cells(0).Value = b
            i += 1
        Next
        i = 0
        For Each b In SollA
            Hauptfenster.dgvWBKostenNorm.Rows.Add()
            Hauptfenster.dgvWBKostenNorm.Rows(i).Cells(0).Value = b
            i += 1
        Next
    End Function

    ''' <summary>
    ''' Turns ratings into points, sums them per component, scales function totals and cost sums to
    ''' 0 to 10, and draws each component on plnGraph. It expects combo to have run and cost cells 1
    ''' to 3 to hold numbers.
    ''' </summary>
    Public Shared Function Komp()
        ' Rebuilds max and feld from the current main grid, so the points match the ratings
        ' entered now.
        aZahl()
        Dim j As Integer
        Dim a As Integer
        For Each row As DataGridViewRow In Hauptfenster.dgvWBMain.Rows
            ' Points per rating with max 3: B and b give 5 (max + 2), Ad, ad and AD give 3 like
            ' A1, A2 gives 2 and A3 gives 1. Any other text leaves cell 2 as it was. feld holds
            ' strings, so feld(max, 2) + 2 is numeric addition here.
            If row.Cells(1).Value = "B" Or row.Cells(1).Value = "b" Then
                row.Cells(2).Value = feld(max, 2) + 2
            Else
                If row.Cells(1).Value = "Ad" Or row.Cells(1).Value = "ad" Or row.Cells(1).Value = "AD" Then
                    row.Cells(2).Value = feld(max, 2)
                Else
                    ' Compares the exact text with both case forms in feld, so A2 and a2 match. A
                    ' rating such as A02 gets no points, even though maxi counts it as 2.
                    If Mid(row.Cells(1).Value, 1, 1) = "A" Or Mid(row.Cells(1).Value, 1, 1) = "a" Then
                        For a = 0 To max
                            If row.Cells(1).Value = feld(a, 0) Or row.Cells(1).Value = feld(a, 1) Then
                                row.Cells(2).Value = feld(a, 2)
                            End If
                        Next
                    End If
                End If
            End If
        Next

        'Bruch ausarbeiten
        j = 0
        ' Adds cells 1 to 3 of each named cost row. Every point is turned into a comma first,
        ' because CDbl parses by the current culture; an empty or non-numeric cell raises a
        ' conversion error. j counts only named rows, so the sums go to consecutive KostenNorm
        ' rows, for example 1.5 + 2 + 0.5 = 4.
        For Each c As DataGridViewRow In Hauptfenster.dgvWBKosten.Rows
            If c.Cells(0).Value <> "" Then
                Dim Cost As Double = CDbl(Replace(c.Cells(1).Value, ".", ",")) + CDbl(Replace(c.Cells(2).Value, ".", ",")) + CDbl(Replace(c.Cells(3).Value, ".", ","))
                Hauptfenster.dgvWBKostenNorm.Rows(j).Cells(1).Value = Cost
                j += 1
            End If
        Next
        'Normieren Kosten
        j = Hauptfenster.dgvWBKosten.RowCount - 1 '0 bis j 
        ' One slot per cost row. Names are placed by their cost-grid row index, so each
        ' component's total lands at the same index.
        Dim Werte(j, 1) As String
        Dim t As Integer = 0
        'Zuordnungsliste etablieren
        For Each kRow As DataGridViewRow In Hauptfenster.dgvWBKosten.Rows
            If kRow.Cells(0).Value <> "" Then
                Werte(t, 0) = kRow.Cells(0).Value
            End If
            t += 1
        Next
        ' Sums points per component. Each main row whose first word equals a name in Werte adds
        ' its cell 2 to that slot, which starts as Nothing and is read by CInt as 0. With max 3,
        ' rows rated A1 and B for the same component give 3 + 5 = 8, stored back as text.
        For Each l As DataGridViewRow In Hauptfenster.dgvWBMain.Rows
            For Z = 0 To j
                Dim str() As String = Split(l.Cells(0).Value, " ")
                If str(0) <> "" Then
                    If str(0) = Werte(Z, 0) Then
                        Werte(Z, 1) = CInt(Werte(Z, 1)) + l.Cells(2).Value
                    End If
                End If
            Next
        Next
        'Zuordnung zur Kosten Spalte
        For Each o As DataGridViewRow In Hauptfenster.dgvWBFunkNorm.Rows
            For z = 0 To j
                ' Copies each total to the function grid row with the same name. Names without
                ' points stay empty until the next loop sets them to 0.
                If Werte(z, 0) = o.Cells(0).Value Then
                    o.Cells(1).Value = Werte(z, 1)
                End If

            Next
        Next
        'Alle leeren mit 0 füllen
        For Each p As DataGridViewRow In Hauptfenster.dgvWBFunkNorm.Rows
            If p.Cells(0).Value <> "" Then
                If p.Cells(1).Value = "" Then
                    p.Cells(1).Value = "0"
                End If
            End If
        Next
        'Erstmal für ungerade
        Dim FunkGraph As Graphics = Hauptfenster.plnGraph.CreateGraphics()
        ' Draws straight onto the panel's surface, so the picture is not kept. Anything that
        ' repaints the panel clears it until Komp runs again.
        FunkGraph.Clear(Color.White)
        ' Ein Pen- und Font-Objekt erzeugen
        Dim Stift As New Pen(Brushes.Black, 2)
        Dim Font1 As New Font("Arial", 8)
        Dim Font2 As New Font("Arial", 9, FontStyle.Bold)
        ' Textausrichtung
        Dim rechts As New StringFormat()
        ' rechts centres text on its point both ways. links puts text to the left of its point,
        ' vertically centred, and is used only for the 0 at the origin.
        rechts.Alignment = StringAlignment.Center
        rechts.LineAlignment = StringAlignment.Center
        Dim links As New StringFormat()
        links.Alignment = StringAlignment.Far
        links.LineAlignment = StringAlignment.Center
        ' Linien, Rechtecke und Buchstabe zeichnen

        FunkGraph.DrawString("Funktion", Font2, Brushes.Black, 95, 9, rechts)
        FunkGraph.DrawString("0", Font1, Brushes.Black, 55, 260, links)
        FunkGraph.DrawString("Kosten", Font2, Brushes.Black, 320, 260, rechts)

        ' The axes meet at (60, 250), the chart origin. The plot uses 20 pixels per rating unit,
        ' so a rating of 10 reaches x 260 and y 50, where the 10 labels stand.
        FunkGraph.DrawLine(Stift, 60, 10, 60, 260)
        FunkGraph.DrawLine(Stift, 50, 250, 300, 250)

        'Pfeile
        FunkGraph.DrawLine(Stift, 62, 17, 62, 21)
        FunkGraph.DrawLine(Stift, 61, 13, 61, 21)
        FunkGraph.DrawLine(Stift, 58, 17, 58, 21)
        FunkGraph.DrawLine(Stift, 59, 13, 59, 21)
        FunkGraph.DrawLine(Stift, 293, 252, 288, 252)
        FunkGraph.DrawLine(Stift, 297, 251, 288, 251)
        FunkGraph.DrawLine(Stift, 293, 248, 288, 248)
        FunkGraph.DrawLine(Stift, 297, 249, 288, 249)
        'Liniern oben
        FunkGraph.DrawLine(Stift, 110, 250, 110, 255)
        ' Ticks mark 2.5, 5, 7.5 and 10 on the cost axis and 2.5, 5 and 7.5 on the function axis.
        ' The lines at x 160 and y 150 run across the plot and split it into four quadrants at
        ' rating 5.
        FunkGraph.DrawLine(Stift, 160, 50, 160, 255)
        FunkGraph.DrawLine(Stift, 210, 250, 210, 255)
        FunkGraph.DrawLine(Stift, 260, 250, 260, 255)
        FunkGraph.DrawLine(Stift, 60, 200, 55, 200)
        FunkGraph.DrawLine(Stift, 260, 150, 55, 150)
        FunkGraph.DrawLine(Stift, 60, 100, 55, 100)
        FunkGraph.DrawLine(Stift, 60, 50, 55, 50)


        'Normwert aufzeichnen
        Dim MaxFunkNorm As Double = Hauptfenster.dgvWBFunkNorm.Rows(0).Cells(2).Value
        For Each u As DataGridViewRow In Hauptfenster.dgvWBFunkNorm.Rows
            MaxFunkNorm = Math.Max(MaxFunkNorm, u.Cells(2).Value)
        Next
        Dim MaxKostenNorm As Double = Hauptfenster.dgvWBKostenNorm.Rows(0).Cells(2).Value
        For Each v As DataGridViewRow In Hauptfenster.dgvWBKostenNorm.Rows
            MaxKostenNorm = Math.Max(MaxKostenNorm, v.Cells(2).Value)
        Next

        ' The axis labels here are fixed at 10 and 5, matching the 20-pixel scale.
        FunkGraph.DrawString("10", Font2, Brushes.Black, 260, 262, rechts)
        FunkGraph.DrawString("5", Font2, Brushes.Black, 160, 262, rechts)
        FunkGraph.DrawString("10", Font2, Brushes.Black, 40, 50, rechts)
        FunkGraph.DrawString("5", Font2, Brushes.Black, 40, 150, rechts)

        'größte
        Dim n As Integer = 0
        ' This loop keeps the largest function total, and row n holds it. Each
        ' rating is a row's share of that total times 10, so totals 2, 4 and 8 rate 2.5, 5.0 and
        ' 10.0. If every total is 0, every rating is 0.0.
        Dim Groesste As Double = Hauptfenster.dgvWBFunkNorm.Rows(0).Cells(1).Value
        For Each m As DataGridViewRow In Hauptfenster.dgvWBFunkNorm.Rows
            If m.Cells(1).Value > Groesste Then
                Groesste = m.Cells(1).Value
                n = m.Index
            End If
        Next
        Dim Hoechstwert As Integer = Hauptfenster.dgvWBFunkNorm.Rows(n).Cells(1).Value
        For Each x As DataGridViewRow In Hauptfenster.dgvWBFunkNorm.Rows
            If x.Cells(0).Value <> "" Then
                x.Cells(2).Value = Format(If(Hoechstwert = 0, 0, (x.Cells(1).Value / Hoechstwert) * 10), "0.0")
            End If
        Next

        ' Costs are rated the same way against the largest sum, so sums 50 and 200 rate 2.5 and
        ' 10.0. Hoechstwert2 is a Double, so fractional sums keep their value.
        Dim n2 As Double = 0
        Dim Groesste2 As Double = Hauptfenster.dgvWBKostenNorm.Rows(0).Cells(1).Value
        For Each y As DataGridViewRow In Hauptfenster.dgvWBKostenNorm.Rows
            If y.Cells(1).Value > Groesste2 Then
                Groesste2 = y.Cells(1).Value
                n2 = y.Index
            End If
        Next
        Dim Hoechstwert2 As Double = Hauptfenster.dgvWBKostenNorm.Rows(n2).Cells(1).Value
        For Each z As DataGridViewRow In Hauptfenster.dgvWBKostenNorm.Rows
            If z.Cells(0).Value <> "" Then
                z.Cells(2).Value = Format(If(Hoechstwert2 = 0, 0, (z.Cells(1).Value / Hoechstwert2) * 10), "0.0")
            End If
        Next
        ' k walks the cost grid alongside the function grid and pairs rows by position, as laid
        ' out in combo. A mark with function rating 5 and cost rating 2.5 lands at x 60 + 50 = 110
        ' and y 250 - 100 = 150.
        Dim k As Integer = 0
        For Each A1 As DataGridViewRow In Hauptfenster.dgvWBFunkNorm.Rows
            If A1.Cells(0).Value <> Nothing Then
                Dim posy As Double = 250 - (A1.Cells(2).Value * 20)
                Dim inhalt As String = "X"
                Dim posx As Double = 60 + (Hauptfenster.dgvWBKostenNorm.Rows(k).Cells(2).Value * 20)
                FunkGraph.DrawString(inhalt, Font2, Brushes.Red, posx, posy, rechts)
                inhalt = A1.Cells(0).Value
                ' The name is drawn 10 pixels below the X and shifted right by 4 pixels per
                ' character. With centred alignment, a six-letter name moves 24 pixels, which
                ' keeps longer names to the right of the mark.
                posy = posy + 10
                posx = posx + (inhalt.Length * 4)
                FunkGraph.DrawString(inhalt, Font2, Brushes.Red, posx, posy, rechts)
                k = k + 1

            End If
        Next
        ' Releases the drawing surface and the pen, fonts and formats created here. The shared
        ' Brushes are not part of this list.
        For Each Objekt As IDisposable In {FunkGraph, Stift, Font1, Font2, rechts, links}
            Objekt.Dispose()
        Next


    End Function

    ''' <summary>
    ''' Scans ratings that start with A or a, leaving out the Ad and B forms, and returns the
    ''' largest number after the first letter, so A1, a4 and A2 give 4. The result also lands in the
    ''' shared max. With no A ratings it returns 0, and a rating such as Ax makes CInt fail.
    ''' </summary>
    Public Shared Function maxi()
        max = 0
        For Each row As DataGridViewRow In Hauptfenster.dgvWBMain.Rows
            If row.Cells(1).Value <> "Ad" And row.Cells(1).Value <> "ad" And row.Cells(1).Value <> "AD" And row.Cells(1).Value <> "B" And row.Cells(1).Value <> "b" Then
                If Mid(row.Cells(1).Value, 1, 1) = "A" Or Mid(row.Cells(1).Value, 1, 1) = "a" Then
                    max = Math.Max(max, CInt(Mid(row.Cells(1).Value, 2)))
                End If
            End If
        Next
        Return max
    End Function
    'In Master Anzeigen Speichern
    Public Shared Function save()
        ' Returns before anything is built when TitelVergeben is true for the entered name, so
        ' neither the file nor the tree changes.
        If TitelVergeben(Hauptfenster.tbWBName.Text) Then Exit Function
        ' Single throws unless the document has exactly one Datenbank element.
        Dim MainDoc = Hauptfenster.XDocDB.Descendants("Datenbank").Single()
        Dim Eintrag As New XElement("Eintrag")

        Dim Name As New XElement("Titel", Hauptfenster.tbWBName.Text)
        Eintrag.Add(Name)
        Dim ID As New XElement("ID", "WB")
        Eintrag.Add(ID)
        Dim VonFA As New XElement("VonFA", Hauptfenster.cbWBinh.Text)
        Eintrag.Add(VonFA)

        ' Each main row with text becomes a Main element that holds the row text and its rating
        ' joined by "!=!". The points in cell 2 are not stored.
        For Each Komp As DataGridViewRow In Hauptfenster.dgvWBMain.Rows
            If Komp.Cells(0).Value <> "" Then
                Dim str As String = Komp.Cells(0).Value
                Dim Item As String = Komp.Cells(1).Value
                Dim Main As New XElement("Main", str & "!=!" & Item)
                Eintrag.Add(Main)
            End If
        Next
        ' Each named cost row becomes a Cost element made of the name and the three cost cells
        ' joined by "!=!". The cells are kept as entered, before any point-to-comma change.
        For Each Komp As DataGridViewRow In Hauptfenster.dgvWBKosten.Rows
            If Komp.Cells(0).Value <> "" Then
                Dim K1 As String = Komp.Cells(0).Value
                Dim K2 As String = Komp.Cells(1).Value
                Dim K3 As String = Komp.Cells(2).Value
                Dim K4 As String = Komp.Cells(3).Value
                Dim Cost As New XElement("Cost", K1 & "!=!" & K2 & "!=!" & K3 & "!=!" & K4)
                Eintrag.Add(Cost)
            End If
        Next

        ' Appends the new entry; a title already in use was refused above. The whole document is
        ' then written to Pfad.
        MainDoc.Add(Eintrag)
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
        Dim neuerKnoten As TreeNode
        ' The new title is added under the first root node of tvControll and selected, and the
        ' name box is then cleared for the next entry.
        neuerKnoten = Hauptfenster.tvControll.Nodes(0).Nodes.Add(Hauptfenster.tbWBName.Text)
        Hauptfenster.tvControll.SelectedNode = neuerKnoten
        Hauptfenster.cmdWBBack.Visible = True
        Hauptfenster.tbWBName.Text = Nothing
    End Function
    'Das ganze nochmal für Anzeigen
    Public Shared Function aZahlAnz()
        ' Builds the same table as aZahl, but from the display grid. Both methods write the shared
        ' max and feld, so whichever ran last decides the table.
        max = maxiAnz()
        Dim s = max
        For i = 1 To max
            feld(i, 0) = "A" & s
            feld(i, 1) = "a" & s
            feld(i, 2) = i
            s -= 1
        Next
    End Function

    ''' <summary>
    ''' Same scan as maxi, over dgvWBMainAnz.
    ''' </summary>
    Public Shared Function maxiAnz()
        max = 0
        For Each row As DataGridViewRow In Hauptfenster.dgvWBMainAnz.Rows
            If row.Cells(1).Value <> "Ad" And row.Cells(1).Value <> "ad" And row.Cells(1).Value <> "AD" And row.Cells(1).Value <> "B" And row.Cells(1).Value <> "b" Then
                If Mid(row.Cells(1).Value, 1, 1) = "A" Or Mid(row.Cells(1).Value, 1, 1) = "a" Then
                    max = Math.Max(max, CInt(Mid(row.Cells(1).Value, 2)))
                End If
            End If
        Next
        Return max
    End Function
    'Komboboxen anzeigen
    Public Shared Function comboAnz()
        ' Fills the display grids from the entry whose Titel equals cbWBinhAnz.Text, in the same
        ' component order that combo uses.
        Hauptfenster.dgvWBMainAnz.Rows.Clear()
        Hauptfenster.dgvWBKostenAnz.Rows.Clear()
        Dim i As Integer = 0
        Dim FA =
                     From MainDoc In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                     Where MainDoc...<Titel>.Value = Hauptfenster.cbWBinhAnz.Text
                     Select MainDoc
        Dim SollA As New List(Of String)
        For Each A In FA.Descendants("Komp")
            SollA.Add(A.Value)
        Next
        For Each B In FA.Descendants("Item")
            ' Unlike combo, a row is added for every Item, while i advances only on a match.
            ' Matched text fills rows from the top, and each unmatched Item leaves a blank row at
            ' the end, which the empty-text checks in KompAnz and Change skip.
            Hauptfenster.dgvWBMainAnz.Rows.Add()
            Dim str() As String = Split(B.Value, "!=!")
            If SollA.Contains(str(0)) = True Then
                Hauptfenster.dgvWBMainAnz.Rows(i).Cells(0).Value = str(0) & " " & str(1) & " " & str(2)
                'str(0) =A  str(1)=a  str(2)=  -  oder a-großes a
                i += 1
            End If
        Next

        'Doppelte herausfiltern

        Dim List As New List(Of String)
        For Each item As DataGridViewRow In Hauptfenster.dgvWBMainAnz.Rows
            Dim str() As String = Split(item.Cells(0).Value, " ")
            If str(0) <> "" Then
                If List.Contains(str(0)) <> True Then
                    List.Add(str(0))
                End If
            End If
        Next
        'In Kosten übertragen
        i = 0
        For Each b In SollA
            Hauptfenster.dgvWBKostenAnz.Rows.Add()
            Hauptfenster.dgvWBKostenAnz.Rows(i).Cells(0).Value = b
            i += 1
        Next
        'In Normierung übertragen
        Hauptfenster.dgvWBFunkNormAnz.Rows.Clear()
        Hauptfenster.dgvWBKostenNormAnz.Rows.Clear()
        For Each item As DataGridViewRow In Hauptfenster.dgvWBMainAnz.Rows
            Dim str() As String = Split(item.Cells(0).Value, " ")
            If str(0) <> "" Then
                If List.Contains(str(0)) <> True Then
                    List.Add(str(0))
                End If
            End If
        Next
        i = 0
        ' Same layout as combo, so KompAnz can pair function and cost rows by index.
        For Each b In SollA
            Hauptfenster.dgvWBFunkNormAnz.Rows.Add()
            Hauptfenster.dgvWBFunkNormAnz.Rows(i).Cells(0).Value = b
            i += 1
        Next
        i = 0
        For Each b In SollA
            Hauptfenster.dgvWBKostenNormAnz.Rows.Add()
            Hauptfenster.dgvWBKostenNormAnz.Rows(i).Cells(0).Value = b
            i += 1
        Next
    End Function

    ''' <summary>
    ''' Repeats Komp on the display grids and plnGraphAnz, except that the axis labels come from the
    ''' computed ratings.
    ''' </summary>
    Public Shared Function KompAnz()
        ' Rebuilds max and feld from the display grid before any rating is turned into points.
        aZahlAnz()
        Dim j As Integer
        Dim a As Integer
        For Each row As DataGridViewRow In Hauptfenster.dgvWBMainAnz.Rows
            If row.Cells(1).Value = "B" Or row.Cells(1).Value = "b" Then
                row.Cells(2).Value = feld(max, 2) + 2
            Else
                If row.Cells(1).Value = "Ad" Or row.Cells(1).Value = "ad" Or row.Cells(1).Value = "AD" Then
                    row.Cells(2).Value = feld(max, 2)
                Else
                    If Mid(row.Cells(1).Value, 1, 1) = "A" Or Mid(row.Cells(1).Value, 1, 1) = "a" Then
                        For a = 0 To max
                            If row.Cells(1).Value = feld(a, 0) Or row.Cells(1).Value = feld(a, 1) Then
                                row.Cells(2).Value = feld(a, 2)
                            End If
                        Next

                    End If
                End If
            End If
        Next

        'Bruch ausarbeiten
        j = 0
        For Each c As DataGridViewRow In Hauptfenster.dgvWBKostenAnz.Rows
            If c.Cells(0).Value <> "" Then
                Dim Cost As Double = CDbl(Replace(c.Cells(1).Value, ".", ",")) + CDbl(Replace(c.Cells(2).Value, ".", ",")) + CDbl(Replace(c.Cells(3).Value, ".", ","))
                Hauptfenster.dgvWBKostenNormAnz.Rows(j).Cells(1).Value = Cost
                j += 1
            End If
        Next
        'Normieren Kosten
        j = Hauptfenster.dgvWBKostenAnz.RowCount - 1 '0 bis j 
        ' One slot per display cost row, with each name placed by its row index as in Komp.
        Dim Werte(j, 1) As String
        Dim t As Integer = 0
        'Zuordnungsliste etablieren
        For Each kRow As DataGridViewRow In Hauptfenster.dgvWBKostenAnz.Rows
            If kRow.Cells(0).Value <> "" Then
                Werte(t, 0) = kRow.Cells(0).Value
            End If
            t += 1
        Next
        For Each l As DataGridViewRow In Hauptfenster.dgvWBMainAnz.Rows
            For Z = 0 To j
                Dim str() As String = Split(l.Cells(0).Value, " ")
                If str(0) <> "" Then
                    If str(0) = Werte(Z, 0) Then
                        Werte(Z, 1) = CInt(Werte(Z, 1)) + l.Cells(2).Value
                    End If
                End If
            Next
        Next
        'Zuordnung zur Kosten Spalte
        For Each o As DataGridViewRow In Hauptfenster.dgvWBFunkNormAnz.Rows
            For z = 0 To j
                If Werte(z, 0) = o.Cells(0).Value Then
                    o.Cells(1).Value = Werte(z, 1)
                End If

            Next
        Next
        'Alle leeren mit 0 füllen
        For Each p As DataGridViewRow In Hauptfenster.dgvWBFunkNormAnz.Rows
            If p.Cells(0).Value <> "" Then
                If p.Cells(1).Value = "" Then
                    p.Cells(1).Value = "0"
                End If
            End If
        Next
        'Erstmal für ungerade
        Dim FunkGraph As Graphics = Hauptfenster.plnGraphAnz.CreateGraphics()
        FunkGraph.Clear(Color.White)
        ' Ein Pen- und Font-Objekt erzeugen
        Dim Stift As New Pen(Brushes.Black, 2)
        Dim Font1 As New Font("Arial", 8)
        Dim Font2 As New Font("Arial", 9, FontStyle.Bold)
        ' Textausrichtung
        Dim rechts As New StringFormat()
        rechts.Alignment = StringAlignment.Center
        rechts.LineAlignment = StringAlignment.Center
        Dim links As New StringFormat()
        links.Alignment = StringAlignment.Far
        links.LineAlignment = StringAlignment.Center
        ' Linien, Rechtecke und Buchstabe zeichnen

        FunkGraph.DrawString("Funktion", Font2, Brushes.Black, 95, 9, rechts)
        FunkGraph.DrawString("0", Font1, Brushes.Black, 55, 260, links)
        FunkGraph.DrawString("Kosten", Font2, Brushes.Black, 320, 260, rechts)

        FunkGraph.DrawLine(Stift, 60, 10, 60, 260)
        FunkGraph.DrawLine(Stift, 50, 250, 300, 250)

        'Pfeile
        FunkGraph.DrawLine(Stift, 62, 17, 62, 21)
        FunkGraph.DrawLine(Stift, 61, 13, 61, 21)
        FunkGraph.DrawLine(Stift, 58, 17, 58, 21)
        FunkGraph.DrawLine(Stift, 59, 13, 59, 21)
        FunkGraph.DrawLine(Stift, 293, 252, 288, 252)
        FunkGraph.DrawLine(Stift, 297, 251, 288, 251)
        FunkGraph.DrawLine(Stift, 293, 248, 288, 248)
        FunkGraph.DrawLine(Stift, 297, 249, 288, 249)
        'Liniern oben
        FunkGraph.DrawLine(Stift, 110, 250, 110, 255)
        FunkGraph.DrawLine(Stift, 160, 50, 160, 255)
        FunkGraph.DrawLine(Stift, 210, 250, 210, 255)
        FunkGraph.DrawLine(Stift, 260, 250, 260, 255)
        FunkGraph.DrawLine(Stift, 60, 200, 55, 200)
        FunkGraph.DrawLine(Stift, 260, 150, 55, 150)
        FunkGraph.DrawLine(Stift, 60, 100, 55, 100)
        FunkGraph.DrawLine(Stift, 60, 50, 55, 50)


        'größte
        Dim n As Integer = 0
        Dim Groesste As Double = Hauptfenster.dgvWBFunkNormAnz.Rows(0).Cells(1).Value
        For Each m As DataGridViewRow In Hauptfenster.dgvWBFunkNormAnz.Rows
            If m.Cells(1).Value > Groesste Then
                Groesste = m.Cells(1).Value
                n = m.Index
            End If
        Next
        Dim Hoechstwert As Integer = Hauptfenster.dgvWBFunkNormAnz.Rows(n).Cells(1).Value
        For Each x As DataGridViewRow In Hauptfenster.dgvWBFunkNormAnz.Rows
            If x.Cells(0).Value <> "" Then
                x.Cells(2).Value = Format(If(Hoechstwert = 0, 0, (x.Cells(1).Value / Hoechstwert) * 10), "0.0")
            End If
        Next

        Dim n2 As Double = 0
        Dim Groesste2 As Double = Hauptfenster.dgvWBKostenNormAnz.Rows(0).Cells(1).Value
        For Each y As DataGridViewRow In Hauptfenster.dgvWBKostenNormAnz.Rows
            If y.Cells(1).Value > Groesste2 Then
                Groesste2 = y.Cells(1).Value
                n2 = y.Index
            End If
        Next
        Dim Hoechstwert2 As Double = Hauptfenster.dgvWBKostenNormAnz.Rows(n2).Cells(1).Value
        For Each z As DataGridViewRow In Hauptfenster.dgvWBKostenNormAnz.Rows
            If z.Cells(0).Value <> "" Then
                z.Cells(2).Value = Format(If(Hoechstwert2 = 0, 0, (z.Cells(1).Value / Hoechstwert2) * 10), "0.0")
            End If
        Next
        'Normwert aufzeichnen
        Dim MaxFunkNorm As Double = Hauptfenster.dgvWBFunkNormAnz.Rows(0).Cells(2).Value
        'Für diesen Fall auch die Ziffern auf den Achsen anpassen
        For Each u As DataGridViewRow In Hauptfenster.dgvWBFunkNormAnz.Rows
            MaxFunkNorm = Math.Max(MaxFunkNorm, u.Cells(2).Value)
        Next
        Dim MaxKostenNorm As Double = Hauptfenster.dgvWBKostenNormAnz.Rows(0).Cells(2).Value
        For Each v As DataGridViewRow In Hauptfenster.dgvWBKostenNormAnz.Rows
            MaxKostenNorm = Math.Max(MaxKostenNorm, v.Cells(2).Value)
        Next

        ' Half the largest rating, rounded to one decimal through Format and read back into a
        ' Double, so a largest rating of 10.0 gives 5. When a grid's largest value is nonzero its
        ' own rating is 10.0, so the labels read 10 and 5 as in Komp; if all values are 0, they
        ' read 0.
        Dim A2ix As Double = MaxFunkNorm / 2
        A2ix = Format(A2ix, "0.0")
        Dim A2iy As Double = MaxKostenNorm / 2
        A2iy = Format(A2iy, "0.0")

        ' In place of the fixed 10 and 5, these axis labels show the largest rating in cell 2 and
        ' half of it, to one decimal, read after the ratings above are computed.
        FunkGraph.DrawString(MaxKostenNorm.ToString, Font2, Brushes.Black, 260, 262, rechts)
        FunkGraph.DrawString(A2iy.ToString, Font2, Brushes.Black, 160, 262, rechts)
        FunkGraph.DrawString(MaxFunkNorm.ToString, Font2, Brushes.Black, 40, 50, rechts)
        FunkGraph.DrawString(A2ix, Font2, Brushes.Black, 40, 150, rechts)

        ' Marks are placed exactly as in Komp, pairing each function row with cost row k.
        Dim k As Integer = 0
        For Each A1 As DataGridViewRow In Hauptfenster.dgvWBFunkNormAnz.Rows
            If A1.Cells(0).Value <> Nothing Then
                Dim posy As Double = 250 - (A1.Cells(2).Value * 20)
                Dim inhalt As String = "X"
                Dim posx As Double = 60 + (Hauptfenster.dgvWBKostenNormAnz.Rows(k).Cells(2).Value * 20)
                FunkGraph.DrawString(inhalt, Font2, Brushes.Red, posx, posy, rechts)
                inhalt = A1.Cells(0).Value
                posy = posy + 10
                posx = posx + (inhalt.Length * 4)
                FunkGraph.DrawString(inhalt, Font2, Brushes.Red, posx, posy, rechts)
                k = k + 1

            End If
        Next
        For Each Objekt As IDisposable In {FunkGraph, Stift, Font1, Font2, rechts, links}
            Objekt.Dispose()
        Next


    End Function
    ''' <summary>
    ''' Replaces the shown entry: it removes the entry, renames the selected tree node to
    ''' tbWBNameAnz.Text, appends an entry rebuilt from the display grids, and saves. A node must be
    ''' selected. Unlike save, the new title is not checked with TitelVergeben. If no Eintrag
    ''' matches, nothing is removed and the new entry is still appended.
    ''' </summary>
    Public Shared Function Change()
        Dim MainDoc2 = From Doc In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag")
                       Where (Doc...<Titel>.Value = Hauptfenster.tvControll.SelectedNode.Text)
                       Select Doc
        ' Removes the first Eintrag whose Titel matches the selected node, the one shown. The
        ' rebuilt entry is then appended at the end of Datenbank.
        MainDoc2.Take(1).Remove()
        ' The node text changes only after Remove has enumerated the query. That query reads the
        ' selected node's text when it runs, so it still matched the old title.
        Hauptfenster.tvControll.SelectedNode.Text = Hauptfenster.tbWBNameAnz.Text
        Dim MainDoc = Hauptfenster.XDocDB.Descendants("Datenbank").Single()
        Dim Eintrag As New XElement("Eintrag")

        Dim Name As New XElement("Titel", Hauptfenster.tbWBNameAnz.Text)
        Eintrag.Add(Name)
        Dim ID As New XElement("ID", "WB")
        Eintrag.Add(ID)
        Dim VonFA As New XElement("VonFA", Hauptfenster.cbWBinhAnz.Text)
        Eintrag.Add(VonFA)

        ' Main and Cost elements are written in the same format as save, but from the display
        ' grids.
        For Each Komp As DataGridViewRow In Hauptfenster.dgvWBMainAnz.Rows
            If Komp.Cells(0).Value <> "" Then
                Dim str As String = Komp.Cells(0).Value
                Dim Item As String = Komp.Cells(1).Value
                Dim Main As New XElement("Main", str & "!=!" & Item)
                Eintrag.Add(Main)
            End If
        Next
        For Each Komp As DataGridViewRow In Hauptfenster.dgvWBKostenAnz.Rows
            If Komp.Cells(0).Value <> "" Then
                Dim K1 As String = Komp.Cells(0).Value
                Dim K2 As String = Komp.Cells(1).Value
                Dim K3 As String = Komp.Cells(2).Value
                Dim K4 As String = Komp.Cells(3).Value
                Dim Cost As New XElement("Cost", K1 & "!=!" & K2 & "!=!" & K3 & "!=!" & K4)
                Eintrag.Add(Cost)
            End If
        Next

        MainDoc.Add(Eintrag)
        ' Writes the whole document, with the old entry removed and the new one added, to Pfad.
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
    End Function
End Class
