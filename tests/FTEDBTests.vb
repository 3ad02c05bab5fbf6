''' <summary>
''' Checks two kinds of entry saved from the main window. An FT entry stores its chosen base as the
''' base's number and system name. An EDB entry is linked to a task, which is either chosen in the
''' Aufgabenstellung dialog or newly defined from it. Each kind is saved, shown in its display
''' panel, changed there and saved again. A third test checks that clicking a link label in the EDB
''' panel passes the label's text to the browser.
''' </summary>
Public Class FTEDBTests

    <Fact>
    Public Sub FTMitBasis2GespeichertKommtMitBeschriftungWiederUndÄndertSich()
        Lauf(Sub()
                 NeuesProjekt()
                 H().cmdProjFT.PerformClick()
                 H().tbFTName.Text = "Mahlwerk"
                 ' Leave adds the "FT: " prefix that the entry's title is looked up by.
                 Ereignis(H().tbFTName, "Leave")
                 H().tbFTSys.Text = "Kegelmahlwerk"
                 H().tbFTKon.Text = "Scheibenmahlwerk"
                 ' The two base radio buttons take their labels from tbFTSys and tbFTKon.
                 Assert.Equal({"Kegelmahlwerk", "Scheibenmahlwerk"}, {H().rbFTBas1.Text, H().rbFTBas2.Text})
                 H().rbFTBas2.Checked = True
                 H().cmdFTSave.PerformClick()
                 ' Basis holds the number of the checked button, a space and that button's system
                 ' name.
                 Assert.Equal("2 Scheibenmahlwerk", Eintrag("FT: Mahlwerk").Element("Basis").Value)
                 Assert.True(H().pnlFTAnz.Visible)
                 H().cmdFTBack.PerformClick()
                 Assert.True(H().pnlFT.Visible And Not H().pnlFTAnz.Visible)

                 ' Aus der Datei neu über den Baum angezeigt: Basis 2 mit dem Namen des Konkurrenzsystems.
                 H().XDocDB = Datei()
                 Dim knoten = H().tvControll.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "FT: Mahlwerk")
                 ' Root 0 is selected first so that selecting the FT node afterwards counts as a
                 ' change of selection.
                 H().tvControll.SelectedNode = H().tvControll.Nodes(0)
                 H().tvControll.SelectedNode = knoten
                 Assert.True(H().pnlFTAnz.Visible)
                 Assert.True(H().rbFTBas2Anz.Checked)
                 Assert.Equal({"Kegelmahlwerk", "Scheibenmahlwerk"}, {H().rbFTBas1Anz.Text, H().rbFTBas2Anz.Text})

                 ' Editing the competing system in the display changes the name in Basis, while
                 ' the number stays 2.
                 H().tbFTKonAnz.Text = "Walzenmahlwerk"
                 H().cmdFTChange.PerformClick()
                 Assert.Equal("2 Walzenmahlwerk", Eintrag("FT: Mahlwerk").Element("Basis").Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub EDBMitAufgabeGespeichertUndUmbenannt()
        Lauf(Sub()
                 NeuesProjekt()
                 H().cmdProjAufg.PerformClick()
                 Forms.AufgabeFreiDef.rtbBeschr.Text = "Kaffee bleibt nicht warm"
                 Forms.AufgabeFreiDef.cmdSpeichern.PerformClick()
                 ' Single holds because exactly one task exists at this point.
                 Dim aufgabe = Datei().Root.Elements("Eintrag").Single(Function(x) x.Element("ID").Value = "Aufg").Element("Titel").Value

                 H().cmdProjEFDB.PerformClick()
                 H().cmdEDBWahl.PerformClick()
                 Forms.Aufgabenstellung.liTitel.SelectedItem = aufgabe
                 Forms.Aufgabenstellung.cmdAuswahl.PerformClick()
                 Assert.Equal(aufgabe, H().tbEDBAufName.Text)
                 H().tbEDBName.Text = "Wärmespeicher"
                 H().cmdEDBSave.PerformClick()
                 ' An EDB entry's title is the name exactly as typed, with no prefix, and its task
                 ' title is stored in ZuAufg.
                 Assert.Equal(aufgabe, Eintrag("Wärmespeicher").Element("ZuAufg").Value)
                 Assert.True(H().pnlEDBAnz.Visible)
                 Assert.Equal(aufgabe, H().lbTEDBZugAnz.Text)

                 H().tbEDBNameAnz.Text = "Latentwärmespeicher"
                 H().cmdEDBAnzChange.PerformClick()
                 ' Renaming keeps the link to the task and renames the selected tree node.
                 Assert.Equal(aufgabe, Eintrag("Latentwärmespeicher").Element("ZuAufg").Value)
                 Assert.Equal("Latentwärmespeicher", H().tvControll.SelectedNode.Text)

                 ' Zurück zur Eingabe: die Auswahl der Aufgabe schreibt wieder in tbEDBAufName.
                 H().cmdEDBBack.PerformClick()
                 Assert.True(H().pnlEDB.Visible And Not H().pnlEDBAnz.Visible)
                 ' The field is cleared first so that the later value can only have come from the
                 ' chooser.
                 H().tbEDBAufName.Text = ""
                 H().cmdEDBWahl.PerformClick()
                 Forms.Aufgabenstellung.liTitel.SelectedItem = aufgabe
                 Forms.Aufgabenstellung.cmdAuswahl.PerformClick()
                 Assert.Equal(aufgabe, H().tbEDBAufName.Text)

                 ' Eine neue Aufgabe über Neu im Auswahldialog kommt ebenso in das Feld und in den Eintrag.
                 H().cmdEDBWahl.PerformClick()
                 Forms.Aufgabenstellung.cmdNeu.PerformClick()
                 Forms.AufgabeFreiDef.rtbBeschr.Text = "Tasse kühlt aus"
                 Forms.AufgabeFreiDef.cmdSpeichern.PerformClick()
                 ' Last, filtered on ID "Aufg", picks the newer of the two tasks.
                 Dim neu = Datei().Root.Elements("Eintrag").Last(Function(x) x.Element("ID").Value = "Aufg").Element("Titel").Value
                 Assert.NotEqual(aufgabe, neu)
                 Assert.Equal(neu, H().tbEDBAufName.Text)
                 H().tbEDBName.Text = "Isolierbecher"
                 H().cmdEDBSave.PerformClick()
                 Assert.Equal(neu, Eintrag("Isolierbecher").Element("ZuAufg").Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub LinkGibtSeineAdresseDemBrowser()
        Lauf(Sub()
                 ' A unique file per run keeps concurrent or earlier runs from being read by
                 ' mistake.
                 Dim protokoll = Path.Combine(Path.GetTempPath(), "browser-" & Guid.NewGuid().ToString("N") & ".log")
                 Environment.SetEnvironmentVariable("BROWSER_LOG", protokoll)
                 NeuesProjekt()
                 H().cmdProjEFDB.PerformClick()
                 Ereignis(H().llbEDB3, "LinkClicked", New LinkLabelLinkClickedEventArgs(H().llbEDB3.Links(0)))
                 ' Der Browser läuft für sich; auf seine Zeile wird kurz gewartet.
                 Dim bis = DateTime.Now.AddSeconds(10)
                 ' A trailing line feed marks a finished line. The ten-second limit keeps the test
                 ' from hanging if the file never appears; in that case the assertion below fails
                 ' instead.
                 While Not (File.Exists(protokoll) AndAlso File.ReadAllText(protokoll).EndsWith(vbLf)) And DateTime.Now < bis
                     Threading.Thread.Sleep(100)
                 End While
                 ' Exactly one line is expected, equal to the link label's text.
                 Assert.Equal({H().llbEDB3.Text}, File.ReadAllLines(protokoll))
             End Sub)
    End Sub
End Class
