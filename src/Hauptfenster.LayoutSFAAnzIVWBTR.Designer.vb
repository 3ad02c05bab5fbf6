Partial Class Hauptfenster
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'rtbNFDSuperJetztAnz
        '
        Me.rtbNFDSuperJetztAnz.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSuperJetztAnz.TabIndex = 0
        Me.rtbNFDSuperJetztAnz.Text = "Hinweise:" & Global.Microsoft.VisualBasic.ChrW(10) & "Was umgibt das System?" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Mit welchen Systemen steht mein System in Kontakt?" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Welcher Teil der Umwelt beeinflusst mein System?"
        '
        'gbNFDSuperVorAnz
        '
        Me.gbNFDSuperVorAnz.Controls.Add(Me.lbNFDSuperVorAnz)
        Me.gbNFDSuperVorAnz.Controls.Add(Me.rtbNFDSuperVorAnz)
        Me.gbNFDSuperVorAnz.Location = New System.Drawing.Point(6, 15)
        Me.gbNFDSuperVorAnz.Name = "gbNFDSuperVorAnz"
        Me.gbNFDSuperVorAnz.Size = New System.Drawing.Size(260, 129)
        Me.gbNFDSuperVorAnz.TabIndex = 0
        Me.gbNFDSuperVorAnz.TabStop = False
        Me.gbNFDSuperVorAnz.Text = "Supersystem-Vergangenheit"
        '
        'lbNFDSuperVorAnz
        '
        Me.lbNFDSuperVorAnz.AutoSize = True
        Me.lbNFDSuperVorAnz.Location = New System.Drawing.Point(11, 23)
        Me.lbNFDSuperVorAnz.Name = "lbNFDSuperVorAnz"
        Me.lbNFDSuperVorAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbNFDSuperVorAnz.TabIndex = 1
        Me.lbNFDSuperVorAnz.Text = "Label1"
        '
        'rtbNFDSuperVorAnz
        '
        Me.rtbNFDSuperVorAnz.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSuperVorAnz.Name = "rtbNFDSuperVorAnz"
        Me.rtbNFDSuperVorAnz.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSuperVorAnz.TabIndex = 0
        Me.rtbNFDSuperVorAnz.Text = "Hinweise:" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie sah das Supersystem vor x Jahren aus? Verwenden" & _
            " Sie das gleiche Inkrement wie beim System-Vergangenheit!" & Global.Microsoft.VisualBasic.ChrW(10) & "Was war der Vorläufer des" & _
            " Supersystems?"
        '
        'lbNFDAnz
        '
        Me.lbNFDAnz.AutoSize = True
        Me.lbNFDAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNFDAnz.Location = New System.Drawing.Point(0, 0)
        Me.lbNFDAnz.Name = "lbNFDAnz"
        Me.lbNFDAnz.Size = New System.Drawing.Size(113, 15)
        Me.lbNFDAnz.TabIndex = 0
        Me.lbNFDAnz.Text = "9 Felder Denken"
        '
        'pnlSFAAnz
        '
        Me.pnlSFAAnz.Controls.Add(Me.gbSFANeuModAnz)
        Me.pnlSFAAnz.Controls.Add(Me.gbSFASFMAnz)
        Me.pnlSFAAnz.Controls.Add(Me.cmdSFABack)
        Me.pnlSFAAnz.Controls.Add(Me.cmdSFAAnzAbl)
        Me.pnlSFAAnz.Controls.Add(Me.gbSFAIntKompAnz)
        Me.pnlSFAAnz.Controls.Add(Me.cmdSFAAnz)
        Me.pnlSFAAnz.Controls.Add(Me.gbSFANameAnz)
        Me.pnlSFAAnz.Controls.Add(Me.gbSFAZuAnz)
        Me.pnlSFAAnz.Controls.Add(Me.lbSFAAnz)
        Me.pnlSFAAnz.Location = New System.Drawing.Point(256, 493)
        Me.pnlSFAAnz.Name = "pnlSFAAnz"
        Me.pnlSFAAnz.Size = New System.Drawing.Size(130, 16)
        Me.pnlSFAAnz.TabIndex = 59
        Me.pnlSFAAnz.Visible = False
        '
        'gbSFANeuModAnz
        '
        Me.gbSFANeuModAnz.Controls.Add(Me.rtbSFABeschrAnz)
        Me.gbSFANeuModAnz.Controls.Add(Me.lbSFALsgwaeAnz)
        Me.gbSFANeuModAnz.Controls.Add(Me.cmdSFALinksAnz)
        Me.gbSFANeuModAnz.Controls.Add(Me.cmdSFARechtsAnz)
        Me.gbSFANeuModAnz.Controls.Add(Me.pbSFALsgAnz)
        Me.gbSFANeuModAnz.Location = New System.Drawing.Point(223, 128)
        Me.gbSFANeuModAnz.Name = "gbSFANeuModAnz"
        Me.gbSFANeuModAnz.Size = New System.Drawing.Size(584, 194)
        Me.gbSFANeuModAnz.TabIndex = 48
        Me.gbSFANeuModAnz.TabStop = False
        Me.gbSFANeuModAnz.Text = "5. Stoff-Feld der Lösung wählen"
        '
        'rtbSFABeschrAnz
        '
        Me.rtbSFABeschrAnz.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbSFABeschrAnz.Enabled = False
        Me.rtbSFABeschrAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbSFABeschrAnz.Location = New System.Drawing.Point(254, 31)
        Me.rtbSFABeschrAnz.Name = "rtbSFABeschrAnz"
        Me.rtbSFABeschrAnz.Size = New System.Drawing.Size(290, 148)
        Me.rtbSFABeschrAnz.TabIndex = 9
        Me.rtbSFABeschrAnz.Text = ""
        '
        'lbSFALsgwaeAnz
        '
        Me.lbSFALsgwaeAnz.AutoSize = True
        Me.lbSFALsgwaeAnz.Location = New System.Drawing.Point(20, 22)
        Me.lbSFALsgwaeAnz.Name = "lbSFALsgwaeAnz"
        Me.lbSFALsgwaeAnz.Size = New System.Drawing.Size(0, 13)
        Me.lbSFALsgwaeAnz.TabIndex = 6
        '
        'cmdSFALinksAnz
        '
        Me.cmdSFALinksAnz.Enabled = False
        Me.cmdSFALinksAnz.Image = My.Resources.Resources.weg
        Me.cmdSFALinksAnz.Location = New System.Drawing.Point(24, 97)
        Me.cmdSFALinksAnz.Name = "cmdSFALinksAnz"
        Me.cmdSFALinksAnz.Size = New System.Drawing.Size(18, 19)
        Me.cmdSFALinksAnz.TabIndex = 5
        Me.cmdSFALinksAnz.UseVisualStyleBackColor = True
        '
        'cmdSFARechtsAnz
        '
        Me.cmdSFARechtsAnz.Enabled = False
        Me.cmdSFARechtsAnz.Image = My.Resources.Resources.zu
        Me.cmdSFARechtsAnz.Location = New System.Drawing.Point(191, 97)
        Me.cmdSFARechtsAnz.Name = "cmdSFARechtsAnz"
        Me.cmdSFARechtsAnz.Size = New System.Drawing.Size(18, 19)
        Me.cmdSFARechtsAnz.TabIndex = 4
        Me.cmdSFARechtsAnz.UseVisualStyleBackColor = True
        '
        'pbSFALsgAnz
        '
        Me.pbSFALsgAnz.Location = New System.Drawing.Point(48, 38)
        Me.pbSFALsgAnz.Name = "pbSFALsgAnz"
        Me.pbSFALsgAnz.Size = New System.Drawing.Size(137, 137)
        Me.pbSFALsgAnz.TabIndex = 0
        Me.pbSFALsgAnz.TabStop = False
        '
        'gbSFASFMAnz
        '
        Me.gbSFASFMAnz.Controls.Add(Me.lbSFAGewNameAnz)
        Me.gbSFASFMAnz.Controls.Add(Me.lbSFAGewAnz)
        Me.gbSFASFMAnz.Controls.Add(Me.cmdSFA4LinksAnz)
        Me.gbSFASFMAnz.Controls.Add(Me.cmdSFA4RechtsAnz)
        Me.gbSFASFMAnz.Controls.Add(Me.pbSFASFM1Anz)
        Me.gbSFASFMAnz.Location = New System.Drawing.Point(3, 128)
        Me.gbSFASFMAnz.Name = "gbSFASFMAnz"
        Me.gbSFASFMAnz.Size = New System.Drawing.Size(209, 194)
        Me.gbSFASFMAnz.TabIndex = 47
        Me.gbSFASFMAnz.TabStop = False
        Me.gbSFASFMAnz.Text = "4. Stoff-Feld-Modell zuordnen"
        '
        'lbSFAGewNameAnz
        '
        Me.lbSFAGewNameAnz.AutoSize = True
        Me.lbSFAGewNameAnz.Location = New System.Drawing.Point(22, 34)
        Me.lbSFAGewNameAnz.Name = "lbSFAGewNameAnz"
        Me.lbSFAGewNameAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbSFAGewNameAnz.TabIndex = 10
        Me.lbSFAGewNameAnz.Text = "Label1"
        '
        'lbSFAGewAnz
        '
        Me.lbSFAGewAnz.AutoSize = True
        Me.lbSFAGewAnz.Location = New System.Drawing.Point(46, 16)
        Me.lbSFAGewAnz.Name = "lbSFAGewAnz"
        Me.lbSFAGewAnz.Size = New System.Drawing.Size(115, 13)
        Me.lbSFAGewAnz.TabIndex = 9
        Me.lbSFAGewAnz.Text = "Gewähltes S/F-Modell:"
        '
        'cmdSFA4LinksAnz
        '
        Me.cmdSFA4LinksAnz.Image = My.Resources.Resources.weg
        Me.cmdSFA4LinksAnz.Location = New System.Drawing.Point(14, 98)
        Me.cmdSFA4LinksAnz.Name = "cmdSFA4LinksAnz"
        Me.cmdSFA4LinksAnz.Size = New System.Drawing.Size(18, 19)
        Me.cmdSFA4LinksAnz.TabIndex = 7
        Me.cmdSFA4LinksAnz.UseVisualStyleBackColor = True
        '
        'cmdSFA4RechtsAnz
        '
        Me.cmdSFA4RechtsAnz.Image = My.Resources.Resources.zu
        Me.cmdSFA4RechtsAnz.Location = New System.Drawing.Point(181, 98)
        Me.cmdSFA4RechtsAnz.Name = "cmdSFA4RechtsAnz"
        Me.cmdSFA4RechtsAnz.Size = New System.Drawing.Size(18, 19)
        Me.cmdSFA4RechtsAnz.TabIndex = 6
        Me.cmdSFA4RechtsAnz.UseVisualStyleBackColor = True
        '
        'pbSFASFM1Anz
        '
        Me.pbSFASFM1Anz.Image = My.Resources.Resources.A1
        Me.pbSFASFM1Anz.Location = New System.Drawing.Point(36, 53)
        Me.pbSFASFM1Anz.Name = "pbSFASFM1Anz"
        Me.pbSFASFM1Anz.Size = New System.Drawing.Size(139, 113)
        Me.pbSFASFM1Anz.TabIndex = 5
        Me.pbSFASFM1Anz.TabStop = False
        '
        'cmdSFABack
        '
        Me.cmdSFABack.Location = New System.Drawing.Point(195, 328)
        Me.cmdSFABack.Name = "cmdSFABack"
        Me.cmdSFABack.Size = New System.Drawing.Size(65, 25)
        Me.cmdSFABack.TabIndex = 46
        Me.cmdSFABack.Text = "Zurück"
        Me.cmdSFABack.UseVisualStyleBackColor = True
        Me.cmdSFABack.Visible = False
        '
        'cmdSFAAnzAbl
        '
        Me.cmdSFAAnzAbl.Location = New System.Drawing.Point(99, 328)
        Me.cmdSFAAnzAbl.Name = "cmdSFAAnzAbl"
        Me.cmdSFAAnzAbl.Size = New System.Drawing.Size(90, 39)
        Me.cmdSFAAnzAbl.TabIndex = 45
        Me.cmdSFAAnzAbl.Text = "Idee ableiten"
        Me.cmdSFAAnzAbl.UseVisualStyleBackColor = True
        '
        'gbSFAIntKompAnz
        '
        Me.gbSFAIntKompAnz.Controls.Add(Me.lbSFAS2Anz)
        Me.gbSFAIntKompAnz.Controls.Add(Me.tbSFAS2Anz)
        Me.gbSFAIntKompAnz.Controls.Add(Me.lbSFAS1Anz)
        Me.gbSFAIntKompAnz.Controls.Add(Me.tbSFAS1Anz)
        Me.gbSFAIntKompAnz.Controls.Add(Me.lbSFAFAnz)
        Me.gbSFAIntKompAnz.Controls.Add(Me.tbSFAFAnz)
        Me.gbSFAIntKompAnz.Location = New System.Drawing.Point(3, 75)
        Me.gbSFAIntKompAnz.Name = "gbSFAIntKompAnz"
        Me.gbSFAIntKompAnz.Size = New System.Drawing.Size(804, 47)
        Me.gbSFAIntKompAnz.TabIndex = 42
        Me.gbSFAIntKompAnz.TabStop = False
        Me.gbSFAIntKompAnz.Text = "3. Interagierende Komponenten"
        '
        'lbSFAS2Anz
        '
        Me.lbSFAS2Anz.AutoSize = True
        Me.lbSFAS2Anz.Location = New System.Drawing.Point(553, 22)
        Me.lbSFAS2Anz.Name = "lbSFAS2Anz"
        Me.lbSFAS2Anz.Size = New System.Drawing.Size(23, 13)
        Me.lbSFAS2Anz.TabIndex = 19
        Me.lbSFAS2Anz.Text = "S2:"
        '
        'tbSFAS2Anz
        '
        Me.tbSFAS2Anz.Location = New System.Drawing.Point(579, 19)
        Me.tbSFAS2Anz.Name = "tbSFAS2Anz"
        Me.tbSFAS2Anz.Size = New System.Drawing.Size(215, 20)
        Me.tbSFAS2Anz.TabIndex = 18
        '
        'lbSFAS1Anz
        '
        Me.lbSFAS1Anz.AutoSize = True
        Me.lbSFAS1Anz.Location = New System.Drawing.Point(274, 22)
        Me.lbSFAS1Anz.Name = "lbSFAS1Anz"
        Me.lbSFAS1Anz.Size = New System.Drawing.Size(23, 13)
        Me.lbSFAS1Anz.TabIndex = 17
        Me.lbSFAS1Anz.Text = "S1:"
        '
        'tbSFAS1Anz
        '
        Me.tbSFAS1Anz.Location = New System.Drawing.Point(300, 19)
        Me.tbSFAS1Anz.Name = "tbSFAS1Anz"
        Me.tbSFAS1Anz.Size = New System.Drawing.Size(215, 20)
        Me.tbSFAS1Anz.TabIndex = 16
        '
        'lbSFAFAnz
        '
        Me.lbSFAFAnz.AutoSize = True
        Me.lbSFAFAnz.Location = New System.Drawing.Point(11, 22)
        Me.lbSFAFAnz.Name = "lbSFAFAnz"
        Me.lbSFAFAnz.Size = New System.Drawing.Size(16, 13)
        Me.lbSFAFAnz.TabIndex = 15
        Me.lbSFAFAnz.Text = "F:"
        '
        'tbSFAFAnz
        '
        Me.tbSFAFAnz.Location = New System.Drawing.Point(30, 19)
        Me.tbSFAFAnz.Name = "tbSFAFAnz"
        Me.tbSFAFAnz.Size = New System.Drawing.Size(215, 20)
        Me.tbSFAFAnz.TabIndex = 14
        '
        'cmdSFAAnz
        '
        Me.cmdSFAAnz.Location = New System.Drawing.Point(3, 328)
        Me.cmdSFAAnz.Name = "cmdSFAAnz"
        Me.cmdSFAAnz.Size = New System.Drawing.Size(90, 39)
        Me.cmdSFAAnz.TabIndex = 36
        Me.cmdSFAAnz.Text = "Änderung übernehmen"
        Me.cmdSFAAnz.UseVisualStyleBackColor = True
        '
        'gbSFANameAnz
        '
        Me.gbSFANameAnz.Controls.Add(Me.tbSFANameAnz)
        Me.gbSFANameAnz.Location = New System.Drawing.Point(3, 27)
        Me.gbSFANameAnz.Name = "gbSFANameAnz"
        Me.gbSFANameAnz.Size = New System.Drawing.Size(297, 42)
        Me.gbSFANameAnz.TabIndex = 22
        Me.gbSFANameAnz.TabStop = False
        Me.gbSFANameAnz.Text = "1. Name des technischen Widerspruchs"
        '
        'tbSFANameAnz
        '
        Me.tbSFANameAnz.Location = New System.Drawing.Point(6, 16)
        Me.tbSFANameAnz.Name = "tbSFANameAnz"
        Me.tbSFANameAnz.Size = New System.Drawing.Size(241, 20)
        Me.tbSFANameAnz.TabIndex = 0
        '
        'gbSFAZuAnz
        '
        Me.gbSFAZuAnz.Controls.Add(Me.lbSFAZuAnz)
        Me.gbSFAZuAnz.Location = New System.Drawing.Point(306, 27)
        Me.gbSFAZuAnz.Name = "gbSFAZuAnz"
        Me.gbSFAZuAnz.Size = New System.Drawing.Size(297, 42)
        Me.gbSFAZuAnz.TabIndex = 21
        Me.gbSFAZuAnz.TabStop = False
        Me.gbSFAZuAnz.Text = "2. Gewählte Aufgabe"
        '
        'lbSFAZuAnz
        '
        Me.lbSFAZuAnz.AutoSize = True
        Me.lbSFAZuAnz.Location = New System.Drawing.Point(6, 19)
        Me.lbSFAZuAnz.Name = "lbSFAZuAnz"
        Me.lbSFAZuAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbSFAZuAnz.TabIndex = 0
        Me.lbSFAZuAnz.Text = "Label2"
        '
        'lbSFAAnz
        '
        Me.lbSFAAnz.AutoSize = True
        Me.lbSFAAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSFAAnz.Location = New System.Drawing.Point(0, 0)
        Me.lbSFAAnz.Name = "lbSFAAnz"
        Me.lbSFAAnz.Size = New System.Drawing.Size(123, 15)
        Me.lbSFAAnz.TabIndex = 0
        Me.lbSFAAnz.Text = "Stoff-Feld-Analyse"
        '
        'pnlIV
        '
        Me.pnlIV.Controls.Add(Me.gbIVFAausw)
        Me.pnlIV.Controls.Add(Me.gbIVMain)
        Me.pnlIV.Controls.Add(Me.cmdIVSave)
        Me.pnlIV.Controls.Add(Me.gbIVName)
        Me.pnlIV.Controls.Add(Me.lbIV)
        Me.pnlIV.Location = New System.Drawing.Point(256, 93)
        Me.pnlIV.Name = "pnlIV"
        Me.pnlIV.Size = New System.Drawing.Size(194, 19)
        Me.pnlIV.TabIndex = 61
        Me.pnlIV.Visible = False
        '
        'gbIVFAausw
        '
        Me.gbIVFAausw.Controls.Add(Me.cbIVinh)
        Me.gbIVFAausw.Location = New System.Drawing.Point(3, 82)
        Me.gbIVFAausw.Name = "gbIVFAausw"
        Me.gbIVFAausw.Size = New System.Drawing.Size(804, 61)
        Me.gbIVFAausw.TabIndex = 46
        Me.gbIVFAausw.TabStop = False
        Me.gbIVFAausw.Text = "2. Funktionsanalyse auswählen"
        '
        'cbIVinh
        '
        Me.cbIVinh.FormattingEnabled = True
        Me.cbIVinh.Location = New System.Drawing.Point(20, 26)
        Me.cbIVinh.Name = "cbIVinh"
        Me.cbIVinh.Size = New System.Drawing.Size(277, 21)
        Me.cbIVinh.TabIndex = 0
        '
        'gbIVMain
        '
        Me.gbIVMain.Controls.Add(Me.dgvIVMain)
        Me.gbIVMain.Location = New System.Drawing.Point(3, 149)
        Me.gbIVMain.Name = "gbIVMain"
        Me.gbIVMain.Size = New System.Drawing.Size(804, 302)
        Me.gbIVMain.TabIndex = 45
        Me.gbIVMain.TabStop = False
        Me.gbIVMain.Text = "3. Inkrementelle Verbesserung durchführen"
        '
        'dgvIVMain
        '
        Me.dgvIVMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIVMain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmFkt, Me.clmKat, Me.clmErf, Me.clmBemk})
        Me.dgvIVMain.Location = New System.Drawing.Point(52, 30)
        Me.dgvIVMain.Name = "dgvIVMain"
        Me.dgvIVMain.Size = New System.Drawing.Size(695, 247)
        Me.dgvIVMain.TabIndex = 0
        '
        'clmFkt
        '
        Me.clmFkt.HeaderText = "Funktion"
        Me.clmFkt.Name = "clmFkt"
        Me.clmFkt.Width = 300
        '
        'clmKat
        '
        Me.clmKat.HeaderText = "Kategorie"
        Me.clmKat.Name = "clmKat"
        Me.clmKat.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.clmKat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmErf
        '
        Me.clmErf.HeaderText = "Erfüllungsgrad"
        Me.clmErf.Name = "clmErf"
        Me.clmErf.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.clmErf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmBemk
        '
        Me.clmBemk.HeaderText = "Bemerkung"
        Me.clmBemk.Name = "clmBemk"
        Me.clmBemk.Width = 150
        '
        'cmdIVSave
        '
        Me.cmdIVSave.Location = New System.Drawing.Point(3, 457)
        Me.cmdIVSave.Name = "cmdIVSave"
        Me.cmdIVSave.Size = New System.Drawing.Size(69, 23)
        Me.cmdIVSave.TabIndex = 44
        Me.cmdIVSave.Text = "Speichern"
        Me.cmdIVSave.UseVisualStyleBackColor = True
        '
        'gbIVName
        '
        Me.gbIVName.Controls.Add(Me.tbIVName)
        Me.gbIVName.Location = New System.Drawing.Point(3, 27)
        Me.gbIVName.Name = "gbIVName"
        Me.gbIVName.Size = New System.Drawing.Size(804, 49)
        Me.gbIVName.TabIndex = 3
        Me.gbIVName.TabStop = False
        Me.gbIVName.Text = "1. Name der inkrementellen Verbesserung"
        '
        'tbIVName
        '
        Me.tbIVName.Location = New System.Drawing.Point(20, 19)
        Me.tbIVName.Name = "tbIVName"
        Me.tbIVName.Size = New System.Drawing.Size(277, 20)
        Me.tbIVName.TabIndex = 11
        '
        'lbIV
        '
        Me.lbIV.AutoSize = True
        Me.lbIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIV.Location = New System.Drawing.Point(0, 0)
        Me.lbIV.Name = "lbIV"
        Me.lbIV.Size = New System.Drawing.Size(187, 15)
        Me.lbIV.TabIndex = 0
        Me.lbIV.Text = "Inkrementelle Verbesserung"
        '
        'pnlIVAnz
        '
        Me.pnlIVAnz.Controls.Add(Me.cmdIVBack)
        Me.pnlIVAnz.Controls.Add(Me.cmdIVAufg)
        Me.pnlIVAnz.Controls.Add(Me.cmdIVChange)
        Me.pnlIVAnz.Controls.Add(Me.gbIVFAauswAnz)
        Me.pnlIVAnz.Controls.Add(Me.gbIVMainAnz)
        Me.pnlIVAnz.Controls.Add(Me.gbIVNameAnz)
        Me.pnlIVAnz.Controls.Add(Me.lbIVAnz)
        Me.pnlIVAnz.Location = New System.Drawing.Point(257, 325)
        Me.pnlIVAnz.Name = "pnlIVAnz"
        Me.pnlIVAnz.Size = New System.Drawing.Size(199, 18)
        Me.pnlIVAnz.TabIndex = 63
        Me.pnlIVAnz.Visible = False
        '
        'cmdIVBack
        '
        Me.cmdIVBack.Location = New System.Drawing.Point(192, 457)
        Me.cmdIVBack.Name = "cmdIVBack"
        Me.cmdIVBack.Size = New System.Drawing.Size(65, 25)
        Me.cmdIVBack.TabIndex = 59
        Me.cmdIVBack.Text = "Zurück"
        Me.cmdIVBack.UseVisualStyleBackColor = True
        Me.cmdIVBack.Visible = False
        '
        'cmdIVAufg
        '
        Me.cmdIVAufg.Location = New System.Drawing.Point(97, 457)
        Me.cmdIVAufg.Name = "cmdIVAufg"
        Me.cmdIVAufg.Size = New System.Drawing.Size(90, 38)
        Me.cmdIVAufg.TabIndex = 58
        Me.cmdIVAufg.Text = "Aufgabe ableiten"
        Me.cmdIVAufg.UseVisualStyleBackColor = True
        '
        'cmdIVChange
        '
        Me.cmdIVChange.Location = New System.Drawing.Point(3, 457)
        Me.cmdIVChange.Name = "cmdIVChange"
        Me.cmdIVChange.Size = New System.Drawing.Size(90, 39)
        Me.cmdIVChange.TabIndex = 57
        Me.cmdIVChange.Text = "Änderung übernehmen"
        Me.cmdIVChange.UseVisualStyleBackColor = True
        '
        'gbIVFAauswAnz
        '
        Me.gbIVFAauswAnz.Controls.Add(Me.cbIVinhAnz)
        Me.gbIVFAauswAnz.Location = New System.Drawing.Point(3, 82)
        Me.gbIVFAauswAnz.Name = "gbIVFAauswAnz"
        Me.gbIVFAauswAnz.Size = New System.Drawing.Size(804, 61)
        Me.gbIVFAauswAnz.TabIndex = 46
        Me.gbIVFAauswAnz.TabStop = False
        Me.gbIVFAauswAnz.Text = "2. Funktionsanalyse auswählen"
        '
        'cbIVinhAnz
        '
        Me.cbIVinhAnz.FormattingEnabled = True
        Me.cbIVinhAnz.Location = New System.Drawing.Point(20, 26)
        Me.cbIVinhAnz.Name = "cbIVinhAnz"
        Me.cbIVinhAnz.Size = New System.Drawing.Size(277, 21)
        Me.cbIVinhAnz.TabIndex = 0
        '
        'gbIVMainAnz
        '
        Me.gbIVMainAnz.Controls.Add(Me.dgvIVMainAnz)
        Me.gbIVMainAnz.Location = New System.Drawing.Point(3, 149)
        Me.gbIVMainAnz.Name = "gbIVMainAnz"
        Me.gbIVMainAnz.Size = New System.Drawing.Size(804, 302)
        Me.gbIVMainAnz.TabIndex = 45
        Me.gbIVMainAnz.TabStop = False
        Me.gbIVMainAnz.Text = "3. Inkrementelle Verbesserung durchführen"
        '
        'dgvIVMainAnz
        '
        Me.dgvIVMainAnz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIVMainAnz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.dgvIVMainAnz.Location = New System.Drawing.Point(52, 30)
        Me.dgvIVMainAnz.Name = "dgvIVMainAnz"
        Me.dgvIVMainAnz.Size = New System.Drawing.Size(695, 247)
        Me.dgvIVMainAnz.TabIndex = 0
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Funktion"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 300
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Kategorie"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Erfüllungsgrad"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Bemerkung"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 150
        '
        'gbIVNameAnz
        '
        Me.gbIVNameAnz.Controls.Add(Me.tbIVNameAnz)
        Me.gbIVNameAnz.Location = New System.Drawing.Point(3, 27)
        Me.gbIVNameAnz.Name = "gbIVNameAnz"
        Me.gbIVNameAnz.Size = New System.Drawing.Size(804, 49)
        Me.gbIVNameAnz.TabIndex = 3
        Me.gbIVNameAnz.TabStop = False
        Me.gbIVNameAnz.Text = "1. Name der inkrementellen Verbesserung"
        '
        'tbIVNameAnz
        '
        Me.tbIVNameAnz.Location = New System.Drawing.Point(20, 19)
        Me.tbIVNameAnz.Name = "tbIVNameAnz"
        Me.tbIVNameAnz.Size = New System.Drawing.Size(277, 20)
        Me.tbIVNameAnz.TabIndex = 11
        '
        'lbIVAnz
        '
        Me.lbIVAnz.AutoSize = True
        Me.lbIVAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIVAnz.Location = New System.Drawing.Point(0, 0)
        Me.lbIVAnz.Name = "lbIVAnz"
        Me.lbIVAnz.Size = New System.Drawing.Size(187, 15)
        Me.lbIVAnz.TabIndex = 0
        Me.lbIVAnz.Text = "Inkrementelle Verbesserung"
        '
        'pnlWB
        '
        Me.pnlWB.Controls.Add(Me.gbWBFAausw)
        Me.pnlWB.Controls.Add(Me.GroupBox2)
        Me.pnlWB.Controls.Add(Me.cmdWBSave)
        Me.pnlWB.Controls.Add(Me.gbWBName)
        Me.pnlWB.Controls.Add(Me.lbWB)
        Me.pnlWB.Location = New System.Drawing.Point(259, 113)
        Me.pnlWB.Name = "pnlWB"
        Me.pnlWB.Size = New System.Drawing.Size(198, 15)
        Me.pnlWB.TabIndex = 64
        Me.pnlWB.Visible = False
        '
        'gbWBFAausw
        '
        Me.gbWBFAausw.Controls.Add(Me.cbWBinh)
        Me.gbWBFAausw.Location = New System.Drawing.Point(3, 82)
        Me.gbWBFAausw.Name = "gbWBFAausw"
        Me.gbWBFAausw.Size = New System.Drawing.Size(804, 48)
        Me.gbWBFAausw.TabIndex = 46
        Me.gbWBFAausw.TabStop = False
        Me.gbWBFAausw.Text = "2. Funktionsanalyse auswählen"
        '
        'cbWBinh
        '
        Me.cbWBinh.FormattingEnabled = True
        Me.cbWBinh.Location = New System.Drawing.Point(20, 18)
        Me.cbWBinh.Name = "cbWBinh"
        Me.cbWBinh.Size = New System.Drawing.Size(277, 21)
        Me.cbWBinh.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tcBWMain)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 136)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(804, 339)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "3. Wertanalytische Betrachtung durchführen"
        '
        'tcBWMain
        '
        Me.tcBWMain.Controls.Add(Me.tabWBfa)
        Me.tcBWMain.Controls.Add(Me.tabWBKosten)
        Me.tcBWMain.Controls.Add(Me.tbWBgraph)
        Me.tcBWMain.Location = New System.Drawing.Point(6, 19)
        Me.tcBWMain.Name = "tcBWMain"
        Me.tcBWMain.SelectedIndex = 0
        Me.tcBWMain.Size = New System.Drawing.Size(790, 316)
        Me.tcBWMain.TabIndex = 0
        '
        'tabWBfa
        '
        Me.tabWBfa.Controls.Add(Me.dgvWBKosten)
        Me.tabWBfa.Controls.Add(Me.dgvWBMain)
        Me.tabWBfa.Location = New System.Drawing.Point(4, 22)
        Me.tabWBfa.Name = "tabWBfa"
        Me.tabWBfa.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWBfa.Size = New System.Drawing.Size(782, 290)
        Me.tabWBfa.TabIndex = 0
        Me.tabWBfa.Text = "Bewertung und Kosten"
        Me.tabWBfa.UseVisualStyleBackColor = True
        '
        'dgvWBKosten
        '
        Me.dgvWBKosten.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWBKosten.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmKompMat, Me.clmMat, Me.clmMon, Me.clmHerst})
        Me.dgvWBKosten.Location = New System.Drawing.Point(395, 20)
        Me.dgvWBKosten.Name = "dgvWBKosten"
        Me.dgvWBKosten.Size = New System.Drawing.Size(363, 247)
        Me.dgvWBKosten.TabIndex = 5
        '
        'clmKompMat
        '
        Me.clmKompMat.HeaderText = "Komponente"
        Me.clmKompMat.Name = "clmKompMat"
        Me.clmKompMat.Width = 140
        '
        'clmMat
        '
        Me.clmMat.HeaderText = "Material"
        Me.clmMat.Name = "clmMat"
        Me.clmMat.Width = 50
        '
        'clmMon
        '
        Me.clmMon.HeaderText = "Montage"
        Me.clmMon.Name = "clmMon"
        Me.clmMon.Width = 60
        '
        'clmHerst
        '
        Me.clmHerst.HeaderText = "Herstellung"
        Me.clmHerst.Name = "clmHerst"
        Me.clmHerst.Width = 70
        '
        'dgvWBMain
        '
        Me.dgvWBMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWBMain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.clmRang, Me.clmUmrech})
        Me.dgvWBMain.Location = New System.Drawing.Point(21, 20)
        Me.dgvWBMain.Name = "dgvWBMain"
        Me.dgvWBMain.Size = New System.Drawing.Size(343, 247)
        Me.dgvWBMain.TabIndex = 1
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Funktion"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 250
        '
        'clmRang
        '
        Me.clmRang.HeaderText = "Rang"
        Me.clmRang.Name = "clmRang"
        Me.clmRang.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.clmRang.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmRang.Width = 50
        '
        'clmUmrech
        '
        Me.clmUmrech.HeaderText = "invis"
        Me.clmUmrech.Name = "clmUmrech"
        Me.clmUmrech.Visible = False
        '
        'tabWBKosten
        '
        Me.tabWBKosten.Controls.Add(Me.lbWBKostenNorm)
        Me.tabWBKosten.Controls.Add(Me.lbWBFunkNorm)
        Me.tabWBKosten.Controls.Add(Me.dgvWBKostenNorm)
        Me.tabWBKosten.Controls.Add(Me.dgvWBFunkNorm)
        Me.tabWBKosten.Location = New System.Drawing.Point(4, 22)
        Me.tabWBKosten.Name = "tabWBKosten"
        Me.tabWBKosten.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWBKosten.Size = New System.Drawing.Size(782, 290)
        Me.tabWBKosten.TabIndex = 1
        Me.tabWBKosten.Text = "Normierung"
        Me.tabWBKosten.UseVisualStyleBackColor = True
        '
        'lbWBKostenNorm
        '
        Me.lbWBKostenNorm.AutoSize = True
        Me.lbWBKostenNorm.Location = New System.Drawing.Point(392, 21)
        Me.lbWBKostenNorm.Name = "lbWBKostenNorm"
        Me.lbWBKostenNorm.Size = New System.Drawing.Size(89, 13)
        Me.lbWBKostenNorm.TabIndex = 9
        Me.lbWBKostenNorm.Text = "Kosten normieren"
        '
        'lbWBFunkNorm
        '
        Me.lbWBFunkNorm.AutoSize = True
        Me.lbWBFunkNorm.Location = New System.Drawing.Point(18, 21)
        Me.lbWBFunkNorm.Name = "lbWBFunkNorm"
        Me.lbWBFunkNorm.Size = New System.Drawing.Size(97, 13)
        Me.lbWBFunkNorm.TabIndex = 8
        Me.lbWBFunkNorm.Text = "Funktion normieren"
        '
        'dgvWBKostenNorm
        '
        Me.dgvWBKostenNorm.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWBKostenNorm.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.clmNormiertKosten})
        Me.dgvWBKostenNorm.Location = New System.Drawing.Point(395, 37)
        Me.dgvWBKostenNorm.Name = "dgvWBKostenNorm"
        Me.dgvWBKostenNorm.Size = New System.Drawing.Size(363, 230)
        Me.dgvWBKostenNorm.TabIndex = 7
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Komponente"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 200
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Kosten"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'clmNormiertKosten
        '
        Me.clmNormiertKosten.HeaderText = "Normiert"
        Me.clmNormiertKosten.Name = "clmNormiertKosten"
        Me.clmNormiertKosten.Width = 70
        '
        'dgvWBFunkNorm
        '
        Me.dgvWBFunkNorm.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWBFunkNorm.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.clmNormiert})
        Me.dgvWBFunkNorm.Location = New System.Drawing.Point(21, 37)
        Me.dgvWBFunkNorm.Name = "dgvWBFunkNorm"
        Me.dgvWBFunkNorm.Size = New System.Drawing.Size(343, 230)
        Me.dgvWBFunkNorm.TabIndex = 6
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Komponente"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 190
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Rang"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'clmNormiert
        '
        Me.clmNormiert.HeaderText = "Normiert"
        Me.clmNormiert.Name = "clmNormiert"
        Me.clmNormiert.Width = 60
        '
        'tbWBgraph
        '
        Me.tbWBgraph.Controls.Add(Me.plnGraph)
        Me.tbWBgraph.Location = New System.Drawing.Point(4, 22)
        Me.tbWBgraph.Name = "tbWBgraph"
        Me.tbWBgraph.Size = New System.Drawing.Size(782, 290)
        Me.tbWBgraph.TabIndex = 2
        Me.tbWBgraph.Text = "Graphische Darstellung"
        Me.tbWBgraph.UseVisualStyleBackColor = True
        '
        'plnGraph
        '
        Me.plnGraph.Location = New System.Drawing.Point(169, 3)
        Me.plnGraph.Name = "plnGraph"
        Me.plnGraph.Size = New System.Drawing.Size(434, 272)
        Me.plnGraph.TabIndex = 3
        '
        'cmdWBSave
        '
        Me.cmdWBSave.Location = New System.Drawing.Point(3, 481)
        Me.cmdWBSave.Name = "cmdWBSave"
        Me.cmdWBSave.Size = New System.Drawing.Size(69, 23)
        Me.cmdWBSave.TabIndex = 44
        Me.cmdWBSave.Text = "Speichern"
        Me.cmdWBSave.UseVisualStyleBackColor = True
        '
        'gbWBName
        '
        Me.gbWBName.Controls.Add(Me.tbWBName)
        Me.gbWBName.Location = New System.Drawing.Point(3, 27)
        Me.gbWBName.Name = "gbWBName"
        Me.gbWBName.Size = New System.Drawing.Size(804, 49)
        Me.gbWBName.TabIndex = 3
        Me.gbWBName.TabStop = False
        Me.gbWBName.Text = "1. Name der wertanalytischen Betrachtung"
        '
        'tbWBName
        '
        Me.tbWBName.Location = New System.Drawing.Point(20, 19)
        Me.tbWBName.Name = "tbWBName"
        Me.tbWBName.Size = New System.Drawing.Size(277, 20)
        Me.tbWBName.TabIndex = 11
        '
        'lbWB
        '
        Me.lbWB.AutoSize = True
        Me.lbWB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbWB.Location = New System.Drawing.Point(0, 0)
        Me.lbWB.Name = "lbWB"
        Me.lbWB.Size = New System.Drawing.Size(189, 15)
        Me.lbWB.TabIndex = 0
        Me.lbWB.Text = "Wertanalytische Betrachtung"
        '
        'pnlTR
        '
        Me.pnlTR.Controls.Add(Me.gbTRDurchf)
        Me.pnlTR.Controls.Add(Me.gbTRFAausw)
        Me.pnlTR.Controls.Add(Me.cmdTRSave)
        Me.pnlTR.Controls.Add(Me.gbTRName)
        Me.pnlTR.Controls.Add(Me.lbTR)
        Me.pnlTR.Location = New System.Drawing.Point(260, 131)
        Me.pnlTR.Name = "pnlTR"
        Me.pnlTR.Size = New System.Drawing.Size(71, 18)
        Me.pnlTR.TabIndex = 65
        Me.pnlTR.Visible = False
        '
        'gbTRDurchf
        '
        Me.gbTRDurchf.Controls.Add(Me.cmdTRrem)
        Me.gbTRDurchf.Controls.Add(Me.cmdTRadd)
        Me.gbTRDurchf.Controls.Add(Me.lvTR)
        Me.gbTRDurchf.Controls.Add(Me.cbTRNeuerFT)
        Me.gbTRDurchf.Controls.Add(Me.lbTRNeuFT)
        Me.gbTRDurchf.Controls.Add(Me.cbTRrule)
        Me.gbTRDurchf.Controls.Add(Me.lbTRRegel)
        Me.gbTRDurchf.Controls.Add(Me.cbTRFunk)
        Me.gbTRDurchf.Controls.Add(Me.lbTRFunk)
        Me.gbTRDurchf.Controls.Add(Me.lbTRKomp)
        Me.gbTRDurchf.Controls.Add(Me.cbTRKomp)
        Me.gbTRDurchf.Location = New System.Drawing.Point(3, 136)
        Me.gbTRDurchf.Name = "gbTRDurchf"
        Me.gbTRDurchf.Size = New System.Drawing.Size(804, 298)
        Me.gbTRDurchf.TabIndex = 47
        Me.gbTRDurchf.TabStop = False
        Me.gbTRDurchf.Text = "3. Trimm-Algorythmus durchführen"
        '
        'cmdTRrem
        '
        Me.cmdTRrem.Location = New System.Drawing.Point(735, 70)
        Me.cmdTRrem.Name = "cmdTRrem"
        Me.cmdTRrem.Size = New System.Drawing.Size(29, 23)
        Me.cmdTRrem.TabIndex = 10
        Me.cmdTRrem.Text = "-"
        Me.cmdTRrem.UseVisualStyleBackColor = True
        '
        'cmdTRadd
        '
        Me.cmdTRadd.Location = New System.Drawing.Point(616, 41)
        Me.cmdTRadd.Name = "cmdTRadd"
        Me.cmdTRadd.Size = New System.Drawing.Size(29, 23)
        Me.cmdTRadd.TabIndex = 9
        Me.cmdTRadd.Text = "+"
        Me.cmdTRadd.UseVisualStyleBackColor = True
        '
        'lvTR
        '
        Me.lvTR.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clmKomp, Me.Fkt, Me.clmNeu, Me.clmRule})
        Me.lvTR.Location = New System.Drawing.Point(20, 70)
        Me.lvTR.Name = "lvTR"
        Me.lvTR.Size = New System.Drawing.Size(709, 215)
        Me.lvTR.TabIndex = 8
        Me.lvTR.UseCompatibleStateImageBehavior = False
        Me.lvTR.View = System.Windows.Forms.View.Details
        '
        'clmKomp
        '
        Me.clmKomp.Text = "Komponente"
        Me.clmKomp.Width = 204
        '
        'Fkt
        '
        Me.Fkt.Text = "Funktion"
        Me.Fkt.Width = 160
        '
        'clmNeu
        '
        Me.clmNeu.Text = "Neuer Funktionsträger"
        Me.clmNeu.Width = 205
        '
        'clmRule
        '
        Me.clmRule.Text = "Trimmen-Regel"
        Me.clmRule.Width = 136
        '
        'cbTRNeuerFT
        '
        Me.cbTRNeuerFT.FormattingEnabled = True
        Me.cbTRNeuerFT.Location = New System.Drawing.Point(338, 43)
        Me.cbTRNeuerFT.Name = "cbTRNeuerFT"
        Me.cbTRNeuerFT.Size = New System.Drawing.Size(152, 21)
        Me.cbTRNeuerFT.TabIndex = 7
        '
        'lbTRNeuFT
        '
        Me.lbTRNeuFT.AutoSize = True
        Me.lbTRNeuFT.Location = New System.Drawing.Point(335, 27)
        Me.lbTRNeuFT.Name = "lbTRNeuFT"
        Me.lbTRNeuFT.Size = New System.Drawing.Size(115, 13)
        Me.lbTRNeuFT.TabIndex = 6
        Me.lbTRNeuFT.Text = "Neuer Funktionsträger:"
        '
        'cbTRrule
        '
        Me.cbTRrule.FormattingEnabled = True
        Me.cbTRrule.Items.AddRange(New Object() {"Regel A", "Regel B", "Regel C"})
        Me.cbTRrule.Location = New System.Drawing.Point(509, 43)
        Me.cbTRrule.Name = "cbTRrule"
        Me.cbTRrule.Size = New System.Drawing.Size(89, 21)
        Me.cbTRrule.TabIndex = 5
        '
        'lbTRRegel
        '
        Me.lbTRRegel.AutoSize = True
        Me.lbTRRegel.Location = New System.Drawing.Point(506, 27)
        Me.lbTRRegel.Name = "lbTRRegel"
        Me.lbTRRegel.Size = New System.Drawing.Size(81, 13)
        Me.lbTRRegel.TabIndex = 4
        Me.lbTRRegel.Text = "Trimmen-Regel:"
        '
        'cbTRFunk
        '
        Me.cbTRFunk.FormattingEnabled = True
        Me.cbTRFunk.Location = New System.Drawing.Point(203, 43)
        Me.cbTRFunk.Name = "cbTRFunk"
        Me.cbTRFunk.Size = New System.Drawing.Size(116, 21)
        Me.cbTRFunk.TabIndex = 3
        '
        'lbTRFunk
        '
        Me.lbTRFunk.AutoSize = True
        Me.lbTRFunk.Location = New System.Drawing.Point(200, 27)
        Me.lbTRFunk.Name = "lbTRFunk"
        Me.lbTRFunk.Size = New System.Drawing.Size(51, 13)
        Me.lbTRFunk.TabIndex = 2
        Me.lbTRFunk.Text = "Funktion:"
        '
        'lbTRKomp
        '
        Me.lbTRKomp.AutoSize = True
        Me.lbTRKomp.Location = New System.Drawing.Point(17, 27)
        Me.lbTRKomp.Name = "lbTRKomp"
        Me.lbTRKomp.Size = New System.Drawing.Size(70, 13)
        Me.lbTRKomp.TabIndex = 1
        Me.lbTRKomp.Text = "Komponente:"
        '
        'cbTRKomp
        '
        Me.cbTRKomp.FormattingEnabled = True
        Me.cbTRKomp.Location = New System.Drawing.Point(20, 43)
        Me.cbTRKomp.Name = "cbTRKomp"
        Me.cbTRKomp.Size = New System.Drawing.Size(166, 21)
        Me.cbTRKomp.TabIndex = 0
        '
        'gbTRFAausw
        '
        Me.gbTRFAausw.Controls.Add(Me.dgvTRFA)
        Me.gbTRFAausw.Controls.Add(Me.cbTRinh)
        Me.gbTRFAausw.Location = New System.Drawing.Point(3, 82)
        Me.gbTRFAausw.Name = "gbTRFAausw"
        Me.gbTRFAausw.Size = New System.Drawing.Size(804, 48)
        Me.gbTRFAausw.TabIndex = 46
        Me.gbTRFAausw.TabStop = False
        Me.gbTRFAausw.Text = "2. Funktionsanalyse auswählen"
        '
        'dgvTRFA
        '
        Me.dgvTRFA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTRFA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clm1})
        Me.dgvTRFA.Location = New System.Drawing.Point(320, 2)
        Me.dgvTRFA.Name = "dgvTRFA"
        Me.dgvTRFA.Size = New System.Drawing.Size(325, 59)
        Me.dgvTRFA.TabIndex = 1
        Me.dgvTRFA.Visible = False
        '
        'clm1
        '
        Me.clm1.HeaderText = "Column1"
        Me.clm1.Name = "clm1"
        '
        'cbTRinh
        '
        Me.cbTRinh.FormattingEnabled = True
        Me.cbTRinh.Location = New System.Drawing.Point(20, 18)
        Me.cbTRinh.Name = "cbTRinh"
        Me.cbTRinh.Size = New System.Drawing.Size(277, 21)
        Me.cbTRinh.TabIndex = 0
        '
        'cmdTRSave
        '
        Me.cmdTRSave.Location = New System.Drawing.Point(3, 440)
        Me.cmdTRSave.Name = "cmdTRSave"
        Me.cmdTRSave.Size = New System.Drawing.Size(69, 23)
        Me.cmdTRSave.TabIndex = 44
        Me.cmdTRSave.Text = "Speichern"
        Me.cmdTRSave.UseVisualStyleBackColor = True
        '
        'gbTRName
        '
        Me.gbTRName.Controls.Add(Me.tbTRName)
        Me.gbTRName.Location = New System.Drawing.Point(3, 27)
        Me.gbTRName.Name = "gbTRName"
        Me.gbTRName.Size = New System.Drawing.Size(804, 49)
        Me.gbTRName.TabIndex = 3
        Me.gbTRName.TabStop = False
        Me.gbTRName.Text = "1. Name des Trimmens"
        '
        'tbTRName
        '
        Me.tbTRName.Location = New System.Drawing.Point(20, 19)
        Me.tbTRName.Name = "tbTRName"
        Me.tbTRName.Size = New System.Drawing.Size(277, 20)
        Me.tbTRName.TabIndex = 11
        '
        'lbTR
        '
        Me.lbTR.AutoSize = True
        Me.lbTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTR.Location = New System.Drawing.Point(0, 0)
        Me.lbTR.Name = "lbTR"
        Me.lbTR.Size = New System.Drawing.Size(64, 15)
        Me.lbTR.TabIndex = 0
        Me.lbTR.Text = "Trimmen"
        '
        'pnlWBAnz
        '
        Me.pnlWBAnz.Controls.Add(Me.cmdWBBack)
        Me.pnlWBAnz.Controls.Add(Me.cmdWBAufg)
        Me.pnlWBAnz.Controls.Add(Me.cmdWBChange)
        Me.pnlWBAnz.Controls.Add(Me.gbWBFAauswAnz)
        Me.pnlWBAnz.Controls.Add(Me.gbWBdruchfAnz)
        Me.pnlWBAnz.Controls.Add(Me.gbWBNameAnz)
        Me.pnlWBAnz.Controls.Add(Me.lbWBAnz)
        Me.pnlWBAnz.Location = New System.Drawing.Point(256, 344)
        Me.pnlWBAnz.Name = "pnlWBAnz"
        Me.pnlWBAnz.Size = New System.Drawing.Size(190, 18)
        Me.pnlWBAnz.TabIndex = 66
        Me.pnlWBAnz.Visible = False
        '
        'cmdWBBack
        '
        Me.cmdWBBack.Location = New System.Drawing.Point(192, 481)
        Me.cmdWBBack.Name = "cmdWBBack"
        Me.cmdWBBack.Size = New System.Drawing.Size(65, 25)
        Me.cmdWBBack.TabIndex = 59
        Me.cmdWBBack.Text = "Zurück"
        Me.cmdWBBack.UseVisualStyleBackColor = True
        Me.cmdWBBack.Visible = False
        '
        'cmdWBAufg
        '
        Me.cmdWBAufg.Location = New System.Drawing.Point(97, 481)
        Me.cmdWBAufg.Name = "cmdWBAufg"
        Me.cmdWBAufg.Size = New System.Drawing.Size(90, 38)
        Me.cmdWBAufg.TabIndex = 58
        Me.cmdWBAufg.Text = "Aufgabe ableiten"
        Me.cmdWBAufg.UseVisualStyleBackColor = True
        '
        'cmdWBChange
        '
        Me.cmdWBChange.Location = New System.Drawing.Point(3, 481)
        Me.cmdWBChange.Name = "cmdWBChange"
        Me.cmdWBChange.Size = New System.Drawing.Size(90, 39)
        Me.cmdWBChange.TabIndex = 57
        Me.cmdWBChange.Text = "Änderung übernehmen"
        Me.cmdWBChange.UseVisualStyleBackColor = True
        '
        'gbWBFAauswAnz
        '
        Me.gbWBFAauswAnz.Controls.Add(Me.cbWBinhAnz)
        Me.gbWBFAauswAnz.Location = New System.Drawing.Point(3, 82)
        Me.gbWBFAauswAnz.Name = "gbWBFAauswAnz"
        Me.gbWBFAauswAnz.Size = New System.Drawing.Size(804, 48)
    End Sub

End Class
