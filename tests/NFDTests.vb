''' <summary>
''' Exercises the NFD and PNFD editors, which collect twelve text fields over three time columns,
''' store them under the element names in Elemente and then show them on a display panel. Each test
''' unlocks the fields by naming the entry, writes a text built from Elemente(i) into field i,
''' saves, checks the file and the tree, renames and edits on the display panel, then returns
''' through Back. Both field arrays must keep the order of Elemente, because index i ties a control
''' to the element it is stored in.
''' </summary>
Public Class NFDTests

    ' Element im Projekt je Eingabefeld, in der Reihenfolge der Feldlisten unten.
    Private Shared ReadOnly Elemente As String() = {"Jetzt", "SysJetzt", "SuperJetzt", "SubJetzt", "Vor", "SysVor", "SuperVor", "SubVor", "Nach", "SysNach", "SuperNach", "SubNach"}

    <Fact>
    Public Sub NeunFelderDenkenSpeichernUndAendern()
        Lauf(Sub()
                 NeuesProjekt()
                 H().cmdProjNFD.PerformClick()
                 Dim h1 = H()
                 ' Control i is stored as Elemente(i); reordering either list makes the checks
                 ' compare the wrong elements.
                 Dim felder As Control() = {h1.tbNFDJetzt, h1.rtbNFDSysJetzt, h1.rtbNFDSuperJetzt, h1.rtbNFDSubJetzt, h1.tbNFDVor, h1.rtbNFDSysVor, h1.rtbNFDSuperVor, h1.rtbNFDSubVor, h1.tbNFDNach, h1.rtbNFDSysNach, h1.rtbNFDSuperNach, h1.rtbNFDSubNach}
                 ' Ohne Namen bleiben nur Name und Gegenwart offen.
                 Ereignis(h1.tbNFDName, "Leave")
                 Assert.Equal({True, False, False, False, False, False, False, False, False, False, False, False}, felder.Select(Function(f) f.Enabled).ToArray())
                 h1.tbNFDName.Text = "Tasse"
                 Ereignis(h1.tbNFDName, "Leave")
                 ' Leaving the name box prefixes NFD: and unlocks all twelve fields.
                 Assert.Equal("NFD: Tasse", h1.tbNFDName.Text)
                 Assert.True(felder.All(Function(f) f.Enabled))
                 For i = 0 To 11 : felder(i).Text = "Wert " & Elemente(i) : Next

                 ' Saving writes ID NFD plus one element per field and appends the title as the
                 ' last child of the root tree node.
                 h1.cmdPFDSave.PerformClick()
                 Dim neu = Eintrag("NFD: Tasse")
                 Assert.Equal("NFD", neu.Element("ID").Value)
                 For i = 0 To 11 : Assert.Equal("Wert " & Elemente(i), neu.Element(Elemente(i)).Value) : Next
                 Assert.Equal("NFD: Tasse", h1.tvControll.Nodes(0).Nodes.Cast(Of TreeNode)().Last().Text)
                 ' After saving, the display panel replaces the editor and offers Back.
                 Assert.True(h1.pnl9FDAnz.Visible And h1.cmdNFDBack.Visible And Not h1.pnl9FD.Visible)
                 Assert.Equal("Wert SysVor", h1.rtbNFDSysVorAnz.Text)

                 ' Anzeige: Name ohne Kürzel bearbeiten, eine Zelle ändern, übernehmen.
                 Ereignis(h1.tbNFDNameAnz, "Click")
                 ' Clicking the display name strips the NFD: prefix for editing; leaving adds it
                 ' again, so applying saves under NFD: Becher and removes NFD: Tasse.
                 Assert.Equal("Tasse", h1.tbNFDNameAnz.Text)
                 h1.tbNFDNameAnz.Text = "Becher"
                 Ereignis(h1.tbNFDNameAnz, "Leave")
                 h1.rtbNFDSubNachAnz.Text = "neu"
                 h1.cmdNFDChange.PerformClick()
                 Assert.Equal("neu", Eintrag("NFD: Becher").Element("SubNach").Value)
                 Assert.Null(Eintrag("NFD: Tasse"))

                 ' The task button opens AufgabeFreiDef, which is closed again before the next
                 ' step.
                 h1.cmdNFDAufg.PerformClick()
                 Assert.True(Forms.AufgabeFreiDef.Visible)
                 Forms.AufgabeFreiDef.Close()

                 ' Zurück: die Felder bleiben offen und gefüllt für ein weiteres 9FD.
                 h1.cmdNFDBack.PerformClick()
                 Assert.True(h1.pnl9FD.Visible And Not h1.pnl9FDAnz.Visible)
                 Assert.True(h1.rtbNFDSysVor.Enabled)
                 Assert.Equal("Wert SysVor", h1.rtbNFDSysVor.Text)
                 ' Derselbe Knoten im Baum zeigt den Eintrag wieder, ohne Zurück.
                 h1.tvControll.SelectedNode = h1.tvControll.Nodes(0).Nodes.Cast(Of TreeNode)().Last()
                 ' Opened from the tree, the display panel hides Back, which is visible right
                 ' after a save.
                 Assert.True(h1.pnl9FDAnz.Visible And Not h1.cmdNFDBack.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub ProblemorientiertesNeunFelderDenkenSpeichernUndAendern()
        Lauf(Sub()
                 NeuesProjekt()
                 ' Eine Problemstellung, die das pNFD wählen kann.
                 H().cmdProjAufg.PerformClick()
                 Forms.AufgabeFreiDef.rtbBeschr.Text = "Tropfen am Rand"
                 Forms.AufgabeFreiDef.cmdSpeichern.PerformClick()
                 ' The test never sets a task title, so it is read back from the file to compare
                 ' later.
                 Dim aufgabe = Datei().Root.Elements("Eintrag").Single(Function(x) x.Element("ID").Value = "Aufg").Element("Titel").Value

                 H().cmdProjPNFD.PerformClick()
                 Dim h1 = H()
                 Dim felder As Control() = {h1.tbpNFDtimeSysJetzt, h1.rtbp9FDSysJetzt, h1.rtbp9FDSuperJetzt, h1.rtbp9FDSubJetzt, h1.tbpNFDtimeSysVor, h1.rtbp9FDSysVor, h1.rtbp9FDSuperVor, h1.rtbp9FDSubVor, h1.tbpNFDtimeSysNach, h1.rtbp9FDSysNach, h1.rtbp9FDSuperNach, h1.rtbp9FDSubNach}
                 ' Before a task is chosen the fields stay locked.
                 Assert.False(h1.rtbp9FDSysVor.Enabled)
                 h1.cmdpNFDWahl.PerformClick()
                 Assert.True(Forms.Aufgabenstellung.Visible)
                 ' With a single task in the project, cmdAuswahl has to take the one just created.
                 Forms.Aufgabenstellung.cmdAuswahl.PerformClick()
                 Assert.Equal(aufgabe, h1.tbpNFDAufName.Text)

                 h1.tbpNFDName.Text = "Kanne"
                 Ereignis(h1.tbpNFDName, "Leave")
                 ' The prefix here is PNFD: in capitals.
                 Assert.Equal("PNFD: Kanne", h1.tbpNFDName.Text)
                 Assert.True(felder.All(Function(f) f.Enabled))
                 For i = 0 To 11 : felder(i).Text = "Wert " & Elemente(i) : Next

                 h1.cmdpNFDSave.PerformClick()
                 Dim neu = Eintrag("PNFD: Kanne")
                 Assert.Equal("PNFD", neu.Element("ID").Value)
                 ' ZuAufg links the entry to the chosen task by its title.
                 Assert.Equal(aufgabe, neu.Element("ZuAufg").Value)
                 For i = 0 To 11 : Assert.Equal("Wert " & Elemente(i), neu.Element(Elemente(i)).Value) : Next
                 Assert.True(h1.pnlpNFDAnz.Visible And h1.cmdPNFDBack.Visible And Not h1.pnlpNFD.Visible)
                 Assert.Equal(aufgabe, h1.lbpNFDZugAnz.Text)

                 Ereignis(h1.tbpNFDNameAnz, "Click")
                 h1.tbpNFDNameAnz.Text = "Krug"
                 Ereignis(h1.tbpNFDNameAnz, "Leave")
                 h1.rtbpNFDSuperVorAnz.Text = "neu"
                 h1.cmdpNFDAnzChange.PerformClick()
                 Assert.Equal("neu", Eintrag("PNFD: Krug").Element("SuperVor").Value)

                 ' cmdpNFDAnzAbl opens IdeePNFD, which is closed again before Back.
                 h1.cmdpNFDAnzAbl.PerformClick()
                 Assert.True(Forms.IdeePNFD.Visible)
                 Forms.IdeePNFD.Close()

                 ' Zurück: eine andere Problemstellung lässt sich wieder wählen.
                 h1.cmdPNFDBack.PerformClick()
                 Assert.True(h1.pnlpNFD.Visible And Not h1.pnlpNFDAnz.Visible)
                 ' Clearing the task name first shows the choice fills it again rather than
                 ' keeping the earlier text.
                 h1.tbpNFDAufName.Text = ""
                 h1.cmdpNFDWahl.PerformClick()
                 Forms.Aufgabenstellung.cmdAuswahl.PerformClick()
                 Assert.Equal(aufgabe, h1.tbpNFDAufName.Text)

                 ' Ein vergebener Titel wird nicht ein zweites Mal gespeichert: der Eintrag "Krug" bleibt, wie er ist.
                 h1.tbpNFDName.Text = "PNFD: Krug"
                 h1.rtbp9FDSuperVor.Text = "anders"
                 Dim meldung As String = Nothing
                 ' The handler is set up before the click because the message box opens during it;
                 ' it records the caption and closes the box so the click can return.
                 BeimDialog(Sub(dialog)
                                meldung = dialog.Text
                                dialog.Close()
                            End Sub)
                 h1.cmdpNFDSave.PerformClick()
                 Assert.Equal("Fehler", meldung)
                 Assert.Equal(1, Datei().Root.Elements("Eintrag").Count(Function(x) x.Element("Titel").Value = "PNFD: Krug"))
                 Assert.Equal("neu", Eintrag("PNFD: Krug").Element("SuperVor").Value)
                 ' A rejected save leaves the editor open instead of switching to the display
                 ' panel.
                 Assert.True(h1.pnlpNFD.Visible And Not h1.pnlpNFDAnz.Visible)

                 ' Opening the entry from the tree shows the display panel without Back.
                 h1.tvControll.SelectedNode = h1.tvControll.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "PNFD: Krug")
                 Assert.True(h1.pnlpNFDAnz.Visible And Not h1.cmdPNFDBack.Visible)
             End Sub)
    End Sub
End Class
