''' <summary>
''' Adds and edits "FT" entries in the XML database held by Hauptfenster, keeping the XDocDB
''' document, the file at Pfad and the tvControll tree in step. Save builds a new Eintrag under the
''' single Datenbank element from the entry form's fields, writes the file, adds a tree node and
''' switches to the display panel filled with the same values. Change finds the stored entry by the
''' selected tree node's text, overwrites its children from the display panel's fields, renames the
''' node and writes the file. Change relies on the node text still matching the stored Titel when it
''' runs.
''' </summary>
Public Class FT

    ''' <summary>
    ''' Speichert einen FT neu in der .Xml-Datei 
    ''' </summary>
    Public Shared Function Save()
        ' Returns before anything is built or written when TitelVergeben reports true for the
        ' entered name.
        If TitelVergeben(Hauptfenster.tbFTName.Text) Then Exit Function
        Dim NewNode As TreeNode

        With Hauptfenster

            ' Single throws if the document has no Datenbank element or more than one.
            Dim XEle As XElement = .XDocDB.Descendants("Datenbank").Single
            Dim XELNEW1 As New XElement("Eintrag")
            Dim XELNEW2, XELNEW3, XELNEW4, XELNEW5, XELNEW6, XELNEW7, XELNEW8, XELNEW9 As XElement

            XELNEW2 = New XElement("Titel", .tbFTName.Text) : XELNEW1.Add(XELNEW2)
            XELNEW3 = New XElement("ID", "FT") : XELNEW1.Add(XELNEW3)
            XELNEW9 = New XElement("System", .tbFTSys.Text) : XELNEW1.Add(XELNEW9)
            XELNEW4 = New XElement("Funktion", .tbFTFkt.Text) : XELNEW1.Add(XELNEW4)
            Dim XELNEW10 As New XElement("Vorteil", .tbFTVor.Text) : XELNEW1.Add(XELNEW10)
            XELNEW6 = New XElement("Nachteil", .tbFTNach.Text) : XELNEW1.Add(XELNEW6)
            XELNEW5 = New XElement("KonSys", .tbFTKon.Text) : XELNEW1.Add(XELNEW5)
            ' Basis stores a "1 " or "2 " prefix plus the radio button's caption; the second
            ' choice is used whenever the first is unchecked.
            If .rbFTBas1.Checked = True Then
                XELNEW7 = New XElement("Basis", "1 " + .rbFTBas1.Text) : XELNEW1.Add(XELNEW7)
            Else
                XELNEW7 = New XElement("Basis", "2 " + .rbFTBas2.Text) : XELNEW1.Add(XELNEW7)
            End If
            XELNEW8 = New XElement("Eig", .tbFTEig.Text) : XELNEW1.Add(XELNEW8)

            XEle.Add(XELNEW1)

            .XDocDB.Save(.Pfad)

            ' The new node goes under the first top-level node, so the tree must already have one.
            NewNode = .tvControll.Nodes.Item(0).Nodes.Add(.tbFTName.Text)

            .tvControll.SelectedNode = NewNode

            .cmdFTBack.Visible = True
            .pnlFT.Visible = False
            .pnlFTAnz.Visible = True
            .pnlFTAnz.Location = New Point(259, 31)
            .pnlFTAnz.Width = 810
            .pnlFTAnz.Height = 600
            .tbFTNameAnz.Text = .tbFTName.Text
            .tbFTSysAnz.Text = .tbFTSys.Text
            .tbFTFktAnz.Text = .tbFTFkt.Text
            .tbFTVorAnz.Text = .tbFTVor.Text
            .tbFTNachAnz.Text = .tbFTNach.Text
            .tbFTKonAnz.Text = .tbFTKon.Text
            If .rbFTBas1.Checked = True Then
                .rbFTBas1Anz.Checked = True
            Else
                .rbFTBas2Anz.Checked = True
            End If
            .tbFTEigAnz.Text = .tbFTEig.Text
            ' Only the name field is cleared; the other entry fields keep their text.
            .tbFTName.Text = vbNullString
        End With
    End Function

    ''' <summary>
    ''' Bearbeiter für den FT, der Auswahl nach der jeweilige Eintrag verändert werden kann
    ''' </summary>
    Public Shared Function Change()
        With Hauptfenster

            'Erstellung der XElements:
            Dim XEle = (From XE In .XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                        Where XE.Descendants("Titel").Value = .tvControll.SelectedNode.Text _
                        Select XE).ToList()

            ' The Value property on a collection writes only its first element, so if several
            ' entries share the title, only the first one is changed.
            XEle.Elements("System").Value = .tbFTSysAnz.Text
            XEle.Elements("Funktion").Value = .tbFTFktAnz.Text
            XEle.Elements("Vorteil").Value = .tbFTVorAnz.Text
            XEle.Elements("Nachteil").Value = .tbFTNachAnz.Text
            XEle.Elements("KonSys").Value = .tbFTKonAnz.Text
            ' Changing Titel here does not affect the lookup, because ToList has already fixed the
            ' list of matches.
            XEle.Elements("Titel").Value = .tbFTNameAnz.Text

            If .rbFTBas1Anz.Checked = True Then
                XEle.Elements("Basis").Value = "1 " & .rbFTBas1Anz.Text
            Else
                XEle.Elements("Basis").Value = "2 " & .rbFTBas2Anz.Text
            End If

            XEle.Elements("Eig").Value = .tbFTEigAnz.Text

            'Speicherung in Xml-Datei
            .tvControll.SelectedNode.Text = .tbFTNameAnz.Text
            ' The node is renamed before saving, so the next Change finds the entry under its new
            ' title.
            .XDocDB.Save(.Pfad)
        End With
    End Function

End Class
