''' <summary>
''' Covers creating and opening projects: a new project writes a file with one Proj entry and names
''' the tree root, an existing file is replaced only after the user agrees, and loading a file
''' places tasks and ideas in the tree by their source. Dialogs are answered through BeimDialog
''' handlers set up before the step that opens them.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub NeuesProjektSchreibtDateiUndBenenntBaum()
        Lauf(Sub()
                 Dim pfad = NeuesProjekt("Kaffee")
                 Assert.True(H().Enabled)
                 Assert.Equal("Projekt: Kaffee", H().tvControll.Nodes(0).Text)
                 ' Single fails if the new file holds anything besides the project entry.
                 Dim proj = XDocument.Load(pfad).Root.Elements("Eintrag").Single()
                 Assert.Equal("Proj", proj.Element("ID").Value)
                 Assert.Equal("Projekt", proj.Element("Titel").Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub NeuesProjektÜberschreibtBestehendesNurNachFrage()
        Lauf(Sub()
                 ' A unique temporary folder becomes the current directory, so a project named
                 ' Kaffee meets the Kaffee.xml written here.
                 Dim ordner = Path.Combine(Path.GetTempPath(), "triz-" & Guid.NewGuid().ToString("N"))
                 Directory.CreateDirectory(ordner)
                 Environment.CurrentDirectory = ordner
                 Dim alt = "<Datenbank><Eintrag><Titel>Projekt</Titel><ID>Proj</ID><Projekt>Wichtig</Projekt></Eintrag></Datenbank>"
                 File.WriteAllText(Path.Combine(ordner, "Kaffee.xml"), alt)
                 Dim frage As String = Nothing
                 ' Showing the main window opens the start dialog; the outer handler enters the
                 ' same name and presses New, and the inner handler catches the modal question
                 ' that follows, ignoring the start form itself.
                 BeimDialog(Sub(dialog)
                                Forms.start.tbProjname.Text = "Kaffee"
                                ' Die Frage wird mit Schließen, also nicht mit Ja, beantwortet.
                                BeimDialog(Sub(f)
                                               frage = f.Text
                                               f.Close()
                                           End Sub, Function(f) f IsNot Forms.start And f.Modal)
                                Forms.start.cmdNew.PerformClick()
                                Forms.start.Close()
                            End Sub)
                 H().Show()
                 Assert.Equal("Neues Projekt", frage)
                 ' Closing the question leaves the old file text unchanged and the main window
                 ' disabled, because no project was opened.
                 Assert.Equal(alt, File.ReadAllText(Path.Combine(ordner, "Kaffee.xml")))
                 Assert.False(H().Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub ProjektLadenSetztJedenEintragAnSeinenPlatz()
        Lauf(Sub()
                 Dim pfad = Path.Combine(Path.GetTempPath(), "triz-laden-" & Guid.NewGuid().ToString("N") & ".xml")
                 ' Woher decides placement: the task and the idea from NFD: Tasse hang under that
                 ' node, while the task marked Frei Definiert sits directly under the root.
                 File.WriteAllText(pfad,
                     "<Datenbank>" &
                     "<Eintrag><Titel>Projekt</Titel><ID>Proj</ID><Projekt>Beschreibung</Projekt></Eintrag>" &
                     "<Eintrag><Titel>NFD: Tasse</Titel><ID>NFD</ID></Eintrag>" &
                     "<Eintrag><Titel>Abgeleitet</Titel><ID>Aufg</ID><Woher>NFD: Tasse</Woher></Eintrag>" &
                     "<Eintrag><Titel>Frei</Titel><ID>Aufg</ID><Woher>Frei Definiert</Woher></Eintrag>" &
                     "<Eintrag><Titel>Idee 1</Titel><ID>Idee</ID><Woher>NFD: Tasse</Woher></Eintrag>" &
                     "</Datenbank>")
                 ProjektÖffnen(pfad)
                 Assert.True(H().Enabled)
                 Dim name = Path.GetFileNameWithoutExtension(pfad)
                 ' The window title carries the file name without extension, and the root node
                 ' shows just that name, without the Projekt: prefix a new project gets.
                 Assert.Equal("TRIZ Basic Software ||| Projekt: " & name, H().Text)
                 Assert.Equal(name, H().tvControll.Nodes(0).Text)
                 Dim wurzel = H().tvControll.Nodes(0)
                 Assert.Equal("Beschreibung", H().rtbProjBesch.Text)
                 Dim nfd = wurzel.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "NFD: Tasse")
                 Assert.Equal({"Abgeleitet", "Idee 1"}, nfd.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
                 Assert.Contains(wurzel.Nodes.Cast(Of TreeNode)(), Function(n) n.Text = "Frei")
                 ' Root node 1 lists both tasks and root node 2 the idea, whatever their source.
                 Assert.Equal({"Abgeleitet", "Frei"}, H().tvControll.Nodes(1).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
                 Assert.Equal({"Idee 1"}, H().tvControll.Nodes(2).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
             End Sub)
    End Sub
End Class
