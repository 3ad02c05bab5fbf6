' Saves, edits and looks up TW entries through Hauptfenster's controls and XML documents. F2003
' and F2003Anz fill the parameter combo boxes of the entry form or of the display panel with a
' 48-item or 39-item list, chosen by a checkbox. They then call PrinSuchen or PrinSuchenAnz, which
' build a key like "14.9" from the two leading numbers and read values e, z, d and v from the
' matching row of XDoc2003 or XDoc. TWSpeicher appends an Eintrag to XDocDB and fills the display
' panel. TWAendSpeichern writes that panel back into the entry whose Titel equals the selected
' tree node's text.
Imports System.Xml.Linq

''' <summary>
''' Keeps no state of its own. All six methods are Shared and work only on Hauptfenster's controls,
''' its documents XDocDB, XDoc and XDoc2003, and its session fields mehrfach, mehrfachCount, Aber
''' and Dann. Those documents must be loaded before any method here is called.
''' </summary>
Public Class TWClass

    ''' <summary>
    ''' Builds a new Eintrag from the entry form, saves XDocDB to Pfad, adds a tree node with the
    ''' entry's title and then shows pnlTWAnz in place of pnlTW, filled with the same values.
    ''' TWAendSpeichern later edits the entry from that panel. The caller gets its result only
    ''' through the changed controls and the saved file.
    ''' </summary>
    Public Shared Function TWSpeicher()
        ' A title in use is refused on the first save; later saves of the session are numbered below.
        If Hauptfenster.mehrfach = False AndAlso TitelVergeben(Hauptfenster.tbTWName.Text) Then Exit Function
        If Hauptfenster.mehrfach = True Then
            ' Appends the current counter in brackets. With tbTWName "Pumpe" and mehrfachCount 2,
            ' the title becomes "Pumpe (2)". The suffix is added on every numbered call, even when
            ' the test below writes no entry, and it is the text the tree node and the display
            ' panel show.
            Hauptfenster.tbTWName.Text = Hauptfenster.tbTWName.Text & " (" & Hauptfenster.mehrfachCount & ")"
            ' The counter advances only when at least one combo box differs from the pair stored
            ' in Aber and Dann at the end of the previous call. The test below, which decides
            ' whether an entry is written at all, uses the same condition. Choosing the same pair
            ' again therefore reuses the current number. Or evaluates both comparisons, which
            ' gives the same result here as OrElse.
            If Not Hauptfenster.cbABER.Text = Hauptfenster.Aber Or Not Hauptfenster.cbDANN.Text = Hauptfenster.Dann Then
                Hauptfenster.mehrfachCount += 1
            End If
        End If


        ' Single needs exactly one Datenbank element in XDocDB. With none, or with several, it
        ' throws InvalidOperationException before anything has been written or saved.
        Dim xDocEntDB As XElement = (From Datenbank In Hauptfenster.XDocDB.Descendants("Datenbank")).Single
        ' Created before the test below but attached to the document only inside it, so when the
        ' test fails this element is simply dropped.
        Dim xElemEnt As XElement = New XElement("Eintrag")

        ' An entry is written only if the parameter pair differs from the pair saved last. With
        ' the same pair the method still saves the file and updates the display panel, but adds
        ' neither an Eintrag nor a tree node. On the first call the comparison uses whatever Aber
        ' and Dann hold in Hauptfenster at that point.
        If Not Hauptfenster.cbABER.Text = Hauptfenster.Aber Or Not Hauptfenster.cbDANN.Text = Hauptfenster.Dann Then

            ' Children are added in a fixed order: Titel, ID, ZuAufg, the six TW1 and TW2 Wenn,
            ' Dann and Aber texts, Gewaehlt, abstrWenn, abstrDann, TWT, Para1, abstrAber, Para2,
            ' then one or four Prin elements. TWAendSpeichern finds them by name, not by position.
            ' ID is always the fixed text TW.
            Dim xTitel As XElement = New XElement("Titel", Hauptfenster.tbTWName.Text)
            xElemEnt.Add(xTitel)
            Dim xID As XElement = New XElement("ID", "TW")
            xElemEnt.Add(xID)
            Dim xAuf As XElement = New XElement("ZuAufg", Hauptfenster.tbTWBezeichnung.Text)
            xElemEnt.Add(xAuf)
            Dim xt1we As XElement = New XElement("TW1Wenn", Hauptfenster.tbWennTW1.Text)
            xElemEnt.Add(xt1we)
            Dim xt1da As XElement = New XElement("TW1Dann", Hauptfenster.tbDannTW1.Text)
            xElemEnt.Add(xt1da)
            Dim xt1ab As XElement = New XElement("TW1Aber", Hauptfenster.tbAberTW1.Text)
            xElemEnt.Add(xt1ab)
            Dim xt2we As XElement = New XElement("TW2Wenn", Hauptfenster.tbWennTW2.Text)
            xElemEnt.Add(xt2we)
            Dim xt2da As XElement = New XElement("TW2Dann", Hauptfenster.tbDannTW2.Text)
            xElemEnt.Add(xt2da)
            Dim xt2ab As XElement = New XElement("TW2Aber", Hauptfenster.tbAberTW2.Text)
            xElemEnt.Add(xt2ab)

            ' Any state other than rbTW1 checked is stored as TW2, including the case where
            ' neither button is checked. The display copy below and TWAendSpeichern apply the same
            ' rule to rbTW1Anz.
            Dim twaus As String
            If Hauptfenster.rbTW1.Checked = True Then
                twaus = "TW1"
            Else
                twaus = "TW2"
            End If

            Dim xae As XElement = New XElement("Gewaehlt", twaus)
            xElemEnt.Add(xae)
            Dim xAWWenn As XElement = New XElement("abstrWenn", Hauptfenster.tbWenn.Text)
            xElemEnt.Add(xAWWenn)
            Dim xAWDann As XElement = New XElement("abstrDann", Hauptfenster.tbDann.Text)
            xElemEnt.Add(xAWDann)
            ' TWT stores "checked" or "not" for cbTW2003, the checkbox that picked both the
            ' parameter list in F2003 and the table in PrinSuchen. The Para texts only make sense
            ' together with this flag, because the two lists number parameters differently: 9 is
            ' Form in the 48-item list and Geschwindigkeit in the 39-item list.
            If Hauptfenster.cbTW2003.Checked = True Then
                Dim xTWT2003 As XElement = New XElement("TWT", "checked")
                xElemEnt.Add(xTWT2003)
            Else
                Dim xTWT2003 As XElement = New XElement("TWT", "not")
                xElemEnt.Add(xTWT2003)
            End If
            ' The whole selected text is stored, for example "14 - Geschwindigkeit", not only the
            ' leading number that PrinSuchen extracts for its key.
            Dim xPara1 As XElement = New XElement("Para1", Hauptfenster.cbDANN.Text)
            xElemEnt.Add(xPara1)
            Dim xAWAber As XElement = New XElement("abstrAber", Hauptfenster.tbAber.Text)
            xElemEnt.Add(xAWAber)
            Dim xPara2 As XElement = New XElement("Para2", Hauptfenster.cbABER.Text)
            xElemEnt.Add(xPara2)

            ' A "-" in lbPrin1 selects the short form, with a single Prin1 element reading "Alle
            ' verwendet"; any other text writes four Prin elements. Within this file, lbPrin1 is
            ' set only by PrinSuchen, from the e value of the matched table row.
            If Not Hauptfenster.lbPrin1.Text = "-" Then
                ' Each stored value joins the table value and the name from the matching Name
                ' label with a comma and a space, so "A" and "B" give "A, B". The display labels
                ' and TWAendSpeichern join the two parts with a single space, so an entry saved
                ' again from the panel holds "A B" instead.
                Dim prin1 As String = Hauptfenster.lbPrin1.Text & ", " & Hauptfenster.lbPrin1Name.Text
                Dim prin2 As String = Hauptfenster.lbPrin2.Text & ", " & Hauptfenster.lbPrin2Name.Text
                Dim prin3 As String = Hauptfenster.lbPrin3.Text & ", " & Hauptfenster.lbPrin3Name.Text
                Dim prin4 As String = Hauptfenster.lbPrin4.Text & ", " & Hauptfenster.lbPrin4Name.Text
                Dim xprin1 As XElement = New XElement("Prin1", prin1)
                xElemEnt.Add(xprin1)
                Dim xprin2 As XElement = New XElement("Prin2", prin2)
                xElemEnt.Add(xprin2)
                Dim xprin3 As XElement = New XElement("Prin3", prin3)
                xElemEnt.Add(xprin3)
                Dim xprin4 As XElement = New XElement("Prin4", prin4)
                xElemEnt.Add(xprin4)
            Else
                ' An entry stored this way has no Prin2 to Prin4 elements. TWAendSpeichern's
                ' writes to those names find nothing to change and do not add them, so such an
                ' entry keeps only Prin1.
                Dim prin1 As String = "Alle verwendet"
                Dim xprin1 As XElement = New XElement("Prin1", prin1)
                xElemEnt.Add(xprin1)
            End If

            ' Only here does the new entry become part of XDocDB, appended after all existing
            ' children of Datenbank.
            xDocEntDB.Add(xElemEnt)

        End If

        ' Save runs on every call that gets past the title check, including calls where the test
        ' above wrote no entry. It overwrites the file at Pfad with the whole document.
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)

        If Not Hauptfenster.cbABER.Text = Hauptfenster.Aber Or Not Hauptfenster.cbDANN.Text = Hauptfenster.Dann Then
            ' The node is added under the first root node of tvControll, so the tree needs at
            ' least one root. Its text is the saved Titel, including any "(n)" suffix.
            ' TWAendSpeichern finds the entry by comparing Titel with the selected node's text, so
            ' the two must stay equal.
            Dim einstufiger As TreeNode = Hauptfenster.tvControll.Nodes.Item(0).Nodes.Add(Hauptfenster.tbTWName.Text)
            Hauptfenster.tvControll.SelectedNode = einstufiger
        End If

        ' Stores the pair just used. The next call compares against it to decide whether to
        ' advance the counter and write a new entry.
        Hauptfenster.Aber = Hauptfenster.cbABER.Text
        Hauptfenster.Dann = Hauptfenster.cbDANN.Text

        ' From here on the title check is skipped and every later call numbers its title. Nothing
        ' in this file sets mehrfach back to False.
        Hauptfenster.mehrfach = True

        Hauptfenster.cmdTWBack.Visible = True

        ' Swaps the entry panel for the display panel. The display panel is placed at 259, 31 and
        ' sized 810 by 600 on each call.
        Hauptfenster.pnlTW.Visible = False

        Hauptfenster.pnlTWAnz.Visible = True
        Hauptfenster.pnlTWAnz.Location = New Point(259, 31)
        Hauptfenster.pnlTWAnz.Width = 810
        Hauptfenster.pnlTWAnz.Height = 600
        Hauptfenster.cmdTWBack.Visible = True

        ' Copies every form field into its display control. These display controls are what
        ' TWAendSpeichern writes back, so a field left uncopied here would be replaced by stale
        ' panel content on the next edit save. ZuAufg is shown in a label and is not written back
        ' by TWAendSpeichern.
        Hauptfenster.tbTWNameAnz.Text = Hauptfenster.tbTWName.Text
        Hauptfenster.lbTWZugAnz.Text = Hauptfenster.tbTWBezeichnung.Text
        Hauptfenster.tbTW1WennAnz.Text = Hauptfenster.tbWennTW1.Text
        Hauptfenster.tbTW1DannAnz.Text = Hauptfenster.tbDannTW1.Text
        Hauptfenster.tbTW1AberAnz.Text = Hauptfenster.tbAberTW1.Text
        Hauptfenster.tbTW2WennAnz.Text = Hauptfenster.tbWennTW2.Text
        Hauptfenster.tbTW2DannAnz.Text = Hauptfenster.tbDannTW2.Text
        Hauptfenster.tbTW2AberAnz.Text = Hauptfenster.tbAberTW2.Text
        ' Uses the same TW1 or TW2 rule as Gewaehlt above. Only one radio button is set
        ' explicitly; which one is cleared is left to the radio group.
        If Hauptfenster.rbTW1.Checked = True Then
            Hauptfenster.rbTW1Anz.Checked = True
        Else
            Hauptfenster.rbTW2Anz.Checked = True
        End If
        Hauptfenster.tbAWWennAnz.Text = Hauptfenster.tbWenn.Text
        Hauptfenster.tbAWDannAnz.Text = Hauptfenster.tbDann.Text
        Hauptfenster.tbAWAberAnz.Text = Hauptfenster.tbAber.Text
        ' Only the Text of the display combo boxes is set here. In this file their item lists are
        ' filled only by F2003Anz.
        Hauptfenster.cbPara1Anz.Text = Hauptfenster.cbDANN.Text
        Hauptfenster.cbPara2Anz.Text = Hauptfenster.cbABER.Text

        ' Follows the storage rule above. With "-" the panel shows only the "Alle verwendet"
        ' caption, hides the other three captions and blanks all four number labels. Otherwise it
        ' restores the "Prinzip 1:" caption and shows all four captions.
        If Hauptfenster.lbPrin1.Text = "-" Then
            Hauptfenster.lbPrin1Anz.Text = "Alle verwendet"
            Hauptfenster.lbPrin2Anz.Visible = False
            Hauptfenster.lbPrin3Anz.Visible = False
            Hauptfenster.lbPrin4Anz.Visible = False
            Hauptfenster.lbPrin1NrAnz.Text = Nothing
            Hauptfenster.lbPrin2NrAnz.Text = Nothing
            Hauptfenster.lbPrin3NrAnz.Text = Nothing
            Hauptfenster.lbPrin4NrAnz.Text = Nothing
        Else
            Hauptfenster.lbPrin1Anz.Text = "Prinzip 1:"
            Hauptfenster.lbPrin2Anz.Visible = True
            Hauptfenster.lbPrin3Anz.Visible = True
            Hauptfenster.lbPrin4Anz.Visible = True
            ' Each number label shows value, one space and name. This exact text is what
            ' TWAendSpeichern later stores as Prin1 to Prin4.
            Hauptfenster.lbPrin1NrAnz.Text = Hauptfenster.lbPrin1.Text + " " + Hauptfenster.lbPrin1Name.Text
            Hauptfenster.lbPrin2NrAnz.Text = Hauptfenster.lbPrin2.Text + " " + Hauptfenster.lbPrin2Name.Text
            Hauptfenster.lbPrin3NrAnz.Text = Hauptfenster.lbPrin3.Text + " " + Hauptfenster.lbPrin3Name.Text
            Hauptfenster.lbPrin4NrAnz.Text = Hauptfenster.lbPrin4.Text + " " + Hauptfenster.lbPrin4Name.Text
        End If

        ' Cleared only after tbTWNameAnz has copied it. If the user types nothing before the next
        ' numbered call, that call's title becomes only the suffix, for example " (3)".
        Hauptfenster.tbTWName.Text = Nothing

    End Function

    ''' <summary>
    ''' Writes the display panel back into the stored entry whose Titel equals the selected tree
    ''' node's text, renames that node to the edited title and saves XDocDB to Pfad. A node must be
    ''' selected, and entries are matched by title alone.
    ''' </summary>
    Public Shared Function TWAendSpeichern()

        ' The query is deferred, so each Elements call below runs it again against the current
        ' document and the current node text. If several entries share the title, each assignment
        ' changes only the first matching child in document order. If none matches, no element
        ' changes, but the node is still renamed and the file saved.
        Dim xEntElemente = From ent In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") Where ent.Descendants("Titel").Value = Hauptfenster.tvControll.SelectedNode.Text Select ent

        ' Setting Value on a sequence changes only its first element and does nothing on an empty
        ' sequence, so only elements that already exist in the entry are updated. ID and ZuAufg
        ' are never touched here.
        xEntElemente.Elements("TW1Wenn").Value = Hauptfenster.tbTW1WennAnz.Text
        xEntElemente.Elements("TW1Dann").Value = Hauptfenster.tbTW1DannAnz.Text
        xEntElemente.Elements("TW1Aber").Value = Hauptfenster.tbTW1AberAnz.Text
        xEntElemente.Elements("TW2Wenn").Value = Hauptfenster.tbTW2WennAnz.Text
        xEntElemente.Elements("TW2Dann").Value = Hauptfenster.tbTW2DannAnz.Text
        xEntElemente.Elements("TW2Aber").Value = Hauptfenster.tbTW2AberAnz.Text

        Dim twaus As String
        If Hauptfenster.rbTW1Anz.Checked = True Then
            twaus = "TW1"
        Else
            twaus = "TW2"
        End If
        ' TWT follows cbTW2003Anz, the same checkbox F2003Anz and PrinSuchenAnz use for the
        ' display lists and table. The stored flag therefore matches the Para texts written below.
        If Hauptfenster.cbTW2003Anz.Checked = True Then
            xEntElemente.Elements("TWT").Value = "checked"
        Else
            xEntElemente.Elements("TWT").Value = "not"
        End If
        xEntElemente.Elements("Gewaehlt").Value = twaus
        xEntElemente.Elements("abstrWenn").Value = Hauptfenster.tbAWWennAnz.Text
        xEntElemente.Elements("abstrDann").Value = Hauptfenster.tbAWDannAnz.Text
        xEntElemente.Elements("Para1").Value = Hauptfenster.cbPara1Anz.Text
        xEntElemente.Elements("abstrAber").Value = Hauptfenster.tbAWAberAnz.Text
        xEntElemente.Elements("Para2").Value = Hauptfenster.cbPara2Anz.Text
        ' The Prin values are copied exactly as the labels show them, value and name joined by one
        ' space. In a short-form entry only Prin1 exists: it takes lbPrin1NrAnz's text and the
        ' other three writes change nothing.
        xEntElemente.Elements("Prin1").Value = Hauptfenster.lbPrin1NrAnz.Text
        xEntElemente.Elements("Prin2").Value = Hauptfenster.lbPrin2NrAnz.Text
        xEntElemente.Elements("Prin3").Value = Hauptfenster.lbPrin3NrAnz.Text
        xEntElemente.Elements("Prin4").Value = Hauptfenster.lbPrin4NrAnz.Text
        ' Titel has to be written after every other field, because the deferred query still
        ' matches on the old title held by the selected node. If Titel changed earlier, the
        ' remaining lookups would find nothing whenever the title was edited.
        xEntElemente.Elements("Titel").Value = Hauptfenster.tbTWNameAnz.Text

        ' Renamed only after the Titel write, for the same reason. Keeping node text and Titel
        ' equal lets the next edit save find the entry again.
        Hauptfenster.tvControll.SelectedNode.Text = Hauptfenster.tbTWNameAnz.Text
        Hauptfenster.XDocDB.Save(Hauptfenster.Pfad)
    End Function

    ''' <summary>
    ''' Looks up the four table values for the pair chosen in the entry form and shows each value
    ''' with its auslesen name. The table is XDoc2003 when cbTW2003 is checked, otherwise XDoc,
    ''' which is the same choice F2003 makes for the lists, so list numbers and table keys belong
    ''' together.
    ''' </summary>
    Public Shared Function PrinSuchen()

        ' Keeps only the text before the first space: "14 - Geschwindigkeit" gives "14", and the
        ' prompt texts set by F2003 give "Wählen". An empty combo text gives an empty string.
        Dim xParameter1 As String = Split(Hauptfenster.cbDANN.Text, " ")(0)
        Dim xParameter2 As String = Split(Hauptfenster.cbABER.Text, " ")(0)

        ' The improving parameter from cbDANN comes first. DANN 14 with ABER 9 gives "14.9", while
        ' the reverse choice gives "9.14", which is a different row.
        Dim xImpuls As String = xParameter1 & "." & xParameter2

        ' Each L under Tabelle is matched on the value of its first tb descendant. Being deferred,
        ' this query is evaluated only in the checked branch. Reading Value from the results
        ' returns the first e, z, d or v in document order, or Nothing when no row matches, which
        ' leaves the label empty.
        Dim xQuery2003 = From Tabelle In Hauptfenster.XDoc2003.Descendants("Tabelle").Descendants("L") Where Tabelle.Descendants("tb").Value = xImpuls

        If Hauptfenster.cbTW2003.Checked = True Then
            Hauptfenster.lbPrin1.Text = xQuery2003.Descendants("e").Value
            Hauptfenster.lbPrin2.Text = xQuery2003.Descendants("z").Value
            Hauptfenster.lbPrin3.Text = xQuery2003.Descendants("d").Value
            Hauptfenster.lbPrin4.Text = xQuery2003.Descendants("v").Value
        Else
            ' Same lookup against XDoc, whose keys belong to the 39-item list.
            Dim xQuery2 = From Tabelle In Hauptfenster.XDoc.Descendants("Tabelle").Descendants("L") Where Tabelle.Descendants("tb").Value = xImpuls
            Hauptfenster.lbPrin1.Text = xQuery2.Descendants("e").Value
            Hauptfenster.lbPrin2.Text = xQuery2.Descendants("z").Value
            Hauptfenster.lbPrin3.Text = xQuery2.Descendants("d").Value
            Hauptfenster.lbPrin4.Text = xQuery2.Descendants("v").Value
        End If


        ' Must run after both branches, because the names are looked up from the values just
        ' written into the labels.
        Hauptfenster.lbPrin1Name.Text = auslesen(Hauptfenster.lbPrin1.Text)
        Hauptfenster.lbPrin2Name.Text = auslesen(Hauptfenster.lbPrin2.Text)
        Hauptfenster.lbPrin3Name.Text = auslesen(Hauptfenster.lbPrin3.Text)
        Hauptfenster.lbPrin4Name.Text = auslesen(Hauptfenster.lbPrin4.Text)

        ' Compares the full texts, so the warning appears only when the same item is chosen in
        ' both boxes. It only informs: the labels above are already filled and nothing is reset.
        If Hauptfenster.cbABER.Text = Hauptfenster.cbDANN.Text Then
            MsgBox("Physikalischer Widerspruch! Bitte andere Parameter wählen!", , "Fehler")
        End If

    End Function

    ''' <summary>
    ''' Does for the display panel what PrinSuchen does for the form: the key comes from cbPara1Anz
    ''' and cbPara2Anz, the table is chosen by cbTW2003Anz, and each number label gets value, one
    ''' space and auslesen name. There is no "-" case here, so the captions and visibility set by
    ''' TWSpeicher are left unchanged.
    ''' </summary>
    Public Shared Function PrinSuchenAnz()

        Dim xParameter1 As String = Split(Hauptfenster.cbPara1Anz.Text, " ")(0)
        Dim xParameter2 As String = Split(Hauptfenster.cbPara2Anz.Text, " ")(0)

        ' With "27 - Zuverlässigkeit" and "9 - Geschwindigkeit" selected, the key is "27.9".
        Dim xImpuls As String = xParameter1 & "." & xParameter2

        If Hauptfenster.cbTW2003Anz.Checked = True Then
            ' Here each branch builds its own query, so only the selected table is ever queried.
            Dim xQuery4 = From Tabelle In Hauptfenster.XDoc2003.Descendants("Tabelle").Descendants("L") Where Tabelle.Descendants("tb").Value = xImpuls
            Dim prin1, prin2, prin3, prin4 As String
            prin1 = xQuery4.Descendants("e").Value
            prin2 = xQuery4.Descendants("z").Value
            prin3 = xQuery4.Descendants("d").Value
            prin4 = xQuery4.Descendants("v").Value
            ' These strings are the Prin values TWAendSpeichern stores, so an edited entry keeps
            ' this one-space format.
            Hauptfenster.lbPrin1NrAnz.Text = prin1 & " " & auslesen(prin1)
            Hauptfenster.lbPrin2NrAnz.Text = prin2 & " " & auslesen(prin2)
            Hauptfenster.lbPrin3NrAnz.Text = prin3 & " " & auslesen(prin3)
            Hauptfenster.lbPrin4NrAnz.Text = prin4 & " " & auslesen(prin4)
        Else
            ' Same steps against XDoc for the 39-item list. An unmatched key leaves each value
            ' Nothing, so each label shows only a space and auslesen's text.
            Dim xQuery3 = From Tabelle In Hauptfenster.XDoc.Descendants("Tabelle").Descendants("L") Where Tabelle.Descendants("tb").Value = xImpuls
            Dim prin1, prin2, prin3, prin4 As String
            prin1 = xQuery3.Descendants("e").Value
            prin2 = xQuery3.Descendants("z").Value
            prin3 = xQuery3.Descendants("d").Value
            prin4 = xQuery3.Descendants("v").Value
            Hauptfenster.lbPrin1NrAnz.Text = prin1 & " " & auslesen(prin1)
            Hauptfenster.lbPrin2NrAnz.Text = prin2 & " " & auslesen(prin2)
            Hauptfenster.lbPrin3NrAnz.Text = prin3 & " " & auslesen(prin3)
            Hauptfenster.lbPrin4NrAnz.Text = prin4 & " " & auslesen(prin4)
        End If

        ' Same warning as in PrinSuchen, shown after the labels have already been updated.
        If Hauptfenster.cbPara2Anz.Text = Hauptfenster.cbPara1Anz.Text Then
            MsgBox("Physikalischer Widerspruch! Bitte andere Parameter wählen!", , "Fehler")
        End If

    End Function

    ''' <summary>
    ''' Resets both combo boxes of the entry form to prompt texts, refills them with the list chosen
    ''' by cbTW2003, then refreshes the value labels through PrinSuchen. Any earlier selection in
    ''' either box is lost.
    ''' </summary>
    Public Shared Function F2003()

        Hauptfenster.cbDANN.Text = "Wählen Sie den sich verbessernden Parameter."
        ' Clearing before refilling means repeated toggling of the checkbox never stacks two lists
        ' in one box.
        Hauptfenster.cbDANN.Items.Clear()
        Hauptfenster.cbABER.Text = "Wählen Sie den sich verschlechternden Parameter."
        Hauptfenster.cbABER.Items.Clear()

        ' Checked gives the 48-item list and unchecked gives the 39-item list. Items are added in
        ' ascending order, so each item's index plus one equals its leading number, although
        ' PrinSuchen reads that number from the text rather than from the index.
        If Hauptfenster.cbTW2003.Checked = True Then

            Hauptfenster.cbDANN.Items.Add("1 - Gewicht eines bewegten Objektes")
            Hauptfenster.cbDANN.Items.Add("2 - Gewicht eines stationären Objektes")
            Hauptfenster.cbDANN.Items.Add("3 - Länge/Winkel eines bewegten Objektes")
            Hauptfenster.cbDANN.Items.Add("4 - Länge/Winkel eines stationären Objektes")
            Hauptfenster.cbDANN.Items.Add("5 - Fläche eines bewegten Objektes")
            Hauptfenster.cbDANN.Items.Add("6 - Fläche eines stationären Objektes")
            Hauptfenster.cbDANN.Items.Add("7 - Volumen eines bewegten Objektes")
            Hauptfenster.cbDANN.Items.Add("8 - Volumen eines stationären Objektes")
            Hauptfenster.cbDANN.Items.Add("9 - Form")
            Hauptfenster.cbDANN.Items.Add("10 - Materialmenge")
            Hauptfenster.cbDANN.Items.Add("11 - Informationsmenge")
            Hauptfenster.cbDANN.Items.Add("12 - Wirkungsdauer eines bewegten Objekts")
            Hauptfenster.cbDANN.Items.Add("13 - Wirkungsdauer eines stationären Objekts")
            Hauptfenster.cbDANN.Items.Add("14 - Geschwindigkeit")
            Hauptfenster.cbDANN.Items.Add("15 - Kraft / Moment")
            Hauptfenster.cbDANN.Items.Add("16 - Energieverbrauch eines bewegten Objektes")
            Hauptfenster.cbDANN.Items.Add("17 - Energieverbrauch eines stationären Objektes")
            Hauptfenster.cbDANN.Items.Add("18 - Leistung")
            Hauptfenster.cbDANN.Items.Add("19 - Spannung / Druck")
            Hauptfenster.cbDANN.Items.Add("20 - Festigkeit")
            Hauptfenster.cbDANN.Items.Add("21 - Stabilität")
            Hauptfenster.cbDANN.Items.Add("22 - Temperatur")
            Hauptfenster.cbDANN.Items.Add("23 - Beleuchtungsintensität")
            Hauptfenster.cbDANN.Items.Add("24 - Effizienz der Funktion")
            Hauptfenster.cbDANN.Items.Add("25 - Materialverluste")
            Hauptfenster.cbDANN.Items.Add("26 - Zeitverluste")
            Hauptfenster.cbDANN.Items.Add("27 - Energieverluste")
            Hauptfenster.cbDANN.Items.Add("28 - Informationsverluste")
            Hauptfenster.cbDANN.Items.Add("29 - Lärm / Störung / Rauschen")
            Hauptfenster.cbDANN.Items.Add("30 - Schädliche Emissionen")
            Hauptfenster.cbDANN.Items.Add("31 - Vom Objekt erzeugte schädliche Faktoren")
            Hauptfenster.cbDANN.Items.Add("32 - Adaptionsfähigkeit / Vielseitigkeit")
            Hauptfenster.cbDANN.Items.Add("33 - Kompatibilität / Verbindbarkeit")
            Hauptfenster.cbDANN.Items.Add("34 - Bedienungsfreundlichkeit / Erlernbarkeit")
            Hauptfenster.cbDANN.Items.Add("35 - Zuverlässigkeit / Robustheit")
            Hauptfenster.cbDANN.Items.Add("36 - Instandsetzungsfreundlichkeit")
            Hauptfenster.cbDANN.Items.Add("37 - Sicherheit")
            Hauptfenster.cbDANN.Items.Add("38 - Gefahrlosigkeit / Verletzbarkeit")
            Hauptfenster.cbDANN.Items.Add("39 - Ästhetik / Aussehen")
            Hauptfenster.cbDANN.Items.Add("40 - Andere schädliche, auf das System wirkende")
            Hauptfenster.cbDANN.Items.Add("41 - Fertigungsfreundlichkeit")
            Hauptfenster.cbDANN.Items.Add("42 - Fertigungsgenauigkeit / Gleichheit")
            Hauptfenster.cbDANN.Items.Add("43 - Automatisierung")
            Hauptfenster.cbDANN.Items.Add("44 - Produktivität")
            Hauptfenster.cbDANN.Items.Add("45 - Komplexität des Systems")
            Hauptfenster.cbDANN.Items.Add("46 - Komplexität der Kontrolle")
            Hauptfenster.cbDANN.Items.Add("47 - Detektierbarkeit / Messbarkeit")
            Hauptfenster.cbDANN.Items.Add("48 - Messgenauigkeit")

            ' The ABER list repeats the DANN list item for item, so both boxes offer the same
            ' numbers for the two halves of the table key.
            Hauptfenster.cbABER.Items.Add("1 - Gewicht eines bewegten Objektes")
            Hauptfenster.cbABER.Items.Add("2 - Gewicht eines stationären Objektes")
            Hauptfenster.cbABER.Items.Add("3 - Länge/Winkel eines bewegten Objektes")
            Hauptfenster.cbABER.Items.Add("4 - Länge/Winkel eines stationären Objektes")
            Hauptfenster.cbABER.Items.Add("5 - Fläche eines bewegten Objektes")
            Hauptfenster.cbABER.Items.Add("6 - Fläche eines stationären Objektes")
            Hauptfenster.cbABER.Items.Add("7 - Volumen eines bewegten Objektes")
            Hauptfenster.cbABER.Items.Add("8 - Volumen eines stationären Objektes")
            Hauptfenster.cbABER.Items.Add("9 - Form")
            Hauptfenster.cbABER.Items.Add("10 - Materialmenge")
            Hauptfenster.cbABER.Items.Add("11 - Informationsmenge")
            Hauptfenster.cbABER.Items.Add("12 - Wirkungsdauer eines bewegten Objekts")
            Hauptfenster.cbABER.Items.Add("13 - Wirkungsdauer eines stationären Objekts")
            Hauptfenster.cbABER.Items.Add("14 - Geschwindigkeit")
            Hauptfenster.cbABER.Items.Add("15 - Kraft / Moment")
            Hauptfenster.cbABER.Items.Add("16 - Energieverbrauch eines bewegten Objektes")
            Hauptfenster.cbABER.Items.Add("17 - Energieverbrauch eines stationären Objektes")
            Hauptfenster.cbABER.Items.Add("18 - Leistung")
            Hauptfenster.cbABER.Items.Add("19 - Spannung / Druck")
            Hauptfenster.cbABER.Items.Add("20 - Festigkeit")
            Hauptfenster.cbABER.Items.Add("21 - Stabilität")
            Hauptfenster.cbABER.Items.Add("22 - Temperatur")
            Hauptfenster.cbABER.Items.Add("23 - Beleuchtungsintensität")
            Hauptfenster.cbABER.Items.Add("24 - Effizienz der Funktion")
            Hauptfenster.cbABER.Items.Add("25 - Materialverluste")
            Hauptfenster.cbABER.Items.Add("26 - Zeitverluste")
            Hauptfenster.cbABER.Items.Add("27 - Energieverluste")
            Hauptfenster.cbABER.Items.Add("28 - Informationsverluste")
            Hauptfenster.cbABER.Items.Add("29 - Lärm / Störung / Rauschen")
            Hauptfenster.cbABER.Items.Add("30 - Schädliche Emissionen")
            Hauptfenster.cbABER.Items.Add("31 - Vom Objekt erzeugte schädliche Faktoren")
            Hauptfenster.cbABER.Items.Add("32 - Adaptionsfähigkeit / Vielseitigkeit")
            Hauptfenster.cbABER.Items.Add("33 - Kompatibilität / Verbindbarkeit")
            Hauptfenster.cbABER.Items.Add("34 - Bedienungsfreundlichkeit / Erlernbarkeit")
            Hauptfenster.cbABER.Items.Add("35 - Zuverlässigkeit / Robustheit")
            Hauptfenster.cbABER.Items.Add("36 - Instandsetzungsfreundlichkeit")
            Hauptfenster.cbABER.Items.Add("37 - Sicherheit")
            Hauptfenster.cbABER.Items.Add("38 - Gefahrlosigkeit / Verletzbarkeit")
            Hauptfenster.cbABER.Items.Add("39 - Ästhetik / Aussehen")
            Hauptfenster.cbABER.Items.Add("40 - Andere schädliche, auf das System wirkende")
            Hauptfenster.cbABER.Items.Add("41 - Fertigungsfreundlichkeit")
            Hauptfenster.cbABER.Items.Add("42 - Fertigungsgenauigkeit / Gleichheit")
            Hauptfenster.cbABER.Items.Add("43 - Automatisierung")
            Hauptfenster.cbABER.Items.Add("44 - Produktivität")
            Hauptfenster.cbABER.Items.Add("45 - Komplexität des Systems")
            Hauptfenster.cbABER.Items.Add("46 - Komplexität der Kontrolle")
            Hauptfenster.cbABER.Items.Add("47 - Detektierbarkeit / Messbarkeit")
            Hauptfenster.cbABER.Items.Add("48 - Messgenauigkeit")
        Else

            ' This list numbers several parameters differently from the 48-item one. For example,
            ' 12 is Form here but Wirkungsdauer eines bewegten Objekts there, so the key "12.x"
            ' reads a different meaning depending on the table.
            Hauptfenster.cbDANN.Items.Add("1 - Gewicht eines bewegten Objektes")
            Hauptfenster.cbDANN.Items.Add("2 - Gewicht eines stationären Objektes")
            Hauptfenster.cbDANN.Items.Add("3 - Länge eines bewegten Objektes")
            Hauptfenster.cbDANN.Items.Add("4 - Länge eines stationären Objektes")
            Hauptfenster.cbDANN.Items.Add("5 - Fläche eines bewegten Objektes")
            Hauptfenster.cbDANN.Items.Add("6 - Fläche eines stationären Objektes")
            Hauptfenster.cbDANN.Items.Add("7 - Volumen eines bewegten Objektes")
            Hauptfenster.cbDANN.Items.Add("8 - Volumen eines stationären ")
            Hauptfenster.cbDANN.Items.Add("9 - Geschwindigkeit")
            Hauptfenster.cbDANN.Items.Add("10 - Kraft, Intensität")
            Hauptfenster.cbDANN.Items.Add("11 - Druck, Spannung")
            Hauptfenster.cbDANN.Items.Add("12 - Form")
            Hauptfenster.cbDANN.Items.Add("13 - Stabilität eines Objekts")
            Hauptfenster.cbDANN.Items.Add("14 - Festigkeit, Stärke")
            Hauptfenster.cbDANN.Items.Add("15 - Haltbarkeit eines bewegten Objektes")
            Hauptfenster.cbDANN.Items.Add("16 - Haltbarkeit eines stationären Objektes")
            Hauptfenster.cbDANN.Items.Add("17 - Temperatur")
            Hauptfenster.cbDANN.Items.Add("18 - Helligkeit")
            Hauptfenster.cbDANN.Items.Add("19 - Energiekonsum eines bewegten Objektes")
            Hauptfenster.cbDANN.Items.Add("20 - Energiekonsum eines stationären Objektes")
            Hauptfenster.cbDANN.Items.Add("21 - Leistung")
            Hauptfenster.cbDANN.Items.Add("22 - Energieverlust")
            Hauptfenster.cbDANN.Items.Add("23 - Materialverlust")
            Hauptfenster.cbDANN.Items.Add("24 - Informationsverlust")
            Hauptfenster.cbDANN.Items.Add("25 - Zeitverlust")
            Hauptfenster.cbDANN.Items.Add("26 - Materialmenge")
            Hauptfenster.cbDANN.Items.Add("27 - Zuverlässigkeit")
            Hauptfenster.cbDANN.Items.Add("28 - Messgenauigkeit")
            Hauptfenster.cbDANN.Items.Add("29 - Fertigungsgenauigkeit")
            Hauptfenster.cbDANN.Items.Add("30 - äußere negative Einflüsse auf Objekt")
            Hauptfenster.cbDANN.Items.Add("31 - Negative Nebeneffekte auf Objekt")
            Hauptfenster.cbDANN.Items.Add("32 - Fertigungsfreundlichkeit")
            Hauptfenster.cbDANN.Items.Add("33 - Benutzungsfreundlichkeit")
            Hauptfenster.cbDANN.Items.Add("34 - Reparaturfreundlichkeit")
            Hauptfenster.cbDANN.Items.Add("35 - Anpassungsfähigkeit")
            Hauptfenster.cbDANN.Items.Add("36 - Komplexität in der Struktur")
            Hauptfenster.cbDANN.Items.Add("37 - Detektions- und Messschwierigkeit")
            Hauptfenster.cbDANN.Items.Add("38 - Automatisierungsgrad")
            Hauptfenster.cbDANN.Items.Add("39 - Produktivität")

            ' Must match the DANN list above so that both key halves refer to the same 39-item
            ' numbering used by XDoc.
            Hauptfenster.cbABER.Items.Add("1 - Gewicht eines bewegten Objektes")
            Hauptfenster.cbABER.Items.Add("2 - Gewicht eines stationären Objektes")
            Hauptfenster.cbABER.Items.Add("3 - Länge eines bewegten Objektes")
            Hauptfenster.cbABER.Items.Add("4 - Länge eines stationären Objektes")
            Hauptfenster.cbABER.Items.Add("5 - Fläche eines bewegten Objektes")
            Hauptfenster.cbABER.Items.Add("6 - Fläche eines stationären Objektes")
            Hauptfenster.cbABER.Items.Add("7 - Volumen eines bewegten Objektes")
            Hauptfenster.cbABER.Items.Add("8 - Volumen eines stationären ")
            Hauptfenster.cbABER.Items.Add("9 - Geschwindigkeit")
            Hauptfenster.cbABER.Items.Add("10 - Kraft, Intensität")
            Hauptfenster.cbABER.Items.Add("11 - Druck, Spannung")
            Hauptfenster.cbABER.Items.Add("12 - Form")
            Hauptfenster.cbABER.Items.Add("13 - Stabilität eines Objekts")
            Hauptfenster.cbABER.Items.Add("14 - Festigkeit, Stärke")
            Hauptfenster.cbABER.Items.Add("15 - Haltbarkeit eines bewegten Objektes")
            Hauptfenster.cbABER.Items.Add("16 - Haltbarkeit eines stationären Objektes")
            Hauptfenster.cbABER.Items.Add("17 - Temperatur")
            Hauptfenster.cbABER.Items.Add("18 - Helligkeit")
            Hauptfenster.cbABER.Items.Add("19 - Energiekonsum eines bewegten Objektes")
            Hauptfenster.cbABER.Items.Add("20 - Energiekonsum eines stationären Objektes")
            Hauptfenster.cbABER.Items.Add("21 - Leistung")
            Hauptfenster.cbABER.Items.Add("22 - Energieverlust")
            Hauptfenster.cbABER.Items.Add("23 - Materialverlust")
            Hauptfenster.cbABER.Items.Add("24 - Informationsverlust")
            Hauptfenster.cbABER.Items.Add("25 - Zeitverlust")
            Hauptfenster.cbABER.Items.Add("26 - Materialmenge")
            Hauptfenster.cbABER.Items.Add("27 - Zuverlässigkeit")
            Hauptfenster.cbABER.Items.Add("28 - Messgenauigkeit")
            Hauptfenster.cbABER.Items.Add("29 - Fertigungsgenauigkeit")
            Hauptfenster.cbABER.Items.Add("30 - äußere negative Einflüsse auf Objekt")
            Hauptfenster.cbABER.Items.Add("31 - Negative Nebeneffekte auf Objekt")
            Hauptfenster.cbABER.Items.Add("32 - Fertigungsfreundlichkeit")
            Hauptfenster.cbABER.Items.Add("33 - Benutzungsfreundlichkeit")
            Hauptfenster.cbABER.Items.Add("34 - Reparaturfreundlichkeit")
            Hauptfenster.cbABER.Items.Add("35 - Anpassungsfähigkeit")
            Hauptfenster.cbABER.Items.Add("36 - Komplexität in der Struktur")
            Hauptfenster.cbABER.Items.Add("37 - Detektions- und Messschwierigkeit")
            Hauptfenster.cbABER.Items.Add("38 - Automatisierungsgrad")
            Hauptfenster.cbABER.Items.Add("39 - Produktivität")

        End If

        ' Runs while the prompt texts are still in place, so the key is "Wählen.Wählen". Unless a
        ' row carries that key, all four value labels are emptied and auslesen is called with
        ' empty values. The two prompts differ, so no warning appears.
        PrinSuchen()

    End Function

    ''' <summary>
    ''' Same as F2003, but for cbPara1Anz and cbPara2Anz on the display panel, driven by cbTW2003Anz
    ''' and followed by PrinSuchenAnz. It replaces the Para texts that TWSpeicher copied in, so both
    ''' parameters must be chosen again before TWAendSpeichern stores them.
    ''' </summary>
    Public Shared Function F2003Anz()

        Hauptfenster.cbPara1Anz.Text = "Wählen Sie den sich verbessernden Parameter."
        Hauptfenster.cbPara1Anz.Items.Clear()
        Hauptfenster.cbPara2Anz.Text = "Wählen Sie den sich verschlechternden Parameter."
        Hauptfenster.cbPara2Anz.Items.Clear()

        ' Same 48-item versus 39-item choice as in F2003. The lists here must keep the same
        ' numbering as there, since entries saved from the form are edited with these lists.
        If Hauptfenster.cbTW2003Anz.Checked = True Then

            ' Items follow the same order and texts as F2003's 48-item list, so a Para text saved
            ' from the form can be selected here again unchanged.
            Hauptfenster.cbPara1Anz.Items.Add("1 - Gewicht eines bewegten Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("2 - Gewicht eines stationären Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("3 - Länge/Winkel eines bewegten Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("4 - Länge/Winkel eines stationären Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("5 - Fläche eines bewegten Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("6 - Fläche eines stationären Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("7 - Volumen eines bewegten Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("8 - Volumen eines stationären Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("9 - Form")
            Hauptfenster.cbPara1Anz.Items.Add("10 - Materialmenge")
            Hauptfenster.cbPara1Anz.Items.Add("11 - Informationsmenge")
            Hauptfenster.cbPara1Anz.Items.Add("12 - Wirkungsdauer eines bewegten Objekts")
            Hauptfenster.cbPara1Anz.Items.Add("13 - Wirkungsdauer eines stationären Objekts")
            Hauptfenster.cbPara1Anz.Items.Add("14 - Geschwindigkeit")
            Hauptfenster.cbPara1Anz.Items.Add("15 - Kraft / Moment")
            Hauptfenster.cbPara1Anz.Items.Add("16 - Energieverbrauch eines bewegten Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("17 - Energieverbrauch eines stationären Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("18 - Leistung")
            Hauptfenster.cbPara1Anz.Items.Add("19 - Spannung / Druck")
            Hauptfenster.cbPara1Anz.Items.Add("20 - Festigkeit")
            Hauptfenster.cbPara1Anz.Items.Add("21 - Stabilität")
            Hauptfenster.cbPara1Anz.Items.Add("22 - Temperatur")
            Hauptfenster.cbPara1Anz.Items.Add("23 - Beleuchtungsintensität")
            Hauptfenster.cbPara1Anz.Items.Add("24 - Effizienz der Funktion")
            Hauptfenster.cbPara1Anz.Items.Add("25 - Materialverluste")
            Hauptfenster.cbPara1Anz.Items.Add("26 - Zeitverluste")
            Hauptfenster.cbPara1Anz.Items.Add("27 - Energieverluste")
            Hauptfenster.cbPara1Anz.Items.Add("28 - Informationsverluste")
            Hauptfenster.cbPara1Anz.Items.Add("29 - Lärm / Störung / Rauschen")
            Hauptfenster.cbPara1Anz.Items.Add("30 - Schädliche Emissionen")
            Hauptfenster.cbPara1Anz.Items.Add("31 - Vom Objekt erzeugte schädliche Faktoren")
            Hauptfenster.cbPara1Anz.Items.Add("32 - Adaptionsfähigkeit / Vielseitigkeit")
            Hauptfenster.cbPara1Anz.Items.Add("33 - Kompatibilität / Verbindbarkeit")
            Hauptfenster.cbPara1Anz.Items.Add("34 - Bedienungsfreundlichkeit / Erlernbarkeit")
            Hauptfenster.cbPara1Anz.Items.Add("35 - Zuverlässigkeit / Robustheit")
            Hauptfenster.cbPara1Anz.Items.Add("36 - Instandsetzungsfreundlichkeit")
            Hauptfenster.cbPara1Anz.Items.Add("37 - Sicherheit")
            Hauptfenster.cbPara1Anz.Items.Add("38 - Gefahrlosigkeit / Verletzbarkeit")
            Hauptfenster.cbPara1Anz.Items.Add("39 - Ästhetik / Aussehen")
            Hauptfenster.cbPara1Anz.Items.Add("40 - Andere schädliche, auf das System wirkende")
            Hauptfenster.cbPara1Anz.Items.Add("41 - Fertigungsfreundlichkeit")
            Hauptfenster.cbPara1Anz.Items.Add("42 - Fertigungsgenauigkeit / Gleichheit")
            Hauptfenster.cbPara1Anz.Items.Add("43 - Automatisierung")
            Hauptfenster.cbPara1Anz.Items.Add("44 - Produktivität")
            Hauptfenster.cbPara1Anz.Items.Add("45 - Komplexität des Systems")
            Hauptfenster.cbPara1Anz.Items.Add("46 - Komplexität der Kontrolle")
            Hauptfenster.cbPara1Anz.Items.Add("47 - Detektierbarkeit / Messbarkeit")
            Hauptfenster.cbPara1Anz.Items.Add("48 - Messgenauigkeit")

            ' Repeats the first display list item for item, so both key halves use the same
            ' numbering.
            Hauptfenster.cbPara2Anz.Items.Add("1 - Gewicht eines bewegten Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("2 - Gewicht eines stationären Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("3 - Länge/Winkel eines bewegten Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("4 - Länge/Winkel eines stationären Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("5 - Fläche eines bewegten Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("6 - Fläche eines stationären Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("7 - Volumen eines bewegten Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("8 - Volumen eines stationären Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("9 - Form")
            Hauptfenster.cbPara2Anz.Items.Add("10 - Materialmenge")
            Hauptfenster.cbPara2Anz.Items.Add("11 - Informationsmenge")
            Hauptfenster.cbPara2Anz.Items.Add("12 - Wirkungsdauer eines bewegten Objekts")
            Hauptfenster.cbPara2Anz.Items.Add("13 - Wirkungsdauer eines stationären Objekts")
            Hauptfenster.cbPara2Anz.Items.Add("14 - Geschwindigkeit")
            Hauptfenster.cbPara2Anz.Items.Add("15 - Kraft / Moment")
            Hauptfenster.cbPara2Anz.Items.Add("16 - Energieverbrauch eines bewegten Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("17 - Energieverbrauch eines stationären Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("18 - Leistung")
            Hauptfenster.cbPara2Anz.Items.Add("19 - Spannung / Druck")
            Hauptfenster.cbPara2Anz.Items.Add("20 - Festigkeit")
            Hauptfenster.cbPara2Anz.Items.Add("21 - Stabilität")
            Hauptfenster.cbPara2Anz.Items.Add("22 - Temperatur")
            Hauptfenster.cbPara2Anz.Items.Add("23 - Beleuchtungsintensität")
            Hauptfenster.cbPara2Anz.Items.Add("24 - Effizienz der Funktion")
            Hauptfenster.cbPara2Anz.Items.Add("25 - Materialverluste")
            Hauptfenster.cbPara2Anz.Items.Add("26 - Zeitverluste")
            Hauptfenster.cbPara2Anz.Items.Add("27 - Energieverluste")
            Hauptfenster.cbPara2Anz.Items.Add("28 - Informationsverluste")
            Hauptfenster.cbPara2Anz.Items.Add("29 - Lärm / Störung / Rauschen")
            Hauptfenster.cbPara2Anz.Items.Add("30 - Schädliche Emissionen")
            Hauptfenster.cbPara2Anz.Items.Add("31 - Vom Objekt erzeugte schädliche Faktoren")
            Hauptfenster.cbPara2Anz.Items.Add("32 - Adaptionsfähigkeit / Vielseitigkeit")
            Hauptfenster.cbPara2Anz.Items.Add("33 - Kompatibilität / Verbindbarkeit")
            Hauptfenster.cbPara2Anz.Items.Add("34 - Bedienungsfreundlichkeit / Erlernbarkeit")
            Hauptfenster.cbPara2Anz.Items.Add("35 - Zuverlässigkeit / Robustheit")
            Hauptfenster.cbPara2Anz.Items.Add("36 - Instandsetzungsfreundlichkeit")
            Hauptfenster.cbPara2Anz.Items.Add("37 - Sicherheit")
            Hauptfenster.cbPara2Anz.Items.Add("38 - Gefahrlosigkeit / Verletzbarkeit")
            Hauptfenster.cbPara2Anz.Items.Add("39 - Ästhetik / Aussehen")
            Hauptfenster.cbPara2Anz.Items.Add("40 - Andere schädliche, auf das System wirkende")
            Hauptfenster.cbPara2Anz.Items.Add("41 - Fertigungsfreundlichkeit")
            Hauptfenster.cbPara2Anz.Items.Add("42 - Fertigungsgenauigkeit / Gleichheit")
            Hauptfenster.cbPara2Anz.Items.Add("43 - Automatisierung")
            Hauptfenster.cbPara2Anz.Items.Add("44 - Produktivität")
            Hauptfenster.cbPara2Anz.Items.Add("45 - Komplexität des Systems")
            Hauptfenster.cbPara2Anz.Items.Add("46 - Komplexität der Kontrolle")
            Hauptfenster.cbPara2Anz.Items.Add("47 - Detektierbarkeit / Messbarkeit")
            Hauptfenster.cbPara2Anz.Items.Add("48 - Messgenauigkeit")

        Else

            ' Same texts and order as F2003's 39-item list, matching the keys in XDoc.
            Hauptfenster.cbPara1Anz.Items.Add("1 - Gewicht eines bewegten Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("2 - Gewicht eines stationären Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("3 - Länge eines bewegten Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("4 - Länge eines stationären Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("5 - Fläche eines bewegten Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("6 - Fläche eines stationären Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("7 - Volumen eines bewegten Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("8 - Volumen eines stationären ")
            Hauptfenster.cbPara1Anz.Items.Add("9 - Geschwindigkeit")
            Hauptfenster.cbPara1Anz.Items.Add("10 - Kraft, Intensität")
            Hauptfenster.cbPara1Anz.Items.Add("11 - Druck, Spannung")
            Hauptfenster.cbPara1Anz.Items.Add("12 - Form")
            Hauptfenster.cbPara1Anz.Items.Add("13 - Stabilität eines Objekts")
            Hauptfenster.cbPara1Anz.Items.Add("14 - Festigkeit, Stärke")
            Hauptfenster.cbPara1Anz.Items.Add("15 - Haltbarkeit eines bewegten Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("16 - Haltbarkeit eines stationären Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("17 - Temperatur")
            Hauptfenster.cbPara1Anz.Items.Add("18 - Helligkeit")
            Hauptfenster.cbPara1Anz.Items.Add("19 - Energiekonsum eines bewegten Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("20 - Energiekonsum eines stationären Objektes")
            Hauptfenster.cbPara1Anz.Items.Add("21 - Leistung")
            Hauptfenster.cbPara1Anz.Items.Add("22 - Energieverlust")
            Hauptfenster.cbPara1Anz.Items.Add("23 - Materialverlust")
            Hauptfenster.cbPara1Anz.Items.Add("24 - Informationsverlust")
            Hauptfenster.cbPara1Anz.Items.Add("25 - Zeitverlust")
            Hauptfenster.cbPara1Anz.Items.Add("26 - Materialmenge")
            Hauptfenster.cbPara1Anz.Items.Add("27 - Zuverlässigkeit")
            Hauptfenster.cbPara1Anz.Items.Add("28 - Messgenauigkeit")
            Hauptfenster.cbPara1Anz.Items.Add("29 - Fertigungsgenauigkeit")
            Hauptfenster.cbPara1Anz.Items.Add("30 - äußere negative Einflüsse auf Objekt")
            Hauptfenster.cbPara1Anz.Items.Add("31 - Negative Nebeneffekte auf Objekt")
            Hauptfenster.cbPara1Anz.Items.Add("32 - Fertigungsfreundlichkeit")
            Hauptfenster.cbPara1Anz.Items.Add("33 - Benutzungsfreundlichkeit")
            Hauptfenster.cbPara1Anz.Items.Add("34 - Reparaturfreundlichkeit")
            Hauptfenster.cbPara1Anz.Items.Add("35 - Anpassungsfähigkeit")
            Hauptfenster.cbPara1Anz.Items.Add("36 - Komplexität in der Struktur")
            Hauptfenster.cbPara1Anz.Items.Add("37 - Detektions- und Messschwierigkeit")
            Hauptfenster.cbPara1Anz.Items.Add("38 - Automatisierungsgrad")
            Hauptfenster.cbPara1Anz.Items.Add("39 - Produktivität")

            ' Repeats the list above so cbPara2Anz offers the same numbers as cbPara1Anz.
            Hauptfenster.cbPara2Anz.Items.Add("1 - Gewicht eines bewegten Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("2 - Gewicht eines stationären Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("3 - Länge eines bewegten Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("4 - Länge eines stationären Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("5 - Fläche eines bewegten Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("6 - Fläche eines stationären Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("7 - Volumen eines bewegten Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("8 - Volumen eines stationären ")
            Hauptfenster.cbPara2Anz.Items.Add("9 - Geschwindigkeit")
            Hauptfenster.cbPara2Anz.Items.Add("10 - Kraft, Intensität")
            Hauptfenster.cbPara2Anz.Items.Add("11 - Druck, Spannung")
            Hauptfenster.cbPara2Anz.Items.Add("12 - Form")
            Hauptfenster.cbPara2Anz.Items.Add("13 - Stabilität eines Objekts")
            Hauptfenster.cbPara2Anz.Items.Add("14 - Festigkeit, Stärke")
            Hauptfenster.cbPara2Anz.Items.Add("15 - Haltbarkeit eines bewegten Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("16 - Haltbarkeit eines stationären Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("17 - Temperatur")
            Hauptfenster.cbPara2Anz.Items.Add("18 - Helligkeit")
            Hauptfenster.cbPara2Anz.Items.Add("19 - Energiekonsum eines bewegten Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("20 - Energiekonsum eines stationären Objektes")
            Hauptfenster.cbPara2Anz.Items.Add("21 - Leistung")
            Hauptfenster.cbPara2Anz.Items.Add("22 - Energieverlust")
            Hauptfenster.cbPara2Anz.Items.Add("23 - Materialverlust")
            Hauptfenster.cbPara2Anz.Items.Add("24 - Informationsverlust")
            Hauptfenster.cbPara2Anz.Items.Add("25 - Zeitverlust")
            Hauptfenster.cbPara2Anz.Items.Add("26 - Materialmenge")
            Hauptfenster.cbPara2Anz.Items.Add("27 - Zuverlässigkeit")
            Hauptfenster.cbPara2Anz.Items.Add("28 - Messgenauigkeit")
            Hauptfenster.cbPara2Anz.Items.Add("29 - Fertigungsgenauigkeit")
            Hauptfenster.cbPara2Anz.Items.Add("30 - äußere negative Einflüsse auf Objekt")
            Hauptfenster.cbPara2Anz.Items.Add("31 - Negative Nebeneffekte auf Objekt")
            Hauptfenster.cbPara2Anz.Items.Add("32 - Fertigungsfreundlichkeit")
            Hauptfenster.cbPara2Anz.Items.Add("33 - Benutzungsfreundlichkeit")
            Hauptfenster.cbPara2Anz.Items.Add("34 - Reparaturfreundlichkeit")
            Hauptfenster.cbPara2Anz.Items.Add("35 - Anpassungsfähigkeit")
            Hauptfenster.cbPara2Anz.Items.Add("36 - Komplexität in der Struktur")
            Hauptfenster.cbPara2Anz.Items.Add("37 - Detektions- und Messschwierigkeit")
            Hauptfenster.cbPara2Anz.Items.Add("38 - Automatisierungsgrad")
            Hauptfenster.cbPara2Anz.Items.Add("39 - Produktivität")

        End If

        ' As at the end of F2003, this runs with the prompt texts, so the key is "Wählen.Wählen".
        ' Unless a row has that key, each number label shows an empty value, a space and
        ' auslesen's text.
        PrinSuchenAnz()

    End Function

End Class
