''' <summary>
''' Tests how tasks and ideas are defined through the program's own forms, then checks both the
''' project file on disk and the tree. Analyse writes an analysis entry straight into XDocDB, saves
''' it, and selects a new node under tree root 0, so that analysis's display panel opens without
''' filling in its input form. NeueAufgabe saves a task through AufgabeFreiDef and reads its
''' generated title back from the file. In the assertions, root 0 lists every entry, root 1 the
''' tasks and root 2 the ideas. Each test body runs inside Lauf, so every test starts with a new
''' main window.
''' </summary>
Public Class AufgIdeeTests

    ''' <summary>Puts an analysis entry into the project and selects its node, as if it had been saved and clicked.</summary>
    Private Function Analyse(ByVal titel As String, ByVal id As String) As TreeNode
        ' The ZuAufg value "Aufgabe 1" is the value that the derived-idea tests later expect in
        ' the idea's zu element.
        H().XDocDB.Root.Add(New XElement("Eintrag", New XElement("Titel", titel), New XElement("ID", id), New XElement("ZuAufg", "Aufgabe 1")))
        ' The entry must be saved here because the assertions read the file through Datei, not
        ' XDocDB.
        H().XDocDB.Save(H().Pfad)
        Dim knoten = H().tvControll.Nodes(0).Nodes.Add(titel)
        ' Selecting the node opens the display panel that matches the entry's ID. The tests below
        ' expect pnl9FDAnz for NFD, pnlTWAnz for TW and pnlpNFDAnz for PNFD.
        H().tvControll.SelectedNode = knoten
        Return knoten
    End Function

    ''' <summary>
    ''' Only direct children are returned, in tree order, so Assert.Equal against an array also
    ''' checks their order.
    ''' </summary>
    Private Function Texte(ByVal knoten As TreeNode) As String()
        Return knoten.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray()
    End Function

    Private Function NeueAufgabe(ByVal beschreibung As String) As String
        Forms.AufgabeFreiDef.Show()
        Forms.AufgabeFreiDef.rtbBeschr.Text = beschreibung
        Forms.AufgabeFreiDef.cmdSpeichern.PerformClick()
        ' The new task is taken to be the last Eintrag in the file, which relies on the save
        ' appending to the end.
        Return Datei().Root.Elements("Eintrag").Last().Element("Titel").Value
    End Function

    <Fact>
    Public Sub AufgabeFreiUndAbgeleitetKommenNachDemLadenWieder()
        ' These are declared outside both Lauf calls because the second run, on a new thread with
        ' a new main window, must see what the first run saved.
        Dim pfad As String = Nothing, frei As String = Nothing, abgel As String = Nothing
        Lauf(Sub()
                 pfad = NeuesProjekt()
                 H().cmdProjAufg.PerformClick()
                 Forms.AufgabeFreiDef.rtbBeschr.Text = "Kaffee bleibt nicht warm"
                 Forms.AufgabeFreiDef.cmdSpeichern.PerformClick()
                 frei = Datei().Root.Elements("Eintrag").Last().Element("Titel").Value
                 ' The title ends with a space and the first ten characters of the description:
                 ' "Kaffee bleibt nicht warm" gives "Kaffee ble".
                 Assert.EndsWith(" Kaffee ble", frei)
                 Assert.Equal("Frei Definiert", Eintrag(frei).Element("Woher").Value)
                 Assert.Equal("Kaffee bleibt nicht warm", Eintrag(frei).Element("Beschreibung").Value)
                 Assert.Contains(frei, Texte(H().tvControll.Nodes(0)))

                 Dim nfd = Analyse("NFD: Tasse", "NFD")
                 Assert.True(H().pnl9FDAnz.Visible)
                 ' While an NFD entry is selected, a new task takes that entry's title as its
                 ' Woher instead of "Frei Definiert". It is then listed under the NFD node as well
                 ' as under root 1.
                 abgel = NeueAufgabe("Henkel wird heiß")
                 Assert.Equal("NFD: Tasse", Eintrag(abgel).Element("Woher").Value)
                 Assert.Equal({abgel}, Texte(nfd))
                 Assert.Equal({frei, abgel}, Texte(H().tvControll.Nodes(1)))
             End Sub)
        Lauf(Sub()
                 ' ProjektÖffnen reloads the file through the start dialog, so the nesting under
                 ' the NFD node must be rebuilt from the stored data alone.
                 ProjektÖffnen(pfad)
                 Dim wurzel = H().tvControll.Nodes(0)
                 Assert.Contains(frei, Texte(wurzel))
                 ' Single fails if the NFD node shows up twice after loading.
                 Assert.Equal({abgel}, Texte(wurzel.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "NFD: Tasse")))
                 Assert.Equal({frei, abgel}, Texte(H().tvControll.Nodes(1)))
             End Sub)
    End Sub

    <Fact>
    Public Sub AufgabeWaehlenOderNeuFuelltDasFeldDerMethode()
        Lauf(Sub()
                 NeuesProjekt()
                 Dim titel = NeueAufgabe("Kaffee bleibt nicht warm")
                 ' pNFD: choose a saved task (what cmdpNFDWahl opens).
                 H().cmdProjPNFD.PerformClick()
                 Forms.Aufgabenstellung.Show()
                 ' The chooser opens with the saved task preselected and its description filled
                 ' in. cmdAuswahl then copies the title into tbpNFDAufName.
                 Assert.Equal(titel, Forms.Aufgabenstellung.liTitel.SelectedItem)
                 Assert.Equal("Kaffee bleibt nicht warm", Forms.Aufgabenstellung.rtbBeschr.Text)
                 Forms.Aufgabenstellung.cmdAuswahl.PerformClick()
                 Assert.Equal(titel, H().tbpNFDAufName.Text)
                 ' TW: Neu defines a task whose title lands in the TW field; the TW panel stays.
                 H().tvControll.SelectedNode = H().tvControll.Nodes(0)
                 H().cmdProjTW.PerformClick()
                 Assert.True(H().pnlTW.Visible)
                 Forms.Aufgabenstellung.Show()
                 ' cmdNeu opens AufgabeFreiDef, and saving there writes the new title back into
                 ' tbTWBezeichnung.
                 Forms.Aufgabenstellung.cmdNeu.PerformClick()
                 Dim neu = NeueAufgabe("Hebel bricht")
                 Assert.Equal(neu, H().tbTWBezeichnung.Text)
                 Assert.True(H().pnlTW.Visible)
                 Assert.Equal("Frei Definiert", Eintrag(neu).Element("Woher").Value)
                 Assert.Contains(neu, Texte(H().tvControll.Nodes(0)))
             End Sub)
    End Sub

    <Fact>
    Public Sub AufgabeAendernSpeichertUndBenenntUm()
        Lauf(Sub()
                 NeuesProjekt()
                 Dim titel = NeueAufgabe("Kaffee bleibt nicht warm")
                 ' The only task is the first child of root 1, and selecting it opens
                 ' pnlAufgabeAnz.
                 H().tvControll.SelectedNode = H().tvControll.Nodes(1).Nodes(0)
                 Assert.True(H().pnlAufgabeAnz.Visible)
                 Assert.Equal("Frei Definiert", H().lbAufZugAnz.Text)
                 H().rtbAufAnzBeschr.Text = "Tee wird kalt"
                 H().cmdAufgChangeAnz.PerformClick()
                 ' A changed description keeps the first 20 characters of the title and replaces
                 ' the rest with the first ten characters of the new text: "Tee wird kalt" gives
                 ' "Tee wird k".
                 Dim neu = Mid(titel, 1, 20) & "Tee wird k"
                 Assert.Equal("Tee wird kalt", Eintrag(neu).Element("Beschreibung").Value)
                 Assert.Contains(neu, Texte(H().tvControll.Nodes(0)))
                 ' Root 1 still holds one node, so the rename replaces the task node instead of
                 ' adding a second one.
                 Assert.Equal({neu}, Texte(H().tvControll.Nodes(1)))
             End Sub)
    End Sub

    <Fact>
    Public Sub IdeeFreiDefinierenUndAendern()
        Lauf(Sub()
                 NeuesProjekt()
                 Dim aufg = NeueAufgabe("Kaffee bleibt nicht warm")
                 H().cmdProjIdee.PerformClick()
                 ' cmdProjIdee opens IdeeFreiDef already listing the tasks and showing the
                 ' description of the selected one.
                 Assert.Equal({aufg}, Forms.IdeeFreiDef.liTitel.Items.Cast(Of String)().ToArray())
                 Assert.Equal("Kaffee bleibt nicht warm", Forms.IdeeFreiDef.rtbBeschr.Text)
                 Forms.IdeeFreiDef.rtbBeschrIdee.Text = "Deckel drauf"
                 Forms.IdeeFreiDef.cmdSpeichern.PerformClick()
                 Dim idee = Datei().Root.Elements("Eintrag").Last()
                 Dim titel = idee.Element("Titel").Value
                 ' A free idea is stored with ID "Idee", Woher "Frei definiert" (with a lower-case
                 ' d, unlike tasks) and zu set to the task's title.
                 Assert.Equal({"Idee", "Deckel drauf", "Frei definiert", aufg},
                              {idee.Element("ID").Value, idee.Element("Beschreibung").Value, idee.Element("Woher").Value, idee.Element("zu").Value})
                 Assert.Contains(titel, Texte(H().tvControll.Nodes(0)))
                 Assert.Equal({titel}, Texte(H().tvControll.Nodes(2)))
                 ' Shown in the idea display without a principle, edited and saved.
                 H().tvControll.SelectedNode = H().tvControll.Nodes(2).Nodes(0)
                 ' A free idea has no principle, so it opens pnlSFAIdeeAnz rather than pnlIdeeAnz.
                 Assert.True(H().pnlSFAIdeeAnz.Visible)
                 Assert.Equal("Deckel drauf", H().rtbSFAIdeeBeschrAnz.Text)
                 H().rtbSFAIdeeBeschrAnz.Text = "Isolierter Deckel"
                 H().cmdSFAIdeeAnzChange.PerformClick()
                 Assert.Equal("Isolierter Deckel", Eintrag(titel).Element("Beschreibung").Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub IdeeAbleitenUndAendern()
        Lauf(Sub()
                 NeuesProjekt()
                 ' From a shown TW with a chosen principle.
                 Dim tw = Analyse("TW: Hebel", "TW")
                 Assert.True(H().pnlTWAnz.Visible)
                 Forms.IdeeTW.Show()
                 ' Index 13 is expected to be "14 - Krümmung", since index 0 is "1 - Zerlegen,
                 ' Zerteilen".
                 Forms.IdeeTW.cbTWIdeePrin.SelectedIndex = 13
                 Forms.IdeeTW.rtbTWIdeeBeschr.Text = "Gebogener Hebel"
                 Forms.IdeeTW.cmdTWIdeeSave.PerformClick()
                 Dim titel = Datei().Root.Elements("Eintrag").Last().Element("Titel").Value
                 Dim e = Eintrag(titel)
                 ' zu is copied from the TW entry's ZuAufg, which Analyse set to "Aufgabe 1".
                 Assert.Equal({"14 - Krümmung", "TW: Hebel", "Aufgabe 1"}, {e.Element("Gewaehlt").Value, e.Element("Woher").Value, e.Element("zu").Value})
                 Assert.Equal({titel}, Texte(tw))
                 Assert.Equal({titel}, Texte(H().tvControll.Nodes(2)))
                 ' Shown in the idea display with its principle, both changed and saved.
                 H().tvControll.SelectedNode = tw.Nodes(0)
                 Assert.True(H().pnlIdeeAnz.Visible)
                 Assert.Equal("14 - Krümmung", H().tbIdeePrinAnz.Text)
                 ' Changing the combo box updates tbIdeePrinAnz right away, before anything is
                 ' saved.
                 H().cbIdeeAnzPrin.SelectedIndex = 0
                 Assert.Equal("1 - Zerlegen, Zerteilen", H().tbIdeePrinAnz.Text)
                 H().rtbIdeeBeschrAnz.Text = "Geteilter Hebel"
                 H().cmdIdeeAnzChange.PerformClick()
                 Assert.Equal({"1 - Zerlegen, Zerteilen", "Geteilter Hebel"}, {Eintrag(titel).Element("Gewaehlt").Value, Eintrag(titel).Element("Beschreibung").Value})

                 ' From a shown pNFD.
                 Dim pnfd = Analyse("PNFD: Topf", "PNFD")
                 Assert.True(H().pnlpNFDAnz.Visible)
                 Forms.IdeePNFD.Show()
                 Forms.IdeePNFD.rtbPNFDIdeeBeschr.Text = "Doppelwand"
                 Forms.IdeePNFD.cmdPNFDIdeeSave.PerformClick()
                 Dim titel2 = Datei().Root.Elements("Eintrag").Last().Element("Titel").Value
                 Assert.Equal({"Doppelwand", "PNFD: Topf", "Aufgabe 1"}, {Eintrag(titel2).Element("Beschreibung").Value, Eintrag(titel2).Element("Woher").Value, Eintrag(titel2).Element("zu").Value})
                 Assert.Equal({titel2}, Texte(pnfd))
                 ' Root 2 lists ideas in the order they were saved.
                 Assert.Equal({titel, titel2}, Texte(H().tvControll.Nodes(2)))
             End Sub)
    End Sub
End Class
