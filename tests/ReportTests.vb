Public Class ReportTests

    <Fact>
    Public Sub ReportSchreibtBaumUndBilder()
        Lauf(Sub()
                 Dim pfad = NeuesProjekt("Kocher")
                 ' Einträge in der Form, die NFD.Save, FA.Save, WB.save, SFA.Save, TWClass.TWSpeicher,
                 ' AufgabeFreiDef und IdeeFreiDef schreiben.
                 Dim db = XDocument.Load(pfad)
                 db.Root.Element("Eintrag").Element("Projekt").Value = "Ein leiser Wasserkocher"
                 db.Root.Add(
                     <Eintrag><Titel>NFD: Kessel</Titel><ID>NFD</ID><Jetzt>heute</Jetzt><SysJetzt>Kessel heute</SysJetzt><SubJetzt>Heizspirale</SubJetzt><SuperJetzt>Küche</SuperJetzt>
                         <Vor>gestern</Vor><SysVor>Topf</SysVor><SubVor>Boden</SubVor><SuperVor>Herd</SuperVor><Nach>morgen</Nach><SysNach>Induktion</SysNach><SubNach>Spule</SubNach><SuperNach>Smart Home</SuperNach></Eintrag>,
                     <Eintrag><Titel>FA: Kessel</Titel><ID>FA</ID><Sys>Wasserkocher</Sys><Fkt>Wasser erhitzen</Fkt><Komp>Heizer</Komp><Komp>Deckel</Komp><Super>Wasser</Super><Rows>4</Rows>
                         <Cell>0!=!Heizer</Cell><Cell>0!=!</Cell><Cell>0!=!</Cell><Cell>0!=!x</Cell><Cell>1!=!Deckel</Cell><Cell>1!=!</Cell><Cell>1!=!</Cell><Cell>1!=!x</Cell>
                         <Cell>2!=!Wasser</Cell><Cell>2!=!x</Cell><Cell>2!=!x</Cell><Cell>2!=!</Cell>
                         <Item>Heizer!=!heizt!=!Wasser</Item><Item>Deckel!=!hält!=!Wasser</Item></Eintrag>,
                     <Eintrag><Titel>WB: Kessel</Titel><ID>WB</ID><VonFA>FA: Kessel</VonFA><Main>Heizer heizt Wasser!=!B</Main><Main>Deckel hält Wasser!=!A1</Main>
                         <Cost>Heizer!=!1,5!=!2!=!0.5</Cost><Cost>Deckel!=!1!=!0,5!=!0</Cost></Eintrag>,
                     <Eintrag><Titel>SFA: Kalk</Titel><ID>SFA</ID><ZuAufg>Deckel klappert</ZuAufg><F>Wärme</F><S1>Wasser</S1><S2>Kalk</S2><Standard>Standard 2.1.2</Standard></Eintrag>,
                     <Eintrag><Titel>TW: Leistung</Titel><ID>TW</ID><ZuAufg>Deckel klappert</ZuAufg><TW1Wenn>mehr Watt</TW1Wenn><TW1Dann>schneller</TW1Dann><TW1Aber>lauter</TW1Aber>
                         <TW2Wenn>weniger Watt</TW2Wenn><TW2Dann>leiser</TW2Dann><TW2Aber>langsamer</TW2Aber><Gewaehlt>TW1</Gewaehlt><abstrWenn>Leistung steigt</abstrWenn>
                         <abstrDann>Zeit sinkt</abstrDann><TWT>not</TWT><Para1>Zeit</Para1><abstrAber>Lärm steigt</abstrAber><Para2>Lärm</Para2>
                         <Prin1>1, Zerlegen, Zerteilen</Prin1><Prin2>2, Abtrennen</Prin2><Prin3>3, Lokale Eigenschaften</Prin3><Prin4>4, Asymmetrie</Prin4></Eintrag>,
                     <Eintrag><Titel>Deckel klappert</Titel><ID>Aufg</ID><Beschreibung>Der Deckel klappert beim Kochen</Beschreibung><Woher>NFD: Kessel</Woher></Eintrag>,
                     <Eintrag><Titel>Gummilippe</Titel><ID>Idee</ID><Beschreibung>Eine Gummilippe dämpft</Beschreibung><Woher>Frei definiert</Woher><zu>Deckel klappert</zu></Eintrag>)
                 db.Save(pfad)
                 H().XDocDB = XDocument.Load(pfad)
                 Funktionen.laden()

                 Dim ziel = Path.Combine(Path.GetDirectoryName(pfad), "bericht.html")
                 DateiAntwort(ziel)
                 H().ReportErstellenToolStripMenuItem1.PerformClick()

                 Dim html = File.ReadAllText(ziel)
                 For Each wert In {"Ein leiser Wasserkocher",
                                   "NFD: Kessel", "Herd", "Kessel heute", "Smart Home",
                                   "FA: Kessel", "Wasserkocher", "Wasser erhitzen", "<td>Deckel</td>", "Heizer heizt Wasser",
                                   "WB: Kessel", "<td>Heizer heizt Wasser</td><td>B</td>", "<td>Heizer</td><td>1,5</td><td>2</td><td>0.5",
                                   "SFA: Kalk", "Feld Wärme", "Stoff 2 Kalk", "Standard 2.1.2",
                                   "TW: Leistung", "WENN mehr Watt", "ABER langsamer", "Paramter 2: Lärm", "Matrix 2003: Nicht genutzt", "4. Prinzip: 4, Asymmetrie",
                                   "Deckel klappert", "Der Deckel klappert beim Kochen", "Abgeleitet von NFD: Kessel",
                                   "Gummilippe", "Eine Gummilippe dämpft", "Zur Aufgabe: Deckel klappert"}
                     Assert.Contains(wert, html)
                 Next
                 Dim bilder = Path.Combine(Path.GetDirectoryName(pfad), "images_bericht.html")
                 Assert.Equal({"LsgSFA0.jpg", "SFA0.jpg", "WB0.jpg"}, Directory.GetFiles(bilder).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(d) d).ToArray())
                 Assert.Contains("images_bericht.html\WB0.jpg", html)
                 Assert.Contains("images_bericht.html\LsgSFA0.jpg", html)
             End Sub)
    End Sub
End Class
