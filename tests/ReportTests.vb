''' <summary>
''' Builds a project file by hand with an entry of each kind the report covers, loads it into the
''' running application, requests a report at a chosen path and checks the HTML text and the image
''' folder written beside it. The XML literals follow the element layout the editors save, since the
''' report reads those elements. XDocDB is replaced and Funktionen.laden is called before the menu
''' click, so the report is made from the entries written here.
''' </summary>
Public Class ReportTests

    <Fact>
    Public Sub ReportSchreibtBaumUndBilder()
        Lauf(Sub()
                 Dim pfad = NeuesProjekt("Kocher")
                 ' Einträge in der Form, die NFD.Save, FA.Save, WB.save, SFA.Save, TWClass.TWSpeicher, FT.Save,
                 ' AufgabeFreiDef, IdeeFreiDef und IdeeTW schreiben.
                 Dim db = XDocument.Load(pfad)
                 ' The description goes into the Projekt element of the first entry, the one
                 ' NeuesProjekt created.
                 db.Root.Element("Eintrag").Element("Projekt").Value = "Ein leiser Wasserkocher"
                 ' FA Cell values are a row index and a cell text joined by !=!; four cells per
                 ' row give the interaction grid, and row 3 is all empty, which is why the table
                 ' ends after the Wasser row.
                 db.Root.Add(
                     <Eintrag><Titel>NFD: Kessel</Titel><ID>NFD</ID><Jetzt>heute</Jetzt><SysJetzt>Kessel heute</SysJetzt><SubJetzt>Heizspirale</SubJetzt><SuperJetzt>Küche</SuperJetzt>
                         <Vor>gestern</Vor><SysVor>Topf</SysVor><SubVor>Boden</SubVor><SuperVor>Herd</SuperVor><Nach>morgen</Nach><SysNach>Induktion</SysNach><SubNach>Spule</SubNach><SuperNach>Smart Home</SuperNach></Eintrag>,
                     <Eintrag><Titel>FA: Kessel</Titel><ID>FA</ID><Sys>Wasserkocher</Sys><Fkt>Wasser erhitzen</Fkt><Komp>Heizer</Komp><Komp>Deckel</Komp><Komp>Schalter</Komp><Komp>Kabel</Komp><Super>Wasser</Super><Rows>4</Rows>
                         <Cell>0!=!Heizer</Cell><Cell>0!=!-</Cell><Cell>0!=!</Cell><Cell>0!=!+</Cell><Cell>1!=!Deckel</Cell><Cell>1!=!+</Cell><Cell>1!=!-</Cell><Cell>1!=!+</Cell>
                         <Cell>2!=!Wasser</Cell><Cell>2!=!</Cell><Cell>2!=!</Cell><Cell>2!=!-</Cell><Cell>3!=!</Cell><Cell>3!=!</Cell><Cell>3!=!</Cell><Cell>3!=!</Cell>
                         <Item>Heizer!=!heizt!=!Wasser</Item><Item>Deckel!=!hält!=!Wasser</Item></Eintrag>,
                     <Eintrag><Titel>WB: Kessel</Titel><ID>WB</ID><VonFA>FA: Kessel</VonFA><Main>Heizer heizt Wasser!=!B</Main><Main>Deckel hält Wasser!=!A1</Main>
                         <Cost>Heizer!=!1,5!=!2!=!0.5</Cost><Cost>Deckel!=!1!=!0,5!=!0</Cost><Cost>Schalter!=!0!=!0!=!1</Cost><Cost>Kabel!=!0!=!0!=!1</Cost></Eintrag>,
                     <Eintrag><Titel>SFA: Kalk</Titel><ID>SFA</ID><ZuAufg>Deckel klappert</ZuAufg><F>Wärme</F><S1>Wasser</S1><S2>Kalk</S2><Standard>Standard 2.1.2</Standard></Eintrag>,
                     <Eintrag><Titel>TW: Leistung</Titel><ID>TW</ID><ZuAufg>Deckel klappert</ZuAufg><TW1Wenn>mehr Watt</TW1Wenn><TW1Dann>schneller</TW1Dann><TW1Aber>lauter</TW1Aber>
                         <TW2Wenn>weniger Watt</TW2Wenn><TW2Dann>leiser</TW2Dann><TW2Aber>langsamer</TW2Aber><Gewaehlt>TW1</Gewaehlt><abstrWenn>Leistung steigt</abstrWenn>
                         <abstrDann>Zeit sinkt</abstrDann><TWT>not</TWT><Para1>Zeit</Para1><abstrAber>Lärm steigt</abstrAber><Para2>Lärm</Para2>
                         <Prin1>1, Zerlegen, Zerteilen</Prin1><Prin2>2, Abtrennen</Prin2><Prin3>3, Lokale Eigenschaften</Prin3><Prin4>4, Asymmetrie</Prin4></Eintrag>,
                     <Eintrag><Titel>Deckel klappert</Titel><ID>Aufg</ID><Beschreibung>Der Deckel klappert beim Kochen</Beschreibung><Woher>NFD: Kessel</Woher></Eintrag>,
                     <Eintrag><Titel>Gummilippe</Titel><ID>Idee</ID><Beschreibung>Eine Gummilippe dämpft</Beschreibung><Woher>Frei definiert</Woher><zu>Deckel klappert</zu></Eintrag>,
                     <Eintrag><Titel>Sanftanlauf</Titel><ID>Idee</ID><Gewaehlt>19 - Periodische Wirkung</Gewaehlt><Beschreibung>Leistung langsam steigern</Beschreibung><Woher>TW: Leistung</Woher><zu>Deckel klappert</zu></Eintrag>,
                     <Eintrag><Titel>FT: Boden</Titel><ID>FT</ID><System>Flachboden</System><Funktion>Wärme leiten</Funktion><Vorteil>billig</Vorteil><Nachteil>verkalkt</Nachteil><KonSys>Glasboden</KonSys><Basis>1 Flachboden</Basis><Eig>glatt</Eig></Eintrag>)
                 ' The file is saved and then loaded fresh, so the application works on what was
                 ' written to disk.
                 db.Save(pfad)
                 H().XDocDB = XDocument.Load(pfad)
                 Funktionen.laden()

                 Dim ziel = Path.Combine(Path.GetDirectoryName(pfad), "bericht.html")
                 ' DateiAntwort is called before the menu click that asks for a file name, with a
                 ' path next to the project file.
                 DateiAntwort(ziel)
                 H().ReportErstellenToolStripMenuItem1.PerformClick()

                 Dim html = File.ReadAllText(ziel)
                 ' Line breaks are removed so table rows written on separate lines can be matched
                 ' as one string.
                 Dim zeilen = html.Replace(vbCrLf, "")
                 ' Die Interaktionstabelle Zeile für Zeile, leere Zellen eingeschlossen, ohne die leere letzte Zeile des Rasters.
                 Assert.Contains("<tr><td>Heizer</td><td>-</td><td></td><td>+</td></tr><tr><td>Deckel</td><td>+</td><td>-</td><td>+</td></tr><tr><td>Wasser</td><td></td><td></td><td>-</td></tr></table>", zeilen)
                 ' Die Idee unter dem TW zeigt ihr eigenes Prinzip, nicht das Gewählt des TW.
                 Assert.Contains("Gehört zur Aufgabe: Deckel klappert<br>Gewähltes Prinzip: 19 - Periodische Wirkung<br>Leistung langsam steigern", zeilen)
                 ' Each value is searched in the unmodified HTML and covers every entry kind, for
                 ' example TWT not showing as Matrix 2003: Nicht genutzt and Prin4 as the 4.
                 ' Prinzip line.
                 For Each wert In {"Ein leiser Wasserkocher",
                                   "NFD: Kessel", "Herd", "Kessel heute", "Smart Home",
                                   "FA: Kessel", "Wasserkocher", "Wasser erhitzen", "<td>Deckel</td>", "Heizer heizt Wasser",
                                   "WB: Kessel", "<td>Heizer heizt Wasser</td><td>B</td>", "<td>Heizer</td><td>1,5</td><td>2</td><td>0.5",
                                   "SFA: Kalk", "Feld Wärme", "Stoff 2 Kalk", "Standard 2.1.2",
                                   "TW: Leistung", "WENN mehr Watt", "ABER langsamer", "Paramter 2: Lärm", "Matrix 2003: Nicht genutzt", "4. Prinzip: 4, Asymmetrie",
                                   "Deckel klappert", "Der Deckel klappert beim Kochen", "Abgeleitet von NFD: Kessel",
                                   "Gummilippe", "Eine Gummilippe dämpft", "Zur Aufgabe: Deckel klappert",
                                   "Nachteil des Systems: verkalkt"}
                     Assert.Contains(wert, html)
                 Next
                 ' Pictures go to a folder named images_ plus the report file name; exactly WB0,
                 ' SFA0 and LsgSFA0 are expected, sorted by name so directory order does not
                 ' matter.
                 Dim bilder = Path.Combine(Path.GetDirectoryName(pfad), "images_bericht.html")
                 Assert.Equal({"LsgSFA0.jpg", "SFA0.jpg", "WB0.jpg"}, Directory.GetFiles(bilder).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(d) d).ToArray())
                 ' The HTML points at each picture by folder and file name joined with a
                 ' backslash.
                 Assert.Contains("images_bericht.html\WB0.jpg", html)
                 Assert.Contains("images_bericht.html\LsgSFA0.jpg", html)
             End Sub)
    End Sub
End Class
