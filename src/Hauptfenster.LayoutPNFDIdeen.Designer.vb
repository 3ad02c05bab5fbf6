Partial Class Hauptfenster
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lbSOLL2Anz
        '
        Me.lbSOLL2Anz.Name = "lbSOLL2Anz"
        Me.lbSOLL2Anz.Size = New System.Drawing.Size(34, 13)
        Me.lbSOLL2Anz.TabIndex = 11
        Me.lbSOLL2Anz.Text = "SOLL"
        '
        'lbUMAnz
        '
        Me.lbUMAnz.AutoSize = True
        Me.lbUMAnz.Location = New System.Drawing.Point(37, 79)
        Me.lbUMAnz.Name = "lbUMAnz"
        Me.lbUMAnz.Size = New System.Drawing.Size(24, 13)
        Me.lbUMAnz.TabIndex = 10
        Me.lbUMAnz.Text = "UM"
        '
        'lbSOLLAnz
        '
        Me.lbSOLLAnz.AutoSize = True
        Me.lbSOLLAnz.Location = New System.Drawing.Point(27, 53)
        Me.lbSOLLAnz.Name = "lbSOLLAnz"
        Me.lbSOLLAnz.Size = New System.Drawing.Size(34, 13)
        Me.lbSOLLAnz.TabIndex = 9
        Me.lbSOLLAnz.Text = "SOLL"
        '
        'lbPWParaAnzUnd
        '
        Me.lbPWParaAnzUnd.AutoSize = True
        Me.lbPWParaAnzUnd.Location = New System.Drawing.Point(30, 105)
        Me.lbPWParaAnzUnd.Name = "lbPWParaAnzUnd"
        Me.lbPWParaAnzUnd.Size = New System.Drawing.Size(31, 13)
        Me.lbPWParaAnzUnd.TabIndex = 7
        Me.lbPWParaAnzUnd.Text = "UND"
        '
        'tbPWUm2Anz
        '
        Me.tbPWUm2Anz.Location = New System.Drawing.Point(67, 156)
        Me.tbPWUm2Anz.Name = "tbPWUm2Anz"
        Me.tbPWUm2Anz.Size = New System.Drawing.Size(646, 20)
        Me.tbPWUm2Anz.TabIndex = 5
        '
        'tbPWSoll2Anz
        '
        Me.tbPWSoll2Anz.Location = New System.Drawing.Point(67, 128)
        Me.tbPWSoll2Anz.Name = "tbPWSoll2Anz"
        Me.tbPWSoll2Anz.Size = New System.Drawing.Size(646, 20)
        Me.tbPWSoll2Anz.TabIndex = 4
        '
        'tbPWUm1Anz
        '
        Me.tbPWUm1Anz.Location = New System.Drawing.Point(67, 76)
        Me.tbPWUm1Anz.Name = "tbPWUm1Anz"
        Me.tbPWUm1Anz.Size = New System.Drawing.Size(646, 20)
        Me.tbPWUm1Anz.TabIndex = 2
        '
        'tbPWSoll1Anz
        '
        Me.tbPWSoll1Anz.Location = New System.Drawing.Point(67, 50)
        Me.tbPWSoll1Anz.Name = "tbPWSoll1Anz"
        Me.tbPWSoll1Anz.Size = New System.Drawing.Size(646, 20)
        Me.tbPWSoll1Anz.TabIndex = 1
        '
        'tbPWPara1Anz
        '
        Me.tbPWPara1Anz.Location = New System.Drawing.Point(67, 24)
        Me.tbPWPara1Anz.Name = "tbPWPara1Anz"
        Me.tbPWPara1Anz.Size = New System.Drawing.Size(304, 20)
        Me.tbPWPara1Anz.TabIndex = 0
        '
        'gbPWNAmeAnz
        '
        Me.gbPWNAmeAnz.Controls.Add(Me.tbPWNameAnz)
        Me.gbPWNAmeAnz.Location = New System.Drawing.Point(3, 27)
        Me.gbPWNAmeAnz.Name = "gbPWNAmeAnz"
        Me.gbPWNAmeAnz.Size = New System.Drawing.Size(297, 42)
        Me.gbPWNAmeAnz.TabIndex = 28
        Me.gbPWNAmeAnz.TabStop = False
        Me.gbPWNAmeAnz.Text = "1. Name des physikalischen Widerspruchs"
        '
        'tbPWNameAnz
        '
        Me.tbPWNameAnz.Location = New System.Drawing.Point(6, 16)
        Me.tbPWNameAnz.Name = "tbPWNameAnz"
        Me.tbPWNameAnz.Size = New System.Drawing.Size(271, 20)
        Me.tbPWNameAnz.TabIndex = 0
        '
        'gbPWZugAnz
        '
        Me.gbPWZugAnz.Controls.Add(Me.lbPWZugAnz)
        Me.gbPWZugAnz.Location = New System.Drawing.Point(306, 27)
        Me.gbPWZugAnz.Name = "gbPWZugAnz"
        Me.gbPWZugAnz.Size = New System.Drawing.Size(297, 42)
        Me.gbPWZugAnz.TabIndex = 27
        Me.gbPWZugAnz.TabStop = False
        Me.gbPWZugAnz.Text = "2. Gewählte Aufgabe"
        '
        'lbPWZugAnz
        '
        Me.lbPWZugAnz.AutoSize = True
        Me.lbPWZugAnz.Location = New System.Drawing.Point(6, 19)
        Me.lbPWZugAnz.Name = "lbPWZugAnz"
        Me.lbPWZugAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbPWZugAnz.TabIndex = 0
        Me.lbPWZugAnz.Text = "Label2"
        '
        'lbPWAnz
        '
        Me.lbPWAnz.AutoSize = True
        Me.lbPWAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPWAnz.Location = New System.Drawing.Point(0, 0)
        Me.lbPWAnz.Name = "lbPWAnz"
        Me.lbPWAnz.Size = New System.Drawing.Size(200, 16)
        Me.lbPWAnz.TabIndex = 0
        Me.lbPWAnz.Text = "Physikalischer Widerspruch"
        '
        'msHead
        '
        Me.msHead.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.msHead.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeToolStripMenuItem2, Me.ÜberToolStripMenuItem2, Me.ÜberToolStripMenuItem3})
        Me.msHead.Location = New System.Drawing.Point(0, 0)
        Me.msHead.Name = "msHead"
        Me.msHead.Size = New System.Drawing.Size(1084, 24)
        Me.msHead.TabIndex = 30
        Me.msHead.Text = "Menu"
        '
        'HilfeToolStripMenuItem2
        '
        Me.HilfeToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpeichernUnterToolStripMenuItem, Me.ReportErstellenToolStripMenuItem1})
        Me.HilfeToolStripMenuItem2.Name = "HilfeToolStripMenuItem2"
        Me.HilfeToolStripMenuItem2.Size = New System.Drawing.Size(46, 20)
        Me.HilfeToolStripMenuItem2.Text = "Datei"
        '
        'SpeichernUnterToolStripMenuItem
        '
        Me.SpeichernUnterToolStripMenuItem.Name = "SpeichernUnterToolStripMenuItem"
        Me.SpeichernUnterToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.SpeichernUnterToolStripMenuItem.Text = "Als xml exportieren"
        '
        'ReportErstellenToolStripMenuItem1
        '
        Me.ReportErstellenToolStripMenuItem1.Name = "ReportErstellenToolStripMenuItem1"
        Me.ReportErstellenToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.ReportErstellenToolStripMenuItem1.Text = "Report erstellen"
        '
        'ÜberToolStripMenuItem2
        '
        Me.ÜberToolStripMenuItem2.Name = "ÜberToolStripMenuItem2"
        Me.ÜberToolStripMenuItem2.Size = New System.Drawing.Size(44, 20)
        Me.ÜberToolStripMenuItem2.Text = "Hilfe"
        '
        'ÜberToolStripMenuItem3
        '
        Me.ÜberToolStripMenuItem3.Name = "ÜberToolStripMenuItem3"
        Me.ÜberToolStripMenuItem3.Size = New System.Drawing.Size(44, 20)
        Me.ÜberToolStripMenuItem3.Text = "Über"
        '
        'ReportErstellenToolStripMenuItem
        '
        Me.ReportErstellenToolStripMenuItem.Name = "ReportErstellenToolStripMenuItem"
        Me.ReportErstellenToolStripMenuItem.Size = New System.Drawing.Size(101, 20)
        Me.ReportErstellenToolStripMenuItem.Text = "Report erstellen"
        '
        'HilfeToolStripMenuItem1
        '
        Me.HilfeToolStripMenuItem1.Name = "HilfeToolStripMenuItem1"
        Me.HilfeToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem1.Text = "Hilfe"
        '
        'ÜberToolStripMenuItem1
        '
        Me.ÜberToolStripMenuItem1.Name = "ÜberToolStripMenuItem1"
        Me.ÜberToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.ÜberToolStripMenuItem1.Text = "Über"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(101, 20)
        Me.ReportToolStripMenuItem.Text = "Report erstellen"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfen"
        '
        'ÜberToolStripMenuItem
        '
        Me.ÜberToolStripMenuItem.Name = "ÜberToolStripMenuItem"
        Me.ÜberToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ÜberToolStripMenuItem.Text = "Über"
        '
        'pnlIdeeAnz
        '
        Me.pnlIdeeAnz.Controls.Add(Me.cmdIdeeAnzChange)
        Me.pnlIdeeAnz.Controls.Add(Me.gbMoreInfo)
        Me.pnlIdeeAnz.Controls.Add(Me.gbIdeeAufgAnz)
        Me.pnlIdeeAnz.Controls.Add(Me.gbIdeeBezugAnz)
        Me.pnlIdeeAnz.Controls.Add(Me.gbIdeeBeschrAnz)
        Me.pnlIdeeAnz.Controls.Add(Me.lbIdeeAnzHead)
        Me.pnlIdeeAnz.Location = New System.Drawing.Point(302, 513)
        Me.pnlIdeeAnz.Name = "pnlIdeeAnz"
        Me.pnlIdeeAnz.Size = New System.Drawing.Size(41, 18)
        Me.pnlIdeeAnz.TabIndex = 35
        Me.pnlIdeeAnz.Visible = False
        '
        'cmdIdeeAnzChange
        '
        Me.cmdIdeeAnzChange.Location = New System.Drawing.Point(3, 380)
        Me.cmdIdeeAnzChange.Name = "cmdIdeeAnzChange"
        Me.cmdIdeeAnzChange.Size = New System.Drawing.Size(129, 34)
        Me.cmdIdeeAnzChange.TabIndex = 6
        Me.cmdIdeeAnzChange.Text = "Änderungen übernehmen"
        Me.cmdIdeeAnzChange.UseVisualStyleBackColor = True
        '
        'gbMoreInfo
        '
        Me.gbMoreInfo.Controls.Add(Me.cbIdeeAnzPrin)
        Me.gbMoreInfo.Controls.Add(Me.tbIdeePrinAnz)
        Me.gbMoreInfo.Controls.Add(Me.lbIdeeGewPrin)
        Me.gbMoreInfo.Location = New System.Drawing.Point(3, 72)
        Me.gbMoreInfo.Name = "gbMoreInfo"
        Me.gbMoreInfo.Size = New System.Drawing.Size(794, 47)
        Me.gbMoreInfo.TabIndex = 5
        Me.gbMoreInfo.TabStop = False
        Me.gbMoreInfo.Text = "Prinzip"
        '
        'cbIdeeAnzPrin
        '
        Me.cbIdeeAnzPrin.FormattingEnabled = True
        Me.cbIdeeAnzPrin.Items.AddRange(New Object() {"1 - Zerlegen, Zerteilen", "2 - Abtrennen", "3 - Lokale Eigenschaften", "4 - Asymmetrie", "5 - Vereinen", "6 - Mehrzwecknutzung", "7 - Verschachtelung", "8 - Gegengewicht", "9 - Vorgezogene Gegenaktion", "10 - Vorgezogene Aktion", "11 - Vorbeugemaßnahme", "12 - Äquipotentialprinzip", "13 - Funktionsumkehr", "14 - Krümmung", "15 - Anpassung", "16 - Partielle/überschüssige Wirkung", "17 - Höhere Dimension", "18 - Schwingungen", "19 - Periodische Wirkung", "20 - Kontinuität nützlicher Aktionen", "21 - Durcheilen und Überspringen", "22 - Zulassen des Unzulässigen", "23 - Rückkopplung/Rückmeldung", "24 - Mediator, Vermittler", "25 - Selbstversorgung-/bedingung", "26 - Arbeiten mit Modellen/Kopien", "27 - Billige Kurzlebigkeit statt teuerer Langlebigkeit", "28 - Ersatz mechanischer Wirkprinzipien", "29 - Pneumatik und Hydraulik", "30 - Flexible Hüllen und Folien", "31 - Poröse Materialien", "32 - Veränderung von Farbe und Durchsichtigkeit", "33 - Gleichartigkeit bzw. Homogenität", "34 - Beseitigung und Regeneration", "35 - Veränderung des Aggregatszustandes", "36 - Anwenden von Phasenübergängen", "37 - Wärmeausdehnung", "38 - Starkes Oxidationsmittel", "39 - Träges Medium/Inerte Atmosphäre", "40 - Verbundmaterial"})
        Me.cbIdeeAnzPrin.Location = New System.Drawing.Point(413, 17)
        Me.cbIdeeAnzPrin.Name = "cbIdeeAnzPrin"
        Me.cbIdeeAnzPrin.Size = New System.Drawing.Size(361, 21)
        Me.cbIdeeAnzPrin.TabIndex = 2
        Me.cbIdeeAnzPrin.Text = "Prinzip ändern"
        '
        'tbIdeePrinAnz
        '
        Me.tbIdeePrinAnz.Location = New System.Drawing.Point(99, 18)
        Me.tbIdeePrinAnz.Name = "tbIdeePrinAnz"
        Me.tbIdeePrinAnz.Size = New System.Drawing.Size(308, 20)
        Me.tbIdeePrinAnz.TabIndex = 1
        '
        'lbIdeeGewPrin
        '
        Me.lbIdeeGewPrin.AutoSize = True
        Me.lbIdeeGewPrin.Location = New System.Drawing.Point(6, 21)
        Me.lbIdeeGewPrin.Name = "lbIdeeGewPrin"
        Me.lbIdeeGewPrin.Size = New System.Drawing.Size(97, 13)
        Me.lbIdeeGewPrin.TabIndex = 0
        Me.lbIdeeGewPrin.Text = "Gewähltes Prinzip: "
        '
        'gbIdeeAufgAnz
        '
        Me.gbIdeeAufgAnz.Controls.Add(Me.lbIdeeAnzZug2)
        Me.gbIdeeAufgAnz.Location = New System.Drawing.Point(308, 19)
        Me.gbIdeeAufgAnz.Name = "gbIdeeAufgAnz"
        Me.gbIdeeAufgAnz.Size = New System.Drawing.Size(273, 48)
        Me.gbIdeeAufgAnz.TabIndex = 4
        Me.gbIdeeAufgAnz.TabStop = False
        Me.gbIdeeAufgAnz.Text = "Abgeleitet von"
        '
        'lbIdeeAnzZug2
        '
        Me.lbIdeeAnzZug2.AutoSize = True
        Me.lbIdeeAnzZug2.Location = New System.Drawing.Point(6, 22)
        Me.lbIdeeAnzZug2.Name = "lbIdeeAnzZug2"
        Me.lbIdeeAnzZug2.Size = New System.Drawing.Size(39, 13)
        Me.lbIdeeAnzZug2.TabIndex = 0
        Me.lbIdeeAnzZug2.Text = "Label1"
        '
        'gbIdeeBezugAnz
        '
        Me.gbIdeeBezugAnz.Controls.Add(Me.lbIdeeAnzZug1)
        Me.gbIdeeBezugAnz.Location = New System.Drawing.Point(3, 19)
        Me.gbIdeeBezugAnz.Name = "gbIdeeBezugAnz"
        Me.gbIdeeBezugAnz.Size = New System.Drawing.Size(299, 48)
        Me.gbIdeeBezugAnz.TabIndex = 3
        Me.gbIdeeBezugAnz.TabStop = False
        Me.gbIdeeBezugAnz.Text = "Gewählte Aufgabe"
        '
        'lbIdeeAnzZug1
        '
        Me.lbIdeeAnzZug1.AutoSize = True
        Me.lbIdeeAnzZug1.Location = New System.Drawing.Point(6, 22)
        Me.lbIdeeAnzZug1.Name = "lbIdeeAnzZug1"
        Me.lbIdeeAnzZug1.Size = New System.Drawing.Size(39, 13)
        Me.lbIdeeAnzZug1.TabIndex = 0
        Me.lbIdeeAnzZug1.Text = "Label1"
        '
        'gbIdeeBeschrAnz
        '
        Me.gbIdeeBeschrAnz.Controls.Add(Me.rtbIdeeBeschrAnz)
        Me.gbIdeeBeschrAnz.Location = New System.Drawing.Point(3, 125)
        Me.gbIdeeBeschrAnz.Name = "gbIdeeBeschrAnz"
        Me.gbIdeeBeschrAnz.Size = New System.Drawing.Size(794, 251)
        Me.gbIdeeBeschrAnz.TabIndex = 2
        Me.gbIdeeBeschrAnz.TabStop = False
        Me.gbIdeeBeschrAnz.Text = "Beschreibung der Idee"
        '
        'rtbIdeeBeschrAnz
        '
        Me.rtbIdeeBeschrAnz.Location = New System.Drawing.Point(9, 19)
        Me.rtbIdeeBeschrAnz.Name = "rtbIdeeBeschrAnz"
        Me.rtbIdeeBeschrAnz.Size = New System.Drawing.Size(779, 225)
        Me.rtbIdeeBeschrAnz.TabIndex = 0
        Me.rtbIdeeBeschrAnz.Text = ""
        '
        'lbIdeeAnzHead
        '
        Me.lbIdeeAnzHead.AutoSize = True
        Me.lbIdeeAnzHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIdeeAnzHead.Location = New System.Drawing.Point(0, 0)
        Me.lbIdeeAnzHead.Name = "lbIdeeAnzHead"
        Me.lbIdeeAnzHead.Size = New System.Drawing.Size(39, 16)
        Me.lbIdeeAnzHead.TabIndex = 1
        Me.lbIdeeAnzHead.Text = "Idee"
        '
        'pnlSFAIdeeAnz
        '
        Me.pnlSFAIdeeAnz.Controls.Add(Me.cmdSFAIdeeAnzChange)
        Me.pnlSFAIdeeAnz.Controls.Add(Me.gbSFAIdeeAufgAnz)
        Me.pnlSFAIdeeAnz.Controls.Add(Me.gbSFAIdeeBezugAnz)
        Me.pnlSFAIdeeAnz.Controls.Add(Me.gbSFAIdeeBeschrAnz)
        Me.pnlSFAIdeeAnz.Controls.Add(Me.Label3)
        Me.pnlSFAIdeeAnz.Location = New System.Drawing.Point(258, 512)
        Me.pnlSFAIdeeAnz.Name = "pnlSFAIdeeAnz"
        Me.pnlSFAIdeeAnz.Size = New System.Drawing.Size(41, 19)
        Me.pnlSFAIdeeAnz.TabIndex = 39
        Me.pnlSFAIdeeAnz.Visible = False
        '
        'cmdSFAIdeeAnzChange
        '
        Me.cmdSFAIdeeAnzChange.Location = New System.Drawing.Point(3, 301)
        Me.cmdSFAIdeeAnzChange.Name = "cmdSFAIdeeAnzChange"
        Me.cmdSFAIdeeAnzChange.Size = New System.Drawing.Size(129, 34)
        Me.cmdSFAIdeeAnzChange.TabIndex = 6
        Me.cmdSFAIdeeAnzChange.Text = "Änderungen übernehmen"
        Me.cmdSFAIdeeAnzChange.UseVisualStyleBackColor = True
        '
        'gbSFAIdeeAufgAnz
        '
        Me.gbSFAIdeeAufgAnz.Controls.Add(Me.lbSFAIdeeAnzZug2)
        Me.gbSFAIdeeAufgAnz.Location = New System.Drawing.Point(308, 19)
        Me.gbSFAIdeeAufgAnz.Name = "gbSFAIdeeAufgAnz"
        Me.gbSFAIdeeAufgAnz.Size = New System.Drawing.Size(273, 48)
        Me.gbSFAIdeeAufgAnz.TabIndex = 4
        Me.gbSFAIdeeAufgAnz.TabStop = False
        Me.gbSFAIdeeAufgAnz.Text = "Abgeleitet von"
        '
        'lbSFAIdeeAnzZug2
        '
        Me.lbSFAIdeeAnzZug2.AutoSize = True
        Me.lbSFAIdeeAnzZug2.Location = New System.Drawing.Point(6, 22)
        Me.lbSFAIdeeAnzZug2.Name = "lbSFAIdeeAnzZug2"
        Me.lbSFAIdeeAnzZug2.Size = New System.Drawing.Size(39, 13)
        Me.lbSFAIdeeAnzZug2.TabIndex = 0
        Me.lbSFAIdeeAnzZug2.Text = "Label1"
        '
        'gbSFAIdeeBezugAnz
        '
        Me.gbSFAIdeeBezugAnz.Controls.Add(Me.lbSFAIdeeAnzZug1)
        Me.gbSFAIdeeBezugAnz.Location = New System.Drawing.Point(3, 19)
        Me.gbSFAIdeeBezugAnz.Name = "gbSFAIdeeBezugAnz"
        Me.gbSFAIdeeBezugAnz.Size = New System.Drawing.Size(299, 48)
        Me.gbSFAIdeeBezugAnz.TabIndex = 3
        Me.gbSFAIdeeBezugAnz.TabStop = False
        Me.gbSFAIdeeBezugAnz.Text = "Gewählte Aufgabe"
        '
        'lbSFAIdeeAnzZug1
        '
        Me.lbSFAIdeeAnzZug1.AutoSize = True
        Me.lbSFAIdeeAnzZug1.Location = New System.Drawing.Point(6, 22)
        Me.lbSFAIdeeAnzZug1.Name = "lbSFAIdeeAnzZug1"
        Me.lbSFAIdeeAnzZug1.Size = New System.Drawing.Size(39, 13)
        Me.lbSFAIdeeAnzZug1.TabIndex = 0
        Me.lbSFAIdeeAnzZug1.Text = "Label1"
        '
        'gbSFAIdeeBeschrAnz
        '
        Me.gbSFAIdeeBeschrAnz.Controls.Add(Me.rtbSFAIdeeBeschrAnz)
        Me.gbSFAIdeeBeschrAnz.Location = New System.Drawing.Point(3, 73)
        Me.gbSFAIdeeBeschrAnz.Name = "gbSFAIdeeBeschrAnz"
        Me.gbSFAIdeeBeschrAnz.Size = New System.Drawing.Size(794, 221)
        Me.gbSFAIdeeBeschrAnz.TabIndex = 2
        Me.gbSFAIdeeBeschrAnz.TabStop = False
        Me.gbSFAIdeeBeschrAnz.Text = "Beschreibung der Idee"
        '
        'rtbSFAIdeeBeschrAnz
        '
        Me.rtbSFAIdeeBeschrAnz.Location = New System.Drawing.Point(9, 19)
        Me.rtbSFAIdeeBeschrAnz.Name = "rtbSFAIdeeBeschrAnz"
        Me.rtbSFAIdeeBeschrAnz.Size = New System.Drawing.Size(779, 196)
        Me.rtbSFAIdeeBeschrAnz.TabIndex = 0
        Me.rtbSFAIdeeBeschrAnz.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Idee"
        '
        'pnlpNFDAnz
        '
        Me.pnlpNFDAnz.Controls.Add(Me.cmdPNFDBack)
        Me.pnlpNFDAnz.Controls.Add(Me.cmdpNFDAnzAbl)
        Me.pnlpNFDAnz.Controls.Add(Me.cmdpNFDAnzChange)
        Me.pnlpNFDAnz.Controls.Add(Me.gbpNFDAnzName)
        Me.pnlpNFDAnz.Controls.Add(Me.gbpNFDAnzZu)
        Me.pnlpNFDAnz.Controls.Add(Me.gbpNFDAnz)
        Me.pnlpNFDAnz.Controls.Add(Me.lbpNFDAnz)
        Me.pnlpNFDAnz.Location = New System.Drawing.Point(257, 423)
        Me.pnlpNFDAnz.Name = "pnlpNFDAnz"
        Me.pnlpNFDAnz.Size = New System.Drawing.Size(265, 18)
        Me.pnlpNFDAnz.TabIndex = 45
        Me.pnlpNFDAnz.Visible = False
        '
        'cmdPNFDBack
        '
        Me.cmdPNFDBack.Location = New System.Drawing.Point(192, 486)
        Me.cmdPNFDBack.Name = "cmdPNFDBack"
        Me.cmdPNFDBack.Size = New System.Drawing.Size(65, 25)
        Me.cmdPNFDBack.TabIndex = 53
        Me.cmdPNFDBack.Text = "Zurück"
        Me.cmdPNFDBack.UseVisualStyleBackColor = True
        Me.cmdPNFDBack.Visible = False
        '
        'cmdpNFDAnzAbl
        '
        Me.cmdpNFDAnzAbl.Location = New System.Drawing.Point(97, 486)
        Me.cmdpNFDAnzAbl.Name = "cmdpNFDAnzAbl"
        Me.cmdpNFDAnzAbl.Size = New System.Drawing.Size(90, 38)
        Me.cmdpNFDAnzAbl.TabIndex = 21
        Me.cmdpNFDAnzAbl.Text = "Idee ableiten"
        Me.cmdpNFDAnzAbl.UseVisualStyleBackColor = True
        '
        'cmdpNFDAnzChange
        '
        Me.cmdpNFDAnzChange.Location = New System.Drawing.Point(3, 486)
        Me.cmdpNFDAnzChange.Name = "cmdpNFDAnzChange"
        Me.cmdpNFDAnzChange.Size = New System.Drawing.Size(90, 39)
        Me.cmdpNFDAnzChange.TabIndex = 20
        Me.cmdpNFDAnzChange.Text = "Änderung übernehmen"
        Me.cmdpNFDAnzChange.UseVisualStyleBackColor = True
        '
        'gbpNFDAnzName
        '
        Me.gbpNFDAnzName.Controls.Add(Me.tbpNFDNameAnz)
        Me.gbpNFDAnzName.Location = New System.Drawing.Point(3, 27)
        Me.gbpNFDAnzName.Name = "gbpNFDAnzName"
        Me.gbpNFDAnzName.Size = New System.Drawing.Size(297, 42)
        Me.gbpNFDAnzName.TabIndex = 18
        Me.gbpNFDAnzName.TabStop = False
        Me.gbpNFDAnzName.Text = "1. Name des technischen Widerspruchs"
        '
        'tbpNFDNameAnz
        '
        Me.tbpNFDNameAnz.Location = New System.Drawing.Point(6, 16)
        Me.tbpNFDNameAnz.Name = "tbpNFDNameAnz"
        Me.tbpNFDNameAnz.Size = New System.Drawing.Size(241, 20)
        Me.tbpNFDNameAnz.TabIndex = 0
        '
        'gbpNFDAnzZu
        '
        Me.gbpNFDAnzZu.Controls.Add(Me.lbpNFDZugAnz)
        Me.gbpNFDAnzZu.Location = New System.Drawing.Point(306, 27)
        Me.gbpNFDAnzZu.Name = "gbpNFDAnzZu"
        Me.gbpNFDAnzZu.Size = New System.Drawing.Size(297, 42)
        Me.gbpNFDAnzZu.TabIndex = 17
        Me.gbpNFDAnzZu.TabStop = False
        Me.gbpNFDAnzZu.Text = "2. Gewählte Aufgabe"
        '
        'lbpNFDZugAnz
        '
        Me.lbpNFDZugAnz.AutoSize = True
        Me.lbpNFDZugAnz.Location = New System.Drawing.Point(6, 19)
        Me.lbpNFDZugAnz.Name = "lbpNFDZugAnz"
        Me.lbpNFDZugAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbpNFDZugAnz.TabIndex = 0
        Me.lbpNFDZugAnz.Text = "Label2"
        '
        'gbpNFDAnz
        '
        Me.gbpNFDAnz.Controls.Add(Me.gbpNFDSubNachAnz)
        Me.gbpNFDAnz.Controls.Add(Me.gbpNFDSysVorAnz)
        Me.gbpNFDAnz.Controls.Add(Me.gbpNFDSubVorAnz)
        Me.gbpNFDAnz.Controls.Add(Me.gbpNFDSubJetztAnz)
        Me.gbpNFDAnz.Controls.Add(Me.gbpNFDSysNachAnz)
        Me.gbpNFDAnz.Controls.Add(Me.gbpNFDSysJetztAnz)
        Me.gbpNFDAnz.Controls.Add(Me.pNFDSuperJetztAnz)
        Me.gbpNFDAnz.Controls.Add(Me.gbpNFDSuperNachAnz)
        Me.gbpNFDAnz.Controls.Add(Me.gbp9NFSuperVorAnz)
        Me.gbpNFDAnz.Location = New System.Drawing.Point(3, 69)
        Me.gbpNFDAnz.Name = "gbpNFDAnz"
        Me.gbpNFDAnz.Size = New System.Drawing.Size(804, 414)
        Me.gbpNFDAnz.TabIndex = 1
        Me.gbpNFDAnz.TabStop = False
        Me.gbpNFDAnz.Text = "3. Problemorientiertes 9 Felder Denken"
        '
        'gbpNFDSubNachAnz
        '
        Me.gbpNFDSubNachAnz.Controls.Add(Me.lbpNFDAnztimeSubNach)
        Me.gbpNFDSubNachAnz.Controls.Add(Me.rtbpNFDSubNachAnz)
        Me.gbpNFDSubNachAnz.Location = New System.Drawing.Point(537, 281)
        Me.gbpNFDSubNachAnz.Name = "gbpNFDSubNachAnz"
        Me.gbpNFDSubNachAnz.Size = New System.Drawing.Size(257, 125)
        Me.gbpNFDSubNachAnz.TabIndex = 6
        Me.gbpNFDSubNachAnz.TabStop = False
        Me.gbpNFDSubNachAnz.Text = "Subsystem-Zukunft"
        '
        'lbpNFDAnztimeSubNach
        '
        Me.lbpNFDAnztimeSubNach.AutoSize = True
        Me.lbpNFDAnztimeSubNach.Location = New System.Drawing.Point(6, 21)
        Me.lbpNFDAnztimeSubNach.Name = "lbpNFDAnztimeSubNach"
        Me.lbpNFDAnztimeSubNach.Size = New System.Drawing.Size(39, 13)
        Me.lbpNFDAnztimeSubNach.TabIndex = 5
        Me.lbpNFDAnztimeSubNach.Text = "Label6"
        '
        'rtbpNFDSubNachAnz
        '
        Me.rtbpNFDSubNachAnz.Location = New System.Drawing.Point(7, 37)
        Me.rtbpNFDSubNachAnz.Name = "rtbpNFDSubNachAnz"
        Me.rtbpNFDSubNachAnz.Size = New System.Drawing.Size(242, 79)
        Me.rtbpNFDSubNachAnz.TabIndex = 1
        Me.rtbpNFDSubNachAnz.Text = ""
        '
        'gbpNFDSysVorAnz
        '
        Me.gbpNFDSysVorAnz.Controls.Add(Me.tbpNFDAnztimeSysVor)
        Me.gbpNFDSysVorAnz.Controls.Add(Me.rtbpNFDSysVorAnz)
        Me.gbpNFDSysVorAnz.Location = New System.Drawing.Point(11, 150)
        Me.gbpNFDSysVorAnz.Name = "gbpNFDSysVorAnz"
        Me.gbpNFDSysVorAnz.Size = New System.Drawing.Size(257, 125)
        Me.gbpNFDSysVorAnz.TabIndex = 2
        Me.gbpNFDSysVorAnz.TabStop = False
        Me.gbpNFDSysVorAnz.Text = "System-Vergangenheit"
        '
        'tbpNFDAnztimeSysVor
        '
        Me.tbpNFDAnztimeSysVor.Location = New System.Drawing.Point(7, 17)
        Me.tbpNFDAnztimeSysVor.Name = "tbpNFDAnztimeSysVor"
        Me.tbpNFDAnztimeSysVor.Size = New System.Drawing.Size(131, 20)
        Me.tbpNFDAnztimeSysVor.TabIndex = 3
        Me.tbpNFDAnztimeSysVor.Tag = ""
        Me.tbpNFDAnztimeSysVor.Text = "Zeitpunkt eingeben"
        '
        'rtbpNFDSysVorAnz
        '
        Me.rtbpNFDSysVorAnz.Location = New System.Drawing.Point(7, 38)
        Me.rtbpNFDSysVorAnz.Name = "rtbpNFDSysVorAnz"
        Me.rtbpNFDSysVorAnz.Size = New System.Drawing.Size(242, 79)
        Me.rtbpNFDSysVorAnz.TabIndex = 1
        Me.rtbpNFDSysVorAnz.Text = ""
        '
        'gbpNFDSubVorAnz
        '
        Me.gbpNFDSubVorAnz.Controls.Add(Me.lbpNFDAnztimeSubVor)
        Me.gbpNFDSubVorAnz.Controls.Add(Me.rtbpNFDSubVorAnz)
        Me.gbpNFDSubVorAnz.Location = New System.Drawing.Point(11, 281)
        Me.gbpNFDSubVorAnz.Name = "gbpNFDSubVorAnz"
        Me.gbpNFDSubVorAnz.Size = New System.Drawing.Size(257, 125)
        Me.gbpNFDSubVorAnz.TabIndex = 5
        Me.gbpNFDSubVorAnz.TabStop = False
        Me.gbpNFDSubVorAnz.Text = "Subsystem-Vergangenheit"
        '
        'lbpNFDAnztimeSubVor
        '
        Me.lbpNFDAnztimeSubVor.AutoSize = True
        Me.lbpNFDAnztimeSubVor.Location = New System.Drawing.Point(6, 22)
        Me.lbpNFDAnztimeSubVor.Name = "lbpNFDAnztimeSubVor"
        Me.lbpNFDAnztimeSubVor.Size = New System.Drawing.Size(39, 13)
        Me.lbpNFDAnztimeSubVor.TabIndex = 3
        Me.lbpNFDAnztimeSubVor.Text = "Label4"
        '
        'rtbpNFDSubVorAnz
        '
        Me.rtbpNFDSubVorAnz.Location = New System.Drawing.Point(9, 38)
        Me.rtbpNFDSubVorAnz.Name = "rtbpNFDSubVorAnz"
        Me.rtbpNFDSubVorAnz.Size = New System.Drawing.Size(239, 79)
        Me.rtbpNFDSubVorAnz.TabIndex = 1
        Me.rtbpNFDSubVorAnz.Text = ""
        '
        'gbpNFDSubJetztAnz
        '
        Me.gbpNFDSubJetztAnz.Controls.Add(Me.lbpNFDAnztimeSubJetzt)
        Me.gbpNFDSubJetztAnz.Controls.Add(Me.rtbpNFDSubJetztAnz)
        Me.gbpNFDSubJetztAnz.Location = New System.Drawing.Point(274, 280)
        Me.gbpNFDSubJetztAnz.Name = "gbpNFDSubJetztAnz"
        Me.gbpNFDSubJetztAnz.Size = New System.Drawing.Size(257, 126)
        Me.gbpNFDSubJetztAnz.TabIndex = 7
        Me.gbpNFDSubJetztAnz.TabStop = False
        Me.gbpNFDSubJetztAnz.Text = "Subsystem-Gegenwart"
        '
        'lbpNFDAnztimeSubJetzt
        '
        Me.lbpNFDAnztimeSubJetzt.AutoSize = True
        Me.lbpNFDAnztimeSubJetzt.Location = New System.Drawing.Point(6, 22)
        Me.lbpNFDAnztimeSubJetzt.Name = "lbpNFDAnztimeSubJetzt"
        Me.lbpNFDAnztimeSubJetzt.Size = New System.Drawing.Size(39, 13)
        Me.lbpNFDAnztimeSubJetzt.TabIndex = 4
        Me.lbpNFDAnztimeSubJetzt.Text = "Label5"
        '
        'rtbpNFDSubJetztAnz
        '
        Me.rtbpNFDSubJetztAnz.Location = New System.Drawing.Point(5, 38)
        Me.rtbpNFDSubJetztAnz.Name = "rtbpNFDSubJetztAnz"
        Me.rtbpNFDSubJetztAnz.Size = New System.Drawing.Size(244, 80)
        Me.rtbpNFDSubJetztAnz.TabIndex = 1
        Me.rtbpNFDSubJetztAnz.Text = ""
        '
        'gbpNFDSysNachAnz
        '
        Me.gbpNFDSysNachAnz.Controls.Add(Me.tbpNFDAnztimeSysNach)
        Me.gbpNFDSysNachAnz.Controls.Add(Me.rtbpNFDSysNachAnz)
        Me.gbpNFDSysNachAnz.Location = New System.Drawing.Point(537, 150)
        Me.gbpNFDSysNachAnz.Name = "gbpNFDSysNachAnz"
        Me.gbpNFDSysNachAnz.Size = New System.Drawing.Size(257, 125)
        Me.gbpNFDSysNachAnz.TabIndex = 3
        Me.gbpNFDSysNachAnz.TabStop = False
        Me.gbpNFDSysNachAnz.Text = "System-Zukunft"
        '
        'tbpNFDAnztimeSysNach
        '
        Me.tbpNFDAnztimeSysNach.Location = New System.Drawing.Point(7, 17)
        Me.tbpNFDAnztimeSysNach.Name = "tbpNFDAnztimeSysNach"
        Me.tbpNFDAnztimeSysNach.Size = New System.Drawing.Size(131, 20)
        Me.tbpNFDAnztimeSysNach.TabIndex = 3
        Me.tbpNFDAnztimeSysNach.Tag = ""
        Me.tbpNFDAnztimeSysNach.Text = "Zeitpunkt eingeben"
        '
        'rtbpNFDSysNachAnz
        '
        Me.rtbpNFDSysNachAnz.Location = New System.Drawing.Point(7, 38)
        Me.rtbpNFDSysNachAnz.Name = "rtbpNFDSysNachAnz"
        Me.rtbpNFDSysNachAnz.Size = New System.Drawing.Size(242, 79)
        Me.rtbpNFDSysNachAnz.TabIndex = 1
        Me.rtbpNFDSysNachAnz.Text = ""
        '
        'gbpNFDSysJetztAnz
        '
        Me.gbpNFDSysJetztAnz.Controls.Add(Me.tbpNFDAnzTimeSysJetzt)
        Me.gbpNFDSysJetztAnz.Controls.Add(Me.rtbpNFDSysJetztAnz)
        Me.gbpNFDSysJetztAnz.Location = New System.Drawing.Point(274, 150)
        Me.gbpNFDSysJetztAnz.Name = "gbpNFDSysJetztAnz"
        Me.gbpNFDSysJetztAnz.Size = New System.Drawing.Size(257, 125)
        Me.gbpNFDSysJetztAnz.TabIndex = 4
        Me.gbpNFDSysJetztAnz.TabStop = False
        Me.gbpNFDSysJetztAnz.Text = "System-Gegenwart"
        '
        'tbpNFDAnzTimeSysJetzt
        '
        Me.tbpNFDAnzTimeSysJetzt.Location = New System.Drawing.Point(7, 17)
        Me.tbpNFDAnzTimeSysJetzt.Name = "tbpNFDAnzTimeSysJetzt"
        Me.tbpNFDAnzTimeSysJetzt.Size = New System.Drawing.Size(131, 20)
        Me.tbpNFDAnzTimeSysJetzt.TabIndex = 2
        Me.tbpNFDAnzTimeSysJetzt.Tag = ""
        Me.tbpNFDAnzTimeSysJetzt.Text = "Zeitpunkt eingeben"
        '
        'rtbpNFDSysJetztAnz
        '
        Me.rtbpNFDSysJetztAnz.Location = New System.Drawing.Point(5, 38)
        Me.rtbpNFDSysJetztAnz.Name = "rtbpNFDSysJetztAnz"
        Me.rtbpNFDSysJetztAnz.Size = New System.Drawing.Size(244, 79)
        Me.rtbpNFDSysJetztAnz.TabIndex = 1
        Me.rtbpNFDSysJetztAnz.Text = ""
        '
        'pNFDSuperJetztAnz
        '
        Me.pNFDSuperJetztAnz.Controls.Add(Me.lbpNFDAnztimeSuperJetzt)
        Me.pNFDSuperJetztAnz.Controls.Add(Me.rtbpNFDSuperJetztAnz)
        Me.pNFDSuperJetztAnz.Location = New System.Drawing.Point(274, 19)
        Me.pNFDSuperJetztAnz.Name = "pNFDSuperJetztAnz"
        Me.pNFDSuperJetztAnz.Size = New System.Drawing.Size(257, 125)
        Me.pNFDSuperJetztAnz.TabIndex = 1
        Me.pNFDSuperJetztAnz.TabStop = False
        Me.pNFDSuperJetztAnz.Text = "Supersystem-Gegenwart"
        '
        'lbpNFDAnztimeSuperJetzt
        '
        Me.lbpNFDAnztimeSuperJetzt.AutoSize = True
        Me.lbpNFDAnztimeSuperJetzt.Location = New System.Drawing.Point(6, 22)
        Me.lbpNFDAnztimeSuperJetzt.Name = "lbpNFDAnztimeSuperJetzt"
        Me.lbpNFDAnztimeSuperJetzt.Size = New System.Drawing.Size(39, 13)
        Me.lbpNFDAnztimeSuperJetzt.TabIndex = 2
        Me.lbpNFDAnztimeSuperJetzt.Text = "Label2"
        '
        'rtbpNFDSuperJetztAnz
        '
        Me.rtbpNFDSuperJetztAnz.Location = New System.Drawing.Point(5, 38)
        Me.rtbpNFDSuperJetztAnz.Name = "rtbpNFDSuperJetztAnz"
        Me.rtbpNFDSuperJetztAnz.Size = New System.Drawing.Size(244, 77)
        Me.rtbpNFDSuperJetztAnz.TabIndex = 1
        Me.rtbpNFDSuperJetztAnz.Text = ""
        '
        'gbpNFDSuperNachAnz
        '
        Me.gbpNFDSuperNachAnz.Controls.Add(Me.lbpNFDAnztimeSuperNach)
        Me.gbpNFDSuperNachAnz.Controls.Add(Me.rtbpNFDSuperNachAnz)
        Me.gbpNFDSuperNachAnz.Location = New System.Drawing.Point(537, 19)
        Me.gbpNFDSuperNachAnz.Name = "gbpNFDSuperNachAnz"
        Me.gbpNFDSuperNachAnz.Size = New System.Drawing.Size(257, 125)
        Me.gbpNFDSuperNachAnz.TabIndex = 1
        Me.gbpNFDSuperNachAnz.TabStop = False
        Me.gbpNFDSuperNachAnz.Text = "Supersystem-Zukunft"
        '
        'lbpNFDAnztimeSuperNach
        '
        Me.lbpNFDAnztimeSuperNach.AutoSize = True
        Me.lbpNFDAnztimeSuperNach.Location = New System.Drawing.Point(6, 22)
        Me.lbpNFDAnztimeSuperNach.Name = "lbpNFDAnztimeSuperNach"
        Me.lbpNFDAnztimeSuperNach.Size = New System.Drawing.Size(39, 13)
        Me.lbpNFDAnztimeSuperNach.TabIndex = 3
        Me.lbpNFDAnztimeSuperNach.Text = "Label3"
        '
        'rtbpNFDSuperNachAnz
        '
        Me.rtbpNFDSuperNachAnz.Location = New System.Drawing.Point(7, 38)
        Me.rtbpNFDSuperNachAnz.Name = "rtbpNFDSuperNachAnz"
        Me.rtbpNFDSuperNachAnz.Size = New System.Drawing.Size(242, 77)
        Me.rtbpNFDSuperNachAnz.TabIndex = 1
        Me.rtbpNFDSuperNachAnz.Text = ""
        '
        'gbp9NFSuperVorAnz
        '
        Me.gbp9NFSuperVorAnz.Controls.Add(Me.lbpNFDAnztimeSuperVor)
        Me.gbp9NFSuperVorAnz.Controls.Add(Me.rtbpNFDSuperVorAnz)
        Me.gbp9NFSuperVorAnz.Location = New System.Drawing.Point(11, 19)
        Me.gbp9NFSuperVorAnz.Name = "gbp9NFSuperVorAnz"
        Me.gbp9NFSuperVorAnz.Size = New System.Drawing.Size(257, 125)
        Me.gbp9NFSuperVorAnz.TabIndex = 0
        Me.gbp9NFSuperVorAnz.TabStop = False
        Me.gbp9NFSuperVorAnz.Text = "Supersystem-Vergangenheit"
        '
        'lbpNFDAnztimeSuperVor
        '
        Me.lbpNFDAnztimeSuperVor.AutoSize = True
        Me.lbpNFDAnztimeSuperVor.Location = New System.Drawing.Point(6, 22)
        Me.lbpNFDAnztimeSuperVor.Name = "lbpNFDAnztimeSuperVor"
        Me.lbpNFDAnztimeSuperVor.Size = New System.Drawing.Size(39, 13)
        Me.lbpNFDAnztimeSuperVor.TabIndex = 1
        Me.lbpNFDAnztimeSuperVor.Text = "Label1"
        '
        'rtbpNFDSuperVorAnz
        '
        Me.rtbpNFDSuperVorAnz.Location = New System.Drawing.Point(7, 38)
        Me.rtbpNFDSuperVorAnz.Name = "rtbpNFDSuperVorAnz"
        Me.rtbpNFDSuperVorAnz.Size = New System.Drawing.Size(242, 77)
        Me.rtbpNFDSuperVorAnz.TabIndex = 0
        Me.rtbpNFDSuperVorAnz.Text = ""
        '
        'lbpNFDAnz
        '
        Me.lbpNFDAnz.AutoSize = True
        Me.lbpNFDAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbpNFDAnz.Location = New System.Drawing.Point(0, 0)
        Me.lbpNFDAnz.Name = "lbpNFDAnz"
        Me.lbpNFDAnz.Size = New System.Drawing.Size(262, 16)
        Me.lbpNFDAnz.TabIndex = 0
        Me.lbpNFDAnz.Text = "Problemorientiertes 9 Felder Denken"
        '
        'pnlpNFD
        '
        Me.pnlpNFD.Controls.Add(Me.cmdpNFDSave)
        Me.pnlpNFD.Controls.Add(Me.gb9FDausfuellen)
        Me.pnlpNFD.Controls.Add(Me.gbpNFDAufgWaehlen)
        Me.pnlpNFD.Controls.Add(Me.gbpNFDName)
        Me.pnlpNFD.Controls.Add(Me.lbpNFDName)
        Me.pnlpNFD.Location = New System.Drawing.Point(258, 190)
        Me.pnlpNFD.Name = "pnlpNFD"
        Me.pnlpNFD.Size = New System.Drawing.Size(272, 21)
        Me.pnlpNFD.TabIndex = 46
        Me.pnlpNFD.Visible = False
        '
        'cmdpNFDSave
        '
        Me.cmdpNFDSave.Location = New System.Drawing.Point(3, 501)
        Me.cmdpNFDSave.Name = "cmdpNFDSave"
        Me.cmdpNFDSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdpNFDSave.TabIndex = 21
        Me.cmdpNFDSave.Text = "Speichern"
        Me.cmdpNFDSave.UseVisualStyleBackColor = True
        '
        'gb9FDausfuellen
        '
        Me.gb9FDausfuellen.Controls.Add(Me.GroupBox13)
        Me.gb9FDausfuellen.Controls.Add(Me.gbp9FDSubVor)
        Me.gb9FDausfuellen.Controls.Add(Me.gbp9FDSuperJetzt)
        Me.gb9FDausfuellen.Controls.Add(Me.GroupBox11)
        Me.gb9FDausfuellen.Controls.Add(Me.gbp9FDSubJetzt)
        Me.gb9FDausfuellen.Controls.Add(Me.gbp9FDSuperVor)
        Me.gb9FDausfuellen.Controls.Add(Me.gbp9FDSysVor)
        Me.gb9FDausfuellen.Controls.Add(Me.GroupBox4)
        Me.gb9FDausfuellen.Controls.Add(Me.gbp9FDSysJetzt)
        Me.gb9FDausfuellen.Location = New System.Drawing.Point(3, 124)
        Me.gb9FDausfuellen.Name = "gb9FDausfuellen"
        Me.gb9FDausfuellen.Size = New System.Drawing.Size(807, 371)
        Me.gb9FDausfuellen.TabIndex = 20
        Me.gb9FDausfuellen.TabStop = False
        Me.gb9FDausfuellen.Text = "3. Die 9 Felder ausfüllen"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.rtbp9FDSuperNach)
        Me.GroupBox13.Controls.Add(Me.lbpNFDtimeSuperNach)
        Me.GroupBox13.Location = New System.Drawing.Point(541, 14)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(260, 115)
        Me.GroupBox13.TabIndex = 18
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Supersystem-Zukunft"
        '
        'rtbp9FDSuperNach
        '
        Me.rtbp9FDSuperNach.Enabled = False
        Me.rtbp9FDSuperNach.Location = New System.Drawing.Point(8, 36)
        Me.rtbp9FDSuperNach.Name = "rtbp9FDSuperNach"
        Me.rtbp9FDSuperNach.Size = New System.Drawing.Size(248, 73)
        Me.rtbp9FDSuperNach.TabIndex = 7
        Me.rtbp9FDSuperNach.Text = "Frage: Zum <Zeitpunkt des existierenden Problems>, was kann <Supersystem> tun, um " & _
            "das <Oberziel> doch noch zu erfüllen?"
        '
        'lbpNFDtimeSuperNach
        '
        Me.lbpNFDtimeSuperNach.AutoSize = True
        Me.lbpNFDtimeSuperNach.Location = New System.Drawing.Point(7, 20)
        Me.lbpNFDtimeSuperNach.Name = "lbpNFDtimeSuperNach"
        Me.lbpNFDtimeSuperNach.Size = New System.Drawing.Size(39, 13)
        Me.lbpNFDtimeSuperNach.TabIndex = 25
        Me.lbpNFDtimeSuperNach.Text = "Label3"
        '
        'gbp9FDSubVor
        '
        Me.gbp9FDSubVor.Controls.Add(Me.rtbp9FDSubVor)
        Me.gbp9FDSubVor.Controls.Add(Me.lbpNFDtimeSubVor)
        Me.gbp9FDSubVor.Location = New System.Drawing.Point(10, 252)
        Me.gbp9FDSubVor.Name = "gbp9FDSubVor"
        Me.gbp9FDSubVor.Size = New System.Drawing.Size(260, 115)
        Me.gbp9FDSubVor.TabIndex = 15
        Me.gbp9FDSubVor.TabStop = False
        Me.gbp9FDSubVor.Text = "Subsystem-Vergangenheit"
        '
        'rtbp9FDSubVor
        '
        Me.rtbp9FDSubVor.Enabled = False
        Me.rtbp9FDSubVor.Location = New System.Drawing.Point(6, 36)
        Me.rtbp9FDSubVor.Name = "rtbp9FDSubVor"
        Me.rtbp9FDSubVor.Size = New System.Drawing.Size(248, 73)
        Me.rtbp9FDSubVor.TabIndex = 5
        Me.rtbp9FDSubVor.Text = "Frage: Was kann das <Subsystem> zum <Zeitpunkt vor dem <Problem> tun, damit das <" & _
            "Problem> nicht auftritt?"
        '
        'lbpNFDtimeSubVor
        '
        Me.lbpNFDtimeSubVor.AutoSize = True
        Me.lbpNFDtimeSubVor.Location = New System.Drawing.Point(6, 20)
        Me.lbpNFDtimeSubVor.Name = "lbpNFDtimeSubVor"
        Me.lbpNFDtimeSubVor.Size = New System.Drawing.Size(39, 13)
        Me.lbpNFDtimeSubVor.TabIndex = 24
        Me.lbpNFDtimeSubVor.Text = "Label4"
        '
        'gbp9FDSuperJetzt
        '
        Me.gbp9FDSuperJetzt.Controls.Add(Me.lbpNFDtimeSuperJetzt)
        Me.gbp9FDSuperJetzt.Controls.Add(Me.rtbp9FDSuperJetzt)
        Me.gbp9FDSuperJetzt.Location = New System.Drawing.Point(276, 14)
        Me.gbp9FDSuperJetzt.Name = "gbp9FDSuperJetzt"
        Me.gbp9FDSuperJetzt.Size = New System.Drawing.Size(260, 115)
        Me.gbp9FDSuperJetzt.TabIndex = 14
        Me.gbp9FDSuperJetzt.TabStop = False
        Me.gbp9FDSuperJetzt.Text = "Supersystem-Gegenwart"
        '
        'lbpNFDtimeSuperJetzt
        '
        Me.lbpNFDtimeSuperJetzt.AutoSize = True
        Me.lbpNFDtimeSuperJetzt.Location = New System.Drawing.Point(6, 20)
        Me.lbpNFDtimeSuperJetzt.Name = "lbpNFDtimeSuperJetzt"
        Me.lbpNFDtimeSuperJetzt.Size = New System.Drawing.Size(99, 13)
        Me.lbpNFDtimeSuperJetzt.TabIndex = 23
        Me.lbpNFDtimeSuperJetzt.Text = "Zeitpunkt eingeben"
        '
        'rtbp9FDSuperJetzt
        '
        Me.rtbp9FDSuperJetzt.Enabled = False
        Me.rtbp9FDSuperJetzt.Location = New System.Drawing.Point(6, 36)
        Me.rtbp9FDSuperJetzt.Name = "rtbp9FDSuperJetzt"
        Me.rtbp9FDSuperJetzt.Size = New System.Drawing.Size(248, 73)
        Me.rtbp9FDSuperJetzt.TabIndex = 1
        Me.rtbp9FDSuperJetzt.Text = "Frage: Wie kann das <Supersystem> zum <Zeitpunkt> das <Problem> lösen?"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lbpNFDtimeSubNach)
        Me.GroupBox11.Controls.Add(Me.rtbp9FDSubNach)
        Me.GroupBox11.Location = New System.Drawing.Point(542, 252)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(260, 115)
        Me.GroupBox11.TabIndex = 17
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Subsystem-Zukunft"
        '
        'lbpNFDtimeSubNach
        '
        Me.lbpNFDtimeSubNach.AutoSize = True
        Me.lbpNFDtimeSubNach.Location = New System.Drawing.Point(6, 20)
        Me.lbpNFDtimeSubNach.Name = "lbpNFDtimeSubNach"
        Me.lbpNFDtimeSubNach.Size = New System.Drawing.Size(39, 13)
        Me.lbpNFDtimeSubNach.TabIndex = 27
        Me.lbpNFDtimeSubNach.Text = "Label6"
        '
        'rtbp9FDSubNach
        '
        Me.rtbp9FDSubNach.Enabled = False
        Me.rtbp9FDSubNach.Location = New System.Drawing.Point(7, 36)
        Me.rtbp9FDSubNach.Name = "rtbp9FDSubNach"
        Me.rtbp9FDSubNach.Size = New System.Drawing.Size(248, 73)
        Me.rtbp9FDSubNach.TabIndex = 8
        Me.rtbp9FDSubNach.Text = "Frage: Zum <Zeitpunkt des existierenden Problems>, was kann <Subsystem> tun, um d" & _
            "as <Oberziel> doch noch zu erfüllen?"
        '
        'gbp9FDSubJetzt
        '
        Me.gbp9FDSubJetzt.Controls.Add(Me.rtbp9FDSubJetzt)
        Me.gbp9FDSubJetzt.Controls.Add(Me.lbpNFDtimeSubJetzt)
        Me.gbp9FDSubJetzt.Location = New System.Drawing.Point(276, 252)
        Me.gbp9FDSubJetzt.Name = "gbp9FDSubJetzt"
        Me.gbp9FDSubJetzt.Size = New System.Drawing.Size(260, 115)
        Me.gbp9FDSubJetzt.TabIndex = 16
        Me.gbp9FDSubJetzt.TabStop = False
        Me.gbp9FDSubJetzt.Text = "Subsystem-Gegenwart"
        '
        'rtbp9FDSubJetzt
        '
        Me.rtbp9FDSubJetzt.Enabled = False
        Me.rtbp9FDSubJetzt.Location = New System.Drawing.Point(6, 36)
        Me.rtbp9FDSubJetzt.Name = "rtbp9FDSubJetzt"
        Me.rtbp9FDSubJetzt.Size = New System.Drawing.Size(248, 73)
        Me.rtbp9FDSubJetzt.TabIndex = 2
        Me.rtbp9FDSubJetzt.Text = "Frage: Wie kann das <Subsystem> zum <Zeitpunkt> das <Problem> lösen?"
        '
        'lbpNFDtimeSubJetzt
        '
        Me.lbpNFDtimeSubJetzt.AutoSize = True
        Me.lbpNFDtimeSubJetzt.Location = New System.Drawing.Point(6, 20)
        Me.lbpNFDtimeSubJetzt.Name = "lbpNFDtimeSubJetzt"
        Me.lbpNFDtimeSubJetzt.Size = New System.Drawing.Size(99, 13)
        Me.lbpNFDtimeSubJetzt.TabIndex = 26
        Me.lbpNFDtimeSubJetzt.Text = "Zeitpunkt eingeben"
        '
        'gbp9FDSuperVor
        '
        Me.gbp9FDSuperVor.Controls.Add(Me.rtbp9FDSuperVor)
        Me.gbp9FDSuperVor.Controls.Add(Me.lbpNFDtimeSuperVor)
        Me.gbp9FDSuperVor.Location = New System.Drawing.Point(10, 14)
        Me.gbp9FDSuperVor.Name = "gbp9FDSuperVor"
        Me.gbp9FDSuperVor.Size = New System.Drawing.Size(260, 115)
        Me.gbp9FDSuperVor.TabIndex = 15
        Me.gbp9FDSuperVor.TabStop = False
        Me.gbp9FDSuperVor.Text = "Supersystem-Vergangenheit"
        '
        'rtbp9FDSuperVor
        '
        Me.rtbp9FDSuperVor.Enabled = False
        Me.rtbp9FDSuperVor.Location = New System.Drawing.Point(6, 36)
        Me.rtbp9FDSuperVor.Name = "rtbp9FDSuperVor"
        Me.rtbp9FDSuperVor.Size = New System.Drawing.Size(248, 73)
        Me.rtbp9FDSuperVor.TabIndex = 4
        Me.rtbp9FDSuperVor.Text = "Frage: Was kann das <Supersystem> zum <Zeitpunkt vor dem Problem> tun, damit das " & _
            "<Problem> nicht auftritt."
        '
        'lbpNFDtimeSuperVor
        '
        Me.lbpNFDtimeSuperVor.AutoSize = True
        Me.lbpNFDtimeSuperVor.Location = New System.Drawing.Point(6, 20)
        Me.lbpNFDtimeSuperVor.Name = "lbpNFDtimeSuperVor"
        Me.lbpNFDtimeSuperVor.Size = New System.Drawing.Size(39, 13)
        Me.lbpNFDtimeSuperVor.TabIndex = 22
        Me.lbpNFDtimeSuperVor.Text = "Label1"
        '
        'gbp9FDSysVor
        '
        Me.gbp9FDSysVor.Controls.Add(Me.tbpNFDtimeSysVor)
        Me.gbp9FDSysVor.Controls.Add(Me.rtbp9FDSysVor)
        Me.gbp9FDSysVor.Location = New System.Drawing.Point(10, 136)
        Me.gbp9FDSysVor.Name = "gbp9FDSysVor"
        Me.gbp9FDSysVor.Size = New System.Drawing.Size(260, 115)
        Me.gbp9FDSysVor.TabIndex = 14
        Me.gbp9FDSysVor.TabStop = False
        Me.gbp9FDSysVor.Text = "System-Vergangenheit"
        '
        'tbpNFDtimeSysVor
        '
        Me.tbpNFDtimeSysVor.Enabled = False
    End Sub
End Class
