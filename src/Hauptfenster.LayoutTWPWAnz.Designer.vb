Partial Class Hauptfenster
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'cmdProjWB
        '
        Me.cmdProjWB.TabIndex = 5
        Me.cmdProjWB.Text = "Wertanalytsiche Betrachtung"
        Me.cmdProjWB.UseVisualStyleBackColor = True
        '
        'cmdProjFT
        '
        Me.cmdProjFT.Location = New System.Drawing.Point(648, 26)
        Me.cmdProjFT.Name = "cmdProjFT"
        Me.cmdProjFT.Size = New System.Drawing.Size(120, 53)
        Me.cmdProjFT.TabIndex = 4
        Me.cmdProjFT.Text = "Feature Transfer"
        Me.cmdProjFT.UseVisualStyleBackColor = True
        '
        'cmdProjTR
        '
        Me.cmdProjTR.Location = New System.Drawing.Point(522, 26)
        Me.cmdProjTR.Name = "cmdProjTR"
        Me.cmdProjTR.Size = New System.Drawing.Size(120, 53)
        Me.cmdProjTR.TabIndex = 3
        Me.cmdProjTR.Text = "Trimmen"
        Me.cmdProjTR.UseVisualStyleBackColor = True
        '
        'cmdProjIV
        '
        Me.cmdProjIV.Location = New System.Drawing.Point(270, 26)
        Me.cmdProjIV.Name = "cmdProjIV"
        Me.cmdProjIV.Size = New System.Drawing.Size(120, 53)
        Me.cmdProjIV.TabIndex = 2
        Me.cmdProjIV.Text = "Inkrementelle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verbesserung"
        Me.cmdProjIV.UseVisualStyleBackColor = True
        '
        'cmdProjFA
        '
        Me.cmdProjFA.Location = New System.Drawing.Point(144, 26)
        Me.cmdProjFA.Name = "cmdProjFA"
        Me.cmdProjFA.Size = New System.Drawing.Size(120, 53)
        Me.cmdProjFA.TabIndex = 1
        Me.cmdProjFA.Text = "Funktionsanalyse"
        Me.cmdProjFA.UseVisualStyleBackColor = True
        '
        'cmdProjNFD
        '
        Me.cmdProjNFD.Location = New System.Drawing.Point(18, 26)
        Me.cmdProjNFD.Name = "cmdProjNFD"
        Me.cmdProjNFD.Size = New System.Drawing.Size(120, 53)
        Me.cmdProjNFD.TabIndex = 0
        Me.cmdProjNFD.Text = "9 Felder Denken"
        Me.cmdProjNFD.UseVisualStyleBackColor = True
        '
        'gbProjBeschr
        '
        Me.gbProjBeschr.Controls.Add(Me.rtbProjBesch)
        Me.gbProjBeschr.Location = New System.Drawing.Point(17, 21)
        Me.gbProjBeschr.Name = "gbProjBeschr"
        Me.gbProjBeschr.Size = New System.Drawing.Size(785, 291)
        Me.gbProjBeschr.TabIndex = 24
        Me.gbProjBeschr.TabStop = False
        Me.gbProjBeschr.Text = "Projektbeschreibung"
        '
        'rtbProjBesch
        '
        Me.rtbProjBesch.Location = New System.Drawing.Point(12, 17)
        Me.rtbProjBesch.Name = "rtbProjBesch"
        Me.rtbProjBesch.Size = New System.Drawing.Size(764, 234)
        Me.rtbProjBesch.TabIndex = 0
        Me.rtbProjBesch.Text = ""
        '
        'lbProjTitel
        '
        Me.lbProjTitel.AutoSize = True
        Me.lbProjTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProjTitel.Location = New System.Drawing.Point(0, 0)
        Me.lbProjTitel.Name = "lbProjTitel"
        Me.lbProjTitel.Size = New System.Drawing.Size(52, 15)
        Me.lbProjTitel.TabIndex = 23
        Me.lbProjTitel.Text = "Projekt"
        '
        'pnlTWAnz
        '
        Me.pnlTWAnz.Controls.Add(Me.cmdTWBack)
        Me.pnlTWAnz.Controls.Add(Me.cmdTWAnzAbl)
        Me.pnlTWAnz.Controls.Add(Me.cmdTWAnzChange)
        Me.pnlTWAnz.Controls.Add(Me.tbTWAnz)
        Me.pnlTWAnz.Controls.Add(Me.gbTWAnzName)
        Me.pnlTWAnz.Controls.Add(Me.gbTWAnzZu)
        Me.pnlTWAnz.Controls.Add(Me.gbPrinzTWAnz)
        Me.pnlTWAnz.Controls.Add(Me.gbTW12gleichAnz)
        Me.pnlTWAnz.Controls.Add(Me.GroupBox6)
        Me.pnlTWAnz.Controls.Add(Me.gbTW12Anz)
        Me.pnlTWAnz.Location = New System.Drawing.Point(256, 446)
        Me.pnlTWAnz.Name = "pnlTWAnz"
        Me.pnlTWAnz.Size = New System.Drawing.Size(190, 18)
        Me.pnlTWAnz.TabIndex = 26
        Me.pnlTWAnz.Visible = False
        '
        'cmdTWBack
        '
        Me.cmdTWBack.Location = New System.Drawing.Point(193, 472)
        Me.cmdTWBack.Name = "cmdTWBack"
        Me.cmdTWBack.Size = New System.Drawing.Size(65, 25)
        Me.cmdTWBack.TabIndex = 53
        Me.cmdTWBack.Text = "Zurück"
        Me.cmdTWBack.UseVisualStyleBackColor = True
        Me.cmdTWBack.Visible = False
        '
        'cmdTWAnzAbl
        '
        Me.cmdTWAnzAbl.Location = New System.Drawing.Point(98, 472)
        Me.cmdTWAnzAbl.Name = "cmdTWAnzAbl"
        Me.cmdTWAnzAbl.Size = New System.Drawing.Size(90, 38)
        Me.cmdTWAnzAbl.TabIndex = 19
        Me.cmdTWAnzAbl.Text = "Idee ableiten"
        Me.cmdTWAnzAbl.UseVisualStyleBackColor = True
        '
        'cmdTWAnzChange
        '
        Me.cmdTWAnzChange.Location = New System.Drawing.Point(3, 472)
        Me.cmdTWAnzChange.Name = "cmdTWAnzChange"
        Me.cmdTWAnzChange.Size = New System.Drawing.Size(90, 39)
        Me.cmdTWAnzChange.TabIndex = 18
        Me.cmdTWAnzChange.Text = "Änderung übernehmen"
        Me.cmdTWAnzChange.UseVisualStyleBackColor = True
        '
        'tbTWAnz
        '
        Me.tbTWAnz.AutoSize = True
        Me.tbTWAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTWAnz.Location = New System.Drawing.Point(0, 0)
        Me.tbTWAnz.Name = "tbTWAnz"
        Me.tbTWAnz.Size = New System.Drawing.Size(184, 16)
        Me.tbTWAnz.TabIndex = 17
        Me.tbTWAnz.Text = "Technischer Widerspruch"
        '
        'gbTWAnzName
        '
        Me.gbTWAnzName.Controls.Add(Me.tbTWNameAnz)
        Me.gbTWAnzName.Location = New System.Drawing.Point(3, 27)
        Me.gbTWAnzName.Name = "gbTWAnzName"
        Me.gbTWAnzName.Size = New System.Drawing.Size(297, 42)
        Me.gbTWAnzName.TabIndex = 16
        Me.gbTWAnzName.TabStop = False
        Me.gbTWAnzName.Text = "1. Name des technischen Widerspruchs"
        '
        'tbTWNameAnz
        '
        Me.tbTWNameAnz.Location = New System.Drawing.Point(6, 16)
        Me.tbTWNameAnz.Name = "tbTWNameAnz"
        Me.tbTWNameAnz.Size = New System.Drawing.Size(241, 20)
        Me.tbTWNameAnz.TabIndex = 0
        '
        'gbTWAnzZu
        '
        Me.gbTWAnzZu.Controls.Add(Me.lbTWZugAnz)
        Me.gbTWAnzZu.Location = New System.Drawing.Point(306, 27)
        Me.gbTWAnzZu.Name = "gbTWAnzZu"
        Me.gbTWAnzZu.Size = New System.Drawing.Size(297, 42)
        Me.gbTWAnzZu.TabIndex = 15
        Me.gbTWAnzZu.TabStop = False
        Me.gbTWAnzZu.Text = "2. Gewählte Aufgabe"
        '
        'lbTWZugAnz
        '
        Me.lbTWZugAnz.AutoSize = True
        Me.lbTWZugAnz.Location = New System.Drawing.Point(6, 19)
        Me.lbTWZugAnz.Name = "lbTWZugAnz"
        Me.lbTWZugAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbTWZugAnz.TabIndex = 0
        Me.lbTWZugAnz.Text = "Label2"
        '
        'gbPrinzTWAnz
        '
        Me.gbPrinzTWAnz.Controls.Add(Me.lbPrin3NrAnz)
        Me.gbPrinzTWAnz.Controls.Add(Me.lbPrin1NrAnz)
        Me.gbPrinzTWAnz.Controls.Add(Me.lbPrin2NrAnz)
        Me.gbPrinzTWAnz.Controls.Add(Me.lbPrin4NrAnz)
        Me.gbPrinzTWAnz.Controls.Add(Me.lbPrin4Anz)
        Me.gbPrinzTWAnz.Controls.Add(Me.lbPrin3Anz)
        Me.gbPrinzTWAnz.Controls.Add(Me.lbPrin2Anz)
        Me.gbPrinzTWAnz.Controls.Add(Me.lbPrin1Anz)
        Me.gbPrinzTWAnz.Location = New System.Drawing.Point(3, 382)
        Me.gbPrinzTWAnz.Name = "gbPrinzTWAnz"
        Me.gbPrinzTWAnz.Size = New System.Drawing.Size(797, 84)
        Me.gbPrinzTWAnz.TabIndex = 14
        Me.gbPrinzTWAnz.TabStop = False
        Me.gbPrinzTWAnz.Text = "6. Gefundene Prinzipien"
        '
        'lbPrin3NrAnz
        '
        Me.lbPrin3NrAnz.AutoSize = True
        Me.lbPrin3NrAnz.Location = New System.Drawing.Point(35, 66)
        Me.lbPrin3NrAnz.Name = "lbPrin3NrAnz"
        Me.lbPrin3NrAnz.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin3NrAnz.TabIndex = 25
        Me.lbPrin3NrAnz.Text = "-"
        '
        'lbPrin1NrAnz
        '
        Me.lbPrin1NrAnz.AutoSize = True
        Me.lbPrin1NrAnz.Location = New System.Drawing.Point(35, 32)
        Me.lbPrin1NrAnz.Name = "lbPrin1NrAnz"
        Me.lbPrin1NrAnz.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin1NrAnz.TabIndex = 24
        Me.lbPrin1NrAnz.Text = "-"
        '
        'lbPrin2NrAnz
        '
        Me.lbPrin2NrAnz.AutoSize = True
        Me.lbPrin2NrAnz.Location = New System.Drawing.Point(443, 32)
        Me.lbPrin2NrAnz.Name = "lbPrin2NrAnz"
        Me.lbPrin2NrAnz.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin2NrAnz.TabIndex = 23
        Me.lbPrin2NrAnz.Text = "-"
        '
        'lbPrin4NrAnz
        '
        Me.lbPrin4NrAnz.AutoSize = True
        Me.lbPrin4NrAnz.Location = New System.Drawing.Point(443, 66)
        Me.lbPrin4NrAnz.Name = "lbPrin4NrAnz"
        Me.lbPrin4NrAnz.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin4NrAnz.TabIndex = 22
        Me.lbPrin4NrAnz.Text = "-"
        '
        'lbPrin4Anz
        '
        Me.lbPrin4Anz.AutoSize = True
        Me.lbPrin4Anz.Location = New System.Drawing.Point(416, 49)
        Me.lbPrin4Anz.Name = "lbPrin4Anz"
        Me.lbPrin4Anz.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin4Anz.TabIndex = 11
        Me.lbPrin4Anz.Text = "Prinzip 4:"
        '
        'lbPrin3Anz
        '
        Me.lbPrin3Anz.AutoSize = True
        Me.lbPrin3Anz.Location = New System.Drawing.Point(8, 49)
        Me.lbPrin3Anz.Name = "lbPrin3Anz"
        Me.lbPrin3Anz.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin3Anz.TabIndex = 10
        Me.lbPrin3Anz.Text = "Prinzip 3:"
        '
        'lbPrin2Anz
        '
        Me.lbPrin2Anz.AutoSize = True
        Me.lbPrin2Anz.Location = New System.Drawing.Point(416, 15)
        Me.lbPrin2Anz.Name = "lbPrin2Anz"
        Me.lbPrin2Anz.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin2Anz.TabIndex = 9
        Me.lbPrin2Anz.Text = "Prinzip 2:"
        '
        'lbPrin1Anz
        '
        Me.lbPrin1Anz.AutoSize = True
        Me.lbPrin1Anz.Location = New System.Drawing.Point(8, 17)
        Me.lbPrin1Anz.Name = "lbPrin1Anz"
        Me.lbPrin1Anz.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin1Anz.TabIndex = 8
        Me.lbPrin1Anz.Text = "Prinzip 1:"
        '
        'gbTW12gleichAnz
        '
        Me.gbTW12gleichAnz.Controls.Add(Me.rbTW2Anz)
        Me.gbTW12gleichAnz.Controls.Add(Me.rbTW1Anz)
        Me.gbTW12gleichAnz.Controls.Add(Me.lbTW12Anz)
        Me.gbTW12gleichAnz.Location = New System.Drawing.Point(3, 191)
        Me.gbTW12gleichAnz.Name = "gbTW12gleichAnz"
        Me.gbTW12gleichAnz.Size = New System.Drawing.Size(212, 46)
        Me.gbTW12gleichAnz.TabIndex = 12
        Me.gbTW12gleichAnz.TabStop = False
        Me.gbTW12gleichAnz.Text = "4. Gewählter Technischer Widerspruch"
        '
        'rbTW2Anz
        '
        Me.rbTW2Anz.AutoSize = True
        Me.rbTW2Anz.Location = New System.Drawing.Point(143, 19)
        Me.rbTW2Anz.Name = "rbTW2Anz"
        Me.rbTW2Anz.Size = New System.Drawing.Size(49, 17)
        Me.rbTW2Anz.TabIndex = 4
        Me.rbTW2Anz.TabStop = True
        Me.rbTW2Anz.Text = "TW2"
        Me.rbTW2Anz.UseVisualStyleBackColor = True
        '
        'rbTW1Anz
        '
        Me.rbTW1Anz.AutoSize = True
        Me.rbTW1Anz.Location = New System.Drawing.Point(82, 19)
        Me.rbTW1Anz.Name = "rbTW1Anz"
        Me.rbTW1Anz.Size = New System.Drawing.Size(49, 17)
        Me.rbTW1Anz.TabIndex = 3
        Me.rbTW1Anz.TabStop = True
        Me.rbTW1Anz.Text = "TW1"
        Me.rbTW1Anz.UseVisualStyleBackColor = True
        '
        'lbTW12Anz
        '
        Me.lbTW12Anz.AutoSize = True
        Me.lbTW12Anz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTW12Anz.Location = New System.Drawing.Point(18, 18)
        Me.lbTW12Anz.Name = "lbTW12Anz"
        Me.lbTW12Anz.Size = New System.Drawing.Size(55, 20)
        Me.lbTW12Anz.TabIndex = 2
        Me.lbTW12Anz.Text = "TW = "
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cbTW2003Anz)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.lbAWWennNameAnz)
        Me.GroupBox6.Controls.Add(Me.lbAWDannNameAnz)
        Me.GroupBox6.Controls.Add(Me.lbAWAberNameAnz)
        Me.GroupBox6.Controls.Add(Me.tbAWWennAnz)
        Me.GroupBox6.Controls.Add(Me.tbAWAberAnz)
        Me.GroupBox6.Controls.Add(Me.tbAWDannAnz)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 240)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(717, 136)
        Me.GroupBox6.TabIndex = 13
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "5. Abstrakter Widerspruch"
        '
        'cbTW2003Anz
        '
        Me.cbTW2003Anz.AutoSize = True
        Me.cbTW2003Anz.Location = New System.Drawing.Point(407, 15)
        Me.cbTW2003Anz.Name = "cbTW2003Anz"
        Me.cbTW2003Anz.Size = New System.Drawing.Size(137, 17)
        Me.cbTW2003Anz.TabIndex = 12
        Me.cbTW2003Anz.Text = "Matrix 2003 verwenden"
        Me.cbTW2003Anz.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cbPara2Anz)
        Me.GroupBox7.Controls.Add(Me.cbPara1Anz)
        Me.GroupBox7.Controls.Add(Me.lbPara2NameAnz)
        Me.GroupBox7.Controls.Add(Me.lbPara1NameAnz)
        Me.GroupBox7.Location = New System.Drawing.Point(403, 32)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(306, 99)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Gewählte Parameter"
        '
        'cbPara2Anz
        '
        Me.cbPara2Anz.FormattingEnabled = True
        Me.cbPara2Anz.Items.AddRange(New Object() {"1 - Gewicht eines bewegten Objektes", "2 - Gewicht eines stationären Objektes", "3 - Länge eines bewegten Objektes", "4 - Länge eines stationären Objektes", "5 - Fläche eines bewegten Objektes", "6 - Fläche eines stationären Objektes", "7 - Volumen eines bewegten Objektes", "8 - Volumen eines stationären Objektes", "9 - Geschwindigkeit", "10 - Kraft, Intensität", "11 - Druck, Spannung", "12 - Form", "13 - Stabilität eines Objekts", "14 - Festigkeit, Stärke", "15 - Haltbarkeit eines bewegten Objektes", "16 - Haltbarkeit eines stationären Objektes", "17 - Temperatur", "18 - Helligkeit", "19 - Energiekonsum eines bewegten Objektes", "20 - Energiekonsum eines stationären Objektes", "21 - Leistung", "22 - Energieverlust", "23 - Materialverlust", "24 - Informationsverlust", "25 - Zeitverlust", "26 - Materialmenge", "27 - Zuverlässigkeit", "28 - Messgenauigkeit", "29 - Fertigungsgenauigkeit", "30 - äußere negative Einflüsse auf Objekt", "31 - Negative Nebeneffekte auf Objekt", "32 - Fertigungsfreundlichkeit", "33 - Benutzungsfreundlichkeit", "34 - Reparaturfreundlichkeit", "35 - Anpassungsfähigkeit", "36 - Komplexität in der Struktur", "37 - Detektions- und Messschwierigkeit", "38 - Automatisierungsgrad", "39 - Produktivität"})
        Me.cbPara2Anz.Location = New System.Drawing.Point(14, 70)
        Me.cbPara2Anz.Name = "cbPara2Anz"
        Me.cbPara2Anz.Size = New System.Drawing.Size(279, 21)
        Me.cbPara2Anz.TabIndex = 57
        Me.cbPara2Anz.Text = "Wählen Sie den sich verschlechternden Parameter."
        '
        'cbPara1Anz
        '
        Me.cbPara1Anz.FormattingEnabled = True
        Me.cbPara1Anz.Items.AddRange(New Object() {"1 - Gewicht eines bewegten Objektes", "2 - Gewicht eines stationären Objektes", "3 - Länge eines bewegten Objektes", "4 - Länge eines stationären Objektes", "5 - Fläche eines bewegten Objektes", "6 - Fläche eines stationären Objektes", "7 - Volumen eines bewegten Objektes", "8 - Volumen eines stationären Objektes", "9 - Geschwindigkeit", "10 - Kraft, Intensität", "11 - Druck, Spannung", "12 - Form", "13 - Stabilität eines Objekts", "14 - Festigkeit, Stärke", "15 - Haltbarkeit eines bewegten Objektes", "16 - Haltbarkeit eines stationären Objektes", "17 - Temperatur", "18 - Helligkeit", "19 - Energiekonsum eines bewegten Objektes", "20 - Energiekonsum eines stationären Objektes", "21 - Leistung", "22 - Energieverlust", "23 - Materialverlust", "24 - Informationsverlust", "25 - Zeitverlust", "26 - Materialmenge", "27 - Zuverlässigkeit", "28 - Messgenauigkeit", "29 - Fertigungsgenauigkeit", "30 - äußere negative Einflüsse auf Objekt", "31 - Negative Nebeneffekte auf Objekt", "32 - Fertigungsfreundlichkeit", "33 - Benutzungsfreundlichkeit", "34 - Reparaturfreundlichkeit", "35 - Anpassungsfähigkeit", "36 - Komplexität in der Struktur", "37 - Detektions- und Messschwierigkeit", "38 - Automatisierungsgrad", "39 - Produktivität"})
        Me.cbPara1Anz.Location = New System.Drawing.Point(14, 31)
        Me.cbPara1Anz.Name = "cbPara1Anz"
        Me.cbPara1Anz.Size = New System.Drawing.Size(279, 21)
        Me.cbPara1Anz.TabIndex = 56
        Me.cbPara1Anz.Text = "Wählen Sie den sich verbessernden Parameter."
        '
        'lbPara2NameAnz
        '
        Me.lbPara2NameAnz.AutoSize = True
        Me.lbPara2NameAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPara2NameAnz.Location = New System.Drawing.Point(6, 54)
        Me.lbPara2NameAnz.Name = "lbPara2NameAnz"
        Me.lbPara2NameAnz.Size = New System.Drawing.Size(170, 13)
        Me.lbPara2NameAnz.TabIndex = 3
        Me.lbPara2NameAnz.Text = "Sich verschlechternder Parameter:"
        '
        'lbPara1NameAnz
        '
        Me.lbPara1NameAnz.AutoSize = True
        Me.lbPara1NameAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPara1NameAnz.Location = New System.Drawing.Point(6, 16)
        Me.lbPara1NameAnz.Name = "lbPara1NameAnz"
        Me.lbPara1NameAnz.Size = New System.Drawing.Size(152, 13)
        Me.lbPara1NameAnz.TabIndex = 2
        Me.lbPara1NameAnz.Text = "Sich verbessernder Parameter:"
        '
        'lbAWWennNameAnz
        '
        Me.lbAWWennNameAnz.AutoSize = True
        Me.lbAWWennNameAnz.Location = New System.Drawing.Point(19, 22)
        Me.lbAWWennNameAnz.Name = "lbAWWennNameAnz"
        Me.lbAWWennNameAnz.Size = New System.Drawing.Size(41, 13)
        Me.lbAWWennNameAnz.TabIndex = 0
        Me.lbAWWennNameAnz.Text = "WENN"
        '
        'lbAWDannNameAnz
        '
        Me.lbAWDannNameAnz.AutoSize = True
        Me.lbAWDannNameAnz.Location = New System.Drawing.Point(19, 61)
        Me.lbAWDannNameAnz.Name = "lbAWDannNameAnz"
        Me.lbAWDannNameAnz.Size = New System.Drawing.Size(38, 13)
        Me.lbAWDannNameAnz.TabIndex = 1
        Me.lbAWDannNameAnz.Text = "DANN"
        '
        'lbAWAberNameAnz
        '
        Me.lbAWAberNameAnz.AutoSize = True
        Me.lbAWAberNameAnz.Location = New System.Drawing.Point(19, 99)
        Me.lbAWAberNameAnz.Name = "lbAWAberNameAnz"
        Me.lbAWAberNameAnz.Size = New System.Drawing.Size(36, 13)
        Me.lbAWAberNameAnz.TabIndex = 2
        Me.lbAWAberNameAnz.Text = "ABER"
        '
        'tbAWWennAnz
        '
        Me.tbAWWennAnz.Location = New System.Drawing.Point(60, 19)
        Me.tbAWWennAnz.Name = "tbAWWennAnz"
        Me.tbAWWennAnz.Size = New System.Drawing.Size(331, 20)
        Me.tbAWWennAnz.TabIndex = 9
        '
        'tbAWAberAnz
        '
        Me.tbAWAberAnz.Location = New System.Drawing.Point(60, 96)
        Me.tbAWAberAnz.Name = "tbAWAberAnz"
        Me.tbAWAberAnz.Size = New System.Drawing.Size(331, 20)
        Me.tbAWAberAnz.TabIndex = 11
        '
        'tbAWDannAnz
        '
        Me.tbAWDannAnz.Location = New System.Drawing.Point(60, 58)
        Me.tbAWDannAnz.Name = "tbAWDannAnz"
        Me.tbAWDannAnz.Size = New System.Drawing.Size(331, 20)
        Me.tbAWDannAnz.TabIndex = 10
        '
        'gbTW12Anz
        '
        Me.gbTW12Anz.Controls.Add(Me.gbTW2Anz)
        Me.gbTW12Anz.Controls.Add(Me.gbTW1Anz)
        Me.gbTW12Anz.Location = New System.Drawing.Point(3, 75)
        Me.gbTW12Anz.Name = "gbTW12Anz"
        Me.gbTW12Anz.Size = New System.Drawing.Size(807, 113)
        Me.gbTW12Anz.TabIndex = 11
        Me.gbTW12Anz.TabStop = False
        Me.gbTW12Anz.Text = "3. Technische Widersprüche TW1 + TW2"
        '
        'gbTW2Anz
        '
        Me.gbTW2Anz.Controls.Add(Me.lbTW2WennNameAnz)
        Me.gbTW2Anz.Controls.Add(Me.lbTW2DannNameAnz)
        Me.gbTW2Anz.Controls.Add(Me.lbTW2AberNameAnz)
        Me.gbTW2Anz.Controls.Add(Me.tbTW2WennAnz)
        Me.gbTW2Anz.Controls.Add(Me.tbTW2AberAnz)
        Me.gbTW2Anz.Controls.Add(Me.tbTW2DannAnz)
        Me.gbTW2Anz.Location = New System.Drawing.Point(406, 16)
        Me.gbTW2Anz.Name = "gbTW2Anz"
        Me.gbTW2Anz.Size = New System.Drawing.Size(394, 94)
        Me.gbTW2Anz.TabIndex = 1
        Me.gbTW2Anz.TabStop = False
        Me.gbTW2Anz.Text = "TW2"
        '
        'lbTW2WennNameAnz
        '
        Me.lbTW2WennNameAnz.AutoSize = True
        Me.lbTW2WennNameAnz.Location = New System.Drawing.Point(13, 22)
        Me.lbTW2WennNameAnz.Name = "lbTW2WennNameAnz"
        Me.lbTW2WennNameAnz.Size = New System.Drawing.Size(41, 13)
        Me.lbTW2WennNameAnz.TabIndex = 12
        Me.lbTW2WennNameAnz.Text = "WENN"
        '
        'lbTW2DannNameAnz
        '
        Me.lbTW2DannNameAnz.AutoSize = True
        Me.lbTW2DannNameAnz.Location = New System.Drawing.Point(13, 45)
        Me.lbTW2DannNameAnz.Name = "lbTW2DannNameAnz"
        Me.lbTW2DannNameAnz.Size = New System.Drawing.Size(38, 13)
        Me.lbTW2DannNameAnz.TabIndex = 13
        Me.lbTW2DannNameAnz.Text = "DANN"
        '
        'lbTW2AberNameAnz
        '
        Me.lbTW2AberNameAnz.AutoSize = True
        Me.lbTW2AberNameAnz.Location = New System.Drawing.Point(13, 68)
        Me.lbTW2AberNameAnz.Name = "lbTW2AberNameAnz"
        Me.lbTW2AberNameAnz.Size = New System.Drawing.Size(36, 13)
        Me.lbTW2AberNameAnz.TabIndex = 14
        Me.lbTW2AberNameAnz.Text = "ABER"
        '
        'tbTW2WennAnz
        '
        Me.tbTW2WennAnz.Location = New System.Drawing.Point(58, 19)
        Me.tbTW2WennAnz.Name = "tbTW2WennAnz"
        Me.tbTW2WennAnz.Size = New System.Drawing.Size(327, 20)
        Me.tbTW2WennAnz.TabIndex = 4
        '
        'tbTW2AberAnz
        '
        Me.tbTW2AberAnz.Location = New System.Drawing.Point(58, 65)
        Me.tbTW2AberAnz.Name = "tbTW2AberAnz"
        Me.tbTW2AberAnz.Size = New System.Drawing.Size(327, 20)
        Me.tbTW2AberAnz.TabIndex = 6
        '
        'tbTW2DannAnz
        '
        Me.tbTW2DannAnz.Location = New System.Drawing.Point(58, 42)
        Me.tbTW2DannAnz.Name = "tbTW2DannAnz"
        Me.tbTW2DannAnz.Size = New System.Drawing.Size(327, 20)
        Me.tbTW2DannAnz.TabIndex = 5
        '
        'gbTW1Anz
        '
        Me.gbTW1Anz.Controls.Add(Me.lbTW1WennNameAnz)
        Me.gbTW1Anz.Controls.Add(Me.lbTW1DannNameAnz)
        Me.gbTW1Anz.Controls.Add(Me.lbTW1AberAnz)
        Me.gbTW1Anz.Controls.Add(Me.tbTW1WennAnz)
        Me.gbTW1Anz.Controls.Add(Me.tbTW1AberAnz)
        Me.gbTW1Anz.Controls.Add(Me.tbTW1DannAnz)
        Me.gbTW1Anz.Location = New System.Drawing.Point(6, 16)
        Me.gbTW1Anz.Name = "gbTW1Anz"
        Me.gbTW1Anz.Size = New System.Drawing.Size(394, 94)
        Me.gbTW1Anz.TabIndex = 0
        Me.gbTW1Anz.TabStop = False
        Me.gbTW1Anz.Text = "TW1"
        '
        'lbTW1WennNameAnz
        '
        Me.lbTW1WennNameAnz.AutoSize = True
        Me.lbTW1WennNameAnz.Location = New System.Drawing.Point(13, 22)
        Me.lbTW1WennNameAnz.Name = "lbTW1WennNameAnz"
        Me.lbTW1WennNameAnz.Size = New System.Drawing.Size(41, 13)
        Me.lbTW1WennNameAnz.TabIndex = 6
        Me.lbTW1WennNameAnz.Text = "WENN"
        '
        'lbTW1DannNameAnz
        '
        Me.lbTW1DannNameAnz.AutoSize = True
        Me.lbTW1DannNameAnz.Location = New System.Drawing.Point(13, 45)
        Me.lbTW1DannNameAnz.Name = "lbTW1DannNameAnz"
        Me.lbTW1DannNameAnz.Size = New System.Drawing.Size(38, 13)
        Me.lbTW1DannNameAnz.TabIndex = 7
        Me.lbTW1DannNameAnz.Text = "DANN"
        '
        'lbTW1AberAnz
        '
        Me.lbTW1AberAnz.AutoSize = True
        Me.lbTW1AberAnz.Location = New System.Drawing.Point(13, 68)
        Me.lbTW1AberAnz.Name = "lbTW1AberAnz"
        Me.lbTW1AberAnz.Size = New System.Drawing.Size(36, 13)
        Me.lbTW1AberAnz.TabIndex = 8
        Me.lbTW1AberAnz.Text = "ABER"
        '
        'tbTW1WennAnz
        '
        Me.tbTW1WennAnz.Location = New System.Drawing.Point(58, 19)
        Me.tbTW1WennAnz.Name = "tbTW1WennAnz"
        Me.tbTW1WennAnz.Size = New System.Drawing.Size(327, 20)
        Me.tbTW1WennAnz.TabIndex = 1
        '
        'tbTW1AberAnz
        '
        Me.tbTW1AberAnz.Location = New System.Drawing.Point(58, 65)
        Me.tbTW1AberAnz.Name = "tbTW1AberAnz"
        Me.tbTW1AberAnz.Size = New System.Drawing.Size(327, 20)
        Me.tbTW1AberAnz.TabIndex = 3
        '
        'tbTW1DannAnz
        '
        Me.tbTW1DannAnz.Location = New System.Drawing.Point(58, 42)
        Me.tbTW1DannAnz.Name = "tbTW1DannAnz"
        Me.tbTW1DannAnz.Size = New System.Drawing.Size(327, 20)
        Me.tbTW1DannAnz.TabIndex = 2
        '
        'pnlAufgabeAnz
        '
        Me.pnlAufgabeAnz.Controls.Add(Me.cmdAufgChangeAnz)
        Me.pnlAufgabeAnz.Controls.Add(Me.gbAufAnzBezug)
        Me.pnlAufgabeAnz.Controls.Add(Me.gbAufAnzBeschr)
        Me.pnlAufgabeAnz.Controls.Add(Me.lbAufgabeNameAnz)
        Me.pnlAufgabeAnz.Location = New System.Drawing.Point(260, 533)
        Me.pnlAufgabeAnz.Name = "pnlAufgabeAnz"
        Me.pnlAufgabeAnz.Size = New System.Drawing.Size(70, 17)
        Me.pnlAufgabeAnz.TabIndex = 27
        Me.pnlAufgabeAnz.Visible = False
        '
        'cmdAufgChangeAnz
        '
        Me.cmdAufgChangeAnz.Location = New System.Drawing.Point(3, 265)
        Me.cmdAufgChangeAnz.Name = "cmdAufgChangeAnz"
        Me.cmdAufgChangeAnz.Size = New System.Drawing.Size(87, 35)
        Me.cmdAufgChangeAnz.TabIndex = 4
        Me.cmdAufgChangeAnz.Text = "Änderung übernehmen"
        Me.cmdAufgChangeAnz.UseVisualStyleBackColor = True
        '
        'gbAufAnzBezug
        '
        Me.gbAufAnzBezug.Controls.Add(Me.lbAufZugAnz)
        Me.gbAufAnzBezug.Location = New System.Drawing.Point(3, 19)
        Me.gbAufAnzBezug.Name = "gbAufAnzBezug"
        Me.gbAufAnzBezug.Size = New System.Drawing.Size(313, 46)
        Me.gbAufAnzBezug.TabIndex = 3
        Me.gbAufAnzBezug.TabStop = False
        Me.gbAufAnzBezug.Text = "Zugehörigkeit"
        '
        'lbAufZugAnz
        '
        Me.lbAufZugAnz.AutoSize = True
        Me.lbAufZugAnz.Location = New System.Drawing.Point(8, 22)
        Me.lbAufZugAnz.Name = "lbAufZugAnz"
        Me.lbAufZugAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbAufZugAnz.TabIndex = 0
        Me.lbAufZugAnz.Text = "Label1"
        '
        'gbAufAnzBeschr
        '
        Me.gbAufAnzBeschr.Controls.Add(Me.rtbAufAnzBeschr)
        Me.gbAufAnzBeschr.Location = New System.Drawing.Point(3, 71)
        Me.gbAufAnzBeschr.Name = "gbAufAnzBeschr"
        Me.gbAufAnzBeschr.Size = New System.Drawing.Size(800, 190)
        Me.gbAufAnzBeschr.TabIndex = 2
        Me.gbAufAnzBeschr.TabStop = False
        Me.gbAufAnzBeschr.Text = "Beschreibung der Aufgabe"
        '
        'rtbAufAnzBeschr
        '
        Me.rtbAufAnzBeschr.Location = New System.Drawing.Point(6, 19)
        Me.rtbAufAnzBeschr.Name = "rtbAufAnzBeschr"
        Me.rtbAufAnzBeschr.Size = New System.Drawing.Size(788, 159)
        Me.rtbAufAnzBeschr.TabIndex = 0
        Me.rtbAufAnzBeschr.Text = ""
        '
        'lbAufgabeNameAnz
        '
        Me.lbAufgabeNameAnz.AutoSize = True
        Me.lbAufgabeNameAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAufgabeNameAnz.Location = New System.Drawing.Point(0, 0)
        Me.lbAufgabeNameAnz.Name = "lbAufgabeNameAnz"
        Me.lbAufgabeNameAnz.Size = New System.Drawing.Size(66, 16)
        Me.lbAufgabeNameAnz.TabIndex = 0
        Me.lbAufgabeNameAnz.Text = "Aufgabe"
        '
        'pnlPWAnz
        '
        Me.pnlPWAnz.Controls.Add(Me.cmdPWBack)
        Me.pnlPWAnz.Controls.Add(Me.cmdPWIdeeSave)
        Me.pnlPWAnz.Controls.Add(Me.cmdChangePWAnz)
        Me.pnlPWAnz.Controls.Add(Me.gbPWPrins)
        Me.pnlPWAnz.Controls.Add(Me.gbPWLsgAnz)
        Me.pnlPWAnz.Controls.Add(Me.gbPWAnz)
        Me.pnlPWAnz.Controls.Add(Me.gbPWNAmeAnz)
        Me.pnlPWAnz.Controls.Add(Me.gbPWZugAnz)
        Me.pnlPWAnz.Controls.Add(Me.lbPWAnz)
        Me.pnlPWAnz.Location = New System.Drawing.Point(256, 467)
        Me.pnlPWAnz.Name = "pnlPWAnz"
        Me.pnlPWAnz.Size = New System.Drawing.Size(200, 20)
        Me.pnlPWAnz.TabIndex = 29
        Me.pnlPWAnz.Visible = False
        '
        'cmdPWBack
        '
        Me.cmdPWBack.Location = New System.Drawing.Point(199, 484)
        Me.cmdPWBack.Name = "cmdPWBack"
        Me.cmdPWBack.Size = New System.Drawing.Size(75, 23)
        Me.cmdPWBack.TabIndex = 34
        Me.cmdPWBack.Text = "Zurück"
        Me.cmdPWBack.UseVisualStyleBackColor = True
        Me.cmdPWBack.Visible = False
        '
        'cmdPWIdeeSave
        '
        Me.cmdPWIdeeSave.Location = New System.Drawing.Point(104, 484)
        Me.cmdPWIdeeSave.Name = "cmdPWIdeeSave"
        Me.cmdPWIdeeSave.Size = New System.Drawing.Size(90, 38)
        Me.cmdPWIdeeSave.TabIndex = 33
        Me.cmdPWIdeeSave.Text = "Idee ableiten"
        Me.cmdPWIdeeSave.UseVisualStyleBackColor = True
        '
        'cmdChangePWAnz
        '
        Me.cmdChangePWAnz.Location = New System.Drawing.Point(3, 484)
        Me.cmdChangePWAnz.Name = "cmdChangePWAnz"
        Me.cmdChangePWAnz.Size = New System.Drawing.Size(96, 38)
        Me.cmdChangePWAnz.TabIndex = 32
        Me.cmdChangePWAnz.Text = "Ändeurng übernehmen"
        Me.cmdChangePWAnz.UseVisualStyleBackColor = True
        '
        'gbPWPrins
        '
        Me.gbPWPrins.Controls.Add(Me.lbPWPrinBez6Anz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrinBez5Anz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrinBez4Anz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrinBez3Anz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrinBez2Anz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrinBez1Anz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrin6Anz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrin5Anz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrin4Anz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrin3Anz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrin2Anz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrin1Anz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrin6NameAnz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrin5NameAnz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrin4NameAnz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrin3NameAnz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrin2NameAnz)
        Me.gbPWPrins.Controls.Add(Me.lbPWPrin1NameAnz)
        Me.gbPWPrins.Location = New System.Drawing.Point(4, 338)
        Me.gbPWPrins.Name = "gbPWPrins"
        Me.gbPWPrins.Size = New System.Drawing.Size(801, 145)
        Me.gbPWPrins.TabIndex = 31
        Me.gbPWPrins.TabStop = False
        Me.gbPWPrins.Text = "5. Gefundene Prinzipien"
        '
        'lbPWPrinBez6Anz
        '
        Me.lbPWPrinBez6Anz.AutoSize = True
        Me.lbPWPrinBez6Anz.Location = New System.Drawing.Point(443, 108)
        Me.lbPWPrinBez6Anz.Name = "lbPWPrinBez6Anz"
        Me.lbPWPrinBez6Anz.Size = New System.Drawing.Size(39, 13)
        Me.lbPWPrinBez6Anz.TabIndex = 17
        Me.lbPWPrinBez6Anz.Text = "Label6"
        '
        'lbPWPrinBez5Anz
        '
        Me.lbPWPrinBez5Anz.AutoSize = True
        Me.lbPWPrinBez5Anz.Location = New System.Drawing.Point(98, 108)
        Me.lbPWPrinBez5Anz.Name = "lbPWPrinBez5Anz"
        Me.lbPWPrinBez5Anz.Size = New System.Drawing.Size(39, 13)
        Me.lbPWPrinBez5Anz.TabIndex = 16
        Me.lbPWPrinBez5Anz.Text = "Label5"
        '
        'lbPWPrinBez4Anz
        '
        Me.lbPWPrinBez4Anz.AutoSize = True
        Me.lbPWPrinBez4Anz.Location = New System.Drawing.Point(443, 65)
        Me.lbPWPrinBez4Anz.Name = "lbPWPrinBez4Anz"
        Me.lbPWPrinBez4Anz.Size = New System.Drawing.Size(39, 13)
        Me.lbPWPrinBez4Anz.TabIndex = 15
        Me.lbPWPrinBez4Anz.Text = "Label4"
        '
        'lbPWPrinBez3Anz
        '
        Me.lbPWPrinBez3Anz.AutoSize = True
        Me.lbPWPrinBez3Anz.Location = New System.Drawing.Point(98, 65)
        Me.lbPWPrinBez3Anz.Name = "lbPWPrinBez3Anz"
        Me.lbPWPrinBez3Anz.Size = New System.Drawing.Size(39, 13)
        Me.lbPWPrinBez3Anz.TabIndex = 14
        Me.lbPWPrinBez3Anz.Text = "Label3"
        '
        'lbPWPrinBez2Anz
        '
        Me.lbPWPrinBez2Anz.AutoSize = True
        Me.lbPWPrinBez2Anz.Location = New System.Drawing.Point(443, 24)
        Me.lbPWPrinBez2Anz.Name = "lbPWPrinBez2Anz"
        Me.lbPWPrinBez2Anz.Size = New System.Drawing.Size(39, 13)
        Me.lbPWPrinBez2Anz.TabIndex = 13
        Me.lbPWPrinBez2Anz.Text = "Label2"
        '
        'lbPWPrinBez1Anz
        '
        Me.lbPWPrinBez1Anz.AutoSize = True
        Me.lbPWPrinBez1Anz.Location = New System.Drawing.Point(99, 24)
        Me.lbPWPrinBez1Anz.Name = "lbPWPrinBez1Anz"
        Me.lbPWPrinBez1Anz.Size = New System.Drawing.Size(39, 13)
        Me.lbPWPrinBez1Anz.TabIndex = 12
        Me.lbPWPrinBez1Anz.Text = "Label1"
        '
        'lbPWPrin6Anz
        '
        Me.lbPWPrin6Anz.AutoSize = True
        Me.lbPWPrin6Anz.Location = New System.Drawing.Point(427, 108)
        Me.lbPWPrin6Anz.Name = "lbPWPrin6Anz"
        Me.lbPWPrin6Anz.Size = New System.Drawing.Size(13, 13)
        Me.lbPWPrin6Anz.TabIndex = 11
        Me.lbPWPrin6Anz.Text = "6"
        '
        'lbPWPrin5Anz
        '
        Me.lbPWPrin5Anz.AutoSize = True
        Me.lbPWPrin5Anz.Location = New System.Drawing.Point(83, 108)
        Me.lbPWPrin5Anz.Name = "lbPWPrin5Anz"
        Me.lbPWPrin5Anz.Size = New System.Drawing.Size(13, 13)
        Me.lbPWPrin5Anz.TabIndex = 10
        Me.lbPWPrin5Anz.Text = "5"
        '
        'lbPWPrin4Anz
        '
        Me.lbPWPrin4Anz.AutoSize = True
        Me.lbPWPrin4Anz.Location = New System.Drawing.Point(427, 66)
        Me.lbPWPrin4Anz.Name = "lbPWPrin4Anz"
        Me.lbPWPrin4Anz.Size = New System.Drawing.Size(13, 13)
        Me.lbPWPrin4Anz.TabIndex = 9
        Me.lbPWPrin4Anz.Text = "4"
        '
        'lbPWPrin3Anz
        '
        Me.lbPWPrin3Anz.AutoSize = True
        Me.lbPWPrin3Anz.Location = New System.Drawing.Point(82, 65)
        Me.lbPWPrin3Anz.Name = "lbPWPrin3Anz"
        Me.lbPWPrin3Anz.Size = New System.Drawing.Size(13, 13)
        Me.lbPWPrin3Anz.TabIndex = 8
        Me.lbPWPrin3Anz.Text = "3"
        '
        'lbPWPrin2Anz
        '
        Me.lbPWPrin2Anz.AutoSize = True
        Me.lbPWPrin2Anz.Location = New System.Drawing.Point(427, 24)
        Me.lbPWPrin2Anz.Name = "lbPWPrin2Anz"
        Me.lbPWPrin2Anz.Size = New System.Drawing.Size(13, 13)
        Me.lbPWPrin2Anz.TabIndex = 7
        Me.lbPWPrin2Anz.Text = "2"
        '
        'lbPWPrin1Anz
        '
        Me.lbPWPrin1Anz.AutoSize = True
        Me.lbPWPrin1Anz.Location = New System.Drawing.Point(83, 24)
        Me.lbPWPrin1Anz.Name = "lbPWPrin1Anz"
        Me.lbPWPrin1Anz.Size = New System.Drawing.Size(13, 13)
        Me.lbPWPrin1Anz.TabIndex = 6
        Me.lbPWPrin1Anz.Text = "1"
        '
        'lbPWPrin6NameAnz
        '
        Me.lbPWPrin6NameAnz.AutoSize = True
        Me.lbPWPrin6NameAnz.Location = New System.Drawing.Point(371, 108)
        Me.lbPWPrin6NameAnz.Name = "lbPWPrin6NameAnz"
        Me.lbPWPrin6NameAnz.Size = New System.Drawing.Size(50, 13)
        Me.lbPWPrin6NameAnz.TabIndex = 5
        Me.lbPWPrin6NameAnz.Text = "Prinzip 6:"
        '
        'lbPWPrin5NameAnz
        '
        Me.lbPWPrin5NameAnz.AutoSize = True
        Me.lbPWPrin5NameAnz.Location = New System.Drawing.Point(27, 108)
        Me.lbPWPrin5NameAnz.Name = "lbPWPrin5NameAnz"
        Me.lbPWPrin5NameAnz.Size = New System.Drawing.Size(50, 13)
        Me.lbPWPrin5NameAnz.TabIndex = 4
        Me.lbPWPrin5NameAnz.Text = "Prinzip 5:"
        '
        'lbPWPrin4NameAnz
        '
        Me.lbPWPrin4NameAnz.AutoSize = True
        Me.lbPWPrin4NameAnz.Location = New System.Drawing.Point(371, 66)
        Me.lbPWPrin4NameAnz.Name = "lbPWPrin4NameAnz"
        Me.lbPWPrin4NameAnz.Size = New System.Drawing.Size(50, 13)
        Me.lbPWPrin4NameAnz.TabIndex = 3
        Me.lbPWPrin4NameAnz.Text = "Prinzip 4:"
        '
        'lbPWPrin3NameAnz
        '
        Me.lbPWPrin3NameAnz.AutoSize = True
        Me.lbPWPrin3NameAnz.Location = New System.Drawing.Point(27, 65)
        Me.lbPWPrin3NameAnz.Name = "lbPWPrin3NameAnz"
        Me.lbPWPrin3NameAnz.Size = New System.Drawing.Size(50, 13)
        Me.lbPWPrin3NameAnz.TabIndex = 2
        Me.lbPWPrin3NameAnz.Text = "Prinzip 3:"
        '
        'lbPWPrin2NameAnz
        '
        Me.lbPWPrin2NameAnz.AutoSize = True
        Me.lbPWPrin2NameAnz.Location = New System.Drawing.Point(371, 24)
        Me.lbPWPrin2NameAnz.Name = "lbPWPrin2NameAnz"
        Me.lbPWPrin2NameAnz.Size = New System.Drawing.Size(50, 13)
        Me.lbPWPrin2NameAnz.TabIndex = 1
        Me.lbPWPrin2NameAnz.Text = "Prinzip 2:"
        '
        'lbPWPrin1NameAnz
        '
        Me.lbPWPrin1NameAnz.AutoSize = True
        Me.lbPWPrin1NameAnz.Location = New System.Drawing.Point(27, 24)
        Me.lbPWPrin1NameAnz.Name = "lbPWPrin1NameAnz"
        Me.lbPWPrin1NameAnz.Size = New System.Drawing.Size(50, 13)
        Me.lbPWPrin1NameAnz.TabIndex = 0
        Me.lbPWPrin1NameAnz.Text = "Prinzip 1:"
        '
        'gbPWLsgAnz
        '
        Me.gbPWLsgAnz.Controls.Add(Me.cbPWUMethAnz)
        Me.gbPWLsgAnz.Controls.Add(Me.cbPWMethAnz)
        Me.gbPWLsgAnz.Controls.Add(Me.tbPWUMethAnz)
        Me.gbPWLsgAnz.Controls.Add(Me.tbPWMethAnz)
        Me.gbPWLsgAnz.Controls.Add(Me.lbPWUMethAnz)
        Me.gbPWLsgAnz.Controls.Add(Me.lbPWMethodeAnz)
        Me.gbPWLsgAnz.Location = New System.Drawing.Point(3, 259)
        Me.gbPWLsgAnz.Name = "gbPWLsgAnz"
        Me.gbPWLsgAnz.Size = New System.Drawing.Size(802, 78)
        Me.gbPWLsgAnz.TabIndex = 30
        Me.gbPWLsgAnz.TabStop = False
        Me.gbPWLsgAnz.Text = "4. Lösungsweg"
        '
        'cbPWUMethAnz
        '
        Me.cbPWUMethAnz.Enabled = False
        Me.cbPWUMethAnz.FormattingEnabled = True
        Me.cbPWUMethAnz.Items.AddRange(New Object() {"Separation im Raum", "Separation in der Zeit", "Separation der Beziehung", "Separation im Systemlevel (Hierarchie)"})
        Me.cbPWUMethAnz.Location = New System.Drawing.Point(353, 47)
        Me.cbPWUMethAnz.Name = "cbPWUMethAnz"
        Me.cbPWUMethAnz.Size = New System.Drawing.Size(294, 21)
        Me.cbPWUMethAnz.TabIndex = 5
        Me.cbPWUMethAnz.Text = "Untermethode ändern"
        '
        'cbPWMethAnz
        '
        Me.cbPWMethAnz.FormattingEnabled = True
        Me.cbPWMethAnz.Items.AddRange(New Object() {"Separation", "Befriedung", "Umgehung"})
        Me.cbPWMethAnz.Location = New System.Drawing.Point(354, 21)
        Me.cbPWMethAnz.Name = "cbPWMethAnz"
        Me.cbPWMethAnz.Size = New System.Drawing.Size(293, 21)
        Me.cbPWMethAnz.TabIndex = 4
        Me.cbPWMethAnz.Text = "Methode ändern"
        '
        'tbPWUMethAnz
        '
        Me.tbPWUMethAnz.Location = New System.Drawing.Point(90, 47)
        Me.tbPWUMethAnz.Name = "tbPWUMethAnz"
        Me.tbPWUMethAnz.Size = New System.Drawing.Size(258, 20)
        Me.tbPWUMethAnz.TabIndex = 3
        '
        'tbPWMethAnz
        '
        Me.tbPWMethAnz.Location = New System.Drawing.Point(90, 22)
        Me.tbPWMethAnz.Name = "tbPWMethAnz"
        Me.tbPWMethAnz.Size = New System.Drawing.Size(258, 20)
        Me.tbPWMethAnz.TabIndex = 2
        '
        'lbPWUMethAnz
        '
        Me.lbPWUMethAnz.AutoSize = True
        Me.lbPWUMethAnz.Location = New System.Drawing.Point(10, 50)
        Me.lbPWUMethAnz.Name = "lbPWUMethAnz"
        Me.lbPWUMethAnz.Size = New System.Drawing.Size(74, 13)
        Me.lbPWUMethAnz.TabIndex = 1
        Me.lbPWUMethAnz.Text = "Untermethode"
        '
        'lbPWMethodeAnz
        '
        Me.lbPWMethodeAnz.AutoSize = True
        Me.lbPWMethodeAnz.Location = New System.Drawing.Point(35, 25)
        Me.lbPWMethodeAnz.Name = "lbPWMethodeAnz"
        Me.lbPWMethodeAnz.Size = New System.Drawing.Size(49, 13)
        Me.lbPWMethodeAnz.TabIndex = 0
        Me.lbPWMethodeAnz.Text = "Methode"
        '
        'gbPWAnz
        '
        Me.gbPWAnz.Controls.Add(Me.lbPWAnzPara2)
        Me.gbPWAnz.Controls.Add(Me.lbUM2Anz)
        Me.gbPWAnz.Controls.Add(Me.lbSOLL2Anz)
        Me.gbPWAnz.Controls.Add(Me.lbUMAnz)
        Me.gbPWAnz.Controls.Add(Me.lbSOLLAnz)
        Me.gbPWAnz.Controls.Add(Me.lbPWParaAnzUnd)
        Me.gbPWAnz.Controls.Add(Me.tbPWUm2Anz)
        Me.gbPWAnz.Controls.Add(Me.tbPWSoll2Anz)
        Me.gbPWAnz.Controls.Add(Me.tbPWUm1Anz)
        Me.gbPWAnz.Controls.Add(Me.tbPWSoll1Anz)
        Me.gbPWAnz.Controls.Add(Me.tbPWPara1Anz)
        Me.gbPWAnz.Location = New System.Drawing.Point(4, 70)
        Me.gbPWAnz.Name = "gbPWAnz"
        Me.gbPWAnz.Size = New System.Drawing.Size(801, 188)
        Me.gbPWAnz.TabIndex = 29
        Me.gbPWAnz.TabStop = False
        Me.gbPWAnz.Text = "3. Physikalischer Widerspruch"
        '
        'lbPWAnzPara2
        '
        Me.lbPWAnzPara2.AutoSize = True
        Me.lbPWAnzPara2.Location = New System.Drawing.Point(64, 105)
        Me.lbPWAnzPara2.Name = "lbPWAnzPara2"
        Me.lbPWAnzPara2.Size = New System.Drawing.Size(39, 13)
        Me.lbPWAnzPara2.TabIndex = 13
        Me.lbPWAnzPara2.Text = "Label1"
        '
        'lbUM2Anz
        '
        Me.lbUM2Anz.AutoSize = True
        Me.lbUM2Anz.Location = New System.Drawing.Point(37, 159)
        Me.lbUM2Anz.Name = "lbUM2Anz"
        Me.lbUM2Anz.Size = New System.Drawing.Size(24, 13)
        Me.lbUM2Anz.TabIndex = 12
        Me.lbUM2Anz.Text = "UM"
        '
        'lbSOLL2Anz
        '
        Me.lbSOLL2Anz.AutoSize = True
        Me.lbSOLL2Anz.Location = New System.Drawing.Point(27, 131)
    End Sub

End Class
