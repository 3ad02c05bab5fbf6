Partial Public Class Hauptfenster
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'tbpNFDtimeSysVor
        '
        Me.tbpNFDtimeSysVor.Location = New System.Drawing.Point(6, 15)
        Me.tbpNFDtimeSysVor.Name = "tbpNFDtimeSysVor"
        Me.tbpNFDtimeSysVor.Size = New System.Drawing.Size(147, 20)
        Me.tbpNFDtimeSysVor.TabIndex = 15
        Me.tbpNFDtimeSysVor.Text = "Zeitpunkt eingeben"
        '
        'rtbp9FDSysVor
        '
        Me.rtbp9FDSysVor.Enabled = False
        Me.rtbp9FDSysVor.Location = New System.Drawing.Point(6, 37)
        Me.rtbp9FDSysVor.Name = "rtbp9FDSysVor"
        Me.rtbp9FDSysVor.Size = New System.Drawing.Size(248, 73)
        Me.rtbp9FDSysVor.TabIndex = 14
        Me.rtbp9FDSysVor.Text = "Frage: Was kann das <System> zum <Zeitpunkt vor dem Problem> tun, damit das <Prob" & _
    "lem> nicht auftritt?"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.tbpNFDtimeSysNach)
        Me.GroupBox4.Controls.Add(Me.rtbp9FDSysNach)
        Me.GroupBox4.Location = New System.Drawing.Point(541, 136)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(260, 115)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "System-Zukunft"
        '
        'tbpNFDtimeSysNach
        '
        Me.tbpNFDtimeSysNach.Enabled = False
        Me.tbpNFDtimeSysNach.Location = New System.Drawing.Point(8, 15)
        Me.tbpNFDtimeSysNach.Name = "tbpNFDtimeSysNach"
        Me.tbpNFDtimeSysNach.Size = New System.Drawing.Size(147, 20)
        Me.tbpNFDtimeSysNach.TabIndex = 16
        Me.tbpNFDtimeSysNach.Text = "Zeitpunkt eingeben"
        '
        'rtbp9FDSysNach
        '
        Me.rtbp9FDSysNach.Enabled = False
        Me.rtbp9FDSysNach.Location = New System.Drawing.Point(8, 36)
        Me.rtbp9FDSysNach.Name = "rtbp9FDSysNach"
        Me.rtbp9FDSysNach.Size = New System.Drawing.Size(248, 73)
        Me.rtbp9FDSysNach.TabIndex = 6
        Me.rtbp9FDSysNach.Text = "Frage: Zum <Zeitpunkt des existierenden Problems>, was kann das <System> tun, um d" & _
    "as <Oberziel> doch noch zu erfüllen?"
        '
        'gbp9FDSysJetzt
        '
        Me.gbp9FDSysJetzt.Controls.Add(Me.tbpNFDtimeSysJetzt)
        Me.gbp9FDSysJetzt.Controls.Add(Me.rtbp9FDSysJetzt)
        Me.gbp9FDSysJetzt.Location = New System.Drawing.Point(276, 136)
        Me.gbp9FDSysJetzt.Name = "gbp9FDSysJetzt"
        Me.gbp9FDSysJetzt.Size = New System.Drawing.Size(260, 115)
        Me.gbp9FDSysJetzt.TabIndex = 12
        Me.gbp9FDSysJetzt.TabStop = False
        Me.gbp9FDSysJetzt.Text = "System-Gegenwart"
        '
        'tbpNFDtimeSysJetzt
        '
        Me.tbpNFDtimeSysJetzt.Location = New System.Drawing.Point(6, 15)
        Me.tbpNFDtimeSysJetzt.Name = "tbpNFDtimeSysJetzt"
        Me.tbpNFDtimeSysJetzt.Size = New System.Drawing.Size(147, 20)
        Me.tbpNFDtimeSysJetzt.TabIndex = 1
        Me.tbpNFDtimeSysJetzt.Text = "Zeitpunkt eingeben"
        '
        'rtbp9FDSysJetzt
        '
        Me.rtbp9FDSysJetzt.Enabled = False
        Me.rtbp9FDSysJetzt.Location = New System.Drawing.Point(6, 37)
        Me.rtbp9FDSysJetzt.Name = "rtbp9FDSysJetzt"
        Me.rtbp9FDSysJetzt.Size = New System.Drawing.Size(248, 73)
        Me.rtbp9FDSysJetzt.TabIndex = 0
        Me.rtbp9FDSysJetzt.Text = "Frage: Wie kann das <technische System> selbst zum <Zeitpunkt> das <Problem> lösen" & _
    "?"
        '
        'gbpNFDAufgWaehlen
        '
        Me.gbpNFDAufgWaehlen.Controls.Add(Me.lbpNFDAufgew)
        Me.gbpNFDAufgWaehlen.Controls.Add(Me.tbpNFDAufName)
        Me.gbpNFDAufgWaehlen.Controls.Add(Me.cmdpNFDWahl)
        Me.gbpNFDAufgWaehlen.Location = New System.Drawing.Point(3, 75)
        Me.gbpNFDAufgWaehlen.Name = "gbpNFDAufgWaehlen"
        Me.gbpNFDAufgWaehlen.Size = New System.Drawing.Size(807, 47)
        Me.gbpNFDAufgWaehlen.TabIndex = 19
        Me.gbpNFDAufgWaehlen.TabStop = False
        Me.gbpNFDAufgWaehlen.Text = "2. Problemstellung wählen"
        '
        'lbpNFDAufgew
        '
        Me.lbpNFDAufgew.AutoSize = True
        Me.lbpNFDAufgew.Location = New System.Drawing.Point(276, 22)
        Me.lbpNFDAufgew.Name = "lbpNFDAufgew"
        Me.lbpNFDAufgew.Size = New System.Drawing.Size(98, 13)
        Me.lbpNFDAufgew.TabIndex = 4
        Me.lbpNFDAufgew.Text = "Gewählte Aufgabe:"
        '
        'tbpNFDAufName
        '
        Me.tbpNFDAufName.Location = New System.Drawing.Point(380, 19)
        Me.tbpNFDAufName.Name = "tbpNFDAufName"
        Me.tbpNFDAufName.Size = New System.Drawing.Size(242, 20)
        Me.tbpNFDAufName.TabIndex = 3
        '
        'cmdpNFDWahl
        '
        Me.cmdpNFDWahl.Location = New System.Drawing.Point(6, 17)
        Me.cmdpNFDWahl.Name = "cmdpNFDWahl"
        Me.cmdpNFDWahl.Size = New System.Drawing.Size(264, 23)
        Me.cmdpNFDWahl.TabIndex = 1
        Me.cmdpNFDWahl.Text = "Problemstellung wählen/erstellen"
        Me.cmdpNFDWahl.UseVisualStyleBackColor = True
        '
        'gbpNFDName
        '
        Me.gbpNFDName.Controls.Add(Me.tbpNFDName)
        Me.gbpNFDName.Location = New System.Drawing.Point(3, 27)
        Me.gbpNFDName.Name = "gbpNFDName"
        Me.gbpNFDName.Size = New System.Drawing.Size(807, 42)
        Me.gbpNFDName.TabIndex = 18
        Me.gbpNFDName.TabStop = False
        Me.gbpNFDName.Text = "1. Name des problem. 9 Felder Denken"
        '
        'tbpNFDName
        '
        Me.tbpNFDName.Location = New System.Drawing.Point(14, 16)
        Me.tbpNFDName.Name = "tbpNFDName"
        Me.tbpNFDName.Size = New System.Drawing.Size(277, 20)
        Me.tbpNFDName.TabIndex = 10
        '
        'lbpNFDName
        '
        Me.lbpNFDName.AutoSize = True
        Me.lbpNFDName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbpNFDName.Location = New System.Drawing.Point(0, 0)
        Me.lbpNFDName.Name = "lbpNFDName"
        Me.lbpNFDName.Size = New System.Drawing.Size(262, 16)
        Me.lbpNFDName.TabIndex = 0
        Me.lbpNFDName.Text = "Problemorientiertes 9 Felder Denken"
        '
        'pnlSFA
        '
        Me.pnlSFA.Controls.Add(Me.cmdSFASave)
        Me.pnlSFA.Controls.Add(Me.gbSFANeuMod)
        Me.pnlSFA.Controls.Add(Me.gbSFAIntKomp)
        Me.pnlSFA.Controls.Add(Me.gbSFASFM)
        Me.pnlSFA.Controls.Add(Me.gbSFAName)
        Me.pnlSFA.Controls.Add(Me.gbSFAProb)
        Me.pnlSFA.Controls.Add(Me.lbSFA)
        Me.pnlSFA.Location = New System.Drawing.Point(261, 254)
        Me.pnlSFA.Name = "pnlSFA"
        Me.pnlSFA.Size = New System.Drawing.Size(129, 24)
        Me.pnlSFA.TabIndex = 54
        Me.pnlSFA.Visible = False
        '
        'cmdSFASave
        '
        Me.cmdSFASave.Location = New System.Drawing.Point(3, 381)
        Me.cmdSFASave.Name = "cmdSFASave"
        Me.cmdSFASave.Size = New System.Drawing.Size(75, 23)
        Me.cmdSFASave.TabIndex = 42
        Me.cmdSFASave.Text = "Speichern"
        Me.cmdSFASave.UseVisualStyleBackColor = True
        '
        'gbSFANeuMod
        '
        Me.gbSFANeuMod.Controls.Add(Me.Button1)
        Me.gbSFANeuMod.Controls.Add(Me.rtbSFABeschr)
        Me.gbSFANeuMod.Controls.Add(Me.lbSFALsgwae)
        Me.gbSFANeuMod.Controls.Add(Me.cmdSFALinks)
        Me.gbSFANeuMod.Controls.Add(Me.cmdSFARechts)
        Me.gbSFANeuMod.Controls.Add(Me.pbSFALsg)
        Me.gbSFANeuMod.Location = New System.Drawing.Point(223, 181)
        Me.gbSFANeuMod.Name = "gbSFANeuMod"
        Me.gbSFANeuMod.Size = New System.Drawing.Size(584, 194)
        Me.gbSFANeuMod.TabIndex = 46
        Me.gbSFANeuMod.TabStop = False
        Me.gbSFANeuMod.Text = "5. Stoff-Feld der Lösung wählen"
        '
        'rtbSFABeschr
        '
        Me.rtbSFABeschr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbSFABeschr.Enabled = False
        Me.rtbSFABeschr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbSFABeschr.Location = New System.Drawing.Point(254, 35)
        Me.rtbSFABeschr.Name = "rtbSFABeschr"
        Me.rtbSFABeschr.Size = New System.Drawing.Size(290, 148)
        Me.rtbSFABeschr.TabIndex = 9
        Me.rtbSFABeschr.Text = ""
        '
        'lbSFALsgwae
        '
        Me.lbSFALsgwae.AutoSize = True
        Me.lbSFALsgwae.Location = New System.Drawing.Point(20, 22)
        Me.lbSFALsgwae.Name = "lbSFALsgwae"
        Me.lbSFALsgwae.Size = New System.Drawing.Size(24, 13)
        Me.lbSFALsgwae.TabIndex = 6
        Me.lbSFALsgwae.Text = "wer"
        '
        'cmdSFALinks
        '
        Me.cmdSFALinks.Image = My.Resources.Resources.weg
        Me.cmdSFALinks.Location = New System.Drawing.Point(24, 97)
        Me.cmdSFALinks.Name = "cmdSFALinks"
        Me.cmdSFALinks.Size = New System.Drawing.Size(18, 19)
        Me.cmdSFALinks.TabIndex = 2
        Me.cmdSFALinks.UseVisualStyleBackColor = True
        '
        'cmdSFARechts
        '
        Me.cmdSFARechts.Image = My.Resources.Resources.zu
        Me.cmdSFARechts.Location = New System.Drawing.Point(191, 97)
        Me.cmdSFARechts.Name = "cmdSFARechts"
        Me.cmdSFARechts.Size = New System.Drawing.Size(18, 19)
        Me.cmdSFARechts.TabIndex = 2
        Me.cmdSFARechts.UseVisualStyleBackColor = True
        '
        'pbSFALsg
        '
        Me.pbSFALsg.Location = New System.Drawing.Point(48, 38)
        Me.pbSFALsg.Name = "pbSFALsg"
        Me.pbSFALsg.Size = New System.Drawing.Size(137, 137)
        Me.pbSFALsg.TabIndex = 0
        Me.pbSFALsg.TabStop = False
        '
        'gbSFAIntKomp
        '
        Me.gbSFAIntKomp.Controls.Add(Me.lbSFAS2)
        Me.gbSFAIntKomp.Controls.Add(Me.tbSFAS2)
        Me.gbSFAIntKomp.Controls.Add(Me.lbSFAS1)
        Me.gbSFAIntKomp.Controls.Add(Me.tbSFAS1)
        Me.gbSFAIntKomp.Controls.Add(Me.lbSFAF)
        Me.gbSFAIntKomp.Controls.Add(Me.tbSFAF)
        Me.gbSFAIntKomp.Location = New System.Drawing.Point(3, 128)
        Me.gbSFAIntKomp.Name = "gbSFAIntKomp"
        Me.gbSFAIntKomp.Size = New System.Drawing.Size(804, 47)
        Me.gbSFAIntKomp.TabIndex = 5
        Me.gbSFAIntKomp.TabStop = False
        Me.gbSFAIntKomp.Text = "3. Interagierende Komponenten festlegen"
        '
        'lbSFAS2
        '
        Me.lbSFAS2.AutoSize = True
        Me.lbSFAS2.Location = New System.Drawing.Point(553, 22)
        Me.lbSFAS2.Name = "lbSFAS2"
        Me.lbSFAS2.Size = New System.Drawing.Size(23, 13)
        Me.lbSFAS2.TabIndex = 19
        Me.lbSFAS2.Text = "S2:"
        '
        'tbSFAS2
        '
        Me.tbSFAS2.Location = New System.Drawing.Point(579, 19)
        Me.tbSFAS2.Name = "tbSFAS2"
        Me.tbSFAS2.Size = New System.Drawing.Size(215, 20)
        Me.tbSFAS2.TabIndex = 18
        '
        'lbSFAS1
        '
        Me.lbSFAS1.AutoSize = True
        Me.lbSFAS1.Location = New System.Drawing.Point(274, 22)
        Me.lbSFAS1.Name = "lbSFAS1"
        Me.lbSFAS1.Size = New System.Drawing.Size(23, 13)
        Me.lbSFAS1.TabIndex = 17
        Me.lbSFAS1.Text = "S1:"
        '
        'tbSFAS1
        '
        Me.tbSFAS1.Location = New System.Drawing.Point(300, 19)
        Me.tbSFAS1.Name = "tbSFAS1"
        Me.tbSFAS1.Size = New System.Drawing.Size(215, 20)
        Me.tbSFAS1.TabIndex = 16
        '
        'lbSFAF
        '
        Me.lbSFAF.AutoSize = True
        Me.lbSFAF.Location = New System.Drawing.Point(11, 22)
        Me.lbSFAF.Name = "lbSFAF"
        Me.lbSFAF.Size = New System.Drawing.Size(16, 13)
        Me.lbSFAF.TabIndex = 15
        Me.lbSFAF.Text = "F:"
        '
        'tbSFAF
        '
        Me.tbSFAF.Location = New System.Drawing.Point(30, 19)
        Me.tbSFAF.Name = "tbSFAF"
        Me.tbSFAF.Size = New System.Drawing.Size(215, 20)
        Me.tbSFAF.TabIndex = 14
        '
        'gbSFASFM
        '
        Me.gbSFASFM.Controls.Add(Me.lbSFAGewName)
        Me.gbSFASFM.Controls.Add(Me.lbSFAGew)
        Me.gbSFASFM.Controls.Add(Me.cmdSFA4Links)
        Me.gbSFASFM.Controls.Add(Me.cmdSFA4Rechts)
        Me.gbSFASFM.Controls.Add(Me.pbSFASFM1)
        Me.gbSFASFM.Location = New System.Drawing.Point(3, 181)
        Me.gbSFASFM.Name = "gbSFASFM"
        Me.gbSFASFM.Size = New System.Drawing.Size(209, 194)
        Me.gbSFASFM.TabIndex = 45
        Me.gbSFASFM.TabStop = False
        Me.gbSFASFM.Text = "4. Stoff-Feld-Modell zuordnen"
        '
        'lbSFAGewName
        '
        Me.lbSFAGewName.AutoSize = True
        Me.lbSFAGewName.Location = New System.Drawing.Point(22, 34)
        Me.lbSFAGewName.Name = "lbSFAGewName"
        Me.lbSFAGewName.Size = New System.Drawing.Size(39, 13)
        Me.lbSFAGewName.TabIndex = 10
        Me.lbSFAGewName.Text = "Label1"
        '
        'lbSFAGew
        '
        Me.lbSFAGew.AutoSize = True
        Me.lbSFAGew.Location = New System.Drawing.Point(46, 16)
        Me.lbSFAGew.Name = "lbSFAGew"
        Me.lbSFAGew.Size = New System.Drawing.Size(115, 13)
        Me.lbSFAGew.TabIndex = 9
        Me.lbSFAGew.Text = "Gewähltes S/F-Modell:"
        '
        'cmdSFA4Links
        '
        Me.cmdSFA4Links.Image = My.Resources.Resources.weg
        Me.cmdSFA4Links.Location = New System.Drawing.Point(14, 98)
        Me.cmdSFA4Links.Name = "cmdSFA4Links"
        Me.cmdSFA4Links.Size = New System.Drawing.Size(18, 19)
        Me.cmdSFA4Links.TabIndex = 7
        Me.cmdSFA4Links.UseVisualStyleBackColor = True
        '
        'cmdSFA4Rechts
        '
        Me.cmdSFA4Rechts.Image = My.Resources.Resources.zu
        Me.cmdSFA4Rechts.Location = New System.Drawing.Point(181, 98)
        Me.cmdSFA4Rechts.Name = "cmdSFA4Rechts"
        Me.cmdSFA4Rechts.Size = New System.Drawing.Size(18, 19)
        Me.cmdSFA4Rechts.TabIndex = 6
        Me.cmdSFA4Rechts.UseVisualStyleBackColor = True
        '
        'pbSFASFM1
        '
        Me.pbSFASFM1.Image = My.Resources.Resources.A1
        Me.pbSFASFM1.Location = New System.Drawing.Point(36, 53)
        Me.pbSFASFM1.Name = "pbSFASFM1"
        Me.pbSFASFM1.Size = New System.Drawing.Size(139, 113)
        Me.pbSFASFM1.TabIndex = 5
        Me.pbSFASFM1.TabStop = False
        '
        'gbSFAName
        '
        Me.gbSFAName.Controls.Add(Me.tbSFAName)
        Me.gbSFAName.Location = New System.Drawing.Point(3, 27)
        Me.gbSFAName.Name = "gbSFAName"
        Me.gbSFAName.Size = New System.Drawing.Size(804, 42)
        Me.gbSFAName.TabIndex = 19
        Me.gbSFAName.TabStop = False
        Me.gbSFAName.Text = "1. Name der Stoff-Feld-Anaylse"
        '
        'tbSFAName
        '
        Me.tbSFAName.Location = New System.Drawing.Point(14, 16)
        Me.tbSFAName.Name = "tbSFAName"
        Me.tbSFAName.Size = New System.Drawing.Size(277, 20)
        Me.tbSFAName.TabIndex = 10
        '
        'gbSFAProb
        '
        Me.gbSFAProb.Controls.Add(Me.lbSFAGewählt)
        Me.gbSFAProb.Controls.Add(Me.tbSFABezeichnung)
        Me.gbSFAProb.Controls.Add(Me.cmdSFANewProb)
        Me.gbSFAProb.Location = New System.Drawing.Point(3, 75)
        Me.gbSFAProb.Name = "gbSFAProb"
        Me.gbSFAProb.Size = New System.Drawing.Size(634, 47)
        Me.gbSFAProb.TabIndex = 18
        Me.gbSFAProb.TabStop = False
        Me.gbSFAProb.Text = "2. Problemstellung wählen"
        '
        'lbSFAGewählt
        '
        Me.lbSFAGewählt.AutoSize = True
        Me.lbSFAGewählt.Location = New System.Drawing.Point(276, 22)
        Me.lbSFAGewählt.Name = "lbSFAGewählt"
        Me.lbSFAGewählt.Size = New System.Drawing.Size(98, 13)
        Me.lbSFAGewählt.TabIndex = 4
        Me.lbSFAGewählt.Text = "Gewählte Aufgabe:"
        '
        'tbSFABezeichnung
        '
        Me.tbSFABezeichnung.Location = New System.Drawing.Point(380, 19)
        Me.tbSFABezeichnung.Name = "tbSFABezeichnung"
        Me.tbSFABezeichnung.Size = New System.Drawing.Size(242, 20)
        Me.tbSFABezeichnung.TabIndex = 3
        '
        'cmdSFANewProb
        '
        Me.cmdSFANewProb.Location = New System.Drawing.Point(6, 17)
        Me.cmdSFANewProb.Name = "cmdSFANewProb"
        Me.cmdSFANewProb.Size = New System.Drawing.Size(264, 23)
        Me.cmdSFANewProb.TabIndex = 1
        Me.cmdSFANewProb.Text = "Problemstellung wählen/erstellen"
        Me.cmdSFANewProb.UseVisualStyleBackColor = True
        '
        'lbSFA
        '
        Me.lbSFA.AutoSize = True
        Me.lbSFA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSFA.Location = New System.Drawing.Point(0, 0)
        Me.lbSFA.Name = "lbSFA"
        Me.lbSFA.Size = New System.Drawing.Size(123, 15)
        Me.lbSFA.TabIndex = 0
        Me.lbSFA.Text = "Stoff-Feld-Analyse"
        '
        'pnl9FD
        '
        Me.pnl9FD.Controls.Add(Me.cmdPFDSave)
        Me.pnl9FD.Controls.Add(Me.gbNFDName)
        Me.pnl9FD.Controls.Add(Me.gbNFD)
        Me.pnl9FD.Controls.Add(Me.lbNFD)
        Me.pnl9FD.Location = New System.Drawing.Point(261, 49)
        Me.pnl9FD.Name = "pnl9FD"
        Me.pnl9FD.Size = New System.Drawing.Size(125, 23)
        Me.pnl9FD.TabIndex = 55
        Me.pnl9FD.Visible = False
        '
        'cmdPFDSave
        '
        Me.cmdPFDSave.Location = New System.Drawing.Point(3, 490)
        Me.cmdPFDSave.Name = "cmdPFDSave"
        Me.cmdPFDSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdPFDSave.TabIndex = 43
        Me.cmdPFDSave.Text = "Speichern"
        Me.cmdPFDSave.UseVisualStyleBackColor = True
        '
        'gbNFDName
        '
        Me.gbNFDName.Controls.Add(Me.tbNFDName)
        Me.gbNFDName.Location = New System.Drawing.Point(3, 27)
        Me.gbNFDName.Name = "gbNFDName"
        Me.gbNFDName.Size = New System.Drawing.Size(804, 49)
        Me.gbNFDName.TabIndex = 3
        Me.gbNFDName.TabStop = False
        Me.gbNFDName.Text = "1. Name des 9 Felder Denken"
        '
        'tbNFDName
        '
        Me.tbNFDName.Location = New System.Drawing.Point(20, 19)
        Me.tbNFDName.Name = "tbNFDName"
        Me.tbNFDName.Size = New System.Drawing.Size(277, 20)
        Me.tbNFDName.TabIndex = 11
        '
        'gbNFD
        '
        Me.gbNFD.Controls.Add(Me.gbNFDSubNach)
        Me.gbNFD.Controls.Add(Me.gbNFDSysVor)
        Me.gbNFD.Controls.Add(Me.gbNFDSubJetzt)
        Me.gbNFD.Controls.Add(Me.gbNFDSubVor)
        Me.gbNFD.Controls.Add(Me.gbNFDSysNach)
        Me.gbNFD.Controls.Add(Me.gbNFDSysJetzt)
        Me.gbNFD.Controls.Add(Me.gbNFDSuperNach)
        Me.gbNFD.Controls.Add(Me.gbNFDSuperJetzt)
        Me.gbNFD.Controls.Add(Me.gbNFDSuperVor)
        Me.gbNFD.Location = New System.Drawing.Point(3, 76)
        Me.gbNFD.Name = "gbNFD"
        Me.gbNFD.Size = New System.Drawing.Size(804, 408)
        Me.gbNFD.TabIndex = 1
        Me.gbNFD.TabStop = False
        Me.gbNFD.Text = "2. 9 Felder Denken ausfüllen"
        '
        'gbNFDSubNach
        '
        Me.gbNFDSubNach.Controls.Add(Me.lbNFDSubNach)
        Me.gbNFDSubNach.Controls.Add(Me.rtbNFDSubNach)
        Me.gbNFDSubNach.Location = New System.Drawing.Point(538, 275)
        Me.gbNFDSubNach.Name = "gbNFDSubNach"
        Me.gbNFDSubNach.Size = New System.Drawing.Size(260, 128)
        Me.gbNFDSubNach.TabIndex = 1
        Me.gbNFDSubNach.TabStop = False
        Me.gbNFDSubNach.Text = "Subsystem-Zukunft"
        '
        'lbNFDSubNach
        '
        Me.lbNFDSubNach.AutoSize = True
        Me.lbNFDSubNach.Location = New System.Drawing.Point(11, 23)
        Me.lbNFDSubNach.Name = "lbNFDSubNach"
        Me.lbNFDSubNach.Size = New System.Drawing.Size(99, 13)
        Me.lbNFDSubNach.TabIndex = 2
        Me.lbNFDSubNach.Text = "Zeitpunkt eingeben"
        '
        'rtbNFDSubNach
        '
        Me.rtbNFDSubNach.Enabled = False
        Me.rtbNFDSubNach.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSubNach.Name = "rtbNFDSubNach"
        Me.rtbNFDSubNach.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSubNach.TabIndex = 0
        Me.rtbNFDSubNach.Text = "Hinweis:" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie könnte das Subsystem in x Jahren aussehen?"
        '
        'gbNFDSysVor
        '
        Me.gbNFDSysVor.Controls.Add(Me.tbNFDVor)
        Me.gbNFDSysVor.Controls.Add(Me.rtbNFDSysVor)
        Me.gbNFDSysVor.Location = New System.Drawing.Point(6, 145)
        Me.gbNFDSysVor.Name = "gbNFDSysVor"
        Me.gbNFDSysVor.Size = New System.Drawing.Size(260, 129)
        Me.gbNFDSysVor.TabIndex = 1
        Me.gbNFDSysVor.TabStop = False
        Me.gbNFDSysVor.Text = "System-Vergangenheit"
        '
        'tbNFDVor
        '
        Me.tbNFDVor.Enabled = False
        Me.tbNFDVor.Location = New System.Drawing.Point(14, 16)
        Me.tbNFDVor.Name = "tbNFDVor"
        Me.tbNFDVor.Size = New System.Drawing.Size(100, 20)
        Me.tbNFDVor.TabIndex = 1
        Me.tbNFDVor.Text = "Zeitpunkt eingeben"
        '
        'rtbNFDSysVor
        '
        Me.rtbNFDSysVor.Enabled = False
        Me.rtbNFDSysVor.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSysVor.Name = "rtbNFDSysVor"
        Me.rtbNFDSysVor.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSysVor.TabIndex = 0
        Me.rtbNFDSysVor.Text = "Hinweise:" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie sah das System vor x Jahren aus? Legen Sie sich a" & _
    "uf das Inkrement x fest!" & Global.Microsoft.VisualBasic.ChrW(10) & "Was waren der Vorläufer des Systems?"
        '
        'gbNFDSubJetzt
        '
        Me.gbNFDSubJetzt.Controls.Add(Me.lbNFDSubJetzt)
        Me.gbNFDSubJetzt.Controls.Add(Me.rtbNFDSubJetzt)
        Me.gbNFDSubJetzt.Location = New System.Drawing.Point(272, 275)
        Me.gbNFDSubJetzt.Name = "gbNFDSubJetzt"
        Me.gbNFDSubJetzt.Size = New System.Drawing.Size(260, 128)
        Me.gbNFDSubJetzt.TabIndex = 1
        Me.gbNFDSubJetzt.TabStop = False
        Me.gbNFDSubJetzt.Text = "Subsystem-Gegenwart"
        '
        'lbNFDSubJetzt
        '
        Me.lbNFDSubJetzt.AutoSize = True
        Me.lbNFDSubJetzt.Location = New System.Drawing.Point(11, 23)
        Me.lbNFDSubJetzt.Name = "lbNFDSubJetzt"
        Me.lbNFDSubJetzt.Size = New System.Drawing.Size(99, 13)
        Me.lbNFDSubJetzt.TabIndex = 2
        Me.lbNFDSubJetzt.Text = "Zeitpunkt eingeben"
        '
        'rtbNFDSubJetzt
        '
        Me.rtbNFDSubJetzt.Enabled = False
        Me.rtbNFDSubJetzt.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSubJetzt.Name = "rtbNFDSubJetzt"
        Me.rtbNFDSubJetzt.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSubJetzt.TabIndex = 0
        Me.rtbNFDSubJetzt.Text = "Hinweise:" & Global.Microsoft.VisualBasic.ChrW(10) & "Aus welchen Baugruppen und Bauteilen besteht das System?" & Global.Microsoft.VisualBasic.ChrW(10) & "Welche M" & _
    "aterialien, Formen, Ausprägungen, Parameter werden verwendet?"
        '
        'gbNFDSubVor
        '
        Me.gbNFDSubVor.Controls.Add(Me.lbNFDSubVor)
        Me.gbNFDSubVor.Controls.Add(Me.rtbNFDSubVor)
        Me.gbNFDSubVor.Location = New System.Drawing.Point(6, 275)
        Me.gbNFDSubVor.Name = "gbNFDSubVor"
        Me.gbNFDSubVor.Size = New System.Drawing.Size(260, 128)
        Me.gbNFDSubVor.TabIndex = 1
        Me.gbNFDSubVor.TabStop = False
        Me.gbNFDSubVor.Text = "Subsystem-Vergangenheit"
        '
        'lbNFDSubVor
        '
        Me.lbNFDSubVor.AutoSize = True
        Me.lbNFDSubVor.Location = New System.Drawing.Point(11, 23)
        Me.lbNFDSubVor.Name = "lbNFDSubVor"
        Me.lbNFDSubVor.Size = New System.Drawing.Size(99, 13)
        Me.lbNFDSubVor.TabIndex = 2
        Me.lbNFDSubVor.Text = "Zeitpunkt eingeben"
        '
        'rtbNFDSubVor
        '
        Me.rtbNFDSubVor.Enabled = False
        Me.rtbNFDSubVor.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSubVor.Name = "rtbNFDSubVor"
        Me.rtbNFDSubVor.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSubVor.TabIndex = 0
        Me.rtbNFDSubVor.Text = "Hinweise:" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie sah das Subsystem vor x Jahren aus? Verwenden Sie " & _
    "das gleiche Inkrement wie beim System-Vergangenheit!" & Global.Microsoft.VisualBasic.ChrW(10) & "Was war d" & _
    "er Vorläufer des Subsystems?"
        '
        'gbNFDSysNach
        '
        Me.gbNFDSysNach.Controls.Add(Me.tbNFDNach)
        Me.gbNFDSysNach.Controls.Add(Me.rtbNFDSysNach)
        Me.gbNFDSysNach.Location = New System.Drawing.Point(538, 145)
        Me.gbNFDSysNach.Name = "gbNFDSysNach"
        Me.gbNFDSysNach.Size = New System.Drawing.Size(260, 129)
        Me.gbNFDSysNach.TabIndex = 1
        Me.gbNFDSysNach.TabStop = False
        Me.gbNFDSysNach.Text = "System-Zukunft"
        '
        'tbNFDNach
        '
        Me.tbNFDNach.Enabled = False
        Me.tbNFDNach.Location = New System.Drawing.Point(14, 16)
        Me.tbNFDNach.Name = "tbNFDNach"
        Me.tbNFDNach.Size = New System.Drawing.Size(100, 20)
        Me.tbNFDNach.TabIndex = 1
        Me.tbNFDNach.Text = "Zeitpunkt eingeben"
        '
        'rtbNFDSysNach
        '
        Me.rtbNFDSysNach.Enabled = False
        Me.rtbNFDSysNach.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSysNach.Name = "rtbNFDSysNach"
        Me.rtbNFDSysNach.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSysNach.TabIndex = 0
        Me.rtbNFDSysNach.Text = "Hinweis:" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie könnte das System in x Jahren aussehen?"
        '
        'gbNFDSysJetzt
        '
        Me.gbNFDSysJetzt.Controls.Add(Me.tbNFDJetzt)
        Me.gbNFDSysJetzt.Controls.Add(Me.rtbNFDSysJetzt)
        Me.gbNFDSysJetzt.Location = New System.Drawing.Point(272, 145)
        Me.gbNFDSysJetzt.Name = "gbNFDSysJetzt"
        Me.gbNFDSysJetzt.Size = New System.Drawing.Size(260, 129)
        Me.gbNFDSysJetzt.TabIndex = 1
        Me.gbNFDSysJetzt.TabStop = False
        Me.gbNFDSysJetzt.Text = "System-Gegenwart"
        '
        'tbNFDJetzt
        '
        Me.tbNFDJetzt.Location = New System.Drawing.Point(14, 16)
        Me.tbNFDJetzt.Name = "tbNFDJetzt"
        Me.tbNFDJetzt.Size = New System.Drawing.Size(100, 20)
        Me.tbNFDJetzt.TabIndex = 1
        Me.tbNFDJetzt.Text = "Zeitpunkt eingeben"
        '
        'rtbNFDSysJetzt
        '
        Me.rtbNFDSysJetzt.Enabled = False
        Me.rtbNFDSysJetzt.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSysJetzt.Name = "rtbNFDSysJetzt"
        Me.rtbNFDSysJetzt.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSysJetzt.TabIndex = 0
        Me.rtbNFDSysJetzt.Text = "Hinweise:" & Global.Microsoft.VisualBasic.ChrW(10) & "Eindeutiger Name des technischen Systems, das Gegenst" & _
    "and der Untersuchung ist." & Global.Microsoft.VisualBasic.ChrW(10) & "Was wollen Sie untersuchen?"
        '
        'gbNFDSuperNach
        '
        Me.gbNFDSuperNach.Controls.Add(Me.lbNFDSuperNach)
        Me.gbNFDSuperNach.Controls.Add(Me.rtbNFDSuperNach)
        Me.gbNFDSuperNach.Location = New System.Drawing.Point(538, 15)
        Me.gbNFDSuperNach.Name = "gbNFDSuperNach"
        Me.gbNFDSuperNach.Size = New System.Drawing.Size(260, 129)
        Me.gbNFDSuperNach.TabIndex = 1
        Me.gbNFDSuperNach.TabStop = False
        Me.gbNFDSuperNach.Text = "Supersystem-Zukunft"
        '
        'lbNFDSuperNach
        '
        Me.lbNFDSuperNach.AutoSize = True
        Me.lbNFDSuperNach.Location = New System.Drawing.Point(11, 23)
        Me.lbNFDSuperNach.Name = "lbNFDSuperNach"
        Me.lbNFDSuperNach.Size = New System.Drawing.Size(99, 13)
        Me.lbNFDSuperNach.TabIndex = 2
        Me.lbNFDSuperNach.Text = "Zeitpunkt eingeben"
        '
        'rtbNFDSuperNach
        '
        Me.rtbNFDSuperNach.Enabled = False
        Me.rtbNFDSuperNach.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSuperNach.Name = "rtbNFDSuperNach"
        Me.rtbNFDSuperNach.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSuperNach.TabIndex = 0
        Me.rtbNFDSuperNach.Text = "Hinweis:" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie könnte das Supersystem in x Jahren aussehen?"
        '
        'gbNFDSuperJetzt
        '
        Me.gbNFDSuperJetzt.Controls.Add(Me.lbNFDSuperJetzt)
        Me.gbNFDSuperJetzt.Controls.Add(Me.rtbNFDSuperJetzt)
        Me.gbNFDSuperJetzt.Location = New System.Drawing.Point(272, 15)
        Me.gbNFDSuperJetzt.Name = "gbNFDSuperJetzt"
        Me.gbNFDSuperJetzt.Size = New System.Drawing.Size(260, 129)
        Me.gbNFDSuperJetzt.TabIndex = 1
        Me.gbNFDSuperJetzt.TabStop = False
        Me.gbNFDSuperJetzt.Text = "Supersystem-Gegenwart"
        '
        'lbNFDSuperJetzt
        '
        Me.lbNFDSuperJetzt.AutoSize = True
        Me.lbNFDSuperJetzt.Location = New System.Drawing.Point(12, 23)
        Me.lbNFDSuperJetzt.Name = "lbNFDSuperJetzt"
        Me.lbNFDSuperJetzt.Size = New System.Drawing.Size(99, 13)
        Me.lbNFDSuperJetzt.TabIndex = 1
        Me.lbNFDSuperJetzt.Text = "Zeitpunkt eingeben"
        '
        'rtbNFDSuperJetzt
        '
        Me.rtbNFDSuperJetzt.Enabled = False
        Me.rtbNFDSuperJetzt.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSuperJetzt.Name = "rtbNFDSuperJetzt"
        Me.rtbNFDSuperJetzt.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSuperJetzt.TabIndex = 0
        Me.rtbNFDSuperJetzt.Text = "Hinweise:" & Global.Microsoft.VisualBasic.ChrW(10) & "Was umgibt das System?" & Global.Microsoft.VisualBasic.ChrW(10) & "Mit welchen Systemen steht mein S" & _
    "ystem in Kontakt?" & Global.Microsoft.VisualBasic.ChrW(10) & "Welcher Teil der Umwelt beeinflusst mein System?"
        '
        'gbNFDSuperVor
        '
        Me.gbNFDSuperVor.Controls.Add(Me.lbNFDSuperVor)
        Me.gbNFDSuperVor.Controls.Add(Me.rtbNFDSuperVor)
        Me.gbNFDSuperVor.Location = New System.Drawing.Point(6, 15)
        Me.gbNFDSuperVor.Name = "gbNFDSuperVor"
        Me.gbNFDSuperVor.Size = New System.Drawing.Size(260, 129)
        Me.gbNFDSuperVor.TabIndex = 0
        Me.gbNFDSuperVor.TabStop = False
        Me.gbNFDSuperVor.Text = "Supersystem-Vergangenheit"
        '
        'lbNFDSuperVor
        '
        Me.lbNFDSuperVor.AutoSize = True
        Me.lbNFDSuperVor.Location = New System.Drawing.Point(11, 23)
        Me.lbNFDSuperVor.Name = "lbNFDSuperVor"
        Me.lbNFDSuperVor.Size = New System.Drawing.Size(99, 13)
        Me.lbNFDSuperVor.TabIndex = 1
        Me.lbNFDSuperVor.Text = "Zeitpunkt eingeben"
        '
        'rtbNFDSuperVor
        '
        Me.rtbNFDSuperVor.Enabled = False
        Me.rtbNFDSuperVor.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSuperVor.Name = "rtbNFDSuperVor"
        Me.rtbNFDSuperVor.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSuperVor.TabIndex = 0
        Me.rtbNFDSuperVor.Text = "Hinweise:" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie sah das Supersystem vor x Jahren aus? Verwenden Si" & _
    "e das gleiche Inkrement wie beim System-Vergangenheit!" & Global.Microsoft.VisualBasic.ChrW(10) & "Was wa" & _
    "r der Vorläufer des Supersystems?"
        '
        'lbNFD
        '
        Me.lbNFD.AutoSize = True
        Me.lbNFD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNFD.Location = New System.Drawing.Point(0, 0)
        Me.lbNFD.Name = "lbNFD"
        Me.lbNFD.Size = New System.Drawing.Size(113, 15)
        Me.lbNFD.TabIndex = 0
        Me.lbNFD.Text = "9 Felder Denken"
        '
        'pnl9FDAnz
        '
        Me.pnl9FDAnz.Controls.Add(Me.cmdNFDBack)
        Me.pnl9FDAnz.Controls.Add(Me.cmdNFDAufg)
        Me.pnl9FDAnz.Controls.Add(Me.cmdNFDChange)
        Me.pnl9FDAnz.Controls.Add(Me.gbNFDNameAnz)
        Me.pnl9FDAnz.Controls.Add(Me.gbNFDAnz)
        Me.pnl9FDAnz.Controls.Add(Me.lbNFDAnz)
        Me.pnl9FDAnz.Location = New System.Drawing.Point(259, 282)
        Me.pnl9FDAnz.Name = "pnl9FDAnz"
        Me.pnl9FDAnz.Size = New System.Drawing.Size(125, 21)
        Me.pnl9FDAnz.TabIndex = 56
        Me.pnl9FDAnz.Visible = False
        '
        'cmdNFDBack
        '
        Me.cmdNFDBack.Location = New System.Drawing.Point(192, 487)
        Me.cmdNFDBack.Name = "cmdNFDBack"
        Me.cmdNFDBack.Size = New System.Drawing.Size(65, 25)
        Me.cmdNFDBack.TabIndex = 56
        Me.cmdNFDBack.Text = "Zurück"
        Me.cmdNFDBack.UseVisualStyleBackColor = True
        Me.cmdNFDBack.Visible = False
        '
        'cmdNFDAufg
        '
        Me.cmdNFDAufg.Location = New System.Drawing.Point(97, 487)
        Me.cmdNFDAufg.Name = "cmdNFDAufg"
        Me.cmdNFDAufg.Size = New System.Drawing.Size(90, 38)
        Me.cmdNFDAufg.TabIndex = 55
        Me.cmdNFDAufg.Text = "Aufgabe ableiten"
        Me.cmdNFDAufg.UseVisualStyleBackColor = True
        '
        'cmdNFDChange
        '
        Me.cmdNFDChange.Location = New System.Drawing.Point(3, 487)
        Me.cmdNFDChange.Name = "cmdNFDChange"
        Me.cmdNFDChange.Size = New System.Drawing.Size(90, 39)
        Me.cmdNFDChange.TabIndex = 54
        Me.cmdNFDChange.Text = "Änderung übernehmen"
        Me.cmdNFDChange.UseVisualStyleBackColor = True
        '
        'gbNFDNameAnz
        '
        Me.gbNFDNameAnz.Controls.Add(Me.tbNFDNameAnz)
        Me.gbNFDNameAnz.Location = New System.Drawing.Point(3, 27)
        Me.gbNFDNameAnz.Name = "gbNFDNameAnz"
        Me.gbNFDNameAnz.Size = New System.Drawing.Size(804, 49)
        Me.gbNFDNameAnz.TabIndex = 3
        Me.gbNFDNameAnz.TabStop = False
        Me.gbNFDNameAnz.Text = "1. Name des 9 Felder Denken"
        '
        'tbNFDNameAnz
        '
        Me.tbNFDNameAnz.Location = New System.Drawing.Point(20, 19)
        Me.tbNFDNameAnz.Name = "tbNFDNameAnz"
        Me.tbNFDNameAnz.Size = New System.Drawing.Size(277, 20)
        Me.tbNFDNameAnz.TabIndex = 11
        '
        'gbNFDAnz
        '
        Me.gbNFDAnz.Controls.Add(Me.gbNFDSubNachAnz)
        Me.gbNFDAnz.Controls.Add(Me.gbNFDSysVorAnz)
        Me.gbNFDAnz.Controls.Add(Me.gbNFDSubJetztAnz)
        Me.gbNFDAnz.Controls.Add(Me.gbNFDSubVorAnz)
        Me.gbNFDAnz.Controls.Add(Me.gbNFDSysNachAnz)
        Me.gbNFDAnz.Controls.Add(Me.gbNFDSysJetztAnz)
        Me.gbNFDAnz.Controls.Add(Me.gbNFDSuperNachAnz)
        Me.gbNFDAnz.Controls.Add(Me.gbNFDSuperJetztAnz)
        Me.gbNFDAnz.Controls.Add(Me.gbNFDSuperVorAnz)
        Me.gbNFDAnz.Location = New System.Drawing.Point(3, 76)
        Me.gbNFDAnz.Name = "gbNFDAnz"
        Me.gbNFDAnz.Size = New System.Drawing.Size(804, 408)
        Me.gbNFDAnz.TabIndex = 1
        Me.gbNFDAnz.TabStop = False
        Me.gbNFDAnz.Text = "2. 9 Felder Denken ausfüllen"
        '
        'gbNFDSubNachAnz
        '
        Me.gbNFDSubNachAnz.Controls.Add(Me.lbNFDSubNachAnz)
        Me.gbNFDSubNachAnz.Controls.Add(Me.rtbNFDSubNachAnz)
        Me.gbNFDSubNachAnz.Location = New System.Drawing.Point(538, 275)
        Me.gbNFDSubNachAnz.Name = "gbNFDSubNachAnz"
        Me.gbNFDSubNachAnz.Size = New System.Drawing.Size(260, 128)
        Me.gbNFDSubNachAnz.TabIndex = 1
        Me.gbNFDSubNachAnz.TabStop = False
        Me.gbNFDSubNachAnz.Text = "Subsystem-Zukunft"
        '
        'lbNFDSubNachAnz
        '
        Me.lbNFDSubNachAnz.AutoSize = True
        Me.lbNFDSubNachAnz.Location = New System.Drawing.Point(11, 23)
        Me.lbNFDSubNachAnz.Name = "lbNFDSubNachAnz"
        Me.lbNFDSubNachAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbNFDSubNachAnz.TabIndex = 2
        Me.lbNFDSubNachAnz.Text = "Label6"
        '
        'rtbNFDSubNachAnz
        '
        Me.rtbNFDSubNachAnz.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSubNachAnz.Name = "rtbNFDSubNachAnz"
        Me.rtbNFDSubNachAnz.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSubNachAnz.TabIndex = 0
        Me.rtbNFDSubNachAnz.Text = "Hinweis:" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie könnte das Subsystem in x Jahren aussehen?"
        '
        'gbNFDSysVorAnz
        '
        Me.gbNFDSysVorAnz.Controls.Add(Me.tbNFDVorAnz)
        Me.gbNFDSysVorAnz.Controls.Add(Me.rtbNFDSysVorAnz)
        Me.gbNFDSysVorAnz.Location = New System.Drawing.Point(6, 145)
        Me.gbNFDSysVorAnz.Name = "gbNFDSysVorAnz"
        Me.gbNFDSysVorAnz.Size = New System.Drawing.Size(260, 129)
        Me.gbNFDSysVorAnz.TabIndex = 1
        Me.gbNFDSysVorAnz.TabStop = False
        Me.gbNFDSysVorAnz.Text = "System-Vergangenheit"
        '
        'tbNFDVorAnz
        '
        Me.tbNFDVorAnz.Location = New System.Drawing.Point(14, 16)
        Me.tbNFDVorAnz.Name = "tbNFDVorAnz"
        Me.tbNFDVorAnz.Size = New System.Drawing.Size(100, 20)
        Me.tbNFDVorAnz.TabIndex = 1
        '
        'rtbNFDSysVorAnz
        '
        Me.rtbNFDSysVorAnz.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSysVorAnz.Name = "rtbNFDSysVorAnz"
        Me.rtbNFDSysVorAnz.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSysVorAnz.TabIndex = 0
        Me.rtbNFDSysVorAnz.Text = "Hinweise:" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie sah das System vor x Jahren aus? Legen Sie sich a" & _
    "uf das Inkrement x fest!" & Global.Microsoft.VisualBasic.ChrW(10) & "Was waren der Vorläufer des Systems?"
        '
        'gbNFDSubJetztAnz
        '
        Me.gbNFDSubJetztAnz.Controls.Add(Me.lbNFDSubJetztAnz)
        Me.gbNFDSubJetztAnz.Controls.Add(Me.rtbNFDSubJetztAnz)
        Me.gbNFDSubJetztAnz.Location = New System.Drawing.Point(272, 275)
        Me.gbNFDSubJetztAnz.Name = "gbNFDSubJetztAnz"
        Me.gbNFDSubJetztAnz.Size = New System.Drawing.Size(260, 128)
        Me.gbNFDSubJetztAnz.TabIndex = 1
        Me.gbNFDSubJetztAnz.TabStop = False
        Me.gbNFDSubJetztAnz.Text = "Subsystem-Gegenwart"
        '
        'lbNFDSubJetztAnz
        '
        Me.lbNFDSubJetztAnz.AutoSize = True
        Me.lbNFDSubJetztAnz.Location = New System.Drawing.Point(11, 23)
        Me.lbNFDSubJetztAnz.Name = "lbNFDSubJetztAnz"
        Me.lbNFDSubJetztAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbNFDSubJetztAnz.TabIndex = 2
        Me.lbNFDSubJetztAnz.Text = "Label5"
        '
        'rtbNFDSubJetztAnz
        '
        Me.rtbNFDSubJetztAnz.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSubJetztAnz.Name = "rtbNFDSubJetztAnz"
        Me.rtbNFDSubJetztAnz.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSubJetztAnz.TabIndex = 0
        Me.rtbNFDSubJetztAnz.Text = "Hinweise:" & Global.Microsoft.VisualBasic.ChrW(10) & "Aus welchen Baugruppen und Bauteilen besteht das System?" & Global.Microsoft.VisualBasic.ChrW(10) & "Welche M" & _
    "aterialien, Formen, Ausprägungen, Parameter werden verwendet?"
        '
        'gbNFDSubVorAnz
        '
        Me.gbNFDSubVorAnz.Controls.Add(Me.lbNFDSubVorAnz)
        Me.gbNFDSubVorAnz.Controls.Add(Me.rtbNFDSubVorAnz)
        Me.gbNFDSubVorAnz.Location = New System.Drawing.Point(6, 275)
        Me.gbNFDSubVorAnz.Name = "gbNFDSubVorAnz"
        Me.gbNFDSubVorAnz.Size = New System.Drawing.Size(260, 128)
        Me.gbNFDSubVorAnz.TabIndex = 1
        Me.gbNFDSubVorAnz.TabStop = False
        Me.gbNFDSubVorAnz.Text = "Subsystem-Vergangenheit"
        '
        'lbNFDSubVorAnz
        '
        Me.lbNFDSubVorAnz.AutoSize = True
        Me.lbNFDSubVorAnz.Location = New System.Drawing.Point(11, 23)
        Me.lbNFDSubVorAnz.Name = "lbNFDSubVorAnz"
        Me.lbNFDSubVorAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbNFDSubVorAnz.TabIndex = 2
        Me.lbNFDSubVorAnz.Text = "Label4"
        '
        'rtbNFDSubVorAnz
        '
        Me.rtbNFDSubVorAnz.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSubVorAnz.Name = "rtbNFDSubVorAnz"
        Me.rtbNFDSubVorAnz.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSubVorAnz.TabIndex = 0
        Me.rtbNFDSubVorAnz.Text = "Hinweise:" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie sah das Subsystem vor x Jahren aus? Verwenden Sie " & _
    "das gleiche Inkrement wie beim System-Vergangenheit!" & Global.Microsoft.VisualBasic.ChrW(10) & "Was war d" & _
    "er Vorläufer des Subsystems?"
        '
        'gbNFDSysNachAnz
        '
        Me.gbNFDSysNachAnz.Controls.Add(Me.tbNFDNachAnz)
        Me.gbNFDSysNachAnz.Controls.Add(Me.rtbNFDSysNachAnz)
        Me.gbNFDSysNachAnz.Location = New System.Drawing.Point(538, 145)
        Me.gbNFDSysNachAnz.Name = "gbNFDSysNachAnz"
        Me.gbNFDSysNachAnz.Size = New System.Drawing.Size(260, 129)
        Me.gbNFDSysNachAnz.TabIndex = 1
        Me.gbNFDSysNachAnz.TabStop = False
        Me.gbNFDSysNachAnz.Text = "System-Zukunft"
        '
        'tbNFDNachAnz
        '
        Me.tbNFDNachAnz.Location = New System.Drawing.Point(14, 16)
        Me.tbNFDNachAnz.Name = "tbNFDNachAnz"
        Me.tbNFDNachAnz.Size = New System.Drawing.Size(100, 20)
        Me.tbNFDNachAnz.TabIndex = 1
        '
        'rtbNFDSysNachAnz
        '
        Me.rtbNFDSysNachAnz.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSysNachAnz.Name = "rtbNFDSysNachAnz"
        Me.rtbNFDSysNachAnz.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSysNachAnz.TabIndex = 0
        Me.rtbNFDSysNachAnz.Text = "Hinweis:" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie könnte das System in x Jahren aussehen?"
        '
        'gbNFDSysJetztAnz
        '
        Me.gbNFDSysJetztAnz.Controls.Add(Me.tbNFDJetztAnz)
        Me.gbNFDSysJetztAnz.Controls.Add(Me.rtbNFDSysJetztAnz)
        Me.gbNFDSysJetztAnz.Location = New System.Drawing.Point(272, 145)
        Me.gbNFDSysJetztAnz.Name = "gbNFDSysJetztAnz"
        Me.gbNFDSysJetztAnz.Size = New System.Drawing.Size(260, 129)
        Me.gbNFDSysJetztAnz.TabIndex = 1
        Me.gbNFDSysJetztAnz.TabStop = False
        Me.gbNFDSysJetztAnz.Text = "System-Gegenwart"
        '
        'tbNFDJetztAnz
        '
        Me.tbNFDJetztAnz.Location = New System.Drawing.Point(14, 16)
        Me.tbNFDJetztAnz.Name = "tbNFDJetztAnz"
        Me.tbNFDJetztAnz.Size = New System.Drawing.Size(100, 20)
        Me.tbNFDJetztAnz.TabIndex = 1
        '
        'rtbNFDSysJetztAnz
        '
        Me.rtbNFDSysJetztAnz.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSysJetztAnz.Name = "rtbNFDSysJetztAnz"
        Me.rtbNFDSysJetztAnz.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSysJetztAnz.TabIndex = 0
        Me.rtbNFDSysJetztAnz.Text = "Hinweise:" & Global.Microsoft.VisualBasic.ChrW(10) & "Eindeutiger Name des technischen Systems, das Gegenst" & _
    "and der Untersuchung ist." & Global.Microsoft.VisualBasic.ChrW(10) & "Was wollen Sie untersuchen?"
        '
        'gbNFDSuperNachAnz
        '
        Me.gbNFDSuperNachAnz.Controls.Add(Me.lbNFDSuperNachAnz)
        Me.gbNFDSuperNachAnz.Controls.Add(Me.rtbNFDSuperNachAnz)
        Me.gbNFDSuperNachAnz.Location = New System.Drawing.Point(538, 15)
        Me.gbNFDSuperNachAnz.Name = "gbNFDSuperNachAnz"
        Me.gbNFDSuperNachAnz.Size = New System.Drawing.Size(260, 129)
        Me.gbNFDSuperNachAnz.TabIndex = 1
        Me.gbNFDSuperNachAnz.TabStop = False
        Me.gbNFDSuperNachAnz.Text = "Supersystem-Zukunft"
        '
        'lbNFDSuperNachAnz
        '
        Me.lbNFDSuperNachAnz.AutoSize = True
        Me.lbNFDSuperNachAnz.Location = New System.Drawing.Point(11, 23)
        Me.lbNFDSuperNachAnz.Name = "lbNFDSuperNachAnz"
        Me.lbNFDSuperNachAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbNFDSuperNachAnz.TabIndex = 2
        Me.lbNFDSuperNachAnz.Text = "Label3"
        '
        'rtbNFDSuperNachAnz
        '
        Me.rtbNFDSuperNachAnz.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSuperNachAnz.Name = "rtbNFDSuperNachAnz"
        Me.rtbNFDSuperNachAnz.Size = New System.Drawing.Size(229, 86)
        Me.rtbNFDSuperNachAnz.TabIndex = 0
        Me.rtbNFDSuperNachAnz.Text = "Hinweis:" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie könnte das Supersystem in x Jahren aussehen?"
        '
        'gbNFDSuperJetztAnz
        '
        Me.gbNFDSuperJetztAnz.Controls.Add(Me.lbNFDSuperJetztAnz)
        Me.gbNFDSuperJetztAnz.Controls.Add(Me.rtbNFDSuperJetztAnz)
        Me.gbNFDSuperJetztAnz.Location = New System.Drawing.Point(272, 15)
        Me.gbNFDSuperJetztAnz.Name = "gbNFDSuperJetztAnz"
        Me.gbNFDSuperJetztAnz.Size = New System.Drawing.Size(260, 129)
        Me.gbNFDSuperJetztAnz.TabIndex = 1
        Me.gbNFDSuperJetztAnz.TabStop = False
        Me.gbNFDSuperJetztAnz.Text = "Supersystem-Gegenwart"
        '
        'lbNFDSuperJetztAnz
        '
        Me.lbNFDSuperJetztAnz.AutoSize = True
        Me.lbNFDSuperJetztAnz.Location = New System.Drawing.Point(11, 23)
        Me.lbNFDSuperJetztAnz.Name = "lbNFDSuperJetztAnz"
        Me.lbNFDSuperJetztAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbNFDSuperJetztAnz.TabIndex = 1
        Me.lbNFDSuperJetztAnz.Text = "Label2"
        '
        'rtbNFDSuperJetztAnz
        '
        Me.rtbNFDSuperJetztAnz.Location = New System.Drawing.Point(14, 39)
        Me.rtbNFDSuperJetztAnz.Name = "rtbNFDSuperJetztAnz"
    End Sub

End Class
