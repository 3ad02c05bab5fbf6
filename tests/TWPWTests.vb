''' <summary>
''' Tests the TW editor, which maps a pair of parameters through the classic or the 2003
''' contradiction matrix to up to four principles, and the PW editor, which maps a method and
''' sub-method to up to six principles. Tests pick a task with AufgabeWählen, fill the form, save,
''' check the stored entry and then change it on the display panel. Parameters are given as their
''' 1-based numbers and turned into list indices by subtracting one.
''' </summary>
Public Class TWPWTests

    ''' <summary>Puts a task into the project file and picks it through Problemstellung wählen/erstellen.</summary>
    Private Sub AufgabeWählen(ByVal knopf As Button)
        ' The task is added only when no entry has that title, so a second call in one project
        ' keeps a single task; it is saved to the project file before the choice dialog opens.
        If Not H().XDocDB.Root.Elements("Eintrag").Any(Function(x) x.Element("Titel").Value = "Kaffee kochen") Then
            H().XDocDB.Root.Add(New XElement("Eintrag", New XElement("Titel", "Kaffee kochen"), New XElement("ID", "Aufg"), New XElement("Beschreibung", "Heiß und schnell")))
            H().XDocDB.Save(H().Pfad)
        End If
        knopf.PerformClick()
        Forms.Aufgabenstellung.cmdAuswahl.PerformClick()
    End Sub

    Private Function Prinzipien() As String()
        ' Joins each number label and name label with a space, giving for example 35 Veränderung
        ' des Aggregatszustandes.
        Return {H().lbPrin1.Text & " " & H().lbPrin1Name.Text, H().lbPrin2.Text & " " & H().lbPrin2Name.Text,
                H().lbPrin3.Text & " " & H().lbPrin3Name.Text, H().lbPrin4.Text & " " & H().lbPrin4Name.Text}
    End Function

    ''' <summary>
    ''' Parameters are set before the name, and Leave on the name box is raised before saving so the
    ''' typed title is committed.
    ''' </summary>
    Private Sub TWSpeichern(ByVal name As String, ByVal dann As Integer, ByVal aber As Integer)
        H().cbDANN.SelectedIndex = dann - 1
        H().cbABER.SelectedIndex = aber - 1
        H().tbTWName.Text = name
        Ereignis(H().tbTWName, "Leave")
        H().cmdTWSave.PerformClick()
    End Sub

    <Fact>
    Public Sub ParameterpaarGibtDieVierPrinzipienDerMatrix()
        Lauf(Sub()
                 NeuesProjekt()
                 H().cmdProjTW.PerformClick()
                 H().cbDANN.SelectedIndex = 11 ' 12 - Form
                 H().cbABER.SelectedIndex = 8  ' 9 - Geschwindigkeit
                 Assert.Equal({"35 Veränderung des Aggregatszustandes", "15 Anpassung", "34 Beseitigung und Regeneration", "18 Schwingungen"}, Prinzipien())

                 ' The 2003 matrix swaps in a list of 48 parameters, so the same indices now mean
                 ' other parameters.
                 H().cbTW2003.Checked = True
                 Assert.Equal(48, H().cbDANN.Items.Count)
                 H().cbDANN.SelectedIndex = 13 ' 14 - Geschwindigkeit
                 H().cbABER.SelectedIndex = 8  ' 9 - Form
                 Assert.Equal({"17 Höhere Dimension", "7 Verschachtelung", "15 Anpassung", "18 Schwingungen"}, Prinzipien())
             End Sub)
    End Sub

    <Fact>
    Public Sub LeereZelleWirdAlsAlleVerwendetGespeichert()
        Lauf(Sub()
                 NeuesProjekt()
                 H().cmdProjTW.PerformClick()
                 ' Parameters 1 and 2 meet a matrix cell without principles: Prin1 is saved as
                 ' Alle verwendet and no Prin2 element is written.
                 TWSpeichern("Leer", 1, 2)
                 Dim e = Eintrag("TW: Leer")
                 Assert.Equal("Alle verwendet", e.Element("Prin1").Value)
                 Assert.Null(e.Element("Prin2"))
                 Assert.Equal("Alle verwendet", H().lbPrin1Anz.Text)
                 Assert.Equal("Prinzip 1:", H().lbPrin1head.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub TWWirdGespeichertAngezeigtUndGeändert()
        Lauf(Sub()
                 NeuesProjekt()
                 H().cmdProjTW.PerformClick()
                 AufgabeWählen(H().cmdTWNeuProb)
                 Assert.Equal("Kaffee kochen", H().tbTWBezeichnung.Text)
                 H().tbWennTW1.Text = "die Wand dicker ist"
                 H().rbTW1.Checked = True
                 ' 12 and 9 is the pair of the first test, so Prin1 and Prin4 match its first and
                 ' last principles, stored as number, comma and name.
                 TWSpeichern("Pumpe", 12, 9)

                 Assert.True(H().pnlTWAnz.Visible)
                 Assert.Equal("TW: Pumpe", H().tvControll.SelectedNode.Text)
                 Dim e = Eintrag("TW: Pumpe")
                 Assert.Equal("Kaffee kochen", e.Element("ZuAufg").Value)
                 Assert.Equal("die Wand dicker ist", e.Element("TW1Wenn").Value)
                 Assert.Equal("TW1", e.Element("Gewaehlt").Value)
                 Assert.Equal("not", e.Element("TWT").Value)
                 Assert.Equal("12 - Form", e.Element("Para1").Value)
                 Assert.Equal("35, Veränderung des Aggregatszustandes", e.Element("Prin1").Value)
                 Assert.Equal("18, Schwingungen", e.Element("Prin4").Value)

                 ' Anzeige: anderer verschlechternder Parameter aus der klassischen Liste, neuer Name.
                 H().cbPara2Anz.SelectedIndex = 16 ' 17 - Temperatur
                 ' Choosing 17 while Form stays the improving parameter gives 22 as first
                 ' principle at once, before any save.
                 Assert.Equal("22 Zulassen des Unzulässigen", H().lbPrin1NrAnz.Text)
                 H().tbTW1WennAnz.Text = "die Wand dünner ist"
                 Ereignis(H().tbTWNameAnz, "Click")
                 H().tbTWNameAnz.Text = "Pumpe neu"
                 Ereignis(H().tbTWNameAnz, "Leave")
                 ' Applying stores both edited texts and the new principles under the new title;
                 ' principles written on this path are number, space and name.
                 H().cmdTWAnzChange.PerformClick()
                 e = Eintrag("TW: Pumpe neu")
                 Assert.Equal("die Wand dünner ist", e.Element("TW1Wenn").Value)
                 Assert.Equal("17 - Temperatur", e.Element("Para2").Value)
                 Assert.Equal("22 Zulassen des Unzulässigen", e.Element("Prin1").Value)
                 Assert.Equal("32 Veränderung von Farbe und Durchsichtigkeit", e.Element("Prin4").Value)
                 Assert.Equal("TW: Pumpe neu", H().tvControll.SelectedNode.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub BaumauswahlWarntNurBeiGleichenParametern()
        Lauf(Sub()
                 NeuesProjekt()
                 H().cmdProjTW.PerformClick()
                 ' B uses 36 and 39; after Back, A is saved second and gets the suffix (1), with
                 ' 27 and 36.
                 TWSpeichern("B", 36, 39)
                 H().cmdTWBack.PerformClick()
                 TWSpeichern("A", 27, 36)
                 Dim meldung As String = Nothing
                 BeimDialog(Sub(dialog)
                                meldung = dialog.Text
                                dialog.Close()
                            End Sub)
                 ' Para2 von A (als zweiter TW nummeriert) ist Para1 von B: der Wechsel von A nach B bringt keine Meldung.
                 For Each titel In {"TW: A (1)", "TW: B"}
                     H().tvControll.SelectedNode = H().tvControll.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = titel)
                 Next
                 ' No warning came, and the display now shows B, whose first principle is checked
                 ' next.
                 Assert.Null(meldung)
                 Assert.Equal("12, Äquipotentialprinzip", H().lbPrin1NrAnz.Text)
                 ' Zwei gleiche Parameter, vom Anwender gewählt, warnen weiter.
                 H().cbPara2Anz.SelectedIndex = 35 ' 36 - Komplexität in der Struktur
                 ' 36 equals B's Para1, so choosing it raises the Fehler dialog.
                 Assert.Equal("Fehler", meldung)
             End Sub)
    End Sub

    <Fact>
    Public Sub ZweiterTWNachZurückBekommtNummer()
        Lauf(Sub()
                 NeuesProjekt()
                 H().cmdProjTW.PerformClick()
                 TWSpeichern("Pumpe", 12, 9)
                 H().cmdTWBack.PerformClick()
                 Assert.True(H().pnlTW.Visible)
                 Assert.False(H().pnlTWAnz.Visible)
                 AufgabeWählen(H().cmdTWNeuProb)
                 Assert.Equal("Kaffee kochen", H().tbTWBezeichnung.Text)
                 ' The name Pumpe is saved again after Back, so it is stored as TW: Pumpe (1) and
                 ' both TW entries remain.
                 TWSpeichern("Pumpe", 1, 3)
                 Dim e = Eintrag("TW: Pumpe (1)")
                 Assert.Equal("1 - Gewicht eines bewegten Objektes", e.Element("Para1").Value)
                 Assert.Equal("15, Anpassung", e.Element("Prin1").Value)
                 Assert.Equal(2, Datei().Root.Elements("Eintrag").Count(Function(x) x.Element("ID").Value = "TW"))
                 Assert.Equal("TW: Pumpe (1)", H().tvControll.SelectedNode.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub PWSeparationImRaumWirdGespeichertUndGeändert()
        Lauf(Sub()
                 NeuesProjekt()
                 H().cmdProjPW.PerformClick()
                 AufgabeWählen(H().cmdPWNewProb)
                 Assert.Equal("Kaffee kochen", H().tbPWBezeichnung.Text)
                 H().cbMethode.SelectedIndex = 0 ' Separation
                 ' Choosing Separation enables the sub-method list.
                 Assert.True(H().cbUntermethode.Enabled)
                 H().cbUntermethode.SelectedIndex = 0 ' Separation im Raum
                 ' Separation im Raum gives six principles in the order 1, 2, 3, 7, 4, 17, not
                 ' sorted.
                 Assert.Equal({"1", "2", "3", "7", "4", "17"}, {H().lbPrin1PW.Text, H().lbPrin2PW.Text, H().lbPrin3PW.Text, H().lbPrin4PW.Text, H().lbPrin5PW.Text, H().lbPrin6PW.Text})
                 Assert.Equal("Zerlegen, Zerteilen", H().lbPrin1PWName.Text)
                 Assert.Equal("Höhere Dimension", H().lbPrin6PWName.Text)
                 H().tbPWName.Text = "Lager"
                 Ereignis(H().tbPWName, "Leave")
                 H().cmdPWSave.PerformClick()

                 Assert.True(H().pnlPWAnz.Visible)
                 Dim e = Eintrag("PW: Lager")
                 Assert.Equal("Kaffee kochen", e.Element("ZuAufg").Value)
                 Assert.Equal("Separation im Raum", e.Element("Untermethode").Value)
                 Assert.Equal("17", e.Element("Prin6").Value)

                 ' Separation in der Zeit has five principles, so the sixth slot is stored as -;
                 ' the Prin elements are compared in document order.
                 H().cbPWUMethAnz.SelectedIndex = 1 ' Separation in der Zeit
                 Assert.Equal("- Anpassung", H().lbPWPrinBez1Anz.Text)
                 H().tbPWSoll1Anz.Text = "groß sein"
                 H().cmdChangePWAnz.PerformClick()
                 e = Eintrag("PW: Lager")
                 Assert.Equal("Separation", e.Element("Methode").Value)
                 Assert.Equal("Separation in der Zeit", e.Element("Untermethode").Value)
                 Assert.Equal("groß sein", e.Element("Soll1").Value)
                 Assert.Equal({"15", "34", "10", "9", "11", "-"}, e.Elements().Where(Function(x) x.Name.LocalName.StartsWith("Prin")).Select(Function(x) x.Value).ToArray())

                 ' Switching the method to Befriedung changes the first principle to 36.
                 H().cbPWMethAnz.SelectedIndex = 1 ' Befriedung
                 H().cmdChangePWAnz.PerformClick()
                 e = Eintrag("PW: Lager")
                 Assert.Equal("Befriedung", e.Element("Methode").Value)
                 Assert.Equal("36", e.Element("Prin1").Value)
             End Sub)
    End Sub
End Class
