''' <summary>
''' Shared helpers that work directly on Hauptfenster controls and keep no state of their own.
''' Members without the Anz suffix use the input grids; members with Anz use the Anz grids and
''' replace the entry selected in the tree.
''' </summary>
Public Class FA

    Public Shared Function Interac() 'FI erstelle die Interaktionsmatrix
        ' FAInt is False while the matrix is rebuilt and is set True again at the end, even after
        ' an exception.
        Hauptfenster.FAInt = False
        Hauptfenster.dgvFAInt.Rows.Clear()
        Hauptfenster.dgvFAInt.Columns.Clear()
        Hauptfenster.lvFktmod.Items.Clear()
        Dim IntegerKomp = Hauptfenster.dgvFAKompKomp.RowCount 'Komponenten der dgvFAKompKomp zählen
        Dim IntegerSuper = Hauptfenster.dgvFAKompSuper.RowCount 'Komponenten der dgvFAKompSuper zählen
        Dim x, y As Integer 'Schleifenzähler
        ' The upper bound is the two row counts minus 3, so there are two fewer slots than rows,
        ' one per grid. For example, 4 and 3 rows give indices 0 to 4.
        Dim StringArray(IntegerKomp + IntegerSuper - 3) As String ' Array für Komp und Superkomponenten

        x = 0 'Spaltenzähler
        y = 0 'Zeilenzähler

        ' Any exception stops the build and leaves the matrix only partly drawn, with no message.
        Try
            For Each objDGr As DataGridViewRow In Hauptfenster.dgvFAKompKomp.Rows
                ' Only rows with a first cell are copied, so y counts the filled slots, and those
                ' come first in the array.
                If objDGr.Cells(0).Value <> Nothing Then
                    StringArray(y) = objDGr.Cells(0).Value
                    y += 1
                End If
            Next

            For Each objDGr As DataGridViewRow In Hauptfenster.dgvFAKompSuper.Rows
                If objDGr.Cells(0).Value <> Nothing Then
                    StringArray(y) = objDGr.Cells(0).Value
                    y += 1
                End If
            Next
            Hauptfenster.dgvFAInt.Columns.Add("clm0", "") 'Spaltenkopf für Komponenten hinzufügen
            x = 1 'Spaltenzähler zurücksetzen
            For Each objString As String In StringArray 'Schleife für Spalten im Array
                ' Column clmN takes its header from entry N-1, because column 0 is kept free for
                ' the row labels.
                If StringArray(x - 1) <> Nothing Then 'Wenn der Spaltenkopf nicht leer ist, dann....
                    Hauptfenster.dgvFAInt.Columns.Add("clm" & x, StringArray(x - 1)) 'Spalte hinzufügen
                    x += 1 'Spaltenzähler erhöhen
                End If
            Next
            x = 0 'Spaltenzähler zurücksetzen
            For Each objString As String In StringArray
                If StringArray(x) <> Nothing Then
                    Hauptfenster.dgvFAInt.Rows.Add() ' Zeile hinzufügen
                    ' Row x is labelled with entry x, so row index x and column index x+1 name the
                    ' same component.
                    Hauptfenster.dgvFAInt.Rows(x).Cells(0).Value = StringArray(x) 'Zellen der 1 Spalte den Inhalt des Arrays zuordnen
                    x += 1
                End If
            Next
            ' After the copy loops, y is the number of components. Row y lies below the last
            ' component row, and its cells 0 to y are greyed as a border line.
            Dim ObenRechts As Integer = y - 1 ' Zellenanzahl
            Dim UntenLinks As Integer = y
            x = y
            Hauptfenster.dgvFAInt.Rows(x).Cells(0).Style.BackColor = Color.Gray
            While y > 0 ' Verfahren zum Zeichnen einer Linie in der obersten Zeile
                Hauptfenster.dgvFAInt.Rows(x).Cells(y).Style.BackColor = Color.Gray
                y -= 1
            End While
            ' Cell (0,1) is the first component against itself, which is why the diagonal loop
            ' starts at row 1.
            Hauptfenster.dgvFAInt.Rows(0).Cells(1).Style.BackColor = Color.LightGray
            Hauptfenster.dgvFAInt.Rows(0).Cells(1).Value = "-"
            Dim i, j As Integer
            ' Only j = i is marked, which puts "-" at column i+1, the row's own component. For 3
            ' components the marked cells are (0,1), (1,2) and (2,3).
            For i = 1 To ObenRechts ' Verfahren zum Zeichnen einer Diagonalen
                For j = 1 To UntenLinks
                    If j = i Then
                        Hauptfenster.dgvFAInt.Rows(i).Cells(j + 1).Style.BackColor = Color.LightGray
                        Hauptfenster.dgvFAInt.Rows(i).Cells(j + 1).Value = "-"
                    End If
                Next j
            Next i

            ' Freezing keeps the row labels visible while the grid scrolls sideways.
            Hauptfenster.dgvFAInt.Columns(0).Frozen = True ' Erste Spalte fest machen

        Catch ex As Exception

        End Try
        Hauptfenster.FAInt = True
    End Function

    Public Shared Function Modell()
        Hauptfenster.cbFAFktTraeger.Items.Clear()
        Hauptfenster.cbFAObjDerFkt.Items.Clear()
        Hauptfenster.dgvFAFunk.Rows.Clear()
        Hauptfenster.dgvFAFunk.Columns.Clear()

        ' A row that contains a green cell adds its label as a function carrier once, however many
        ' of its cells are green.
        For Each objDgr As DataGridViewRow In Hauptfenster.dgvFAInt.Rows 'Zeile nehmen
            For Each objDgc As DataGridViewCell In objDgr.Cells ' Spalte nehmen
                If objDgc.Style.BackColor = Color.Green Then
                    If Hauptfenster.cbFAFktTraeger.Items.Contains(objDgr.Cells(0).Value) = False Then 'kontrolliere, dass nicht bereits vorhanden
                        Hauptfenster.cbFAFktTraeger.Items.Add(objDgr.Cells(0).Value) 'hinzufügen weil nicht vohanden
                    End If
                End If
            Next
        Next

    End Function

    Public Shared Function Suchen() 'wenn ein Funktionsträger auswählen würde dann ....
        Hauptfenster.cbFAObjDerFkt.Items.Clear() ' clear funkionsobjekt

        For Each objDgr As DataGridViewRow In Hauptfenster.dgvFAInt.Rows  'für jede Zeile x
            For Each objDgc As DataGridViewCell In objDgr.Cells 'für jede Spalte y
                Try
                    ' With no carrier selected, SelectedItem.ToString throws, the per-cell Catch
                    ' swallows it, and the list stays empty.
                    If objDgr.Cells(0).Value = Hauptfenster.cbFAFktTraeger.SelectedItem.ToString Then  ' prüfe ob Zelle (x,0) = Funktionträger
                        If objDgc.Style.BackColor = Color.Green Then  ' prüfe ob Zelle (x,y) = Grün
                            ' The header of a green cell's column is the object that the selected
                            ' carrier acts on.
                            Hauptfenster.cbFAObjDerFkt.Items.Add(Hauptfenster.dgvFAInt.Columns(objDgc.ColumnIndex).HeaderText) 'spaten zelle x hinzufügen
                        End If
                    End If
                Catch ex As Exception

                End Try
            Next
        Next

    End Function

    Public Shared Function Save()
        If TitelVergeben(Hauptfenster.tbFAName.Text) Then Exit Function
        Dim Knoten As TreeNode 'Neuer Knoten im Baum
        ' Single throws unless the document holds exactly one Datenbank element.
        Dim Datei As System.Xml.Linq.XElement = Hauptfenster.XDocDB...<Datenbank>.Single 'Element Datenbank holen
        Dim Eintrag As New System.Xml.Linq.XElement("Eintrag") 'Vaiable für Eintrag deklarieren

        Dim xeTitel As New System.Xml.Linq.XElement("Titel", Hauptfenster.tbFAName.Text) 'Variablen deklarieren >> Eintrag für Element Titel mit Inhalt  Feld TextBox 
        Eintrag.Add(xeTitel) 'Variable zu Eintrag hinzufügen für Element 1

        Dim xeID As New System.Xml.Linq.XElement("ID", "FA") 'Variablen deklarieren >> Eintrag für Element ID 
        Eintrag.Add(xeID) 'Variable zu Eintrag hinzufügen für Element 2

        Dim xeSys As New System.Xml.Linq.XElement("Sys", Hauptfenster.tbFASys.Text) 'Variablen deklarieren >> Eintrag für Element System, mit Inhalt Feld TextBox 
        Eintrag.Add(xeSys) 'Variable zu Eintrag hinzufügen für Element 2

        Dim xeBeschrieb As New System.Xml.Linq.XElement("Fkt", Hauptfenster.rtbFAHfkt.Text) 'Variablen deklarieren >> Eintrag für Element Systemfunktion, mit Inhalt Feld RichTextBox 
        Eintrag.Add(xeBeschrieb) 'Variable zu Eintrag hinzufügen für Element 3

        ' RowCount is one less than the grid's row count and the loop stops one below that, so the
        ' last grid row is never written. For example, 5 rows write rows 0 to 3.
        Dim RowCount As Integer = Hauptfenster.dgvFAKompKomp.RowCount - 1 '' Alle Komponenten der dgvFAKompKomp zählen
        Dim XeZellen As System.Xml.Linq.XElement
        For r As Integer = 0 To RowCount - 1 ' Schleife für Inhalt der Zelle jeder Komponente
            XeZellen = New System.Xml.Linq.XElement("Komp", Hauptfenster.dgvFAKompKomp.Rows(r).Cells(0).Value) 'Zuweisung Inhalt der Zelle in Komponente
            Eintrag.Add(XeZellen)
        Next

        RowCount = Hauptfenster.dgvFAKompSuper.RowCount - 1 ' Alle Komponenten der dgvFAKompSuper zählen
        Dim XeSuper As System.Xml.Linq.XElement
        For s As Integer = 0 To RowCount - 1 ' Schleife für Inhalt der Zelle jeder Superkomponente
            XeSuper = New System.Xml.Linq.XElement("Super", Hauptfenster.dgvFAKompSuper.Rows(s).Cells(0).Value) 'Zuweisung Inhalt der Zelle in Superkomponente
            Eintrag.Add(XeSuper)
        Next

        Dim xeRows As New System.Xml.Linq.XElement("Rows", Hauptfenster.dgvFAInt.RowCount) 'Anzahl Zeilen der Interaktionsmatrix
        Eintrag.Add(xeRows)

        Dim xeCell As System.Xml.Linq.XElement
        For Each objDgr As DataGridViewRow In Hauptfenster.dgvFAInt.Rows 'für jede Zeile
            For Each objDgc As DataGridViewCell In objDgr.Cells 'für jede Zelle
                ' Only the row index and the value are stored, separated by "!=!". The column is
                ' given only by the order of the Cell elements within a row. An empty cell is
                ' stored as the row index followed by "!=!".
                xeCell = New System.Xml.Linq.XElement("Cell", objDgc.RowIndex & "!=!" & objDgc.Value) 'Zeilennummer und Inhalt der Zelle
                Eintrag.Add(xeCell)
            Next
        Next

        Dim xeItem As System.Xml.Linq.XElement
        For Each objItem As ListViewItem In Hauptfenster.lvFktmod.Items 'für jeden Eintrag des Funktionsmodells
            ' Text and subitems 1 and 2 are joined with "!=!", so every list item needs at least
            ' two subitems.
            xeItem = New System.Xml.Linq.XElement("Item", objItem.Text & "!=!" & objItem.SubItems(1).Text & "!=!" & objItem.SubItems(2).Text)
            Eintrag.Add(xeItem)
        Next

        ' The entry is attached to the document, and then the whole document is written to Pfad.
        Datei.Add(Eintrag) 'Eintrag der Datenbank hinzufügen
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad) 'Datei speichern
        ' The tree node carries the title, and change() later uses that text to find the entry, so
        ' the title acts as the key.
        Knoten = Hauptfenster.tvControll.Nodes(0).Nodes.Add(Hauptfenster.tbFAName.Text) 'Knoten im Baum hinzufügen
        Hauptfenster.tvControll.SelectedNode = Knoten
        Hauptfenster.cmdFABack.Visible = True
        ' The name box is cleared only after the node has taken its text.
        Hauptfenster.tbFAName.Text = Nothing

    End Function

    Public Shared Function InteracAnz() 'FI erstelle die Interaktionsmatrix
        Hauptfenster.FAInt = False
        Hauptfenster.dgvFAIntAnz.Rows.Clear()
        Hauptfenster.dgvFAIntAnz.Columns.Clear()
        Hauptfenster.lvFktmodAnz.Items.Clear()
        Dim IntegerKomp = Hauptfenster.dgvFAKompKompAnz.RowCount 'Komponenten der dgvFAKompKomp zählen
        Dim IntegerSuper = Hauptfenster.dgvFAKompSuperAnz.RowCount 'Komponenten der dgvFAKompSuper zählen
        Dim x, y As Integer 'Schleifenzähler
        Dim StringArray(IntegerKomp + IntegerSuper - 3) As String ' Array für Komp und Superkomponenten
        x = 0 'Spaltenzähler
        y = 0 'Zeilenzähler
        Try
            ' Unlike Interac, the first RowCount-1 rows are copied whether or not they are empty,
            ' so every slot is filled in order.
            While y < IntegerKomp - 1
                StringArray(y) = Hauptfenster.dgvFAKompKompAnz.Rows(y).Cells(0).Value
                y += 1
            End While

            While x < IntegerSuper - 1
                StringArray(y) = Hauptfenster.dgvFAKompSuperAnz.Rows(x).Cells(0).Value
                y += 1
                x += 1
            End While

            Hauptfenster.dgvFAIntAnz.Columns.Add("clm0", "") 'Spaltenkopf für Komponenten hinzufügen
            x = 1 'Spaltenzähler zurücksetzen
            ' One column is added per array slot, including slots whose value is empty.
            For Each objString As String In StringArray 'Schleife für Spalten im Array
                Hauptfenster.dgvFAIntAnz.Columns.Add("clm" & x, StringArray(x - 1)) 'Spalte hinzufügen
                x += 1 'Spaltenzähler erhöhen
            Next
            x = 0 'Spaltenzähler zurücksetzen
            For Each objString As String In StringArray
                Hauptfenster.dgvFAIntAnz.Rows.Add() ' Zeile hinzufügen
                Hauptfenster.dgvFAIntAnz.Rows(x).Cells(0).Value = StringArray(x) 'Zellen der 1 Spalte den Inhalt des Arrays zuordnen
                x += 1
            Next
            Dim ObenRechts As Integer = y - 1 ' Zellenanzahl
            Dim UntenLinks As Integer = y
            x = y
            Hauptfenster.dgvFAIntAnz.Rows(x).Cells(0).Style.BackColor = Color.Gray
            While y > 0 ' Verfahren zum Zeichnen einer Linie in der obersten Zeile
                Hauptfenster.dgvFAIntAnz.Rows(x).Cells(y).Style.BackColor = Color.Gray
                y -= 1
            End While
            Hauptfenster.dgvFAIntAnz.Rows(0).Cells(1).Style.BackColor = Color.LightGray
            Hauptfenster.dgvFAIntAnz.Rows(0).Cells(1).Value = "-"
            Dim i, j As Integer
            For i = 1 To ObenRechts ' Verfahren zum Zeichnen einer Diagonalen
                For j = 1 To UntenLinks
                    If j = i Then
                        Hauptfenster.dgvFAIntAnz.Rows(i).Cells(j + 1).Style.BackColor = Color.LightGray
                        Hauptfenster.dgvFAIntAnz.Rows(i).Cells(j + 1).Value = "-"
                    End If
                Next j
            Next i

            Hauptfenster.dgvFAIntAnz.Columns(0).Frozen = True ' Erste Spalte fest machen

        Catch ex As Exception

        End Try
        Hauptfenster.FAInt = True
    End Function

    Public Shared Function ModellAnz() 'Funktionsmodell erstellen .....
        Hauptfenster.cbFAFktTraegerAnz.Items.Clear() ' delete Funktionsträger
        Hauptfenster.cbFAObjDerFktAnz.Items.Clear() ' delete Funktionsobjekt
        Hauptfenster.dgvFAFunkAnz.Rows.Clear() 'delete Rows
        Hauptfenster.dgvFAFunkAnz.Columns.Clear() 'delete Columns

        For Each objDgr As DataGridViewRow In Hauptfenster.dgvFAIntAnz.Rows 'Zeile nehmen
            For Each objDgc As DataGridViewCell In objDgr.Cells ' Spalte nehmen
                ' Here carriers come from cells whose value is "+", not from green cells. Nothing
                ' compares equal to "" in Visual Basic, so empty cells are skipped.
                If objDgc.Value <> "" Then
                    If objDgc.Value = "+" Then
                        If Hauptfenster.cbFAFktTraegerAnz.Items.Contains(objDgr.Cells(0).Value) = False Then 'kontrolliere, dass nicht bereits vorhanden
                            Hauptfenster.cbFAFktTraegerAnz.Items.Add(objDgr.Cells(0).Value) 'hinzufügen weil nicht vohanden
                        End If
                    End If

                End If

            Next
        Next

    End Function

    Public Shared Function SuchenAnz() 'wenn ein Funktionsträger auswählen würde dann ....
        Hauptfenster.cbFAObjDerFktAnz.Items.Clear() ' clear funkionsobjekt

        For Each objDgr As DataGridViewRow In Hauptfenster.dgvFAIntAnz.Rows  'für jede Zeile x
            For Each objDgc As DataGridViewCell In objDgr.Cells 'für jede Spalte y
                Try
                    If objDgr.Cells(0).Value = Hauptfenster.cbFAFktTraegerAnz.SelectedItem.ToString Then  ' prüfe ob Zelle (x,0) = Funktionträger
                        ' The objects of the function are still chosen by green colour, not by
                        ' "+".
                        If objDgc.Style.BackColor = Color.Green Then  ' prüfe ob Zelle (x,y) = Grün
                            Hauptfenster.cbFAObjDerFktAnz.Items.Add(Hauptfenster.dgvFAIntAnz.Columns(objDgc.ColumnIndex).HeaderText) 'spaten zelle x hinzufügen
                        End If
                    End If
                Catch ex As Exception

                End Try
            Next
        Next

    End Function

    Public Shared Function change() 'bestehenden Eintrag ersetzen
        ' Matches every entry whose Titel equals the selected node's text; the first is the one shown.
        Dim Alt As IEnumerable(Of System.Xml.Linq.XElement) = From B In Hauptfenster.XDocDB...<Datenbank>...<Eintrag>
                                                              Where B...<Titel>.Value = Hauptfenster.tvControll.SelectedNode.Text
                                                              Select B 'alten Eintrag suchen
        ' Only that first entry is replaced, so another entry under the same title stays.
        Alt.Take(1).Remove() 'alten Eintrag entfernen
        ' The node is renamed before the new entry exists. If a later step throws, the tree and
        ' the file disagree.
        Hauptfenster.tvControll.SelectedNode.Text = Hauptfenster.tbFANameAnz.Text

        Dim Datei As System.Xml.Linq.XElement = Hauptfenster.XDocDB...<Datenbank>.Single 'Element Datenbank holen
        Dim Eintrag As New System.Xml.Linq.XElement("Eintrag") 'Vaiable für Eintrag deklarieren

        Dim xeTitel As New System.Xml.Linq.XElement("Titel", Hauptfenster.tbFANameAnz.Text) 'Eintrag für Element Titel
        Eintrag.Add(xeTitel)

        Dim xeID As New System.Xml.Linq.XElement("ID", "FA") 'Eintrag für Element ID
        Eintrag.Add(xeID)

        Dim xeSys As New System.Xml.Linq.XElement("Sys", Hauptfenster.tbFASysAnz.Text) 'Eintrag für Element System
        Eintrag.Add(xeSys)

        Dim xeBeschrieb As New System.Xml.Linq.XElement("Fkt", Hauptfenster.rtbFAHfktAnz.Text) 'Eintrag für Element Systemfunktion
        Eintrag.Add(xeBeschrieb)

        ' As in Save, the last row of each component grid is not written.
        Dim RowCount As Integer = Hauptfenster.dgvFAKompKompAnz.RowCount - 1 ' Alle Komponenten der dgvFAKompKompAnz zählen
        Dim XeZellen As System.Xml.Linq.XElement
        For r As Integer = 0 To RowCount - 1 ' Schleife für Inhalt der Zelle jeder Komponente
            XeZellen = New System.Xml.Linq.XElement("Komp", Hauptfenster.dgvFAKompKompAnz.Rows(r).Cells(0).Value)
            Eintrag.Add(XeZellen)
        Next

        RowCount = Hauptfenster.dgvFAKompSuperAnz.RowCount - 1 ' Alle Komponenten der dgvFAKompSuperAnz zählen
        Dim XeSuper As System.Xml.Linq.XElement
        For s As Integer = 0 To RowCount - 1 ' Schleife für Inhalt der Zelle jeder Superkomponente
            XeSuper = New System.Xml.Linq.XElement("Super", Hauptfenster.dgvFAKompSuperAnz.Rows(s).Cells(0).Value)
            Eintrag.Add(XeSuper)
        Next

        Dim xeRows As New System.Xml.Linq.XElement("Rows", Hauptfenster.dgvFAIntAnz.RowCount) 'Anzahl Zeilen der Interaktionsmatrix
        Eintrag.Add(xeRows)

        Dim xeCell As System.Xml.Linq.XElement
        For Each objDgr As DataGridViewRow In Hauptfenster.dgvFAIntAnz.Rows 'für jede Zeile
            For Each objDgc As DataGridViewCell In objDgr.Cells 'für jede Zelle
                xeCell = New System.Xml.Linq.XElement("Cell", objDgc.RowIndex & "!=!" & objDgc.Value) 'Zeilennummer und Inhalt der Zelle
                Eintrag.Add(xeCell)
            Next
        Next

        Dim xeItem As System.Xml.Linq.XElement
        For Each objItem As ListViewItem In Hauptfenster.lvFktmodAnz.Items 'für jeden Eintrag des Funktionsmodells
            xeItem = New System.Xml.Linq.XElement("Item", objItem.Text & "!=!" & objItem.SubItems(1).Text & "!=!" & objItem.SubItems(2).Text)
            Eintrag.Add(xeItem)
        Next

        Datei.Add(Eintrag) 'Eintrag der Datenbank hinzufügen
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad) 'Datei speichern
    End Function


End Class
