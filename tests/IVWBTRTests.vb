''' <summary>
''' Drives the IV, WB and TR editors end to end on a fresh project that holds one saved FA. Each
''' test picks that FA as its source, fills grids or lists, saves, checks the stored entry in the
''' project file, then edits it on the display panel and applies the change. The FA written by
''' FAAnlegen is the shared input, so its component order and its three functions decide every
''' expected row. Setting a Text property does not fire Leave, so name boxes are followed by
''' Ereignis with "Leave" to commit the title.
''' </summary>
Public Class IVWBTRTests

    ''' <summary>A small saved FA: four components, a super component, two functions of components and one of the super component.</summary>
    Private Sub FAAnlegen()
        ' Each Item joins subject, verb and object with !=!; the expected function rows later in
        ' this class are built from these three Items. Saving at once puts the FA in the file
        ' before the editors look for it.
        H().XDocDB.Root.Add(XElement.Parse(
            "<Eintrag><Titel>FA: Tasse</Titel><ID>FA</ID><Sys>Tasse</Sys><Fkt>Kaffee halten</Fkt>" &
            "<Komp>Becher</Komp><Komp>Kaffee</Komp><Komp>Deckel</Komp><Komp>Hand</Komp><Super>Tisch</Super><Rows>6</Rows>" &
            "<Item>Becher!=!hält!=!Kaffee</Item><Item>Tisch!=!trägt!=!Becher</Item><Item>Deckel!=!schützt!=!Kaffee</Item></Eintrag>"))
        H().XDocDB.Save(H().Pfad)
    End Sub

    ''' <summary>
    ''' Reads column i of every data row as strings and skips the placeholder row that an editable
    ''' grid shows at its end, so the array length equals the number of real rows.
    ''' </summary>
    Private Function Spalte(ByVal Tabelle As DataGridView, ByVal i As Integer) As String()
        Return Tabelle.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(i).Value)).ToArray()
    End Function

    <Fact>
    Public Sub IVSpeichernUndÄndern()
        Lauf(Sub()
                 NeuesProjekt()
                 FAAnlegen()
                 ' The name is committed before the source is picked; index 0 of the source list
                 ' is the only FA in the project.
                 H().cmdProjIV.PerformClick()
                 H().tbIVName.Text = "Tasse"
                 Ereignis(H().tbIVName, "Leave")
                 H().cbIVinh.SelectedIndex = 0
                 ' Only functions whose subject is one of the components are listed; Tisch trägt
                 ' Becher is left out because Tisch is the super component, which leaves two rows.
                 Assert.Equal({"Becher hält Kaffee", "Deckel schützt Kaffee"}, Spalte(H().dgvIVMain, 0))
                 H().dgvIVMain.Rows(0).Cells(1).Value = "nützlich"
                 H().dgvIVMain.Rows(0).Cells(2).Value = "ausreichend"
                 H().dgvIVMain.Rows(0).Cells(3).Value = "gut"
                 H().cmdIVSave.PerformClick()

                 Dim iv = Eintrag("IV: Tasse")
                 Assert.Equal("FA: Tasse", iv.Element("VonFA").Value)
                 ' Take(2) checks the first two Row elements only; each holds the function text
                 ' and its three ratings joined by !=!, and the unrated second row keeps three
                 ' empty fields, which gives !=!!=!!=!.
                 Assert.Equal({"Becher hält Kaffee!=!nützlich!=!ausreichend!=!gut", "Deckel schützt Kaffee!=!!=!!=!"},
                              iv.Elements("Row").Select(Function(x) x.Value).Take(2).ToArray())
                 ' A successful save switches to the display panel, which shows the title with the
                 ' IV: prefix and the saved ratings.
                 Assert.True(H().pnlIVAnz.Visible)
                 Assert.Equal("IV: Tasse", H().tbIVNameAnz.Text)
                 Assert.Equal({"nützlich", ""}, Spalte(H().dgvIVMainAnz, 1))

                 H().dgvIVMainAnz.Rows(1).Cells(1).Value = "schädlich"
                 ' Renaming on the display panel and applying replaces the entry: the old title is
                 ' gone afterwards and the tree selection follows the new one.
                 H().tbIVNameAnz.Text = "Tasse 2"
                 Ereignis(H().tbIVNameAnz, "Leave")
                 H().cmdIVChange.PerformClick()
                 Assert.Null(Eintrag("IV: Tasse"))
                 ' Row index 1 is the Deckel function, whose first rating went from empty to
                 ' schädlich.
                 Assert.Equal("Deckel schützt Kaffee!=!schädlich!=!!=!", Eintrag("IV: Tasse 2").Elements("Row")(1).Value)
                 Assert.Equal("IV: Tasse 2", H().tvControll.SelectedNode.Text)

                 ' Back returns to the editor and hides the display panel.
                 H().cmdIVBack.PerformClick()
                 Assert.True(H().pnlIV.Visible)
                 Assert.False(H().pnlIVAnz.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub WBNormiertUndLädtGespeichertes()
        Lauf(Sub()
                 NeuesProjekt()
                 FAAnlegen()
                 H().cmdProjWB.PerformClick()
                 H().tbWBName.Text = "Tasse"
                 Ereignis(H().tbWBName, "Leave")
                 H().cbWBinh.SelectedIndex = 0
                 Assert.Equal({"Becher hält Kaffee", "Deckel schützt Kaffee"}, Spalte(H().dgvWBMain, 0))
                 ' The cost grid lists all four components in FA order, including Hand, which is
                 ' part of no function.
                 Assert.Equal({"Becher", "Kaffee", "Deckel", "Hand"}, Spalte(H().dgvWBKosten, 0))
                 ' A2 zählt 1, B zählt A1 + 2 = 4; Kosten mit Punkt und Komma.
                 Dim Kosten = {{"1,5", "2", "0.5"}, {"1", "1", "0"}, {"0.5", "0,5", "1"}, {"0", "0", "0"}}
                 ' Row z and column s + 1 are filled because column 0 holds the component name.
                 ' Sums: Becher 1.5 + 2 + 0.5 = 4, Kaffee 2, Deckel 2, Hand 0, so both comma and
                 ' period must be read as decimal marks.
                 For z = 0 To 3
                     For s = 0 To 2
                         H().dgvWBKosten.Rows(z).Cells(s + 1).Value = Kosten(z, s)
                     Next
                 Next
                 ' Noch keine Funktion bewertet: jede Funktion steht auf 0.
                 H().tcBWMain.SelectedIndex = 1
                 ' Format applies the current culture's decimal separator, matching how the
                 ' normalised grid renders its numbers.
                 Assert.Equal(Enumerable.Repeat(Format(0, "0.0"), 4).ToArray(), Spalte(H().dgvWBFunkNorm, 2))
                 H().tcBWMain.SelectedIndex = 0
                 ' A2 on Becher hält Kaffee and B on Deckel schützt Kaffee give the subjects
                 ' Becher 1 and Deckel 4; Kaffee as object gets nothing.
                 H().dgvWBMain.Rows(0).Cells(1).Value = "A2"
                 H().dgvWBMain.Rows(1).Cells(1).Value = "B"
                 ' Val reads the period in any culture and Format then writes the value as the
                 ' grid does. Function values scale the largest, Deckel 4, to 10, so Becher 1
                 ' becomes 2.5; costs scale Becher 4 to 10, so Kaffee and Deckel with 2 become 5.
                 Dim Funk = {"2.5", "0.0", "10.0", "0.0"}.Select(Function(x) Format(Val(x), "0.0")).ToArray()
                 Dim Kost = {"10.0", "5.0", "5.0", "0.0"}.Select(Function(x) Format(Val(x), "0.0")).ToArray()
                 H().tcBWMain.SelectedIndex = 1
                 Assert.Equal(Funk, Spalte(H().dgvWBFunkNorm, 2))
                 Assert.Equal(Kost, Spalte(H().dgvWBKostenNorm, 2))
                 H().tcBWMain.SelectedIndex = 2
                 H().cmdWBSave.PerformClick()

                 Dim wb = Eintrag("WB: Tasse")
                 Assert.Equal({"Becher hält Kaffee!=!A2", "Deckel schützt Kaffee!=!B"}, wb.Elements("Main").Select(Function(x) x.Value).ToArray())
                 ' Costs are stored as typed, so 1,5 keeps its comma in the saved text.
                 Assert.Equal("Becher!=!1,5!=!2!=!0.5", wb.Elements("Cost").First().Value)
                 Assert.True(H().pnlWBAnz.Visible)
                 ' The display panel preselects the source FA and has to give the same normalised
                 ' values as the editor did.
                 Assert.Equal("FA: Tasse", H().cbWBinhAnz.Text)
                 Assert.Equal({"A2", "B"}, Spalte(H().dgvWBMainAnz, 1))
                 H().tcBWMainAnz.SelectedIndex = 1
                 Assert.Equal(Funk, Spalte(H().dgvWBFunkNormAnz, 2))
                 Assert.Equal(Kost, Spalte(H().dgvWBKostenNormAnz, 2))

                 ' Setting the second function's class to A1 and applying rewrites that Main
                 ' element under the unchanged title.
                 H().dgvWBMainAnz.Rows(1).Cells(1).Value = "A1"
                 H().cmdWBChange.PerformClick()
                 Assert.Equal("Deckel schützt Kaffee!=!A1", Eintrag("WB: Tasse").Elements("Main")(1).Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub TRZeilenHinzuEntferntGespeichertGeladen()
        Lauf(Sub()
                 NeuesProjekt()
                 FAAnlegen()
                 H().cmdProjTR.PerformClick()
                 H().tbTRName.Text = "Tasse"
                 Ereignis(H().tbTRName, "Leave")
                 H().cbTRinh.SelectedIndex = 0
                 ' Only Becher and Deckel are offered: they are the subjects of component
                 ' functions, while Kaffee is only an object, Hand is in no function and Tisch is
                 ' the super component.
                 Assert.Equal({"Becher", "Deckel"}, H().cbTRKomp.Items.Cast(Of String)().ToArray())
                 ' Each array holds component, new FT and rule; function index 0 is the single
                 ' function each of these components has.
                 For Each Zeile In {({"Becher", "Deckel", "Regel A"}), ({"Deckel", "Becher", "Regel B"})}
                     H().cbTRKomp.SelectedItem = Zeile(0)
                     H().cbTRFunk.SelectedIndex = 0
                     H().cbTRNeuerFT.SelectedItem = Zeile(1)
                     H().cbTRrule.SelectedItem = Zeile(2)
                     H().cmdTRadd.PerformClick()
                 Next
                 Assert.Equal(2, H().lvTR.Items.Count)
                 ' Removing the selected first item leaves only the Deckel row to be saved.
                 H().lvTR.Items(0).Selected = True
                 H().cmdTRrem.PerformClick()
                 H().cmdTRSave.PerformClick()

                 Dim tr = Eintrag("TR: Tasse")
                 Assert.Equal("FA: Tasse", tr.Element("VonFA").Value)
                 ' Each Item holds component, function text without its subject, new FT and rule,
                 ' joined by !=!.
                 Assert.Equal({"Deckel!=!schützt Kaffee!=!Becher!=!Regel B"}, tr.Elements("Item").Select(Function(x) x.Value).ToArray())
                 Assert.True(H().pnlTRAnz.Visible)
                 Assert.Equal("schützt Kaffee", H().lvTRAnz.Items.Cast(Of ListViewItem)().Single().SubItems(1).Text)

                 H().cbTRKompAnz.SelectedItem = "Becher"
                 H().cbTRFunkAnz.SelectedIndex = 0
                 H().cbTRNeuerFTAnz.SelectedItem = "Deckel"
                 ' Rule index 2 is stored as Regel C; after the add, item 0 is still the old
                 ' Deckel row, so removing it leaves only the new Becher row.
                 H().cbTRruleAnz.SelectedIndex = 2
                 H().cmdTRaddAnz.PerformClick()
                 H().lvTRAnz.Items(0).Selected = True
                 H().cmdTRremAnz.PerformClick()
                 H().cmdTRChange.PerformClick()
                 Assert.Equal({"Becher!=!hält Kaffee!=!Deckel!=!Regel C"}, Eintrag("TR: Tasse").Elements("Item").Select(Function(x) x.Value).ToArray())
             End Sub)
    End Sub
End Class
