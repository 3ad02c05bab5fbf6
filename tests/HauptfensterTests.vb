''' <summary>
''' Tests the main window itself: selecting tree nodes, deleting through the right-click menu,
''' saving the project description, exporting, the info dialog, name-field prefixes and panel
''' layout. MitNFD adds an NFD entry to the file and reloads the tree through Funktionen.laden, so
''' the entry appears as if it had been loaded.
''' </summary>
Public Class HauptfensterTests

    Private Shared Sub MitNFD()
        NeuesProjekt()
        H().XDocDB.Root.Add(XElement.Parse("<Eintrag><Titel>NFD: Tasse</Titel><ID>NFD</ID><Jetzt>heute</Jetzt><SysJetzt>Tasse</SysJetzt></Eintrag>"))
        H().XDocDB.Save(H().Pfad)
        ' ExpandAll makes the nodes visible, so their Bounds are real and can be used for the
        ' right click.
        Funktionen.laden()
        H().tvControll.ExpandAll()
    End Sub

    Private Shared Function Knoten(ByVal text As String) As TreeNode
        ' This returns Nothing when no such node exists, which the delete test relies on.
        Return H().tvControll.Nodes(0).Nodes.Cast(Of TreeNode)().FirstOrDefault(Function(n) n.Text = text)
    End Function

    <Fact>
    Public Sub KnotenWählenZeigtEintragUndErsterKnotenWillkommen()
        Lauf(Sub()
                 MitNFD()
                 H().tvControll.SelectedNode = Knoten("NFD: Tasse")
                 Assert.True(H().pnl9FDAnz.Visible)
                 Assert.Equal("heute", H().tbNFDJetztAnz.Text)
                 Assert.Equal("Tasse", H().rtbNFDSysJetztAnz.Text)
                 ' Selecting root 0 shows the welcome panel and hides the panel of the entry shown
                 ' before.
                 H().tvControll.SelectedNode = H().tvControll.Nodes(0)
                 Assert.True(H().pnlWelcome.Visible)
                 Assert.False(H().pnl9FDAnz.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub RechtsklickLöschenEntferntEintragAusDateiUndBaum()
        Lauf(Sub()
                 MitNFD()
                 ' A point two pixels inside the node's top-left corner makes the click land on
                 ' the node.
                 Dim ort = Knoten("NFD: Tasse").Bounds.Location + New Size(2, 2)
                 Ereignis(H().tvControll, "MouseDown", New MouseEventArgs(MouseButtons.Right, 1, ort.X, ort.Y, 0))
                 Assert.Equal("NFD: Tasse", H().tvControll.SelectedNode.Text)
                 ' The right click selects the node but does not open its panel.
                 Assert.False(H().pnl9FDAnz.Visible)
                 Assert.Same(H().cmsBaumBearbeiten, H().tvControll.ContextMenuStrip)
                 H().LöschenToolStripMenuItem.PerformClick()
                 ' Deleting removes the entry from both the file and the tree, and the welcome
                 ' panel returns.
                 Assert.Null(Eintrag("NFD: Tasse"))
                 Assert.Null(Knoten("NFD: Tasse"))
                 Assert.True(H().pnlWelcome.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub BeschreibungWirdBeimVerlassenGespeichert()
        Lauf(Sub()
                 NeuesProjekt()
                 H().rtbProjBesch.Text = "Eine bessere Tasse"
                 Ereignis(H().rtbProjBesch, "Leave")
                 ' The description is stored in the Projekt element of the entry titled "Projekt".
                 Assert.Equal("Eine bessere Tasse", Eintrag("Projekt").Element("Projekt").Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub ExportSchreibtGleichesDokument()
        Lauf(Sub()
                 MitNFD()
                 Dim ziel = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(H().Pfad)), "export.xml")
                 ' DateiAntwort queues the answer before the click, because the save dialog blocks
                 ' until it is answered.
                 DateiAntwort(ziel)
                 H().SpeichernUnterToolStripMenuItem.PerformClick()
                 ' DeepEquals requires the export to match the project file node for node.
                 Assert.True(XNode.DeepEquals(Datei(), XDocument.Load(ziel)))
             End Sub)
    End Sub

    <Fact>
    Public Sub ÜberZeigtTitelUndVersion()
        Lauf(Sub()
                 NeuesProjekt()
                 ' Both menu items are expected to open the same About dialog.
                 For Each menü In {H().ÜberToolStripMenuItem2, H().ÜberToolStripMenuItem3}
                     Dim titel = "", version = ""
                     ' The answer reads the title and version while the modal dialog is open, then
                     ' closes it so that PerformClick can return.
                     BeimDialog(Sub(dialog)
                                    titel = dialog.Text
                                    version = Forms.About.LabelVersion.Text
                                    dialog.Close()
                                End Sub)
                     menü.PerformClick()
                     Assert.Equal("Info TRIZ Basic Software", titel)
                     Assert.Equal("Version 1.0.0.0", version)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub NamensfeldGibtUndNimmtKürzel()
        Lauf(Sub()
                 NeuesProjekt()
                 H().tbpNFDName.Text = "Tasse"
                 Ereignis(H().tbpNFDName, "Leave")
                 Assert.Equal("PNFD: Tasse", H().tbpNFDName.Text)
                 ' A second Leave must not add the prefix again.
                 Ereignis(H().tbpNFDName, "Leave")
                 Assert.Equal("PNFD: Tasse", H().tbpNFDName.Text)
                 H().tbFANameAnz.Text = "FA: Heizung"
                 Ereignis(H().tbFANameAnz, "Click")
                 Assert.Equal("Heizung", H().tbFANameAnz.Text)
                 Ereignis(H().tbFANameAnz, "Leave")
                 Assert.Equal("FA: Heizung", H().tbFANameAnz.Text)
             End Sub)
    End Sub

    ''' <summary>The control's bounds in the client area of the panel that holds it.</summary>
    Private Shared Function LiegtIn(ByVal knopf As Control, ByVal panel As Control) As Boolean
        ' Each parent's location is added until the panel is reached, which turns the bounds into
        ' the panel's client coordinates. The panel must be an ancestor of the control.
        Dim r = knopf.Bounds
        Dim c = knopf.Parent
        While c IsNot panel
            r.Offset(c.Location)
            c = c.Parent
        End While
        Return panel.ClientRectangle.Contains(r)
    End Function

    <Fact>
    Public Sub KnöpfeLiegenImPanelUndPanelRechtsVomBaum()
        Lauf(Sub()
                 NeuesProjekt()
                 ' The click is raised through OnClick, the same way the user's click would raise
                 ' it.
                 Ereignis(H().cmdProjFA, "Click")
                 Assert.True(LiegtIn(H().cmdFAadd, H().pnlFA) And LiegtIn(H().cmdFAWeg, H().pnlFA))
                 ' The panel must start at or to the right of the tree's right edge.
                 Assert.True(H().pnlFA.Left >= H().tvControll.Right)
                 Ereignis(H().cmdProjTR, "Click")
                 Assert.True(LiegtIn(H().cmdTRrem, H().pnlTR))
                 Assert.True(H().pnlTR.Left >= H().tvControll.Right)
             End Sub)
    End Sub
End Class
