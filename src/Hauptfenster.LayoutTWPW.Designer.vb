Partial Class Hauptfenster
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim tkProjekt As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Projekt")
        Dim tkAufPool As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aufgabenpool")
        Dim tkIdeePool As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ideenpool")
        '
        'tbWenn
        '
        Me.tbWenn.Name = "tbWenn"
        Me.tbWenn.Size = New System.Drawing.Size(299, 20)
        Me.tbWenn.TabIndex = 9
        '
        'tbDann
        '
        Me.tbDann.Location = New System.Drawing.Point(52, 45)
        Me.tbDann.Name = "tbDann"
        Me.tbDann.Size = New System.Drawing.Size(299, 20)
        Me.tbDann.TabIndex = 10
        '
        'tbAber
        '
        Me.tbAber.Location = New System.Drawing.Point(52, 68)
        Me.tbAber.Name = "tbAber"
        Me.tbAber.Size = New System.Drawing.Size(299, 20)
        Me.tbAber.TabIndex = 11
        '
        'cbDANN
        '
        Me.cbDANN.FormattingEnabled = True
        Me.cbDANN.Items.AddRange(New Object() {"1 - Gewicht eines bewegten Objektes", "2 - Gewicht eines stationären Objektes", "3 - Länge eines bewegten Objektes", "4 - Länge eines stationären Objektes", "5 - Fläche eines bewegten Objektes", "6 - Fläche eines stationären Objektes", "7 - Volumen eines bewegten Objektes", "8 - Volumen eines stationären Objektes", "9 - Geschwindigkeit", "10 - Kraft, Intensität", "11 - Druck, Spannung", "12 - Form", "13 - Stabilität eines Objekts", "14 - Festigkeit, Stärke", "15 - Haltbarkeit eines bewegten Objektes", "16 - Haltbarkeit eines stationären Objektes", "17 - Temperatur", "18 - Helligkeit", "19 - Energiekonsum eines bewegten Objektes", "20 - Energiekonsum eines stationären Objektes", "21 - Leistung", "22 - Energieverlust", "23 - Materialverlust", "24 - Informationsverlust", "25 - Zeitverlust", "26 - Materialmenge", "27 - Zuverlässigkeit", "28 - Messgenauigkeit", "29 - Fertigungsgenauigkeit", "30 - äußere negative Einflüsse auf Objekt", "31 - Negative Nebeneffekte auf Objekt", "32 - Fertigungsfreundlichkeit", "33 - Benutzungsfreundlichkeit", "34 - Reparaturfreundlichkeit", "35 - Anpassungsfähigkeit", "36 - Komplexität in der Struktur", "37 - Detektions- und Messschwierigkeit", "38 - Automatisierungsgrad", "39 - Produktivität"})
        Me.cbDANN.Location = New System.Drawing.Point(6, 19)
        Me.cbDANN.Name = "cbDANN"
        Me.cbDANN.Size = New System.Drawing.Size(279, 21)
        Me.cbDANN.TabIndex = 12
        Me.cbDANN.Text = "Wählen Sie den sich verbessernden Parameter."
        '
        'cbABER
        '
        Me.cbABER.FormattingEnabled = True
        Me.cbABER.Items.AddRange(New Object() {"1 - Gewicht eines bewegten Objektes", "2 - Gewicht eines stationären Objektes", "3 - Länge eines bewegten Objektes", "4 - Länge eines stationären Objektes", "5 - Fläche eines bewegten Objektes", "6 - Fläche eines stationären Objektes", "7 - Volumen eines bewegten Objektes", "8 - Volumen eines stationären Objektes", "9 - Geschwindigkeit", "10 - Kraft, Intensität", "11 - Druck, Spannung", "12 - Form", "13 - Stabilität eines Objekts", "14 - Festigkeit, Stärke", "15 - Haltbarkeit eines bewegten Objektes", "16 - Haltbarkeit eines stationären Objektes", "17 - Temperatur", "18 - Helligkeit", "19 - Energiekonsum eines bewegten Objektes", "20 - Energiekonsum eines stationären Objektes", "21 - Leistung", "22 - Energieverlust", "23 - Materialverlust", "24 - Informationsverlust", "25 - Zeitverlust", "26 - Materialmenge", "27 - Zuverlässigkeit", "28 - Messgenauigkeit", "29 - Fertigungsgenauigkeit", "30 - äußere negative Einflüsse auf Objekt", "31 - Negative Nebeneffekte auf Objekt", "32 - Fertigungsfreundlichkeit", "33 - Benutzungsfreundlichkeit", "34 - Reparaturfreundlichkeit", "35 - Anpassungsfähigkeit", "36 - Komplexität in der Struktur", "37 - Detektions- und Messschwierigkeit", "38 - Automatisierungsgrad", "39 - Produktivität"})
        Me.cbABER.Location = New System.Drawing.Point(6, 42)
        Me.cbABER.Name = "cbABER"
        Me.cbABER.Size = New System.Drawing.Size(279, 21)
        Me.cbABER.TabIndex = 13
        Me.cbABER.Text = "Wählen Sie den sich verschlechternden Parameter."
        '
        'gbEingabe
        '
        Me.gbEingabe.Controls.Add(Me.cbTW2003)
        Me.gbEingabe.Controls.Add(Me.gbParameter)
        Me.gbEingabe.Controls.Add(Me.lblWenn)
        Me.gbEingabe.Controls.Add(Me.lblDANN)
        Me.gbEingabe.Controls.Add(Me.lblAber)
        Me.gbEingabe.Controls.Add(Me.tbWenn)
        Me.gbEingabe.Controls.Add(Me.tbAber)
        Me.gbEingabe.Controls.Add(Me.tbDann)
        Me.gbEingabe.Location = New System.Drawing.Point(151, 256)
        Me.gbEingabe.Name = "gbEingabe"
        Me.gbEingabe.Size = New System.Drawing.Size(659, 104)
        Me.gbEingabe.TabIndex = 4
        Me.gbEingabe.TabStop = False
        Me.gbEingabe.Text = "5. Abstrakter Widerspruch"
        '
        'cbTW2003
        '
        Me.cbTW2003.AutoSize = True
        Me.cbTW2003.Location = New System.Drawing.Point(357, 11)
        Me.cbTW2003.Name = "cbTW2003"
        Me.cbTW2003.Size = New System.Drawing.Size(137, 17)
        Me.cbTW2003.TabIndex = 13
        Me.cbTW2003.Text = "Matrix 2003 verwenden"
        Me.cbTW2003.UseVisualStyleBackColor = True
        '
        'gbParameter
        '
        Me.gbParameter.Controls.Add(Me.cbABER)
        Me.gbParameter.Controls.Add(Me.cbDANN)
        Me.gbParameter.Location = New System.Drawing.Point(356, 28)
        Me.gbParameter.Name = "gbParameter"
        Me.gbParameter.Size = New System.Drawing.Size(295, 70)
        Me.gbParameter.TabIndex = 5
        Me.gbParameter.TabStop = False
        Me.gbParameter.Text = "Parameter wählen"
        '
        'gbPrizipien
        '
        Me.gbPrizipien.Controls.Add(Me.lbPrin4Name)
        Me.gbPrizipien.Controls.Add(Me.lbPrin3Name)
        Me.gbPrizipien.Controls.Add(Me.lbPrin2Name)
        Me.gbPrizipien.Controls.Add(Me.lbPrin1Name)
        Me.gbPrizipien.Controls.Add(Me.lbPrin4)
        Me.gbPrizipien.Controls.Add(Me.lbPrin2)
        Me.gbPrizipien.Controls.Add(Me.lbPrin3)
        Me.gbPrizipien.Controls.Add(Me.lbPrin1)
        Me.gbPrizipien.Controls.Add(Me.lbPrin4head)
        Me.gbPrizipien.Controls.Add(Me.lbPrin3head)
        Me.gbPrizipien.Controls.Add(Me.lbPin2head)
        Me.gbPrizipien.Controls.Add(Me.lbPrin1head)
        Me.gbPrizipien.Location = New System.Drawing.Point(3, 366)
        Me.gbPrizipien.Name = "gbPrizipien"
        Me.gbPrizipien.Size = New System.Drawing.Size(807, 95)
        Me.gbPrizipien.TabIndex = 6
        Me.gbPrizipien.TabStop = False
        Me.gbPrizipien.Text = "6. Gefundene Prinzipien"
        '
        'lbPrin4Name
        '
        Me.lbPrin4Name.AutoSize = True
        Me.lbPrin4Name.Location = New System.Drawing.Point(459, 75)
        Me.lbPrin4Name.Name = "lbPrin4Name"
        Me.lbPrin4Name.Size = New System.Drawing.Size(0, 13)
        Me.lbPrin4Name.TabIndex = 26
        '
        'lbPrin3Name
        '
        Me.lbPrin3Name.AutoSize = True
        Me.lbPrin3Name.Location = New System.Drawing.Point(49, 75)
        Me.lbPrin3Name.Name = "lbPrin3Name"
        Me.lbPrin3Name.Size = New System.Drawing.Size(0, 13)
        Me.lbPrin3Name.TabIndex = 25
        '
        'lbPrin2Name
        '
        Me.lbPrin2Name.AutoSize = True
        Me.lbPrin2Name.Location = New System.Drawing.Point(459, 39)
        Me.lbPrin2Name.Name = "lbPrin2Name"
        Me.lbPrin2Name.Size = New System.Drawing.Size(0, 13)
        Me.lbPrin2Name.TabIndex = 24
        '
        'lbPrin1Name
        '
        Me.lbPrin1Name.AutoSize = True
        Me.lbPrin1Name.Location = New System.Drawing.Point(49, 39)
        Me.lbPrin1Name.Name = "lbPrin1Name"
        Me.lbPrin1Name.Size = New System.Drawing.Size(0, 13)
        Me.lbPrin1Name.TabIndex = 23
        '
        'lbPrin4
        '
        Me.lbPrin4.AutoSize = True
        Me.lbPrin4.Location = New System.Drawing.Point(443, 75)
        Me.lbPrin4.Name = "lbPrin4"
        Me.lbPrin4.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin4.TabIndex = 22
        Me.lbPrin4.Text = "-"
        '
        'lbPrin2
        '
        Me.lbPrin2.AutoSize = True
        Me.lbPrin2.Location = New System.Drawing.Point(443, 39)
        Me.lbPrin2.Name = "lbPrin2"
        Me.lbPrin2.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin2.TabIndex = 21
        Me.lbPrin2.Text = "-"
        '
        'lbPrin3
        '
        Me.lbPrin3.AutoSize = True
        Me.lbPrin3.Location = New System.Drawing.Point(33, 75)
        Me.lbPrin3.Name = "lbPrin3"
        Me.lbPrin3.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin3.TabIndex = 20
        Me.lbPrin3.Text = "-"
        '
        'lbPrin1
        '
        Me.lbPrin1.AutoSize = True
        Me.lbPrin1.Location = New System.Drawing.Point(33, 39)
        Me.lbPrin1.Name = "lbPrin1"
        Me.lbPrin1.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin1.TabIndex = 19
        Me.lbPrin1.Text = "-"
        '
        'lbPrin4head
        '
        Me.lbPrin4head.AutoSize = True
        Me.lbPrin4head.Location = New System.Drawing.Point(416, 58)
        Me.lbPrin4head.Name = "lbPrin4head"
        Me.lbPrin4head.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin4head.TabIndex = 11
        Me.lbPrin4head.Text = "Prinzip 4:"
        '
        'lbPrin3head
        '
        Me.lbPrin3head.AutoSize = True
        Me.lbPrin3head.Location = New System.Drawing.Point(8, 58)
        Me.lbPrin3head.Name = "lbPrin3head"
        Me.lbPrin3head.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin3head.TabIndex = 10
        Me.lbPrin3head.Text = "Prinzip 3:"
        '
        'lbPin2head
        '
        Me.lbPin2head.AutoSize = True
        Me.lbPin2head.Location = New System.Drawing.Point(416, 21)
        Me.lbPin2head.Name = "lbPin2head"
        Me.lbPin2head.Size = New System.Drawing.Size(50, 13)
        Me.lbPin2head.TabIndex = 9
        Me.lbPin2head.Text = "Prinzip 2:"
        '
        'lbPrin1head
        '
        Me.lbPrin1head.AutoSize = True
        Me.lbPrin1head.Location = New System.Drawing.Point(8, 23)
        Me.lbPrin1head.Name = "lbPrin1head"
        Me.lbPrin1head.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin1head.TabIndex = 8
        Me.lbPrin1head.Text = "Prinzip 1:"
        '
        'gbTWs
        '
        Me.gbTWs.Controls.Add(Me.gbTW2)
        Me.gbTWs.Controls.Add(Me.gbTW1)
        Me.gbTWs.Location = New System.Drawing.Point(3, 130)
        Me.gbTWs.Name = "gbTWs"
        Me.gbTWs.Size = New System.Drawing.Size(807, 121)
        Me.gbTWs.TabIndex = 2
        Me.gbTWs.TabStop = False
        Me.gbTWs.Text = "3. Technische Widersprüche TW1 + TW2"
        '
        'gbTW2
        '
        Me.gbTW2.Controls.Add(Me.lbWennTW2)
        Me.gbTW2.Controls.Add(Me.lbDannTW2)
        Me.gbTW2.Controls.Add(Me.lbAberTW2)
        Me.gbTW2.Controls.Add(Me.tbWennTW2)
        Me.gbTW2.Controls.Add(Me.tbAberTW2)
        Me.gbTW2.Controls.Add(Me.tbDannTW2)
        Me.gbTW2.Location = New System.Drawing.Point(403, 19)
        Me.gbTW2.Name = "gbTW2"
        Me.gbTW2.Size = New System.Drawing.Size(398, 94)
        Me.gbTW2.TabIndex = 1
        Me.gbTW2.TabStop = False
        Me.gbTW2.Text = "TW2"
        '
        'lbWennTW2
        '
        Me.lbWennTW2.AutoSize = True
        Me.lbWennTW2.Location = New System.Drawing.Point(13, 22)
        Me.lbWennTW2.Name = "lbWennTW2"
        Me.lbWennTW2.Size = New System.Drawing.Size(41, 13)
        Me.lbWennTW2.TabIndex = 12
        Me.lbWennTW2.Text = "WENN"
        '
        'lbDannTW2
        '
        Me.lbDannTW2.AutoSize = True
        Me.lbDannTW2.Location = New System.Drawing.Point(13, 45)
        Me.lbDannTW2.Name = "lbDannTW2"
        Me.lbDannTW2.Size = New System.Drawing.Size(38, 13)
        Me.lbDannTW2.TabIndex = 13
        Me.lbDannTW2.Text = "DANN"
        '
        'lbAberTW2
        '
        Me.lbAberTW2.AutoSize = True
        Me.lbAberTW2.Location = New System.Drawing.Point(13, 68)
        Me.lbAberTW2.Name = "lbAberTW2"
        Me.lbAberTW2.Size = New System.Drawing.Size(36, 13)
        Me.lbAberTW2.TabIndex = 14
        Me.lbAberTW2.Text = "ABER"
        '
        'tbWennTW2
        '
        Me.tbWennTW2.Location = New System.Drawing.Point(58, 19)
        Me.tbWennTW2.Name = "tbWennTW2"
        Me.tbWennTW2.Size = New System.Drawing.Size(336, 20)
        Me.tbWennTW2.TabIndex = 4
        '
        'tbAberTW2
        '
        Me.tbAberTW2.Location = New System.Drawing.Point(58, 65)
        Me.tbAberTW2.Name = "tbAberTW2"
        Me.tbAberTW2.Size = New System.Drawing.Size(336, 20)
        Me.tbAberTW2.TabIndex = 6
        '
        'tbDannTW2
        '
        Me.tbDannTW2.Location = New System.Drawing.Point(58, 42)
        Me.tbDannTW2.Name = "tbDannTW2"
        Me.tbDannTW2.Size = New System.Drawing.Size(336, 20)
        Me.tbDannTW2.TabIndex = 5
        '
        'gbTW1
        '
        Me.gbTW1.Controls.Add(Me.lbWennTW1)
        Me.gbTW1.Controls.Add(Me.lbDannTW1)
        Me.gbTW1.Controls.Add(Me.lbAberTW1)
        Me.gbTW1.Controls.Add(Me.tbWennTW1)
        Me.gbTW1.Controls.Add(Me.tbAberTW1)
        Me.gbTW1.Controls.Add(Me.tbDannTW1)
        Me.gbTW1.Location = New System.Drawing.Point(6, 19)
        Me.gbTW1.Name = "gbTW1"
        Me.gbTW1.Size = New System.Drawing.Size(392, 94)
        Me.gbTW1.TabIndex = 0
        Me.gbTW1.TabStop = False
        Me.gbTW1.Text = "TW1"
        '
        'lbWennTW1
        '
        Me.lbWennTW1.AutoSize = True
        Me.lbWennTW1.Location = New System.Drawing.Point(13, 22)
        Me.lbWennTW1.Name = "lbWennTW1"
        Me.lbWennTW1.Size = New System.Drawing.Size(41, 13)
        Me.lbWennTW1.TabIndex = 6
        Me.lbWennTW1.Text = "WENN"
        '
        'lbDannTW1
        '
        Me.lbDannTW1.AutoSize = True
        Me.lbDannTW1.Location = New System.Drawing.Point(13, 45)
        Me.lbDannTW1.Name = "lbDannTW1"
        Me.lbDannTW1.Size = New System.Drawing.Size(38, 13)
        Me.lbDannTW1.TabIndex = 7
        Me.lbDannTW1.Text = "DANN"
        '
        'lbAberTW1
        '
        Me.lbAberTW1.AutoSize = True
        Me.lbAberTW1.Location = New System.Drawing.Point(13, 68)
        Me.lbAberTW1.Name = "lbAberTW1"
        Me.lbAberTW1.Size = New System.Drawing.Size(36, 13)
        Me.lbAberTW1.TabIndex = 8
        Me.lbAberTW1.Text = "ABER"
        '
        'tbWennTW1
        '
        Me.tbWennTW1.Location = New System.Drawing.Point(58, 19)
        Me.tbWennTW1.Name = "tbWennTW1"
        Me.tbWennTW1.Size = New System.Drawing.Size(328, 20)
        Me.tbWennTW1.TabIndex = 1
        '
        'tbAberTW1
        '
        Me.tbAberTW1.Location = New System.Drawing.Point(58, 65)
        Me.tbAberTW1.Name = "tbAberTW1"
        Me.tbAberTW1.Size = New System.Drawing.Size(328, 20)
        Me.tbAberTW1.TabIndex = 3
        '
        'tbDannTW1
        '
        Me.tbDannTW1.Location = New System.Drawing.Point(58, 42)
        Me.tbDannTW1.Name = "tbDannTW1"
        Me.tbDannTW1.Size = New System.Drawing.Size(328, 20)
        Me.tbDannTW1.TabIndex = 2
        '
        'gbTW
        '
        Me.gbTW.Controls.Add(Me.rbTW2)
        Me.gbTW.Controls.Add(Me.rbTW1)
        Me.gbTW.Controls.Add(Me.lbTWgleich)
        Me.gbTW.Location = New System.Drawing.Point(3, 256)
        Me.gbTW.Name = "gbTW"
        Me.gbTW.Size = New System.Drawing.Size(139, 104)
        Me.gbTW.TabIndex = 3
        Me.gbTW.TabStop = False
        Me.gbTW.Text = "4. Technischen Widerspruch wählen"
        '
        'rbTW2
        '
        Me.rbTW2.AutoSize = True
        Me.rbTW2.Location = New System.Drawing.Point(64, 76)
        Me.rbTW2.Name = "rbTW2"
        Me.rbTW2.Size = New System.Drawing.Size(49, 17)
        Me.rbTW2.TabIndex = 1
        Me.rbTW2.Text = "TW2"
        Me.rbTW2.UseVisualStyleBackColor = True
        '
        'rbTW1
        '
        Me.rbTW1.AutoSize = True
        Me.rbTW1.Location = New System.Drawing.Point(64, 32)
        Me.rbTW1.Name = "rbTW1"
        Me.rbTW1.Size = New System.Drawing.Size(49, 17)
        Me.rbTW1.TabIndex = 0
        Me.rbTW1.Text = "TW1"
        Me.rbTW1.UseVisualStyleBackColor = True
        '
        'lbTWgleich
        '
        Me.lbTWgleich.AutoSize = True
        Me.lbTWgleich.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTWgleich.Location = New System.Drawing.Point(7, 53)
        Me.lbTWgleich.Name = "lbTWgleich"
        Me.lbTWgleich.Size = New System.Drawing.Size(55, 20)
        Me.lbTWgleich.TabIndex = 2
        Me.lbTWgleich.Text = "TW = "
        '
        'gbPrinzipien
        '
        Me.gbPrinzipien.Controls.Add(Me.lbPrin6PWHead)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin5PWHEad)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin4PWHead)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin3PWHead)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin2PWHead)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin1PWHead)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin6PWName)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin4PWName)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin2PWName)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin6PW)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin4PW)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin2PW)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin5PWName)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin3PWName)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin1PWName)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin5PW)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin3PW)
        Me.gbPrinzipien.Controls.Add(Me.lbPrin1PW)
        Me.gbPrinzipien.Location = New System.Drawing.Point(3, 366)
        Me.gbPrinzipien.Name = "gbPrinzipien"
        Me.gbPrinzipien.Size = New System.Drawing.Size(807, 85)
        Me.gbPrinzipien.TabIndex = 14
        Me.gbPrinzipien.TabStop = False
        Me.gbPrinzipien.Text = "6.  Gefundene Prinzipien"
        '
        'lbPrin6PWHead
        '
        Me.lbPrin6PWHead.AutoSize = True
        Me.lbPrin6PWHead.Location = New System.Drawing.Point(394, 62)
        Me.lbPrin6PWHead.Name = "lbPrin6PWHead"
        Me.lbPrin6PWHead.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin6PWHead.TabIndex = 37
        Me.lbPrin6PWHead.Text = "Prinzip 6:"
        '
        'lbPrin5PWHEad
        '
        Me.lbPrin5PWHEad.AutoSize = True
        Me.lbPrin5PWHEad.Location = New System.Drawing.Point(6, 62)
        Me.lbPrin5PWHEad.Name = "lbPrin5PWHEad"
        Me.lbPrin5PWHEad.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin5PWHEad.TabIndex = 36
        Me.lbPrin5PWHEad.Text = "Prinzip 5:"
        '
        'lbPrin4PWHead
        '
        Me.lbPrin4PWHead.AutoSize = True
        Me.lbPrin4PWHead.Location = New System.Drawing.Point(394, 39)
        Me.lbPrin4PWHead.Name = "lbPrin4PWHead"
        Me.lbPrin4PWHead.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin4PWHead.TabIndex = 35
        Me.lbPrin4PWHead.Text = "Prinzip 4:"
        '
        'lbPrin3PWHead
        '
        Me.lbPrin3PWHead.AutoSize = True
        Me.lbPrin3PWHead.Location = New System.Drawing.Point(6, 39)
        Me.lbPrin3PWHead.Name = "lbPrin3PWHead"
        Me.lbPrin3PWHead.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin3PWHead.TabIndex = 34
        Me.lbPrin3PWHead.Text = "Prinzip 3:"
        '
        'lbPrin2PWHead
        '
        Me.lbPrin2PWHead.AutoSize = True
        Me.lbPrin2PWHead.Location = New System.Drawing.Point(394, 16)
        Me.lbPrin2PWHead.Name = "lbPrin2PWHead"
        Me.lbPrin2PWHead.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin2PWHead.TabIndex = 33
        Me.lbPrin2PWHead.Text = "Prinzip 2:"
        '
        'lbPrin1PWHead
        '
        Me.lbPrin1PWHead.AutoSize = True
        Me.lbPrin1PWHead.Location = New System.Drawing.Point(6, 16)
        Me.lbPrin1PWHead.Name = "lbPrin1PWHead"
        Me.lbPrin1PWHead.Size = New System.Drawing.Size(50, 13)
        Me.lbPrin1PWHead.TabIndex = 32
        Me.lbPrin1PWHead.Text = "Prinzip 1:"
        '
        'lbPrin6PWName
        '
        Me.lbPrin6PWName.AutoSize = True
        Me.lbPrin6PWName.Location = New System.Drawing.Point(466, 62)
        Me.lbPrin6PWName.Name = "lbPrin6PWName"
        Me.lbPrin6PWName.Size = New System.Drawing.Size(0, 13)
        Me.lbPrin6PWName.TabIndex = 31
        '
        'lbPrin4PWName
        '
        Me.lbPrin4PWName.AutoSize = True
        Me.lbPrin4PWName.Location = New System.Drawing.Point(466, 39)
        Me.lbPrin4PWName.Name = "lbPrin4PWName"
        Me.lbPrin4PWName.Size = New System.Drawing.Size(0, 13)
        Me.lbPrin4PWName.TabIndex = 30
        '
        'lbPrin2PWName
        '
        Me.lbPrin2PWName.AutoSize = True
        Me.lbPrin2PWName.Location = New System.Drawing.Point(466, 16)
        Me.lbPrin2PWName.Name = "lbPrin2PWName"
        Me.lbPrin2PWName.Size = New System.Drawing.Size(0, 13)
        Me.lbPrin2PWName.TabIndex = 29
        '
        'lbPrin6PW
        '
        Me.lbPrin6PW.AutoSize = True
        Me.lbPrin6PW.Location = New System.Drawing.Point(450, 62)
        Me.lbPrin6PW.Name = "lbPrin6PW"
        Me.lbPrin6PW.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin6PW.TabIndex = 28
        Me.lbPrin6PW.Text = "-"
        '
        'lbPrin4PW
        '
        Me.lbPrin4PW.AutoSize = True
        Me.lbPrin4PW.Location = New System.Drawing.Point(450, 39)
        Me.lbPrin4PW.Name = "lbPrin4PW"
        Me.lbPrin4PW.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin4PW.TabIndex = 27
        Me.lbPrin4PW.Text = "-"
        '
        'lbPrin2PW
        '
        Me.lbPrin2PW.AutoSize = True
        Me.lbPrin2PW.Location = New System.Drawing.Point(450, 16)
        Me.lbPrin2PW.Name = "lbPrin2PW"
        Me.lbPrin2PW.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin2PW.TabIndex = 26
        Me.lbPrin2PW.Text = "-"
        '
        'lbPrin5PWName
        '
        Me.lbPrin5PWName.AutoSize = True
        Me.lbPrin5PWName.Location = New System.Drawing.Point(78, 62)
        Me.lbPrin5PWName.Name = "lbPrin5PWName"
        Me.lbPrin5PWName.Size = New System.Drawing.Size(0, 13)
        Me.lbPrin5PWName.TabIndex = 25
        '
        'lbPrin3PWName
        '
        Me.lbPrin3PWName.AutoSize = True
        Me.lbPrin3PWName.Location = New System.Drawing.Point(78, 39)
        Me.lbPrin3PWName.Name = "lbPrin3PWName"
        Me.lbPrin3PWName.Size = New System.Drawing.Size(0, 13)
        Me.lbPrin3PWName.TabIndex = 24
        '
        'lbPrin1PWName
        '
        Me.lbPrin1PWName.AutoSize = True
        Me.lbPrin1PWName.Location = New System.Drawing.Point(78, 16)
        Me.lbPrin1PWName.Name = "lbPrin1PWName"
        Me.lbPrin1PWName.Size = New System.Drawing.Size(0, 13)
        Me.lbPrin1PWName.TabIndex = 23
        '
        'lbPrin5PW
        '
        Me.lbPrin5PW.AutoSize = True
        Me.lbPrin5PW.Location = New System.Drawing.Point(62, 62)
        Me.lbPrin5PW.Name = "lbPrin5PW"
        Me.lbPrin5PW.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin5PW.TabIndex = 22
        Me.lbPrin5PW.Text = "-"
        '
        'lbPrin3PW
        '
        Me.lbPrin3PW.AutoSize = True
        Me.lbPrin3PW.Location = New System.Drawing.Point(62, 39)
        Me.lbPrin3PW.Name = "lbPrin3PW"
        Me.lbPrin3PW.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin3PW.TabIndex = 21
        Me.lbPrin3PW.Text = "-"
        '
        'lbPrin1PW
        '
        Me.lbPrin1PW.AutoSize = True
        Me.lbPrin1PW.Location = New System.Drawing.Point(62, 16)
        Me.lbPrin1PW.Name = "lbPrin1PW"
        Me.lbPrin1PW.Size = New System.Drawing.Size(10, 13)
        Me.lbPrin1PW.TabIndex = 20
        Me.lbPrin1PW.Text = "-"
        '
        'gbLsg
        '
        Me.gbLsg.Controls.Add(Me.cbUntermethode)
        Me.gbLsg.Controls.Add(Me.lbWegfrage)
        Me.gbLsg.Controls.Add(Me.cbMethode)
        Me.gbLsg.Location = New System.Drawing.Point(4, 312)
        Me.gbLsg.Name = "gbLsg"
        Me.gbLsg.Size = New System.Drawing.Size(808, 48)
        Me.gbLsg.TabIndex = 1
        Me.gbLsg.TabStop = False
        Me.gbLsg.Text = "5. Lösungsweg wählen"
        '
        'cbUntermethode
        '
        Me.cbUntermethode.Enabled = False
        Me.cbUntermethode.FormattingEnabled = True
        Me.cbUntermethode.Items.AddRange(New Object() {"Separation im Raum", "Separation in der Zeit", "Separation der Beziehung", "Separation im Systemlevel (Hierarchie)"})
        Me.cbUntermethode.Location = New System.Drawing.Point(537, 19)
        Me.cbUntermethode.Name = "cbUntermethode"
        Me.cbUntermethode.Size = New System.Drawing.Size(224, 21)
        Me.cbUntermethode.TabIndex = 2
        Me.cbUntermethode.Text = "Richtung festlegen"
        '
        'lbWegfrage
        '
        Me.lbWegfrage.AutoSize = True
        Me.lbWegfrage.Location = New System.Drawing.Point(16, 22)
        Me.lbWegfrage.Name = "lbWegfrage"
        Me.lbWegfrage.Size = New System.Drawing.Size(292, 13)
        Me.lbWegfrage.TabIndex = 1
        Me.lbWegfrage.Text = "Nach welcher Methode soll der Widerspruch gelöst werden?"
        '
        'cbMethode
        '
        Me.cbMethode.FormattingEnabled = True
        Me.cbMethode.Items.AddRange(New Object() {"Separation", "Befriedung", "Umgehung"})
        Me.cbMethode.Location = New System.Drawing.Point(327, 19)
        Me.cbMethode.Name = "cbMethode"
        Me.cbMethode.Size = New System.Drawing.Size(187, 21)
        Me.cbMethode.TabIndex = 0
        Me.cbMethode.Text = "Bitte eine Methode wählen"
        '
        'gbPhyWid
        '
        Me.gbPhyWid.Controls.Add(Me.tbParameter2)
        Me.gbPhyWid.Controls.Add(Me.tbUM2)
        Me.gbPhyWid.Controls.Add(Me.tbSOLL2)
        Me.gbPhyWid.Controls.Add(Me.tbUM1)
        Me.gbPhyWid.Controls.Add(Me.tbSOLL1)
        Me.gbPhyWid.Controls.Add(Me.tbParameter)
        Me.gbPhyWid.Controls.Add(Me.lbUM2)
        Me.gbPhyWid.Controls.Add(Me.lbSOLL2)
        Me.gbPhyWid.Controls.Add(Me.lbUND)
        Me.gbPhyWid.Controls.Add(Me.lbUM)
        Me.gbPhyWid.Controls.Add(Me.lbSoll)
        Me.gbPhyWid.Location = New System.Drawing.Point(4, 128)
        Me.gbPhyWid.Name = "gbPhyWid"
        Me.gbPhyWid.Size = New System.Drawing.Size(808, 178)
        Me.gbPhyWid.TabIndex = 0
        Me.gbPhyWid.TabStop = False
        Me.gbPhyWid.Text = "3. Physikalischer Widerspruch formulieren"
        '
        'tbParameter2
        '
        Me.tbParameter2.Location = New System.Drawing.Point(96, 97)
        Me.tbParameter2.Name = "tbParameter2"
        Me.tbParameter2.Size = New System.Drawing.Size(302, 20)
        Me.tbParameter2.TabIndex = 10
        '
        'tbUM2
        '
        Me.tbUM2.Location = New System.Drawing.Point(96, 149)
        Me.tbUM2.Name = "tbUM2"
        Me.tbUM2.Size = New System.Drawing.Size(652, 20)
        Me.tbUM2.TabIndex = 9
        Me.tbUM2.Text = "<Ziel 2> zu erreichen."
        '
        'tbSOLL2
        '
        Me.tbSOLL2.Location = New System.Drawing.Point(96, 123)
        Me.tbSOLL2.Name = "tbSOLL2"
        Me.tbSOLL2.Size = New System.Drawing.Size(652, 20)
        Me.tbSOLL2.TabIndex = 8
        Me.tbSOLL2.Text = "den <Wert 2> annehmen"
        '
        'tbUM1
        '
        Me.tbUM1.Location = New System.Drawing.Point(96, 71)
        Me.tbUM1.Name = "tbUM1"
        Me.tbUM1.Size = New System.Drawing.Size(652, 20)
        Me.tbUM1.TabIndex = 7
        Me.tbUM1.Text = "<Ziel 1> zu erreichen"
        '
        'tbSOLL1
        '
        Me.tbSOLL1.Location = New System.Drawing.Point(96, 45)
        Me.tbSOLL1.Name = "tbSOLL1"
        Me.tbSOLL1.Size = New System.Drawing.Size(652, 20)
        Me.tbSOLL1.TabIndex = 6
        Me.tbSOLL1.Text = "den <Wert 1> annehmen"
        '
        'tbParameter
        '
        Me.tbParameter.Location = New System.Drawing.Point(96, 19)
        Me.tbParameter.Name = "tbParameter"
        Me.tbParameter.Size = New System.Drawing.Size(302, 20)
        Me.tbParameter.TabIndex = 5
        Me.tbParameter.Text = "<Der Parameter / das Objekt>"
        '
        'lbUM2
        '
        Me.lbUM2.AutoSize = True
        Me.lbUM2.Location = New System.Drawing.Point(48, 152)
        Me.lbUM2.Name = "lbUM2"
        Me.lbUM2.Size = New System.Drawing.Size(24, 13)
        Me.lbUM2.TabIndex = 4
        Me.lbUM2.Text = "UM"
        '
        'lbSOLL2
        '
        Me.lbSOLL2.AutoSize = True
        Me.lbSOLL2.Location = New System.Drawing.Point(48, 126)
        Me.lbSOLL2.Name = "lbSOLL2"
        Me.lbSOLL2.Size = New System.Drawing.Size(34, 13)
        Me.lbSOLL2.TabIndex = 3
        Me.lbSOLL2.Text = "SOLL"
        '
        'lbUND
        '
        Me.lbUND.AutoSize = True
        Me.lbUND.Location = New System.Drawing.Point(48, 101)
        Me.lbUND.Name = "lbUND"
        Me.lbUND.Size = New System.Drawing.Size(31, 13)
        Me.lbUND.TabIndex = 2
        Me.lbUND.Text = "UND"
        '
        'lbUM
        '
        Me.lbUM.AutoSize = True
        Me.lbUM.Location = New System.Drawing.Point(48, 74)
        Me.lbUM.Name = "lbUM"
        Me.lbUM.Size = New System.Drawing.Size(24, 13)
        Me.lbUM.TabIndex = 1
        Me.lbUM.Text = "UM"
        '
        'lbSoll
        '
        Me.lbSoll.AutoSize = True
        Me.lbSoll.Location = New System.Drawing.Point(48, 48)
        Me.lbSoll.Name = "lbSoll"
        Me.lbSoll.Size = New System.Drawing.Size(34, 13)
        Me.lbSoll.TabIndex = 0
        Me.lbSoll.Text = "SOLL"
        '
        'tvControll
        '
        Me.tvControll.ContextMenuStrip = Me.cmsBaumBearbeiten
        Me.tvControll.Location = New System.Drawing.Point(5, 31)
        Me.tvControll.Name = "tvControll"
        tkProjekt.Name = "tkProjekt"
        tkProjekt.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tkProjekt.Text = "Projekt"
        tkAufPool.Name = "tkAufPool"
        tkAufPool.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tkAufPool.Text = "Aufgabenpool"
        tkIdeePool.Name = "tkIdeePool"
        tkIdeePool.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tkIdeePool.Text = "Ideenpool"
        Me.tvControll.Nodes.AddRange(New System.Windows.Forms.TreeNode() {tkProjekt, tkAufPool, tkIdeePool})
        Me.tvControll.Size = New System.Drawing.Size(248, 524)
        Me.tvControll.TabIndex = 19
        '
        'pnlTW
        '
        Me.pnlTW.Controls.Add(Me.cmdTWSave)
        Me.pnlTW.Controls.Add(Me.gbTWName)
        Me.pnlTW.Controls.Add(Me.lbTW)
        Me.pnlTW.Controls.Add(Me.gbTWProb)
        Me.pnlTW.Controls.Add(Me.gbPrizipien)
        Me.pnlTW.Controls.Add(Me.gbTW)
        Me.pnlTW.Controls.Add(Me.gbEingabe)
        Me.pnlTW.Controls.Add(Me.gbTWs)
        Me.pnlTW.Location = New System.Drawing.Point(257, 211)
        Me.pnlTW.Name = "pnlTW"
        Me.pnlTW.Size = New System.Drawing.Size(199, 16)
        Me.pnlTW.TabIndex = 23
        Me.pnlTW.Visible = False
        '
        'cmdTWSave
        '
        Me.cmdTWSave.Location = New System.Drawing.Point(4, 465)
        Me.cmdTWSave.Name = "cmdTWSave"
        Me.cmdTWSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdTWSave.TabIndex = 11
        Me.cmdTWSave.Text = "Speichern"
        Me.cmdTWSave.UseVisualStyleBackColor = True
        '
        'gbTWName
        '
        Me.gbTWName.Controls.Add(Me.tbTWName)
        Me.gbTWName.Location = New System.Drawing.Point(3, 27)
        Me.gbTWName.Name = "gbTWName"
        Me.gbTWName.Size = New System.Drawing.Size(296, 42)
        Me.gbTWName.TabIndex = 10
        Me.gbTWName.TabStop = False
        Me.gbTWName.Text = "1. Name des technischen Widerspruchs"
        '
        'tbTWName
        '
        Me.tbTWName.Location = New System.Drawing.Point(14, 16)
        Me.tbTWName.Name = "tbTWName"
        Me.tbTWName.Size = New System.Drawing.Size(277, 20)
        Me.tbTWName.TabIndex = 10
        '
        'lbTW
        '
        Me.lbTW.AutoSize = True
        Me.lbTW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTW.Location = New System.Drawing.Point(0, 0)
        Me.lbTW.Name = "lbTW"
        Me.lbTW.Size = New System.Drawing.Size(184, 16)
        Me.lbTW.TabIndex = 9
        Me.lbTW.Text = "Technischer Widerspruch"
        '
        'gbTWProb
        '
        Me.gbTWProb.Controls.Add(Me.tbTWBezeichnung)
        Me.gbTWProb.Controls.Add(Me.lbTWGewählt)
        Me.gbTWProb.Controls.Add(Me.cmdTWNeuProb)
        Me.gbTWProb.Location = New System.Drawing.Point(3, 75)
        Me.gbTWProb.Name = "gbTWProb"
        Me.gbTWProb.Size = New System.Drawing.Size(807, 49)
        Me.gbTWProb.TabIndex = 8
        Me.gbTWProb.TabStop = False
        Me.gbTWProb.Text = "2. Problemstellung wählen"
        '
        'tbTWBezeichnung
        '
        Me.tbTWBezeichnung.Location = New System.Drawing.Point(381, 21)
        Me.tbTWBezeichnung.Name = "tbTWBezeichnung"
        Me.tbTWBezeichnung.Size = New System.Drawing.Size(242, 20)
        Me.tbTWBezeichnung.TabIndex = 2
        '
        'lbTWGewählt
        '
        Me.lbTWGewählt.AutoSize = True
        Me.lbTWGewählt.Location = New System.Drawing.Point(277, 24)
        Me.lbTWGewählt.Name = "lbTWGewählt"
        Me.lbTWGewählt.Size = New System.Drawing.Size(98, 13)
        Me.lbTWGewählt.TabIndex = 1
        Me.lbTWGewählt.Text = "Gewählte Aufgabe:"
        '
        'cmdTWNeuProb
        '
        Me.cmdTWNeuProb.Location = New System.Drawing.Point(7, 19)
        Me.cmdTWNeuProb.Name = "cmdTWNeuProb"
        Me.cmdTWNeuProb.Size = New System.Drawing.Size(264, 23)
        Me.cmdTWNeuProb.TabIndex = 0
        Me.cmdTWNeuProb.Text = "Problemstellung wählen/erstellen"
        Me.cmdTWNeuProb.UseVisualStyleBackColor = True
        '
        'pnlPW
        '
        Me.pnlPW.Controls.Add(Me.cmdPWSave)
        Me.pnlPW.Controls.Add(Me.gbPWName)
        Me.pnlPW.Controls.Add(Me.GroupBox1)
        Me.pnlPW.Controls.Add(Me.lbPW)
        Me.pnlPW.Controls.Add(Me.gbPrinzipien)
        Me.pnlPW.Controls.Add(Me.gbPhyWid)
        Me.pnlPW.Controls.Add(Me.gbLsg)
        Me.pnlPW.Location = New System.Drawing.Point(261, 229)
        Me.pnlPW.Name = "pnlPW"
        Me.pnlPW.Size = New System.Drawing.Size(205, 19)
        Me.pnlPW.TabIndex = 24
        Me.pnlPW.Visible = False
        '
        'cmdPWSave
        '
        Me.cmdPWSave.Location = New System.Drawing.Point(2, 456)
        Me.cmdPWSave.Name = "cmdPWSave"
        Me.cmdPWSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdPWSave.TabIndex = 18
        Me.cmdPWSave.Text = "Speichern"
        Me.cmdPWSave.UseVisualStyleBackColor = True
        '
        'gbPWName
        '
        Me.gbPWName.Controls.Add(Me.tbPWName)
        Me.gbPWName.Location = New System.Drawing.Point(3, 27)
        Me.gbPWName.Name = "gbPWName"
        Me.gbPWName.Size = New System.Drawing.Size(296, 42)
        Me.gbPWName.TabIndex = 17
        Me.gbPWName.TabStop = False
        Me.gbPWName.Text = "1. Name des physikalischen Widerspruchs"
        '
        'tbPWName
        '
        Me.tbPWName.Location = New System.Drawing.Point(14, 16)
        Me.tbPWName.Name = "tbPWName"
        Me.tbPWName.Size = New System.Drawing.Size(277, 20)
        Me.tbPWName.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbPWGewählt)
        Me.GroupBox1.Controls.Add(Me.tbPWBezeichnung)
        Me.GroupBox1.Controls.Add(Me.cmdPWNewProb)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 75)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(634, 47)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "2. Problemstellung wählen"
        '
        'lbPWGewählt
        '
        Me.lbPWGewählt.AutoSize = True
        Me.lbPWGewählt.Location = New System.Drawing.Point(276, 22)
        Me.lbPWGewählt.Name = "lbPWGewählt"
        Me.lbPWGewählt.Size = New System.Drawing.Size(98, 13)
        Me.lbPWGewählt.TabIndex = 4
        Me.lbPWGewählt.Text = "Gewählte Aufgabe:"
        '
        'tbPWBezeichnung
        '
        Me.tbPWBezeichnung.Location = New System.Drawing.Point(380, 19)
        Me.tbPWBezeichnung.Name = "tbPWBezeichnung"
        Me.tbPWBezeichnung.Size = New System.Drawing.Size(242, 20)
        Me.tbPWBezeichnung.TabIndex = 3
        '
        'cmdPWNewProb
        '
        Me.cmdPWNewProb.Location = New System.Drawing.Point(6, 17)
        Me.cmdPWNewProb.Name = "cmdPWNewProb"
        Me.cmdPWNewProb.Size = New System.Drawing.Size(264, 23)
        Me.cmdPWNewProb.TabIndex = 1
        Me.cmdPWNewProb.Text = "Problemstellung wählen/erstellen"
        Me.cmdPWNewProb.UseVisualStyleBackColor = True
        '
        'lbPW
        '
        Me.lbPW.AutoSize = True
        Me.lbPW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPW.Location = New System.Drawing.Point(0, 0)
        Me.lbPW.Name = "lbPW"
        Me.lbPW.Size = New System.Drawing.Size(200, 16)
        Me.lbPW.TabIndex = 15
        Me.lbPW.Text = "Physikalischer Widerspruch"
        '
        'pnlWelcome
        '
        Me.pnlWelcome.Controls.Add(Me.cmdProjAufg)
        Me.pnlWelcome.Controls.Add(Me.cmdProjIdee)
        Me.pnlWelcome.Controls.Add(Me.gbProjHerausf)
        Me.pnlWelcome.Controls.Add(Me.gbProjAufg)
        Me.pnlWelcome.Controls.Add(Me.gbProjBeschr)
        Me.pnlWelcome.Controls.Add(Me.lbProjTitel)
        Me.pnlWelcome.Location = New System.Drawing.Point(259, 31)
        Me.pnlWelcome.Name = "pnlWelcome"
        Me.pnlWelcome.Size = New System.Drawing.Size(60, 18)
        Me.pnlWelcome.TabIndex = 25
        '
        'cmdProjAufg
        '
        Me.cmdProjAufg.Location = New System.Drawing.Point(29, 276)
        Me.cmdProjAufg.Name = "cmdProjAufg"
        Me.cmdProjAufg.Size = New System.Drawing.Size(168, 29)
        Me.cmdProjAufg.TabIndex = 29
        Me.cmdProjAufg.Text = "Aufgabe frei definieren"
        Me.cmdProjAufg.UseVisualStyleBackColor = True
        '
        'cmdProjIdee
        '
        Me.cmdProjIdee.Location = New System.Drawing.Point(203, 276)
        Me.cmdProjIdee.Name = "cmdProjIdee"
        Me.cmdProjIdee.Size = New System.Drawing.Size(168, 29)
        Me.cmdProjIdee.TabIndex = 28
        Me.cmdProjIdee.Text = "Idee frei definieren"
        Me.cmdProjIdee.UseVisualStyleBackColor = True
        '
        'gbProjHerausf
        '
        Me.gbProjHerausf.Controls.Add(Me.cmdProjEFDB)
        Me.gbProjHerausf.Controls.Add(Me.cmdProjSFA)
        Me.gbProjHerausf.Controls.Add(Me.cmdProjPW)
        Me.gbProjHerausf.Controls.Add(Me.cmdProjPNFD)
        Me.gbProjHerausf.Controls.Add(Me.cmdProjTW)
        Me.gbProjHerausf.Location = New System.Drawing.Point(17, 417)
        Me.gbProjHerausf.Name = "gbProjHerausf"
        Me.gbProjHerausf.Size = New System.Drawing.Size(785, 93)
        Me.gbProjHerausf.TabIndex = 27
        Me.gbProjHerausf.TabStop = False
        Me.gbProjHerausf.Text = "Herausforderung bearbeiten"
        '
        'cmdProjEFDB
        '
        Me.cmdProjEFDB.Location = New System.Drawing.Point(35, 29)
        Me.cmdProjEFDB.Name = "cmdProjEFDB"
        Me.cmdProjEFDB.Size = New System.Drawing.Size(137, 53)
        Me.cmdProjEFDB.TabIndex = 5
        Me.cmdProjEFDB.Text = "Effektedatenbanken"
        Me.cmdProjEFDB.UseVisualStyleBackColor = True
        '
        'cmdProjSFA
        '
        Me.cmdProjSFA.Location = New System.Drawing.Point(611, 29)
        Me.cmdProjSFA.Name = "cmdProjSFA"
        Me.cmdProjSFA.Size = New System.Drawing.Size(137, 53)
        Me.cmdProjSFA.TabIndex = 4
        Me.cmdProjSFA.Text = "Stoff-Feld-Analyse"
        Me.cmdProjSFA.UseVisualStyleBackColor = True
        '
        'cmdProjPW
        '
        Me.cmdProjPW.Location = New System.Drawing.Point(467, 29)
        Me.cmdProjPW.Name = "cmdProjPW"
        Me.cmdProjPW.Size = New System.Drawing.Size(137, 53)
        Me.cmdProjPW.TabIndex = 3
        Me.cmdProjPW.Text = "Physikalischer Widerspruch"
        Me.cmdProjPW.UseVisualStyleBackColor = True
        '
        'cmdProjPNFD
        '
        Me.cmdProjPNFD.Location = New System.Drawing.Point(179, 29)
        Me.cmdProjPNFD.Name = "cmdProjPNFD"
        Me.cmdProjPNFD.Size = New System.Drawing.Size(137, 53)
        Me.cmdProjPNFD.TabIndex = 1
        Me.cmdProjPNFD.Text = "Problemorientiertes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9 Felder Danken"
        Me.cmdProjPNFD.UseVisualStyleBackColor = True
        '
        'cmdProjTW
        '
        Me.cmdProjTW.Location = New System.Drawing.Point(323, 29)
        Me.cmdProjTW.Name = "cmdProjTW"
        Me.cmdProjTW.Size = New System.Drawing.Size(137, 53)
        Me.cmdProjTW.TabIndex = 2
        Me.cmdProjTW.Text = "Technischer Widerspruch"
        Me.cmdProjTW.UseVisualStyleBackColor = True
        '
        'gbProjAufg
        '
        Me.gbProjAufg.Controls.Add(Me.cmdProjWB)
        Me.gbProjAufg.Controls.Add(Me.cmdProjFT)
        Me.gbProjAufg.Controls.Add(Me.cmdProjTR)
        Me.gbProjAufg.Controls.Add(Me.cmdProjIV)
        Me.gbProjAufg.Controls.Add(Me.cmdProjFA)
        Me.gbProjAufg.Controls.Add(Me.cmdProjNFD)
        Me.gbProjAufg.Location = New System.Drawing.Point(17, 314)
        Me.gbProjAufg.Name = "gbProjAufg"
        Me.gbProjAufg.Size = New System.Drawing.Size(785, 97)
        Me.gbProjAufg.TabIndex = 26
        Me.gbProjAufg.TabStop = False
        Me.gbProjAufg.Text = "Aufgabe analysieren"
        '
        'cmdProjWB
        '
        Me.cmdProjWB.Location = New System.Drawing.Point(396, 26)
        Me.cmdProjWB.Name = "cmdProjWB"
        Me.cmdProjWB.Size = New System.Drawing.Size(120, 53)
    End Sub
End Class
