''' <summary>
''' Exports the whole project as one HTML page whose location is chosen in a save dialog. It walks
''' the three-level tree in Hauptfenster.tvControll and finds each node's entry in
''' Hauptfenster.XDocDB by matching the node text to the entry's Titel. Top-level nodes become
''' section headings. Second-level nodes are rendered by a branch chosen from the entry's ID, and
''' third-level nodes become indented task or idea blocks beneath them. SFA and WB entries pass the
''' target folder, the file name and a running counter to SFAReport.pic or WBReport.paint, then
''' reference a JPEG named with that same counter.
''' </summary>
Public Class reportfkt

    ''' <summary>
    ''' Returns Nothing on every path: early when the dialog is not confirmed, and by reaching the
    ''' end otherwise, since no other Return exists. Callers therefore cannot tell from the result
    ''' whether a file was written. An exception from a helper or from a malformed entry stops the
    ''' export midway.
    ''' </summary>
    Public Shared Function htmlSchreib()
        Dim SaveFileDialog1 As New SaveFileDialog
        ' Only .html is offered, and the dialog adds that extension to a bare typed name by
        ' default. The image folder name built below therefore normally ends in .html as well.
        SaveFileDialog1.Filter = "HTML (*.html)|*.html"
        SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        ' Cancelling or closing the dialog ends the export here, before any folder or file has
        ' been created.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Return Nothing

        ' The folder and the bare file name are kept apart because both are handed to the image
        ' helpers. The file name, extension included, also names the image folder and appears in
        ' every image src.
        Dim Ordner As String = System.IO.Path.GetDirectoryName(SaveFileDialog1.FileName)
        Dim Dateiname As String = System.IO.Path.GetFileName(SaveFileDialog1.FileName)

        ' t numbers the SFA images and WBz the WB images. Both start at zero on each export and
        ' are raised only after the image tag is written, so the helper call and the tag for one
        ' entry share the same index.
        Dim t As Integer = 0
        Dim WBz As Integer = 0

        ' Images go into a sibling folder named after the full file name: saving
        ' C:\Out\report.html uses C:\Out\images_report.html. A folder left by an earlier export
        ' with the same name is reused as it is.
        If My.Computer.FileSystem.DirectoryExists(System.IO.Path.Combine(Ordner, "images_" & Dateiname)) = False Then
            My.Computer.FileSystem.CreateDirectory(System.IO.Path.Combine(Ordner, "images_" & Dateiname))
        End If

        ' A StreamWriter opened on a path creates or overwrites the file and writes UTF-8, which
        ' agrees with the charset declared in the meta tag below.
        Using Write As New System.IO.StreamWriter(SaveFileDialog1.FileName)
        Write.Write("<html>" & vbCrLf &
                    "<body>" & vbCrLf &
                    "<meta http-equiv=""content-type"" content=""text/html; charset=utf-8"" />")
        ' beschreibenProj makes the project description appear exactly once, under the first
        ' top-level heading, however many top-level nodes follow.
        Dim beschreibenProj As Integer = 0

        ' Top-level nodes are the tabs; each becomes an H2 heading, and their order in the tree is
        ' the section order of the page.
        For Each TabSeiten As TreeNode In Hauptfenster.tvControll.Nodes

            Write.Write("<b><H2>" & TabSeiten.Text & "</H2></b>" & vbCrLf)
            If beschreibenProj = 0 Then
                ' The Proj entry is the one whose first ID descendant equals Proj. Value on a
                ' sequence gives the first element's value, so with several matches only the first
                ' description is used. With no match, Value is Nothing and the label is followed
                ' by nothing.
                Dim Proj = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                Where Query.Descendants("ID").Value = "Proj" _
                Let Punkte = Query Select Punkte
                Write.Write("Beschreibung: <br>" & Proj.Descendants("Projekt").Value & "<br>")
                Write.Write("--------- <br>" & vbCrLf)
                beschreibenProj += 1
            End If
            ' Second-level nodes are the method windows. Each opens its own indented div, which is
            ' closed after the branch below, whichever branch runs.
            For Each fenster As TreeNode In TabSeiten.Nodes
                Write.Write(vbCrLf & "<div style=""margin-left&#58;20px;"">")
                ' Entries are found by title alone, so two entries sharing a title merge here.
                ' Descendants runs over both of them, and each Value below reads only from the
                ' first element found in document order.
                Dim Uebereintrag = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                Where Query.Descendants("Titel").Value = fenster.Text _
                Let Punkte = Query Select Punkte


                ' The ID picks the layout. An entry whose ID matches no branch, or a node whose
                ' title matches no entry, leaves only the empty indented div.
                If Uebereintrag.Descendants("ID").Value = "NFD" Then
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (9-Felder-Denken)</H3>" & vbCrLf)
                    ' The nine fields form a 3 by 3 grid: rows are the Super, Sys and Sub values,
                    ' and columns are their Vor, Jetzt and Nach variants, in that order.
                    Write.Write("<table border=1 style=""table-layout:fixed;width:60%"">" & vbCrLf)
                    Write.Write("<tr>" & vbCrLf)
                    Write.Write("<td>" & Uebereintrag.Descendants("SuperVor").Value & "</td>")
                    Write.Write("<td>" & Uebereintrag.Descendants("SuperJetzt").Value & "</td>")
                    Write.Write("<td>" & Uebereintrag.Descendants("SuperNach").Value & "</td>")
                    Write.Write("</tr>" & vbCrLf)
                    Write.Write("<tr>" & vbCrLf)
                    Write.Write("<td>" & Uebereintrag.Descendants("SysVor").Value & "</td>")
                    Write.Write("<td>" & Uebereintrag.Descendants("SysJetzt").Value & "</td>")
                    Write.Write("<td>" & Uebereintrag.Descendants("SysNach").Value & "</td>")
                    Write.Write("</tr>" & vbCrLf)
                    Write.Write("<tr>" & vbCrLf)
                    Write.Write("<td>" & Uebereintrag.Descendants("SubVor").Value & "</td>")
                    Write.Write("<td>" & Uebereintrag.Descendants("SubJetzt").Value & "</td>")
                    Write.Write("<td>" & Uebereintrag.Descendants("SubNach").Value & "</td>")
                    Write.Write("</tr>" & vbCrLf)
                    Write.Write("</table>" & vbCrLf)
                    Write.Write("--------- <br>" & vbCrLf)

                    ' Third-level nodes under this window are looked up by title in the same way
                    ' and printed as indented Aufgabe blocks showing their Beschreibung.
                    For Each kind As TreeNode In fenster.Nodes
                        Write.Write(vbCrLf & "<div style=""margin-left&#58;20px;"">")
                        Dim Abteilung = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                        Where Query.Descendants("Titel").Value = kind.Text _
                        Let Punkte = Query Select Punkte
                        Write.Write(vbCrLf & "<H4>--><u>" & Abteilung.Descendants("Titel").Value & "</u> (Aufgabe)</H4>" & vbCrLf)
                        Write.Write(vbCrLf & Abteilung.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                        Write.Write(vbCrLf & "</div>")
                        Write.Write("--------- <br>" & vbCrLf)
                    Next kind
                ElseIf Uebereintrag.Descendants("ID").Value = "FA" Then
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (Funktionsanalyse)</H3>" & vbCrLf)
                    Write.Write("Hauptsystem: " & Uebereintrag.Descendants("Sys").Value & "<br>" & vbCrLf)
                    Write.Write("Hauptfunktion: " & Uebereintrag.Descendants("Fkt").Value & "<br>" & vbCrLf)

                    ' allesArray gathers every Komp value and then every Super value, in that
                    ' order. The header row of the interaction table therefore lists components
                    ' first and supersystem components after them.
                    Dim allesArray As New List(Of String)

                    Write.Write("<br>Komponenten: <br> <table border=1>" & vbCrLf)
                    ' Descendants finds Komp elements at any depth below the matched entries, so
                    ' nested elements with that name are listed too.
                    For Each knoten As XElement In Uebereintrag.Descendants("Komp")
                        Write.Write("<tr>" & vbCrLf)
                        Write.Write("<td>" & knoten.Value & "</td>")
                        Write.Write("</tr>" & vbCrLf)
                        allesArray.Add(knoten.Value)
                    Next knoten
                    Write.Write("</table>" & vbCrLf)
                    Write.Write("<br>Supersystemkomponenten: <br> <table border=1>" & vbCrLf)
                    For Each knoten As XElement In Uebereintrag.Descendants("Super")
                        Write.Write("<tr>" & vbCrLf)
                        Write.Write("<td>" & knoten.Value & "</td>")
                        Write.Write("</tr>" & vbCrLf)
                        allesArray.Add(knoten.Value)
                    Next knoten
                    Write.Write("</table><br>" & vbCrLf)

                    ' i counts the cells already written in the current HTML row and returns to
                    ' zero whenever a row is closed.
                    Dim i As Integer = 0
                    Dim bool As Boolean = True

                    ' The header row holds an empty corner cell plus one cell per name in
                    ' allesArray. For example, two Komp values and one Super value give four
                    ' header cells.
                    Write.Write("Interaktionstabelle: <br> <table border=1 style=""table-layout:fixed;width:60%"">" & vbCrLf)
                    Write.Write("<tr>" & vbCrLf)
                    Write.Write("<td></td>" & vbCrLf)
                    For Each kn In allesArray
                        Write.Write("<td>" & kn & "</td>" & vbCrLf)
                    Next
                    Write.Write("</tr>" & vbCrLf)
                    ' Each Cell holds a row index and the cell text joined by !=!. A Cell without
                    ' the separator yields a one-element array, so reading sg(1) throws and stops
                    ' the export.
                    For Each knoten As XElement In Uebereintrag.Descendants("Cell")
                        Dim sg = Split(knoten.Value, "!=!")
                        Dim eintrag As String = sg(1)

                        ' sg(0) is the row index. The grid's last row is empty and is left out;
                        ' every cell of the component rows is written, an empty one as an empty cell.
                        If sg(0) = Uebereintrag.Descendants("Rows").Value - 1 Then
                        Else
                            ' Cells are grouped purely by their order in the XML, Rows cells per
                            ' HTML row. With Rows = 4, i = 0 opens a row and writes the first
                            ' cell, i = 1 and 2 write middle cells, and i = 3 writes the fourth
                            ' cell, closes the row and resets i. The row index only decides which
                            ' cells are skipped, so the cells must already be stored row by row
                            ' for the table to line up, and Rows must hold a number.
                            If i = 0 Then
                                Write.Write("<tr>" & vbCrLf)
                                Write.Write("<td>" & eintrag & "</td>" & vbCrLf)
                                i += 1
                            ElseIf i = Uebereintrag.Descendants("Rows").Value - 1 Then
                                i = 0
                                Write.Write("<td>" & eintrag & "</td>" & vbCrLf)
                                Write.Write("</tr>" & vbCrLf)
                            Else
                                Write.Write("<td>" & eintrag & "</td>" & vbCrLf)
                                i += 1
                            End If
                        End If
                    Next
                    Write.Write("</table><br>" & vbCrLf)
                    Write.Write("Funktionsmodellierung: <br> <table border=1>" & vbCrLf)
                    ' Each Item holds three parts joined by !=!, printed space-separated in one
                    ' cell. Fewer than three parts throw an index error, and parts beyond the
                    ' third are ignored.
                    For Each knoten As XElement In Uebereintrag.Descendants("Item")
                        Dim text = Split(knoten.Value, "!=!")

                        Write.Write("<tr><td>" & text(0) & " " & text(1) & " " & text(2) & "</td></tr>" & vbCrLf)
                    Next
                    Write.Write("</table>" & vbCrLf)
                    Write.Write("--------- <br>" & vbCrLf)
                    ' The children of a function analysis are printed as indented Aufgabe blocks,
                    ' in the same way as under the nine-field entries.
                    For Each kind As TreeNode In fenster.Nodes
                        Write.Write(vbCrLf & "<div style=""margin-left&#58;20px;"">")
                        Dim Abteilung = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                        Where Query.Descendants("Titel").Value = kind.Text _
                        Let Punkte = Query Select Punkte
                        Write.Write(vbCrLf & "<H4>--><u>" & Abteilung.Descendants("Titel").Value & "</u> (Aufgabe)</H4>" & vbCrLf)
                        Write.Write(Abteilung.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                        Write.Write(vbCrLf & "</div>")
                        Write.Write("--------- <br>" & vbCrLf)
                    Next kind
                ElseIf Uebereintrag.Descendants("ID").Value = "IV" Then
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (Inkrementelle Verbesserung)</H3>" & vbCrLf)
                    ' VonFA is printed as text only; no lookup of the named function analysis is
                    ' made here.
                    Write.Write("Aus der Funktionsanalyse: " & Uebereintrag.Descendants("VonFA").Value & "<br>" & vbCrLf)
                    Write.Write("<table border=1>" & vbCrLf)
                    Write.Write("<td>Funktion</td><td>Kategorie</td><td>Erfüllungsgrad</td><td>Bemerkung")
                    ' Rows hold four parts joined by !=!. Comparing a String with Nothing in VB
                    ' treats Nothing as an empty string, so a row whose first part is empty, such
                    ' as !=!a!=!b!=!c, is skipped. Any row with a non-empty first part needs all
                    ' four parts.
                    For Each knoten As XElement In Uebereintrag.Descendants("Row")
                        Dim sg = Split(knoten.Value, "!=!")

                        If sg(0) = Nothing Then
                        Else
                            Write.Write("<tr>" & vbCrLf)
                            Write.Write("<td>" & sg(0) & "</td><td>" & sg(1) & "</td><td>" & sg(2) & "</td><td>" & sg(3))
                            Write.Write("</tr>" & vbCrLf)
                        End If
                    Next
                    Write.Write("</table>" & vbCrLf)
                    Write.Write("--------- <br>" & vbCrLf)
                    For Each kind As TreeNode In fenster.Nodes
                        Write.Write(vbCrLf & "<div style=""margin-left&#58;20px;"">")
                        Dim Abteilung = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                        Where Query.Descendants("Titel").Value = kind.Text _
                        Let Punkte = Query Select Punkte
                        Write.Write(vbCrLf & "<H4>--><u>" & Abteilung.Descendants("Titel").Value & "</u> (Aufgabe)</H4>" & vbCrLf)
                        Write.Write(Abteilung.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                        Write.Write(vbCrLf & "</div>")
                        Write.Write("--------- <br>" & vbCrLf)
                    Next kind
                ElseIf Uebereintrag.Descendants("ID").Value = "WB" Then
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (Wertanalytische Betrachtung)</H3>" & vbCrLf)
                    Write.Write("Aus der Funktionsanalyse: " & Uebereintrag.Descendants("VonFA").Value & "<br>" & vbCrLf)
                    Write.Write("<br> <table border=1>" & vbCrLf)
                    Write.Write("<td>Funktion</td><td>Rang</td>")
                    ' Main rows hold a function and its rank. The same empty-first-part rule skips
                    ' unused rows, and any kept row needs at least two parts.
                    For Each knoten As XElement In Uebereintrag.Descendants("Main")
                        Dim sg = Split(knoten.Value, "!=!")

                        If sg(0) = Nothing Then
                        Else
                            Write.Write("<tr>" & vbCrLf)
                            Write.Write("<td>" & sg(0) & "</td><td>" & sg(1) & "</td>")
                            Write.Write("</tr>" & vbCrLf)
                        End If
                    Next
                    Write.Write("</table><br><br>" & vbCrLf)

                    Write.Write("<table border=1>" & vbCrLf)
                    Write.Write("<td>Komponente</td><td>Material</td><td>Montage</td><td>Herstellung")
                    ' Cost rows hold a component and three cost values, matching the four headings
                    ' above. As with the other tables, four parts are needed unless the first part
                    ' is empty.
                    For Each knoten As XElement In Uebereintrag.Descendants("Cost")
                        Dim sg = Split(knoten.Value, "!=!")

                        If sg(0) = Nothing Then
                        Else
                            Write.Write("<tr>" & vbCrLf)
                            Write.Write("<td>" & sg(0) & "</td><td>" & sg(1) & "</td><td>" & sg(2) & "</td><td>" & sg(3))
                            Write.Write("</tr>" & vbCrLf)
                        End If
                    Next

                    ' combo receives the linked analysis name and this entry's title. paint is
                    ' called only after combo and before WBz is raised, so the index it receives
                    ' matches the WB image referenced just below.
                    Dim Umwandlungsstring As String = Uebereintrag.Descendants("VonFA").Value
                    Dim Umwandlungstab As String = Uebereintrag.Descendants("Titel").Value
                    WBReport.combo(Umwandlungsstring, Umwandlungstab)

                    WBReport.paint(Uebereintrag.Descendants("Titel").Value, Ordner, Dateiname, WBz)
                    Write.Write("</table><br><br>" & vbCrLf)
                    ' The image is referenced relative to the HTML file: with report.html and WBz
                    ' = 0 the src is .\images_report.html\WB0.jpg. The page and its image folder
                    ' therefore have to stay side by side.
                    Write.Write("<img src="".\images_" & Dateiname & "\WB" & WBz & ".jpg""><br>")
                    WBz += 1
                    Write.Write("--------- <br>" & vbCrLf)
                    ' Children of a WB entry are printed as indented Aufgabe blocks with their
                    ' Beschreibung.
                    For Each kind As TreeNode In fenster.Nodes
                        Write.Write(vbCrLf & "<div style=""margin-left&#58;20px;"">")
                        Dim Abteilung = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                        Where Query.Descendants("Titel").Value = kind.Text _
                        Let Punkte = Query Select Punkte
                        Write.Write(vbCrLf & "<H4>--><u>" & Abteilung.Descendants("Titel").Value & "</u></u> (Aufgabe)</H4>" & vbCrLf)
                        Write.Write(Abteilung.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                        Write.Write(vbCrLf & "</div>")
                        Write.Write("--------- <br>" & vbCrLf)
                    Next kind
                ElseIf Uebereintrag.Descendants("ID").Value = "TR" Then
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (Trimmen)</H3>" & vbCrLf)
                    Write.Write("Aus der Funktionsanalyse: " & Uebereintrag.Descendants("VonFA").Value & "<br>" & vbCrLf)
                    Write.Write("<table border=1>" & vbCrLf)
                    Write.Write("<td>Komponente</td><td>Funktion</td><td>Neuer Funktionsträger</td><td>Trimm-Regel")
                    ' TR rows follow the four headings above and reuse the rule of the other
                    ' tables: skipped when the first part is empty, otherwise four parts are
                    ' required.
                    For Each knoten As XElement In Uebereintrag.Descendants("Item")
                        Dim sg = Split(knoten.Value, "!=!")

                        If sg(0) = Nothing Then
                        Else
                            Write.Write("<tr>" & vbCrLf)
                            Write.Write("<td>" & sg(0) & "</td><td>" & sg(1) & "</td><td>" & sg(2) & "</td><td>" & sg(3))
                            Write.Write("</tr>" & vbCrLf)
                        End If
                    Next
                    Write.Write("</table>" & vbCrLf)
                    Write.Write("--------- <br>" & vbCrLf)
                    For Each kind As TreeNode In fenster.Nodes
                        Write.Write(vbCrLf & "<div style=""margin-left&#58;20px;"">")
                        Dim Abteilung = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                        Where Query.Descendants("Titel").Value = kind.Text _
                        Let Punkte = Query Select Punkte
                        Write.Write(vbCrLf & "<H4>--><u>" & Abteilung.Descendants("Titel").Value & "</u></u> (Aufgabe)</H4>" & vbCrLf)
                        Write.Write(Abteilung.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                        Write.Write(vbCrLf & "</div>")
                        Write.Write("--------- <br>" & vbCrLf)
                    Next kind
                ElseIf Uebereintrag.Descendants("ID").Value = "FT" Then
                    ' Feature transfer entries are printed as labelled fields only, with no table
                    ' and no image.
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (Feature Transfer)</H3>" & vbCrLf)
                    Write.Write("System: " & Uebereintrag.Descendants("System").Value & "<br>" & vbCrLf)
                    Write.Write("Hauptfunktion: " & Uebereintrag.Descendants("Funktion").Value & "<br>" & vbCrLf)
                    Write.Write("Vorteil des Systems: " & Uebereintrag.Descendants("Vorteil").Value & "<br>" & vbCrLf)
                    Write.Write("Nachteil des Systems: " & Uebereintrag.Descendants("Nachteil").Value & "<br>" & vbCrLf)
                    Write.Write("Konkurrierendes System: " & Uebereintrag.Descendants("KonSys").Value & "<br>" & vbCrLf)
                    Write.Write("Gewähltes Basissystem: " & Uebereintrag.Descendants("Basis").Value & "<br>" & vbCrLf)
                    Write.Write("Zu übertragende Eigenschaft: " & Uebereintrag.Descendants("Eig").Value & "<br>" & vbCrLf)
                    Write.Write("--------- <br>" & vbCrLf)
                    ' Children of a feature transfer entry are again printed as Aufgabe blocks.
                    For Each kind As TreeNode In fenster.Nodes
                        Write.Write(vbCrLf & "<div style=""margin-left&#58;20px;"">")
                        Dim Abteilung = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                        Where Query.Descendants("Titel").Value = kind.Text _
                        Let Punkte = Query Select Punkte
                        Write.Write(vbCrLf & "<H4>--><u>" & Abteilung.Descendants("Titel").Value & "</u> (Aufgabe)</H4>" & vbCrLf)
                        Write.Write(Abteilung.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                        Write.Write(vbCrLf & "</div>")
                        Write.Write("--------- <br>" & vbCrLf)
                    Next kind
                ElseIf Uebereintrag.Descendants("ID").Value = "EDB" Then
                    ' From this branch on, the children of a window are printed as ideas. Besides
                    ' Beschreibung, each shows Woher and zu under the labels for the source and
                    ' the task it belongs to.
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (Effekt)</H3>" & vbCrLf)
                    Write.Write("Zur Aufgabe: " & Uebereintrag.Descendants("ZuAufg").Value & "<br>" & vbCrLf)
                    Write.Write("--------- <br>" & vbCrLf)
                    For Each kind As TreeNode In fenster.Nodes
                        Write.Write(vbCrLf & "<div style=""margin-left&#58;20px;"">")
                        Dim Abteilung = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                        Where Query.Descendants("Titel").Value = kind.Text _
                        Let Punkte = Query Select Punkte
                        Write.Write(vbCrLf & "<H4>--><u>" & Abteilung.Descendants("Titel").Value & "</u> (Idee)</H4>" & vbCrLf)
                        Write.Write("Zum Effekt: " & Abteilung.Descendants("Woher").Value & "<br>" & vbCrLf)
                        Write.Write("Gehört zur Aufgabe: " & Abteilung.Descendants("zu").Value & "<br>" & vbCrLf)
                        Write.Write(Abteilung.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                        Write.Write(vbCrLf & "</div>")
                        Write.Write("--------- <br>" & vbCrLf)
                    Next kind
                ElseIf Uebereintrag.Descendants("ID").Value = "PNFD" Then
                    ' Uses the same 3 by 3 grid as the nine-field branch, preceded by the task it
                    ' belongs to. Its children are printed as ideas, not as tasks.
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (Problemorientiertes 9-Felder-Denken)</H3>" & vbCrLf)
                    Write.Write("Zur Aufgabe: " & Uebereintrag.Descendants("ZuAufg").Value & "<br>" & vbCrLf)
                    Write.Write("<table border=1 style=""table-layout:fixed;width:60%"">" & vbCrLf)
                    Write.Write("<tr>" & vbCrLf)
                    Write.Write("<td>" & Uebereintrag.Descendants("SuperVor").Value & "</td>")
                    Write.Write("<td>" & Uebereintrag.Descendants("SuperJetzt").Value & "</td>")
                    Write.Write("<td>" & Uebereintrag.Descendants("SuperNach").Value & "</td>")
                    Write.Write("</tr>" & vbCrLf)
                    Write.Write("<tr>" & vbCrLf)
                    Write.Write("<td>" & Uebereintrag.Descendants("SysVor").Value & "</td>")
                    Write.Write("<td>" & Uebereintrag.Descendants("SysJetzt").Value & "</td>")
                    Write.Write("<td>" & Uebereintrag.Descendants("SysNach").Value & "</td>")
                    Write.Write("</tr>" & vbCrLf)
                    Write.Write("<tr>" & vbCrLf)
                    Write.Write("<td>" & Uebereintrag.Descendants("SubVor").Value & "</td>")
                    Write.Write("<td>" & Uebereintrag.Descendants("SubJetzt").Value & "</td>")
                    Write.Write("<td>" & Uebereintrag.Descendants("SubNach").Value & "</td>")
                    Write.Write("</tr>" & vbCrLf)
                    Write.Write("</table>" & vbCrLf)
                    Write.Write("--------- <br>" & vbCrLf)
                    For Each kind As TreeNode In fenster.Nodes
                        Write.Write(vbCrLf & "<div style=""margin-left&#58;20px;"">")
                        Dim Abteilung = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                        Where Query.Descendants("Titel").Value = kind.Text _
                        Let Punkte = Query Select Punkte
                        Write.Write(vbCrLf & "<H4>--><u>" & Abteilung.Descendants("Titel").Value & "</u> (Idee)</H4>" & vbCrLf)
                        Write.Write("Zum Problemorientierten 9-Felder-Denken: " & Abteilung.Descendants("Woher").Value & "<br>" & vbCrLf)
                        Write.Write("Gehört zur Aufgabe: " & Abteilung.Descendants("zu").Value & "<br>" & vbCrLf)
                        Write.Write(Abteilung.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                        Write.Write(vbCrLf & "</div>")
                        Write.Write("--------- <br>" & vbCrLf)
                    Next kind
                ElseIf Uebereintrag.Descendants("ID").Value = "TW" Then
                    ' Two WENN/DANN/ABER statements are printed, then the chosen one and its
                    ' abstract form. In the abstract form, the DANN and ABER lines are each
                    ' followed by their parameter.
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (Technischer Widerstand)</H3>" & vbCrLf)
                    Write.Write("Zur Aufgabe: " & Uebereintrag.Descendants("ZuAufg").Value & "<br>" & vbCrLf)
                    Write.Write(vbCrLf & "TW1: <br>")
                    Write.Write("WENN " & Uebereintrag.Descendants("TW1Wenn").Value & "<br>" & vbCrLf)
                    Write.Write("DANN " & Uebereintrag.Descendants("TW1Dann").Value & "<br>" & vbCrLf)
                    Write.Write("ABER " & Uebereintrag.Descendants("TW1Aber").Value & "<br>" & vbCrLf)
                    Write.Write("TW2: <br>")
                    Write.Write("WENN " & Uebereintrag.Descendants("TW2Wenn").Value & "<br>" & vbCrLf)
                    Write.Write("DANN " & Uebereintrag.Descendants("TW2Dann").Value & "<br>" & vbCrLf)
                    Write.Write("ABER " & Uebereintrag.Descendants("TW2Aber").Value & "<br>" & vbCrLf)
                    Write.Write("Gewählter TW: " & Uebereintrag.Descendants("Gewaehlt").Value & "<br>" & vbCrLf)
                    Write.Write("Abstrakter Widerspruch: <br>")
                    Write.Write("WENN " & Uebereintrag.Descendants("abstrWenn").Value & "<br>" & vbCrLf)
                    Write.Write("DANN " & Uebereintrag.Descendants("abstrDann").Value & " --> ")
                    Write.Write("Paramter 1: " & Uebereintrag.Descendants("Para1").Value & "<br>" & vbCrLf)
                    Write.Write("ABER " & Uebereintrag.Descendants("abstrAber").Value & " --> ")
                    Write.Write("Paramter 2: " & Uebereintrag.Descendants("Para2").Value & "<br>" & vbCrLf)
                    ' Only the exact text not counts as unused; any other value, including an
                    ' empty or missing element, prints Genutzt.
                    If Uebereintrag.Descendants("TWT").Value = "not" Then
                        Dim Nutzen As String = "Nicht genutzt"
                        Write.Write("Matrix 2003: " & Nutzen & "<br>" & vbCrLf)
                    Else
                        Dim Nutzen As String = "Genutzt"
                        Write.Write("Matrix 2003: " & Nutzen & "<br>" & vbCrLf)
                    End If
                    Write.Write("Gefundene Prinzipien: <br>" & vbCrLf)
                    ' A Prin1 of exactly - prints Alle Prinzipien in place of the four lines.
                    ' Otherwise Prin1 to Prin4 are printed, even when some of them are empty.
                    If Uebereintrag.Descendants("Prin1").Value = "-" Then
                        Write.Write("Alle Prinzipien <br>" & vbCrLf)
                    Else
                        Write.Write("1. Prinzip: " & Uebereintrag.Descendants("Prin1").Value & "<br>" & vbCrLf)
                        Write.Write("2. Prinzip: " & Uebereintrag.Descendants("Prin2").Value & "<br>" & vbCrLf)
                        Write.Write("3. Prinzip: " & Uebereintrag.Descendants("Prin3").Value & "<br>" & vbCrLf)
                        Write.Write("4. Prinzip: " & Uebereintrag.Descendants("Prin4").Value & "<br>" & vbCrLf)
                    End If
                    Write.Write("--------- <br>" & vbCrLf)
                    ' Idea children of this branch also show the principle stored in their own
                    ' Gewaehlt element.
                    For Each kind As TreeNode In fenster.Nodes
                        Write.Write(vbCrLf & "<div style=""margin-left&#58;20px;"">")
                        Dim Abteilung = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                        Where Query.Descendants("Titel").Value = kind.Text _
                        Let Punkte = Query Select Punkte
                        Write.Write(vbCrLf & "<H4>--><u>" & Abteilung.Descendants("Titel").Value & "</u> (Idee)</H4>" & vbCrLf)
                        Write.Write("Zum technischen Widerspruch: " & Abteilung.Descendants("Woher").Value & "<br>" & vbCrLf)
                        Write.Write("Gehört zur Aufgabe: " & Abteilung.Descendants("zu").Value & "<br>" & vbCrLf)
                        Write.Write("Gewähltes Prinzip: " & Abteilung.Descendants("Gewaehlt").Value & "<br>" & vbCrLf)
                        Write.Write(Abteilung.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                        Write.Write(vbCrLf & "</div>")
                        Write.Write("--------- <br>" & vbCrLf)
                    Next kind
                ElseIf Uebereintrag.Descendants("ID").Value = "PW" Then
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (Physikalischer Widerstand)</H3>" & vbCrLf)
                    Write.Write("Zur Aufgabe: " & Uebereintrag.Descendants("ZuAufg").Value & "<br>" & vbCrLf)
                    ' Both halves of the statement repeat the same Parameter, with Soll1 and Um1
                    ' in the first half and Soll2 and Um2 in the second, joined by UND.
                    Write.Write(Uebereintrag.Descendants("Parameter").Value & " " & vbCrLf)
                    Write.Write("SOLL " & Uebereintrag.Descendants("Soll1").Value & " " & vbCrLf)
                    Write.Write("UM " & Uebereintrag.Descendants("Um1").Value & " " & vbCrLf)
                    Write.Write("<br> UND <br>" & vbCrLf)
                    Write.Write(Uebereintrag.Descendants("Parameter").Value & " " & vbCrLf)
                    Write.Write("SOLL " & Uebereintrag.Descendants("Soll2").Value & " " & vbCrLf)
                    Write.Write("UM " & Uebereintrag.Descendants("Um2").Value & "<br>" & vbCrLf)
                    Dim Un As String
                    ' Untermethode is appended after an arrow only when non-empty: Methode A with
                    ' Untermethode B prints Methode A --> B, and with none it prints Methode A. A
                    ' missing element gives Nothing, which VB also treats as equal to the empty
                    ' string here.
                    If Uebereintrag.Descendants("Untermethode").Value <> "" Then
                        Un = " --> " & Uebereintrag.Descendants("Untermethode").Value
                    Else
                        Un = ""
                    End If
                    Write.Write("Methode " & Uebereintrag.Descendants("Methode").Value & Un & "<br>" & vbCrLf)
                    ' All six principle lines are printed unconditionally, empty ones included.
                    Write.Write("1. Prinzip: " & Uebereintrag.Descendants("Prin1").Value & "<br>" & vbCrLf)
                    Write.Write("2. Prinzip: " & Uebereintrag.Descendants("Prin2").Value & "<br>" & vbCrLf)
                    Write.Write("3. Prinzip: " & Uebereintrag.Descendants("Prin3").Value & "<br>" & vbCrLf)
                    Write.Write("4. Prinzip: " & Uebereintrag.Descendants("Prin4").Value & "<br>" & vbCrLf)
                    Write.Write("5. Prinzip: " & Uebereintrag.Descendants("Prin5").Value & "<br>" & vbCrLf)
                    Write.Write("6. Prinzip: " & Uebereintrag.Descendants("Prin6").Value & "<br>" & vbCrLf)
                    Write.Write("--------- <br>" & vbCrLf)
                    ' Idea children of this branch show their source, their task, their chosen
                    ' principle and their description.
                    For Each kind As TreeNode In fenster.Nodes
                        Write.Write(vbCrLf & "<div style=""margin-left&#58;20px;"">")
                        Dim Abteilung = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                        Where Query.Descendants("Titel").Value = kind.Text _
                        Let Punkte = Query Select Punkte
                        Write.Write(vbCrLf & "<H4>--><u>" & Abteilung.Descendants("Titel").Value & "</u> (Idee)</H4>" & vbCrLf)
                        Write.Write("Zum physikalischen Widerspruch: " & Abteilung.Descendants("Woher").Value & "<br>" & vbCrLf)
                        Write.Write("Gehört zur Aufgabe: " & Abteilung.Descendants("zu").Value & "<br>" & vbCrLf)
                        Write.Write("Gewähltes Prinzip: " & Abteilung.Descendants("Gewaehlt").Value & "<br>" & vbCrLf)
                        Write.Write(Abteilung.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                        Write.Write(vbCrLf & "</div>")
                        Write.Write("--------- <br>" & vbCrLf)
                    Next kind

                ElseIf Uebereintrag.Descendants("ID").Value = "SFA" Then
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (Stoff-Feld-Analyse)</H3>" & vbCrLf)
                    Write.Write("Zur Aufgabe: " & Uebereintrag.Descendants("ZuAufg").Value & "<br>" & vbCrLf)
                    Write.Write("Feld " & Uebereintrag.Descendants("F").Value & "<br>" & vbCrLf)
                    Write.Write("Stoff 1 " & Uebereintrag.Descendants("S1").Value & "<br>" & vbCrLf)
                    Write.Write("Stoff 2 " & Uebereintrag.Descendants("S2").Value & "<br>" & vbCrLf)
                    Write.Write("Genutzer Standard " & Uebereintrag.Descendants("Standard").Value & "<br>" & vbCrLf)
                    ' The chosen standard is passed as Bildname, together with the title, the
                    ' folder, the file name and t. The page then refers to SFA<t>.jpg and
                    ' LsgSFA<t>.jpg, so both images of one entry share one index.
                    Dim Bildname As String = Uebereintrag.Descendants("Standard").Value
                    Dim Tabname As String = Uebereintrag.Descendants("Titel").Value

                    SFAReport.pic(Tabname, Bildname, Ordner, Dateiname, t)
                    Write.Write("Stoff-Feld-Modell des Problems: <br>" & "<img src="".\images_" & Dateiname & "\SFA" & t & ".jpg""><br>" & vbCrLf)
                    Write.Write("Stoff-Feld-Modell der Lösung: <br>" & "<img src="".\images_" & Dateiname & "\LsgSFA" & t & ".jpg""><br>" & vbCrLf)
                    ' t is raised after both tags, so the next SFA entry gets the next index. For
                    ' example, the second SFA entry in the report refers to SFA1.jpg and
                    ' LsgSFA1.jpg.
                    t += 1
                    Write.Write("--------- <br>" & vbCrLf)
                    For Each kind As TreeNode In fenster.Nodes
                        Write.Write(vbCrLf & "<div style=""margin-left&#58;20px;"">")
                        Dim Abteilung = From Query In Hauptfenster.XDocDB.Descendants("Datenbank").Descendants("Eintrag") _
                        Where Query.Descendants("Titel").Value = kind.Text _
                        Let Punkte = Query Select Punkte
                        Write.Write(vbCrLf & "<H4>--><u>" & Abteilung.Descendants("Titel").Value & "</u> (Idee)</H4>" & vbCrLf)
                        Write.Write("Zur Stoff-Feld-Analyse: " & Abteilung.Descendants("Woher").Value & "<br>" & vbCrLf)
                        Write.Write("Gehört zur Aufgabe: " & Abteilung.Descendants("zu").Value & "<br>" & vbCrLf)
                        Write.Write(Abteilung.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                        Write.Write(vbCrLf & "</div>")
                        Write.Write("--------- <br>" & vbCrLf)
                    Next kind

                ElseIf Uebereintrag.Descendants("ID").Value = "Aufg" Then
                    ' Aufgabe and Idee entries at window level print only their own fields and
                    ' have no child loop, so any nodes below them in the tree are not exported.
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (Aufgabe)</H3>" & vbCrLf)
                    Write.Write("Abgeleitet von " & Uebereintrag.Descendants("Woher").Value & "<br>" & vbCrLf)
                    Write.Write(Uebereintrag.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                    Write.Write("--------- <br>" & vbCrLf)
                ElseIf Uebereintrag.Descendants("ID").Value = "Idee" Then
                    Write.Write(vbCrLf & "<H3>-> <u>" & Uebereintrag.Descendants("Titel").Value & "</u> (Idee)</H3>" & vbCrLf)
                    Write.Write("Zur Aufgabe: " & Uebereintrag.Descendants("zu").Value & "<br>" & vbCrLf)
                    Write.Write("Abgeleitet von " & Uebereintrag.Descendants("Woher").Value & "<br>" & vbCrLf)
                    ' Gewaehlt is printed only when non-empty, since comparing with Nothing
                    ' matches both a missing element and an empty one.
                    If Uebereintrag.Descendants("Gewaehlt").Value = Nothing Then
                    Else
                        Write.Write("Gewähltes Prinzip: " & Uebereintrag.Descendants("Gewaehlt").Value & "<br>" & vbCrLf)
                    End If
                    Write.Write(Uebereintrag.Descendants("Beschreibung").Value & "<br>" & vbCrLf)
                    Write.Write("--------- <br>" & vbCrLf)
                End If
                ' Closes the div opened for this window, after whichever branch ran or when none
                ' matched.
                Write.Write(vbCrLf & "</div>")
            Next fenster
        Next TabSeiten
        ' The footer and the closing body and html tags are written once, after all tabs have been
        ' processed.
        Write.Write(vbCrLf & "<br><H5>Dieser Report wurde mit der TRIZ Basissoftware erstellt. Für weitere Informationen besuchen Sie <a href=""http://www.innovationskurse.example"">Innovationskurse!</a></H5>")
        Write.Write("</body>" & vbCrLf & "</html>")

        ' End Using flushes the buffered text and closes the file, also when a step above throws.
        End Using

    End Function
End Class
