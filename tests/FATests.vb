''' <summary>
''' Drives a function analysis the way a user would, first in its input panel and then in its
''' display panel. FAAnlegen builds one analysis: three components, one supersystem, a derived
''' interaction matrix, two useful marks and one harmful mark, and one function. The first test
''' checks the matrix layout and colours, the carrier and object lists, deleting a function, and
''' saving. The second test edits the saved analysis in the display and stores it under a new name,
''' while a second entry under the old title is left untouched.
''' </summary>
Public Class FATests

    ''' <summary>Eine Funktionsanalyse wie ein Anwender: Name, drei Komponenten, ein Supersystem, Matrix, Markierungen, eine Funktion, Speichern.</summary>
    Private Sub FAAnlegen()
        NeuesProjekt()
        H().cmdProjFA.PerformClick()
        H().tbFAName.Text = "Kaffeemaschine"
        ' Leave is raised by hand because setting Text does not fire it. It adds the "FA: "
        ' prefix, which gives the title "FA: Kaffeemaschine" checked after saving.
        Ereignis(H().tbFAName, "Leave")
        H().tbFASys.Text = "Maschine"
        H().rtbFAHfkt.Text = "Kaffee kochen"
        For Each k In {"Heizung", "Tank", "Pumpe"}
            H().dgvFAKompKomp.Rows.Add(k)
        Next
        H().dgvFAKompSuper.Rows.Add("Wasser")
        H().tcFA.SelectedIndex = 1
        ' The matrix is derived from the component grids when the second tab is active.
        H().cmdFAKomp.PerformClick()
        ' Heizung > Wasser und Pumpe > Wasser nützlich, Tank > Heizung schädlich.
        H().dgvFAInt.Rows(0).Cells(4).Value = "+"
        H().dgvFAInt.Rows(2).Cells(4).Value = "+"
        H().dgvFAInt.Rows(1).Cells(1).Value = "-"
        ' Switching to the third tab fills the carrier and object lists from the marks in the
        ' matrix.
        H().tcFA.SelectedIndex = 2
        H().cbFAFktTraeger.SelectedItem = "Heizung"
        H().cbFAObjDerFkt.SelectedItem = "Wasser"
        H().tbFAinterag.Text = "erhitzt"
        H().cmdFAadd.PerformClick()
    End Sub

    <Fact>
    Public Sub EingabeMatrixMarkierungenFunktionenUndSpeichern()
        Lauf(Sub()
                 FAAnlegen()
                 Assert.True(H().rtbFAHfkt.Enabled And H().dgvFAKompKomp.Enabled And H().dgvFAKompSuper.Enabled)
                 Dim m = H().dgvFAInt
                 ' 4 x 4 mit Beschriftungsspalte und grauer Randzeile.
                 Assert.Equal({"", "Heizung", "Tank", "Pumpe", "Wasser"}, m.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText).ToArray())
                 Assert.Equal({"Heizung", "Tank", "Pumpe", "Wasser"}, Enumerable.Range(0, 4).Select(Function(r) CStr(m.Rows(r).Cells(0).Value)).ToArray())
                 For i = 0 To 3
                     ' Every diagonal cell, where a component meets itself, is expected to hold
                     ' "-" on a light grey background.
                     Assert.Equal("-", m.Rows(i).Cells(i + 1).Value)
                     Assert.Equal(System.Drawing.Color.LightGray, m.Rows(i).Cells(i + 1).Style.BackColor)
                     ' Row 4 is an extra grey row below the four component rows.
                     Assert.Equal(System.Drawing.Color.Gray, m.Rows(4).Cells(i).Style.BackColor)
                 Next
                 Assert.Equal(System.Drawing.Color.Green, m.Rows(0).Cells(4).Style.BackColor)
                 Assert.Equal(System.Drawing.Color.Red, m.Rows(1).Cells(1).Style.BackColor)
                 Assert.Equal(System.Drawing.Color.Empty, m.Rows(0).Cells(0).Style.BackColor)
                 ' Only rows that hold a "+" become carriers, so Tank, which has only a "-" mark,
                 ' is left out.
                 Assert.Equal({"Heizung", "Pumpe"}, H().cbFAFktTraeger.Items.Cast(Of String).ToArray())
                 Assert.Equal({"Wasser"}, H().cbFAObjDerFkt.Items.Cast(Of String).ToArray())
                 ' A second dummy item gives cmdFAWeg something to remove, so the real function
                 ' stays in the list.
                 H().lvFktmod.Items.Add("weg").SubItems.AddRange({"", ""})
                 H().lvFktmod.Items(1).Selected = True
                 H().cmdFAWeg.PerformClick()
                 Assert.Equal(1, H().lvFktmod.Items.Count)

                 H().cmdFASave.PerformClick()
                 Dim fa = Eintrag("FA: Kaffeemaschine")
                 Assert.Equal({"Heizung", "Tank", "Pumpe"}, fa.Elements("Komp").Select(Function(x) x.Value).ToArray())
                 Assert.Equal("Wasser", fa.Element("Super").Value)
                 ' A function is stored as carrier, interaction and object joined by "!=!".
                 Assert.Equal("Heizung!=!erhitzt!=!Wasser", fa.Element("Item").Value)
                 ' Die neue Analyse steht auf der Anzeige, mit Zurück.
                 Assert.True(H().pnlFAAnz.Visible)
                 Assert.True(H().cmdFABack.Visible)
                 Assert.Equal({"Heizung", "Tank", "Pumpe"}, Enumerable.Range(0, 3).Select(Function(r) CStr(H().dgvFAKompKompAnz.Rows(r).Cells(0).Value)).ToArray())
                 ' The display matrix is expected to repeat both the saved marks and their
                 ' colours.
                 Assert.Equal("+", H().dgvFAIntAnz.Rows(2).Cells(4).Value)
                 Assert.Equal(System.Drawing.Color.Green, H().dgvFAIntAnz.Rows(2).Cells(4).Style.BackColor)
                 Assert.Equal("Heizung", H().lvFktmodAnz.Items(0).Text)
                 H().cmdFABack.PerformClick()
                 Assert.True(H().pnlFA.Visible And Not H().pnlFAAnz.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub AnzeigeNeueKomponenteMarkierenUndAenderungSpeichern()
        Lauf(Sub()
                 FAAnlegen()
                 H().cmdFASave.PerformClick()
                 ' Ein zweiter Eintrag unter demselben Titel, wie ihn eine ältere Datei haben kann.
                 H().XDocDB.Root.Add(XElement.Parse("<Eintrag><Titel>FA: Kaffeemaschine</Titel><ID>FA</ID><Sys>alt</Sys></Eintrag>"))
                 ' Die gespeicherten Markierungen geben Träger und Objekte.
                 H().tcFAAnz.SelectedIndex = 2
                 ' Before any change, the display builds its carriers from the saved marks.
                 Assert.Equal({"Heizung", "Pumpe"}, H().cbFAFktTraegerAnz.Items.Cast(Of String).ToArray())
                 ' Neue Komponente, Matrix neu ableiten, markieren.
                 H().tcFAAnz.SelectedIndex = 0
                 H().dgvFAKompKompAnz.Rows.Add("Filter")
                 H().tcFAAnz.SelectedIndex = 1
                 ' Four components plus the supersystem plus the label column give six columns.
                 H().cmdFAKompAnz.PerformClick()
                 Assert.Equal(6, H().dgvFAIntAnz.ColumnCount)
                 ' Row 3 is Filter and column 5 is Wasser.
                 H().dgvFAIntAnz.Rows(3).Cells(5).Value = "+"
                 H().tcFAAnz.SelectedIndex = 2
                 ' After the matrix is rebuilt, Filter is expected as the only carrier.
                 Assert.Equal({"Filter"}, H().cbFAFktTraegerAnz.Items.Cast(Of String).ToArray())
                 H().cbFAFktTraegerAnz.SelectedItem = "Filter"
                 Assert.Equal({"Wasser"}, H().cbFAObjDerFktAnz.Items.Cast(Of String).ToArray())
                 H().cbFAObjDerFktAnz.SelectedItem = "Wasser"
                 H().tbFAinteragAnz.Text = "reinigt"
                 H().cmdFAaddAnz.PerformClick()
                 ' Adding twice and then deleting the first list item must leave only the single
                 ' Filter function that the saved entry is checked for.
                 H().cmdFAaddAnz.PerformClick()
                 H().lvFktmodAnz.Items(0).Selected = True
                 H().cmdFAWegAnz.PerformClick()
                 ' Click removes the prefix for editing, and Leave adds it back to the new name.
                 Ereignis(H().tbFANameAnz, "Click")
                 H().tbFANameAnz.Text = "Espressomaschine"
                 Ereignis(H().tbFANameAnz, "Leave")
                 ' The change has to replace only the entry that is shown, not just the first
                 ' entry that has the old title.
                 H().cmdFAChange.PerformClick()

                 ' Nur der gezeigte Eintrag ist ersetzt, der zweite unter dem alten Titel bleibt.
                 Assert.Equal("alt", Eintrag("FA: Kaffeemaschine").Element("Sys").Value)
                 Dim fa = Eintrag("FA: Espressomaschine")
                 Assert.Equal({"Heizung", "Tank", "Pumpe", "Filter"}, fa.Elements("Komp").Select(Function(x) x.Value).ToArray())
                 Assert.Equal({"Filter!=!reinigt!=!Wasser"}, fa.Elements("Item").Select(Function(x) x.Value).ToArray())
                 Assert.Contains("3!=!+", fa.Elements("Cell").Select(Function(x) x.Value))
                 ' After the rename, the tree selection follows the entry to its new title.
                 Assert.Equal("FA: Espressomaschine", H().tvControll.SelectedNode.Text)

                 ' cmdFAAufg opens the form for a free task.
                 H().cmdFAAufg.PerformClick()
                 Assert.True(Forms.AufgabeFreiDef.Visible)
             End Sub)
    End Sub
End Class
