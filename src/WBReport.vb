''' <summary>
''' The Shared methods work on the grids of the default WBReport instance; combo must fill them
''' before paint reads them.
''' </summary>
Public Class WBReport

    ''' <summary>
    ''' Rows 1 to max hold an A code, its lower-case form and its level, so max must stay at or
    ''' below 150.
    ''' </summary>
    Private Shared feld(150, 2) As String ' Field for Values B and A in a Function in the WB
    Private Shared max As Integer ' max Counter for the A and B Values in the WB1

    ''' <summary>
    ''' Components and Items come from the FA entry; Main and Cost values come from the WB entry.
    ''' </summary>
    Public Shared Function combo(ByVal FA As String, ByVal WB As String) ' Open Function
        WBReport.wbrep1.Rows.Clear() ' clear Datagridview 1
        WBReport.wbrep2.Rows.Clear() ' clear Datagridview 2
        Dim counter As Integer = 0 ' counter = 0 for the Rowcount for Datagridview 1
        Dim faEintrag = From b In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
        Where b.Descendants("Titel").Value = FA Select b ' search in the XML for the fitting FA's
        Dim wbEintrag = From b In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
        Where b.Descendants("Titel").Value = WB Select b
        ' search in the XML for the fitting WB's
        ' titel in FA in Funktion ?
        Dim testList As New List(Of String) ' List for All Functions in the WB
        For Each kompNode In faEintrag.Descendants("Komp") ' search all Function comps in the FA
            testList.Add(kompNode.Value)
        Next kompNode
        For Each items In faEintrag.Descendants("Item") ' search all Item comps in the WB
            ' Each Item needs at least three parts split by "!=!", or result(2) is out of range.
            Dim result() As String = Split(items.Value, "!=!") ' split the string in all Names
            If testList.Contains(result(0)) Then ' is the Name in the Function list
                ' Rows.Add inserts ahead of the grid's trailing empty row, so Rows(counter) is the
                ' row just added; that empty row is why later loops skip cells that are "".
                WBReport.wbrep1.Rows.Add() ' new row in Datagridview
                ' write the new Values in the relevant cell (Fitting to the Cell in the Datagridview)
                ' Name of the function, A or B function, Name of the FA
                WBReport.wbrep1.Rows(counter).Cells(0).Value = result(0) & " " & result(1) & " " & result(2)
                counter = counter + 1 ' increase the counter +1
            End If
        Next
        For Each Values In wbEintrag.Descendants("Main") ' search all Main comps in the WB
            Dim result() As String = Split(Values.Value, "!=!") ' split the string in all Names
            ' Name of the function, A or B function
            For Each row As DataGridViewRow In WBReport.wbrep1.Rows ' search all Rows in the Function List Datagridview
                If row.Cells(0).Value = result(0) Then ' is the Name in the Function list
                    row.Cells(1).Value = result(1)
                End If
            Next
        Next
        Dim Komponenten As New List(Of String) ' all FA Functions
        For Each row As DataGridViewRow In WBReport.wbrep1.Rows ' search all Rows in the Function List Datagridview
            Dim result() As String = Split(row.Cells(0).Value, " ")
            If result(0) <> "" Then
                If Komponenten.Contains(result(0)) = False Then ' write in liste
                    Komponenten.Add(result(0))
                End If
            End If
        Next
        ' wbrep2, wbrep3 and wbrep4 each get one row per function in testList order; paint pairs
        ' rows across these grids by position.
        counter = 0
        For Each liste In testList
            WBReport.wbrep2.Rows.Add() ' new row in Datagridview
            WBReport.wbrep2.Rows(counter).Cells(0).Value = liste ' new Value in datagridview
            counter = counter + 1
        Next
        For Each Costs In wbEintrag.Descendants("Cost")
            ' A Cost entry needs four parts: the name and three cost values.
            Dim result() As String = Split(Costs.Value, "!=!")
            For Each row As DataGridViewRow In WBReport.wbrep2.Rows
                If row.Cells(0).Value = result(0) Then
                    row.Cells(1).Value = result(1)
                    row.Cells(2).Value = result(2)
                    row.Cells(3).Value = result(3)
                End If
            Next
        Next
        WBReport.wbrep3.Rows.Clear()
        WBReport.wbrep4.Rows.Clear()
        For Each row As DataGridViewRow In WBReport.wbrep1.Rows
            Dim result() As String = Split(row.Cells(0).Value, " ")
            If result(0) <> "" Then
                If Komponenten.Contains(result(0)) = False Then
                    Komponenten.Add(result(0))
                End If
            End If
        Next
        counter = 0
        For Each liste In testList
            WBReport.wbrep3.Rows.Add()
            WBReport.wbrep3.Rows(counter).Cells(0).Value = liste
            counter = counter + 1
        Next
        counter = 0
        For Each liste In testList
            WBReport.wbrep4.Rows.Add()
            WBReport.wbrep4.Rows(counter).Cells(0).Value = liste
            counter = counter + 1
        Next
    End Function

    Public Shared Function paint(ByVal titel As String, ByVal pfad As String, _
                                 ByVal projektname As String, ByVal wb As Integer)
        ' A1 gets the highest level and the highest A number gets level 1; with A1 to A3 present,
        ' A3 is 1, A2 is 2 and A1 is 3.
        aZahl()
        For Each row As DataGridViewRow In WBReport.wbrep1.Rows ' level of every function in Datagridview 1
            If row.Cells(1).Value = "B" Or row.Cells(1).Value = "b" Then
                ' B ranks two above the top A level and Ad equals it; with max 3, B is 5 and Ad is
                ' 3.
                row.Cells(2).Value = feld(max, 2) + 2
            ElseIf row.Cells(1).Value = "Ad" Or row.Cells(1).Value = "ad" Or row.Cells(1).Value = "AD" Then
                row.Cells(2).Value = feld(max, 2)
            ElseIf Mid(row.Cells(1).Value, 1, 1) = "A" Or Mid(row.Cells(1).Value, 1, 1) = "a" Then
                For i As Integer = 0 To max
                    If row.Cells(1).Value = feld(i, 0) Or row.Cells(1).Value = feld(i, 1) Then
                        row.Cells(2).Value = feld(i, 2)
                    End If
                Next
            End If
        Next
        Dim zaehler As Integer = 0
        For Each row As DataGridViewRow In WBReport.wbrep2.Rows ' sum of the costs of every function
            If row.Cells(0).Value <> "" Then
                ' Points become commas because CDbl follows the current culture, so this parsing
                ' holds only where the comma is the decimal separator.
                Dim summe As Double = CDbl(Replace(row.Cells(1).Value, ".", ",")) + CDbl(Replace(row.Cells(2).Value, ".", ",")) + CDbl(Replace(row.Cells(3).Value, ".", ","))
                WBReport.wbrep4.Rows(zaehler).Cells(1).Value = summe
                zaehler = zaehler + 1
            End If
        Next
        zaehler = WBReport.wbrep2.RowCount - 1
        Dim funktionen(zaehler, 1) As String ' Name and level sum of every function, one slot per wbrep2 row
        Dim zeile As Integer = 0
        For Each row As DataGridViewRow In WBReport.wbrep2.Rows
            If row.Cells(0).Value <> "" Then
                funktionen(zeile, 0) = row.Cells(0).Value
            End If
            zeile = zeile + 1
        Next
        For Each row As DataGridViewRow In WBReport.wbrep1.Rows
            For j As Integer = 0 To zaehler
                ' Only the first word is compared, so a function name with a space never matches.
                Dim result() As String = Split(row.Cells(0).Value, " ")
                If result(0) <> "" Then
                    If result(0) = funktionen(j, 0) Then
                        ' CInt of an empty slot gives 0, so this sums the levels of every entry of
                        ' one function; B and A1 with max 3 give 8.
                        funktionen(j, 1) = CInt(funktionen(j, 1)) + row.Cells(2).Value
                    End If
                End If
            Next
        Next
        For Each row As DataGridViewRow In WBReport.wbrep3.Rows
            For j As Integer = 0 To zaehler
                If funktionen(j, 0) = row.Cells(0).Value Then
                    row.Cells(1).Value = funktionen(j, 1)
                End If
            Next
        Next
        For Each row As DataGridViewRow In WBReport.wbrep3.Rows
            If row.Cells(0).Value <> "" Then
                ' Functions without a matching entry get level 0 so the scaling below never
                ' divides an empty cell.
                If row.Cells(1).Value = "" Then
                    row.Cells(1).Value = "0"
                End If
            End If
        Next
        Dim Vorlage As Graphics = WBReport.wbrepPB.CreateGraphics
        Dim Bild As New Bitmap(WBReport.wbrepPB.Width, WBReport.wbrepPB.Height, Vorlage)
        Dim G As Graphics = Graphics.FromImage(Bild) ' Set a new Graphics for the Picture Box 1
        G.Clear(Color.White)
        Dim Pen1 As New Pen(Brushes.Black, 2) ' Farbe und Breite Pen
        Dim fntb As Font = New Font("Arial", 8)
        Dim fntbold As Font = New Font("Arial", 9, FontStyle.Bold)
        Dim strFormat As New StringFormat
        strFormat.Alignment = StringAlignment.Center
        strFormat.LineAlignment = StringAlignment.Center
        Dim strFormat1 As New StringFormat
        strFormat1.Alignment = StringAlignment.Far
        strFormat1.LineAlignment = StringAlignment.Center
        G.DrawString("Funktion", fntbold, Brushes.Black, 95, 9, strFormat)
        G.DrawString("0", fntb, Brushes.Black, 55, 260, strFormat1)
        G.DrawString("Kosten", fntbold, Brushes.Black, 320, 260, strFormat)
        G.DrawLine(Pen1, 60, 10, 60, 260)
        G.DrawLine(Pen1, 50, 250, 300, 250)

        ' These short lines draw the arrowheads of the two axes.
        G.DrawLine(Pen1, 62, 17, 62, 21)
        G.DrawLine(Pen1, 61, 13, 61, 21)
        G.DrawLine(Pen1, 58, 17, 58, 21)
        G.DrawLine(Pen1, 59, 13, 59, 21)

        G.DrawLine(Pen1, 293, 252, 288, 252)
        G.DrawLine(Pen1, 297, 251, 288, 251)
        G.DrawLine(Pen1, 293, 248, 288, 248)
        G.DrawLine(Pen1, 297, 249, 288, 249)

        G.DrawLine(Pen1, 110, 250, 110, 255)
        G.DrawLine(Pen1, 160, 50, 160, 255)
        G.DrawLine(Pen1, 210, 250, 210, 255)
        G.DrawLine(Pen1, 260, 250, 260, 255)

        G.DrawLine(Pen1, 60, 200, 55, 200)
        ' The lines at 5 on both axes split the chart into four quadrants.
        G.DrawLine(Pen1, 260, 150, 55, 150)
        G.DrawLine(Pen1, 60, 100, 55, 100)
        G.DrawLine(Pen1, 60, 50, 55, 50)

        Dim Costm As Double ' Variable
        Costm = WBReport.wbrep3.Rows(0).Cells(2).Value() ' Costm Value in Datagridview
        For Each row As DataGridViewRow In WBReport.wbrep3.Rows
            Costm = Math.Max(Costm, CDbl(row.Cells(2).Value))
        Next

        Dim Costs As Double ' Variable
        Costs = WBReport.wbrep4.Rows(0).Cells(2).Value() ' Costs Value in Datagridview
        For Each row As DataGridViewRow In WBReport.wbrep4.Rows
            Costs = Math.Max(Costs, CDbl(row.Cells(2).Value))
        Next
        G.DrawString("10", fntbold, Brushes.Black, 260, 262, strFormat)
        G.DrawString("5", fntbold, Brushes.Black, 160, 262, strFormat)
        G.DrawString("10", fntbold, Brushes.Black, 40, 50, strFormat)
        G.DrawString("5", fntbold, Brushes.Black, 40, 150, strFormat)

        Dim n As Integer = 0
        Dim Groesste As Double = WBReport.wbrep3.Rows(0).Cells(1).Value()
        For Each row As DataGridViewRow In WBReport.wbrep3.Rows
            If row.Cells(1).Value() > Groesste Then
                Groesste = row.Cells(1).Value()
                n = row.Index
            End If
        Next
        Dim Hoechstwert As Integer = (WBReport.wbrep3.Rows(n).Cells(1).Value())
        For Each row As DataGridViewRow In WBReport.wbrep3.Rows
            If row.Cells(0).Value <> "" Then
                ' The largest level sum becomes 10.0 and the rest a share of it; sums 6 and 3 give
                ' 10.0 and 5.0.
                row.Cells(2).Value = Format(If(Hoechstwert = 0, 0, (row.Cells(1).Value() / Hoechstwert) * 10), "0.0")
            End If

        Next

        Dim n2 As Double = 0
        Dim Groesste2 As Double = WBReport.wbrep4.Rows(0).Cells(1).Value()
        For Each row As DataGridViewRow In WBReport.wbrep4.Rows
            If row.Cells(1).Value() > Groesste2 Then
                Groesste2 = row.Cells(1).Value()
                n2 = row.Index
            End If
        Next
        Dim Hoechstwert2 As Double = (WBReport.wbrep4.Rows(n2).Cells(1).Value())
        For Each row As DataGridViewRow In WBReport.wbrep4.Rows
            If row.Cells(0).Value <> "" Then
                ' Same scaling for cost: the dearest function gets 10.0.
                row.Cells(2).Value = Format(If(Hoechstwert2 = 0, 0, (row.Cells(1).Value() / Hoechstwert2) * 10), "0.0")
            End If
        Next
        Dim k As Integer = 0
        For Each row As DataGridViewRow In WBReport.wbrep3.Rows
            If row.Cells(0).Value <> Nothing Then
                ' posy is the vertical pixel and posx the horizontal one, at 20 pixels per unit from
                ' the origin (60, 250); importance 5.0 and cost 10.0 put the mark at (260, 150).
                Dim posy As Double = 250 - (row.Cells(2).Value * 20) ' vertical: the importance
                Dim F1 As String = "X" ' String = X
                ' k walks wbrep4 in step with wbrep3, which holds only because combo fills
                ' both from testList in the same order.
                Dim posx As Double = 60 + (WBReport.wbrep4.Rows(k).Cells(2).Value * 20) ' horizontal: the cost
                G.DrawString(F1, fntbold, Brushes.Red, posx, posy, strFormat) ' Draw the String to the Point
                F1 = row.Cells(0).Value ' Name of the Function
                posy = posy + 10
                ' The text is centred, so it moves right by 4 pixels per character to start beside
                ' the mark.
                posx = posx + (F1.Length * 4)
                G.DrawString(F1, fntbold, Brushes.Red, posx, posy, strFormat)
                k = k + 1
            End If
        Next
        ' The images_ folder under pfad must exist before saving.
        Bild.Save(System.IO.Path.Combine(pfad, "images_" & projektname, "WB" & wb & ".jpg"))
        For Each Objekt As IDisposable In {G, Vorlage, Pen1, fntb, fntbold, strFormat, strFormat1, Bild}
            Objekt.Dispose()
        Next
    End Function

    Public Shared Function maxi()
        max = 0
        For Each row As DataGridViewRow In WBReport.wbrep1.Rows
            If row.Cells(1).Value <> "Ad" And row.Cells(1).Value <> "ad" _
            And row.Cells(1).Value <> "AD" And row.Cells(1).Value <> "B" And row.Cells(1).Value <> "b" Then
                If Mid(row.Cells(1).Value, 1, 1) = "A" Or Mid(row.Cells(1).Value, 1, 1) = "a" Then
                    ' Every A code other than Ad needs a numeric suffix; a bare "A" or a letter
                    ' suffix makes CInt throw.
                    max = Math.Max(max, CInt(Mid(row.Cells(1).Value, 2)))
                End If
            End If
        Next
        Return max
    End Function

    Public Shared Function aZahl()
        max = maxi()
        Dim counter As Integer = max
        For i = 1 To max
            feld(i, 0) = "A" & counter
            feld(i, 1) = "a" & counter
            feld(i, 2) = i
            counter = counter - 1
        Next
    End Function

End Class
