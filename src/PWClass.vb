' Creates and edits entries with ID "PW" in an XML database file and keeps the controls of the
' shared form Hauptfenster in step with them. PWSpeichern builds a new Eintrag from the input
' panel, appends it under the single Datenbank element, adds a matching tree node, saves the file
' and switches to the display panel. PWAendSpeichern writes the display panel's edits back into
' the entry whose Titel equals the selected tree node's text. Methode and Untermethode fill the
' six Prin labels of the input panel from fixed number sets picked by the method and sub-method
' combo boxes, and MethodeAnz and UntermethodeAnz do the same for the display panel. The state
' shared between calls lives on Hauptfenster: mehrfach, mehrfachCount, Methode, Untermethode,
' XDocDB and Pfad.
Imports System.Xml.Linq
Public Class PWClass

    ''' <summary>
    ''' Saves the input panel as a new entry. Before the first save of a run (mehrfach False) the
    ''' title is checked with TitelVergeben. Every later save skips that check and appends a counter
    ''' suffix instead. An entry and a tree node are added only when the method or sub-method
    ''' differs from the one stored by the previous save. The file is still saved, and the display
    ''' panel refreshed, when neither changed.
    ''' </summary>
    Public Shared Function PWSpeichern()
        ' The title check runs only while mehrfach is False. A True result from TitelVergeben ends
        ' the call before anything is loaded, written or shown.
        If Hauptfenster.mehrfach = False AndAlso TitelVergeben(Hauptfenster.tbPWName.Text) Then Exit Function
        If Hauptfenster.mehrfach = True Then
            ' Example: title "Test" with mehrfachCount 2 becomes "Test (2)". The suffix is added
            ' before the entry is built, so the stored Titel and the tree node both carry it.
            Hauptfenster.tbPWName.Text = Hauptfenster.tbPWName.Text & " " & "(" & Hauptfenster.mehrfachCount & ")"
            ' The counter advances only under the same condition that later adds the entry. A save
            ' that adds nothing therefore does not use up a number.
            If Hauptfenster.cbUntermethode.Text <> Hauptfenster.Untermethode Or Hauptfenster.cbMethode.Text <> Hauptfenster.Methode Then
                Hauptfenster.mehrfachCount += 1
            End If
        End If
        ' The file at Pfad is reloaded on every save and replaces the in-memory XDocDB, so the new
        ' entry is appended to the file's current content. Single throws unless exactly one
        ' Datenbank element exists.
        Hauptfenster.XDocDB = XDocument.Load(Hauptfenster.Pfad)
        Dim rt = Hauptfenster.XDocDB.Descendants("Datenbank").Single
        Dim xElemEnt = New XElement("Eintrag")

        ' Both branches build the same element layout. The first runs when the sub-method changed.
        ' The second runs when only the method changed. With both unchanged, xElemEnt is built but
        ' never attached.
        If Hauptfenster.cbUntermethode.Text <> Hauptfenster.Untermethode Then


            Dim elm = New XElement("Titel", Hauptfenster.tbPWName.Text)
            xElemEnt.Add(elm)

            ' ID is always the fixed text "PW", whatever was typed.
            Dim elm1 = New XElement("ID", "PW")
            xElemEnt.Add(elm1)

            Dim elm8 = New XElement("ZuAufg", Hauptfenster.tbPWBezeichnung.Text)
            xElemEnt.Add(elm8)

            Dim elm2 = New XElement("Parameter", Hauptfenster.tbParameter.Text)
            xElemEnt.Add(elm2)

            Dim elm9 = New XElement("Soll1", Hauptfenster.tbSOLL1.Text)
            xElemEnt.Add(elm9)

            Dim elm10 = New XElement("Um1", Hauptfenster.tbUM1.Text)
            xElemEnt.Add(elm10)

            Dim elm3 = New XElement("Soll2", Hauptfenster.tbSOLL2.Text)
            xElemEnt.Add(elm3)

            Dim elm11 = New XElement("Um2", Hauptfenster.tbUM2.Text)
            xElemEnt.Add(elm11)

            Dim Methode As String
            Dim Untermethode As String

            Methode = Hauptfenster.cbMethode.Text
            ' A sub-method is stored only for "Separation". For any other method it is Nothing,
            ' and an XElement given Nothing as content is written as an empty element.
            Select Case Methode
                Case "Separation"
                    Untermethode = Hauptfenster.cbUntermethode.Text

                Case Else
                    Untermethode = Nothing

            End Select

            Dim elm4 = New XElement("Methode", Methode)
            xElemEnt.Add(elm4)

            Dim elm14 = New XElement("Untermethode", Untermethode)
            xElemEnt.Add(elm14)

            ' The Prin values come from the labels that Methode or Untermethode filled. The name
            ' labels are not stored; they can be looked up again from these values.
            Dim elm5 = New XElement("Prin1", Hauptfenster.lbPrin1PW.Text)
            xElemEnt.Add(elm5)

            Dim elm6 = New XElement("Prin2", Hauptfenster.lbPrin2PW.Text)
            xElemEnt.Add(elm6)

            Dim elm7 = New XElement("Prin3", Hauptfenster.lbPrin3PW.Text)
            xElemEnt.Add(elm7)

            Dim elm12 = New XElement("Prin4", Hauptfenster.lbPrin4PW.Text)
            xElemEnt.Add(elm12)

            Dim elm13 = New XElement("Prin5", Hauptfenster.lbPrin5PW.Text)
            xElemEnt.Add(elm13)

            Dim elm15 = New XElement("Prin6", Hauptfenster.lbPrin6PW.Text)
            xElemEnt.Add(elm15)

            ' The entry is appended as the last child of Datenbank, so entries stay in save order.
            rt.Add(xElemEnt)
        Else
            If Hauptfenster.cbMethode.Text <> Hauptfenster.Methode Then

                Dim elm = New XElement("Titel", Hauptfenster.tbPWName.Text)
                xElemEnt.Add(elm)

                Dim elm1 = New XElement("ID", "PW")
                xElemEnt.Add(elm1)

                Dim elm15 = New XElement("ZuAufg", Hauptfenster.tbPWBezeichnung.Text)
                xElemEnt.Add(elm15)

                Dim elm2 = New XElement("Parameter", Hauptfenster.tbParameter.Text)
                xElemEnt.Add(elm2)

                Dim elm9 = New XElement("Soll1", Hauptfenster.tbSOLL1.Text)
                xElemEnt.Add(elm9)

                Dim elm12 = New XElement("Um1", Hauptfenster.tbUM1.Text)
                xElemEnt.Add(elm12)

                Dim elm3 = New XElement("Soll2", Hauptfenster.tbSOLL2.Text)
                xElemEnt.Add(elm3)

                Dim elm13 = New XElement("Um2", Hauptfenster.tbUM2.Text)
                xElemEnt.Add(elm13)

                Dim Methode As String
                Dim Untermethode As String

                Methode = Hauptfenster.cbMethode.Text
                Select Case Methode
                    Case "Separation"
                        Untermethode = Hauptfenster.cbUntermethode.Text

                    Case Else
                        Untermethode = Nothing

                End Select

                Dim elm4 = New XElement("Methode", Methode)
                xElemEnt.Add(elm4)

                Dim elm14 = New XElement("Untermethode", Untermethode)
                xElemEnt.Add(elm14)

                Dim elm5 = New XElement("Prin1", Hauptfenster.lbPrin1PW.Text)
                xElemEnt.Add(elm5)

                Dim elm6 = New XElement("Prin2", Hauptfenster.lbPrin2PW.Text)
                xElemEnt.Add(elm6)

                Dim elm7 = New XElement("Prin3", Hauptfenster.lbPrin3PW.Text)
                xElemEnt.Add(elm7)

                Dim elm8 = New XElement("Prin4", Hauptfenster.lbPrin4PW.Text)
                xElemEnt.Add(elm8)

                Dim elm10 = New XElement("Prin5", Hauptfenster.lbPrin5PW.Text)
                xElemEnt.Add(elm10)

                Dim elm11 = New XElement("Prin6", Hauptfenster.lbPrin6PW.Text)
                xElemEnt.Add(elm11)

                rt.Add(xElemEnt)
            End If
        End If

        ' Same condition as the entry creation above, so each new entry gets exactly one tree node
        ' under the first root node. The node text equals the stored Titel, which PWAendSpeichern
        ' relies on to find the entry again.
        If Hauptfenster.cbUntermethode.Text <> Hauptfenster.Untermethode Or Hauptfenster.cbMethode.Text <> Hauptfenster.Methode Then
            Dim neuerKnoten As TreeNode
            neuerKnoten = Hauptfenster.tvControll.Nodes(0).Nodes.Add(Hauptfenster.tbPWName.Text)
            ' Selecting the new node makes it the target of a later PWAendSpeichern.
            Hauptfenster.tvControll.SelectedNode = neuerKnoten
        End If


        ' Remembers the current selection so the next save can compare against it. Setting
        ' mehrfach switches later saves from the title check to the counter suffix.
        Hauptfenster.Methode = Hauptfenster.cbMethode.Text
        Hauptfenster.Untermethode = Hauptfenster.cbUntermethode.Text
        Hauptfenster.mehrfach = True
        ' The whole document is written back to Pfad, not just the new entry.
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)

        Hauptfenster.cmdPWBack.Visible = True
        Hauptfenster.pnlPW.Visible = False
        Hauptfenster.pnlPWAnz.Visible = True
        ' The display panel is placed and sized with fixed pixel values.
        Hauptfenster.pnlPWAnz.Location = New System.Drawing.Point(259, 31)
        Hauptfenster.pnlPWAnz.Width = 810
        Hauptfenster.pnlPWAnz.Height = 600
        Hauptfenster.cmdPWBack.Visible = True

        ' Copies the input values into the display panel, whose controls are what PWAendSpeichern
        ' reads when the entry is edited.
        Hauptfenster.tbPWNameAnz.Text = Hauptfenster.tbPWName.Text
        Hauptfenster.lbPWZugAnz.Text = Hauptfenster.tbPWBezeichnung.Text
        Hauptfenster.tbPWPara1Anz.Text = Hauptfenster.tbParameter.Text
        Hauptfenster.tbPWSoll1Anz.Text = Hauptfenster.tbSOLL1.Text
        Hauptfenster.tbPWUm1Anz.Text = Hauptfenster.tbUM1.Text
        ' Reads tbPWPara1Anz, set two lines above, so lbPWAnzPara2 shows the same parameter text.
        Hauptfenster.lbPWAnzPara2.Text = Hauptfenster.tbPWPara1Anz.Text
        Hauptfenster.tbPWSoll2Anz.Text = Hauptfenster.tbSOLL2.Text
        Hauptfenster.tbPWUm2Anz.Text = Hauptfenster.tbUM2.Text
        Hauptfenster.tbPWMethAnz.Text = Hauptfenster.cbMethode.Text
        Hauptfenster.lbPWPrin1Anz.Text = Hauptfenster.lbPrin1PW.Text
        Hauptfenster.lbPWPrinBez1Anz.Text = Hauptfenster.lbPrin1PWName.Text
        Hauptfenster.lbPWPrin2Anz.Text = Hauptfenster.lbPrin2PW.Text
        Hauptfenster.lbPWPrinBez2Anz.Text = Hauptfenster.lbPrin2PWName.Text
        Hauptfenster.lbPWPrin3Anz.Text = Hauptfenster.lbPrin3PW.Text
        Hauptfenster.lbPWPrinBez3Anz.Text = Hauptfenster.lbPrin3PWName.Text
        Hauptfenster.lbPWPrin4Anz.Text = Hauptfenster.lbPrin4PW.Text
        Hauptfenster.lbPWPrinBez4Anz.Text = Hauptfenster.lbPrin4PWName.Text
        Hauptfenster.lbPWPrin5Anz.Text = Hauptfenster.lbPrin5PW.Text
        Hauptfenster.lbPWPrinBez5Anz.Text = Hauptfenster.lbPrin5PWName.Text
        Hauptfenster.lbPWPrin6Anz.Text = Hauptfenster.lbPrin6PW.Text
        Hauptfenster.lbPWPrinBez6Anz.Text = Hauptfenster.lbPrin6PWName.Text
        ' The sub-method field in the display panel is filled and enabled only for "Separation".
        ' For any other method it is emptied and disabled, as MethodeAnz does.
        If Hauptfenster.tbPWMethAnz.Text = "Separation" Then
            Hauptfenster.tbPWUMethAnz.Text = Hauptfenster.cbUntermethode.Text
            Hauptfenster.cbPWUMethAnz.Enabled = True
            Hauptfenster.tbPWUMethAnz.Enabled = True
        Else
            Hauptfenster.tbPWUMethAnz.Text = Nothing
            Hauptfenster.cbPWUMethAnz.Enabled = False
            Hauptfenster.tbPWUMethAnz.Enabled = False
        End If
        ' The name box is cleared only after its text has gone into the entry, the tree node and
        ' the display panel.
        Hauptfenster.tbPWName.Text = Nothing

    End Function
    ''' <summary>
    ''' Writes the display panel back into the entry whose Titel equals the selected node's text. It
    ''' uses the in-memory XDocDB, last loaded by PWSpeichern, and does not reload the file. The
    ''' Value property that Visual Basic provides on a sequence of elements reads and sets only the
    ''' first element. So when several entries share a title, only the first is changed, and with no
    ''' match nothing is changed.
    ''' </summary>
    Public Shared Function PWAendSpeichern()
        ' Descendants("Titel").Value compares the first Titel found under each Eintrag.
        Dim xEntElemente = From el In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") Where el.Descendants("Titel").Value = Hauptfenster.tvControll.SelectedNode.Text Select el
        xEntElemente.Elements("Parameter").Value = Hauptfenster.tbPWPara1Anz.Text
        xEntElemente.Elements("Soll1").Value = Hauptfenster.tbPWSoll1Anz.Text
        xEntElemente.Elements("Um1").Value = Hauptfenster.tbPWUm1Anz.Text
        xEntElemente.Elements("Soll2").Value = Hauptfenster.tbPWSoll2Anz.Text
        xEntElemente.Elements("Um2").Value = Hauptfenster.tbPWUm2Anz.Text
        xEntElemente.Elements("Methode").Value = Hauptfenster.tbPWMethAnz.Text
        ' Whatever tbPWUMethAnz holds is stored, including an empty text when the method is not
        ' "Separation".
        xEntElemente.Elements("Untermethode").Value = Hauptfenster.tbPWUMethAnz.Text
        xEntElemente.Elements("Prin1").Value = Hauptfenster.lbPWPrin1Anz.Text
        xEntElemente.Elements("Prin2").Value = Hauptfenster.lbPWPrin2Anz.Text
        xEntElemente.Elements("Prin3").Value = Hauptfenster.lbPWPrin3Anz.Text
        xEntElemente.Elements("Prin4").Value = Hauptfenster.lbPWPrin4Anz.Text
        xEntElemente.Elements("Prin5").Value = Hauptfenster.lbPWPrin5Anz.Text
        xEntElemente.Elements("Prin6").Value = Hauptfenster.lbPWPrin6Anz.Text
        ' Titel is rewritten last because the query in xEntElemente is lazy and runs again on every line
        ' above, matching on the old title. If the title changed earlier, the later lines would
        ' match no entry and silently update nothing.
        xEntElemente.Elements("Titel").Value = Hauptfenster.tbPWNameAnz.Text
        ' Renaming the node as well keeps node text and Titel equal, so a later edit of the same
        ' entry still finds it.
        Hauptfenster.tvControll.SelectedNode.Text = Hauptfenster.tbPWNameAnz.Text
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
    End Function
    ''' <summary>
    ''' Fills the input panel's six Prin labels for the method in cbMethode, then looks up a name
    ''' for each one. "Separation" clears all six and enables the sub-method box, leaving the values
    ''' to Untermethode. "Befriedung" sets six fixed numbers. Any other text sets three numbers and
    ''' clears the rest. Integer literals assigned to Text are converted to strings, e.g. 36 becomes
    ''' "36".
    ''' </summary>
    Public Shared Function Methode()
        If Hauptfenster.cbMethode.Text = "Separation" Then
            Hauptfenster.cbUntermethode.Enabled = True
            Hauptfenster.lbPrin1PW.Text = Nothing
            Hauptfenster.lbPrin2PW.Text = Nothing
            Hauptfenster.lbPrin3PW.Text = Nothing
            Hauptfenster.lbPrin4PW.Text = Nothing
            Hauptfenster.lbPrin5PW.Text = Nothing
            Hauptfenster.lbPrin6PW.Text = Nothing
        ElseIf Hauptfenster.cbMethode.Text = "Befriedung" Then
            Hauptfenster.lbPrin1PW.Text = 36
            Hauptfenster.lbPrin2PW.Text = 37
            Hauptfenster.lbPrin3PW.Text = 28
            Hauptfenster.lbPrin4PW.Text = 35
            Hauptfenster.lbPrin5PW.Text = 38
            Hauptfenster.lbPrin6PW.Text = 39
            Hauptfenster.cbUntermethode.Enabled = False
            ' The sub-method box is disabled and given the placeholder text. PWSpeichern compares
            ' cbUntermethode.Text with its last saved value, so this text takes part in deciding
            ' whether a new entry is added.
            Hauptfenster.cbUntermethode.Text = "Richtung festlegen"

        Else
            Hauptfenster.lbPrin1PW.Text = 25
            Hauptfenster.lbPrin2PW.Text = 6
            Hauptfenster.lbPrin3PW.Text = 13
            Hauptfenster.lbPrin4PW.Text = Nothing
            Hauptfenster.lbPrin5PW.Text = Nothing
            Hauptfenster.lbPrin6PW.Text = Nothing
            Hauptfenster.cbUntermethode.Enabled = False
            Hauptfenster.cbUntermethode.Text = "Richtung festlegen"
        End If

        ' The lookups run after every branch, so cleared slots are also passed to
        ' Funktionen.auslesen, here with an empty text.
        Hauptfenster.lbPrin1PWName.Text = Funktionen.auslesen(Hauptfenster.lbPrin1PW.Text)
        Hauptfenster.lbPrin2PWName.Text = Funktionen.auslesen(Hauptfenster.lbPrin2PW.Text)
        Hauptfenster.lbPrin3PWName.Text = Funktionen.auslesen(Hauptfenster.lbPrin3PW.Text)
        Hauptfenster.lbPrin4PWName.Text = Funktionen.auslesen(Hauptfenster.lbPrin4PW.Text)
        Hauptfenster.lbPrin5PWName.Text = Funktionen.auslesen(Hauptfenster.lbPrin5PW.Text)
        Hauptfenster.lbPrin6PWName.Text = Funktionen.auslesen(Hauptfenster.lbPrin6PW.Text)
    End Function
    ''' <summary>
    ''' Fills the input panel's six Prin labels for the four known sub-methods of "Separation".
    ''' Slots that a set does not use get "-". Any other sub-method text leaves the labels as they
    ''' were, but the name lookups below still run on them.
    ''' </summary>
    Public Shared Function Untermethode()

        If Hauptfenster.cbUntermethode.Text = "Separation im Raum" Then
            Hauptfenster.lbPrin1PW.Text = 1
            Hauptfenster.lbPrin2PW.Text = 2
            Hauptfenster.lbPrin3PW.Text = 3
            Hauptfenster.lbPrin4PW.Text = 7
            Hauptfenster.lbPrin5PW.Text = 4
            Hauptfenster.lbPrin6PW.Text = 17

        ElseIf Hauptfenster.cbUntermethode.Text = "Separation in der Zeit" Then
            Hauptfenster.lbPrin1PW.Text = 15
            Hauptfenster.lbPrin2PW.Text = 34
            Hauptfenster.lbPrin3PW.Text = 10
            Hauptfenster.lbPrin4PW.Text = 9
            Hauptfenster.lbPrin5PW.Text = 11
            Hauptfenster.lbPrin6PW.Text = "-"

        ElseIf Hauptfenster.cbUntermethode.Text = "Separation der Beziehung" Then
            Hauptfenster.lbPrin1PW.Text = 40
            Hauptfenster.lbPrin2PW.Text = 31
            Hauptfenster.lbPrin3PW.Text = 32
            Hauptfenster.lbPrin4PW.Text = 3
            Hauptfenster.lbPrin5PW.Text = 19
            Hauptfenster.lbPrin6PW.Text = 17

        ElseIf Hauptfenster.cbUntermethode.Text = "Separation im Systemlevel (Hierarchie)" Then
            Hauptfenster.lbPrin1PW.Text = 1
            Hauptfenster.lbPrin2PW.Text = 5
            Hauptfenster.lbPrin3PW.Text = 33
            Hauptfenster.lbPrin4PW.Text = 12
            Hauptfenster.lbPrin5PW.Text = "-"
            Hauptfenster.lbPrin6PW.Text = "-"

        End If
        ' Unlike UntermethodeAnz, "-" slots are passed to Funktionen.auslesen like every other
        ' value.
        Hauptfenster.lbPrin1PWName.Text = Funktionen.auslesen(Hauptfenster.lbPrin1PW.Text)
        Hauptfenster.lbPrin2PWName.Text = Funktionen.auslesen(Hauptfenster.lbPrin2PW.Text)
        Hauptfenster.lbPrin3PWName.Text = Funktionen.auslesen(Hauptfenster.lbPrin3PW.Text)
        Hauptfenster.lbPrin4PWName.Text = Funktionen.auslesen(Hauptfenster.lbPrin4PW.Text)
        Hauptfenster.lbPrin5PWName.Text = Funktionen.auslesen(Hauptfenster.lbPrin5PW.Text)
        Hauptfenster.lbPrin6PWName.Text = Funktionen.auslesen(Hauptfenster.lbPrin6PW.Text)
    End Function
    ''' <summary>
    ''' Display-panel counterpart of Methode, driven by cbPWMethAnz. It writes each name label
    ''' directly as "- " followed by the Funktionen.auslesen result for the number. Empty slots get
    ''' no lookup and are simply cleared. It also enables or disables the sub-method controls,
    ''' matching the rule PWSpeichern applies when it fills the display panel.
    ''' </summary>
    Public Shared Function MethodeAnz()
        If Hauptfenster.cbPWMethAnz.Text = "Separation" Then
            Hauptfenster.lbPWPrin1Anz.Text = Nothing
            Hauptfenster.lbPWPrinBez1Anz.Text = Nothing
            Hauptfenster.lbPWPrin2Anz.Text = Nothing
            Hauptfenster.lbPWPrinBez2Anz.Text = Nothing
            Hauptfenster.lbPWPrin3Anz.Text = Nothing
            Hauptfenster.lbPWPrinBez3Anz.Text = Nothing
            Hauptfenster.lbPWPrin4Anz.Text = Nothing
            Hauptfenster.lbPWPrinBez4Anz.Text = Nothing
            Hauptfenster.lbPWPrin5Anz.Text = Nothing
            Hauptfenster.lbPWPrinBez5Anz.Text = Nothing
            Hauptfenster.lbPWPrin6Anz.Text = Nothing
            Hauptfenster.lbPWPrinBez6Anz.Text = Nothing
            ' The prompt text matches none of the sub-method names checked in UntermethodeAnz, so
            ' the Prin labels stay empty until a real sub-method text is entered.
            Hauptfenster.tbPWUMethAnz.Text = "Richtung festlegen! -->"
            Hauptfenster.tbPWUMethAnz.Enabled = True
            Hauptfenster.cbPWUMethAnz.Enabled = True
        ElseIf Hauptfenster.cbPWMethAnz.Text = "Befriedung" Then

            Hauptfenster.lbPWPrin1Anz.Text = 36
            Hauptfenster.lbPWPrinBez1Anz.Text = "- " & Funktionen.auslesen(36)
            Hauptfenster.lbPWPrin2Anz.Text = 37
            Hauptfenster.lbPWPrinBez2Anz.Text = "- " & Funktionen.auslesen(37)
            Hauptfenster.lbPWPrin3Anz.Text = 28
            Hauptfenster.lbPWPrinBez3Anz.Text = "- " & Funktionen.auslesen(28)
            Hauptfenster.lbPWPrin4Anz.Text = 35
            Hauptfenster.lbPWPrinBez4Anz.Text = "- " & Funktionen.auslesen(35)
            Hauptfenster.lbPWPrin5Anz.Text = 38
            Hauptfenster.lbPWPrinBez5Anz.Text = "- " & Funktionen.auslesen(38)
            Hauptfenster.lbPWPrin6Anz.Text = 39
            Hauptfenster.lbPWPrinBez6Anz.Text = "- " & Funktionen.auslesen(39)
            Hauptfenster.cbPWUMethAnz.Enabled = False
            ' Clearing the sub-method text means PWAendSpeichern stores an empty Untermethode for
            ' this method.
            Hauptfenster.tbPWUMethAnz.Text = Nothing
            Hauptfenster.tbPWUMethAnz.Enabled = False
        Else
            Hauptfenster.lbPWPrin1Anz.Text = 25
            Hauptfenster.lbPWPrinBez1Anz.Text = "- " & Funktionen.auslesen(25)
            Hauptfenster.lbPWPrin2Anz.Text = 6
            Hauptfenster.lbPWPrinBez2Anz.Text = "- " & Funktionen.auslesen(6)
            Hauptfenster.lbPWPrin3Anz.Text = 13
            Hauptfenster.lbPWPrinBez3Anz.Text = "- " & Funktionen.auslesen(13)
            Hauptfenster.lbPWPrin4Anz.Text = Nothing
            Hauptfenster.lbPWPrinBez4Anz.Text = Nothing
            Hauptfenster.lbPWPrin5Anz.Text = Nothing
            Hauptfenster.lbPWPrinBez5Anz.Text = Nothing
            Hauptfenster.lbPWPrin6Anz.Text = Nothing
            Hauptfenster.lbPWPrinBez6Anz.Text = Nothing
            Hauptfenster.cbPWUMethAnz.Enabled = False
            Hauptfenster.tbPWUMethAnz.Text = Nothing
            Hauptfenster.tbPWUMethAnz.Enabled = False
        End If
    End Function
    ''' <summary>
    ''' Display-panel counterpart of Untermethode. It reads the text box tbPWUMethAnz, not the combo
    ''' box cbPWUMethAnz, so whatever puts a sub-method into that text box decides the result. Text
    ''' matching none of the four names leaves all labels unchanged.
    ''' </summary>
    Public Shared Function UntermethodeAnz()
        If Hauptfenster.tbPWUMethAnz.Text = "Separation im Raum" Then
            Hauptfenster.lbPWPrin1Anz.Text = 1
            Hauptfenster.lbPWPrinBez1Anz.Text = "- " & Funktionen.auslesen(1)
            Hauptfenster.lbPWPrin2Anz.Text = 2
            Hauptfenster.lbPWPrinBez2Anz.Text = "- " & Funktionen.auslesen(2)
            Hauptfenster.lbPWPrin3Anz.Text = 3
            Hauptfenster.lbPWPrinBez3Anz.Text = "- " & Funktionen.auslesen(3)
            Hauptfenster.lbPWPrin4Anz.Text = 7
            Hauptfenster.lbPWPrinBez4Anz.Text = "- " & Funktionen.auslesen(7)
            Hauptfenster.lbPWPrin5Anz.Text = 4
            Hauptfenster.lbPWPrinBez5Anz.Text = "- " & Funktionen.auslesen(4)
            Hauptfenster.lbPWPrin6Anz.Text = 17
            Hauptfenster.lbPWPrinBez6Anz.Text = "- " & Funktionen.auslesen(17)
        ElseIf Hauptfenster.tbPWUMethAnz.Text = "Separation in der Zeit" Then
            Hauptfenster.lbPWPrin1Anz.Text = 15
            Hauptfenster.lbPWPrinBez1Anz.Text = "- " & Funktionen.auslesen(15)
            Hauptfenster.lbPWPrin2Anz.Text = 34
            Hauptfenster.lbPWPrinBez2Anz.Text = "- " & Funktionen.auslesen(34)
            Hauptfenster.lbPWPrin3Anz.Text = 10
            Hauptfenster.lbPWPrinBez3Anz.Text = "- " & Funktionen.auslesen(10)
            Hauptfenster.lbPWPrin4Anz.Text = 9
            Hauptfenster.lbPWPrinBez4Anz.Text = "- " & Funktionen.auslesen(9)
            Hauptfenster.lbPWPrin5Anz.Text = 11
            Hauptfenster.lbPWPrinBez5Anz.Text = "- " & Funktionen.auslesen(11)
            ' A "-" slot gets an empty name label instead of a lookup, so no " - " prefix appears
            ' for it.
            Hauptfenster.lbPWPrin6Anz.Text = "-"
            Hauptfenster.lbPWPrinBez6Anz.Text = Nothing
        ElseIf Hauptfenster.tbPWUMethAnz.Text = "Separation der Beziehung" Then
            Hauptfenster.lbPWPrin1Anz.Text = 40
            Hauptfenster.lbPWPrinBez1Anz.Text = "- " & Funktionen.auslesen(40)
            Hauptfenster.lbPWPrin2Anz.Text = 31
            Hauptfenster.lbPWPrinBez2Anz.Text = "- " & Funktionen.auslesen(31)
            Hauptfenster.lbPWPrin3Anz.Text = 32
            Hauptfenster.lbPWPrinBez3Anz.Text = "- " & Funktionen.auslesen(32)
            Hauptfenster.lbPWPrin4Anz.Text = 3
            Hauptfenster.lbPWPrinBez4Anz.Text = "- " & Funktionen.auslesen(3)
            Hauptfenster.lbPWPrin5Anz.Text = 19
            Hauptfenster.lbPWPrinBez5Anz.Text = "- " & Funktionen.auslesen(19)
            Hauptfenster.lbPWPrin6Anz.Text = 17
            Hauptfenster.lbPWPrinBez6Anz.Text = "- " & Funktionen.auslesen(17)
        ElseIf Hauptfenster.tbPWUMethAnz.Text = "Separation im Systemlevel (Hierarchie)" Then
            Hauptfenster.lbPWPrin1Anz.Text = 1
            Hauptfenster.lbPWPrinBez1Anz.Text = "- " & Funktionen.auslesen(1)
            Hauptfenster.lbPWPrin2Anz.Text = 5
            Hauptfenster.lbPWPrinBez2Anz.Text = "- " & Funktionen.auslesen(5)
            Hauptfenster.lbPWPrin3Anz.Text = 33
            Hauptfenster.lbPWPrinBez3Anz.Text = "- " & Funktionen.auslesen(33)
            Hauptfenster.lbPWPrin4Anz.Text = 12
            Hauptfenster.lbPWPrinBez4Anz.Text = "- " & Funktionen.auslesen(12)
            ' Here two slots are unused, and both get "-" with an empty name.
            Hauptfenster.lbPWPrin5Anz.Text = "-"
            Hauptfenster.lbPWPrinBez5Anz.Text = Nothing
            Hauptfenster.lbPWPrin6Anz.Text = "-"
            Hauptfenster.lbPWPrinBez6Anz.Text = Nothing
        End If
    End Function
End Class
