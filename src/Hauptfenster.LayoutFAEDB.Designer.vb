Partial Class Hauptfenster
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Hauptfenster))
        '
        'dgvFAKompKomp
        '
        Me.dgvFAKompKomp.Location = New System.Drawing.Point(219, 20)
        Me.dgvFAKompKomp.Name = "dgvFAKompKomp"
        Me.dgvFAKompKomp.RowHeadersVisible = False
        Me.dgvFAKompKomp.Size = New System.Drawing.Size(254, 214)
        Me.dgvFAKompKomp.TabIndex = 10
        '
        'clmFAKompKomp
        '
        Me.clmFAKompKomp.HeaderText = "Komponenten"
        Me.clmFAKompKomp.Name = "clmFAKompKomp"
        Me.clmFAKompKomp.Width = 251
        '
        'lbSFKompHauptfunk
        '
        Me.lbSFKompHauptfunk.AutoSize = True
        Me.lbSFKompHauptfunk.Location = New System.Drawing.Point(27, 66)
        Me.lbSFKompHauptfunk.Name = "lbSFKompHauptfunk"
        Me.lbSFKompHauptfunk.Size = New System.Drawing.Size(74, 13)
        Me.lbSFKompHauptfunk.TabIndex = 5
        Me.lbSFKompHauptfunk.Text = "Hauptfunktion"
        '
        'lbFAKompTechSys
        '
        Me.lbFAKompTechSys.AutoSize = True
        Me.lbFAKompTechSys.Location = New System.Drawing.Point(27, 19)
        Me.lbFAKompTechSys.Name = "lbFAKompTechSys"
        Me.lbFAKompTechSys.Size = New System.Drawing.Size(105, 13)
        Me.lbFAKompTechSys.TabIndex = 4
        Me.lbFAKompTechSys.Text = "Technisches System"
        '
        'tabInterac
        '
        Me.tabInterac.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabInterac.Controls.Add(Me.cmdFAKomp)
        Me.tabInterac.Controls.Add(Me.dgvFAInt)
        Me.tabInterac.Location = New System.Drawing.Point(4, 22)
        Me.tabInterac.Name = "tabInterac"
        Me.tabInterac.Padding = New System.Windows.Forms.Padding(3)
        Me.tabInterac.Size = New System.Drawing.Size(776, 254)
        Me.tabInterac.TabIndex = 1
        Me.tabInterac.Text = "Interaktionsanalyse"
        '
        'cmdFAKomp
        '
        Me.cmdFAKomp.Location = New System.Drawing.Point(28, 7)
        Me.cmdFAKomp.Name = "cmdFAKomp"
        Me.cmdFAKomp.Size = New System.Drawing.Size(123, 34)
        Me.cmdFAKomp.TabIndex = 9
        Me.cmdFAKomp.Text = "Interaktionsanalyse ableiten"
        Me.cmdFAKomp.UseVisualStyleBackColor = True
        '
        'dgvFAInt
        '
        Me.dgvFAInt.AllowUserToDeleteRows = False
        Me.dgvFAInt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFAInt.Location = New System.Drawing.Point(28, 50)
        Me.dgvFAInt.Name = "dgvFAInt"
        Me.dgvFAInt.RowHeadersVisible = False
        Me.dgvFAInt.Size = New System.Drawing.Size(706, 190)
        Me.dgvFAInt.TabIndex = 0
        '
        'TabFunkMod
        '
        Me.TabFunkMod.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabFunkMod.Controls.Add(Me.dgvFAFunk)
        Me.TabFunkMod.Controls.Add(Me.cmdFAWeg)
        Me.TabFunkMod.Controls.Add(Me.lbFAmitdem)
        Me.TabFunkMod.Controls.Add(Me.lbFAder)
        Me.TabFunkMod.Controls.Add(Me.lbFAaction)
        Me.TabFunkMod.Controls.Add(Me.lvFktmod)
        Me.TabFunkMod.Controls.Add(Me.cmdFAadd)
        Me.TabFunkMod.Controls.Add(Me.cbFAObjDerFkt)
        Me.TabFunkMod.Controls.Add(Me.tbFAinterag)
        Me.TabFunkMod.Controls.Add(Me.cbFAFktTraeger)
        Me.TabFunkMod.Location = New System.Drawing.Point(4, 22)
        Me.TabFunkMod.Name = "TabFunkMod"
        Me.TabFunkMod.Size = New System.Drawing.Size(776, 254)
        Me.TabFunkMod.TabIndex = 2
        Me.TabFunkMod.Text = "Funktionsmodellierung"
        '
        'dgvFAFunk
        '
        Me.dgvFAFunk.AllowUserToDeleteRows = False
        Me.dgvFAFunk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFAFunk.Location = New System.Drawing.Point(26, 40)
        Me.dgvFAFunk.Name = "dgvFAFunk"
        Me.dgvFAFunk.ReadOnly = True
        Me.dgvFAFunk.Size = New System.Drawing.Size(705, 64)
        Me.dgvFAFunk.TabIndex = 11
        '
        'cmdFAWeg
        '
        Me.cmdFAWeg.Location = New System.Drawing.Point(735, 109)
        Me.cmdFAWeg.Name = "cmdFAWeg"
        Me.cmdFAWeg.Size = New System.Drawing.Size(22, 21)
        Me.cmdFAWeg.TabIndex = 10
        Me.cmdFAWeg.Text = "-"
        Me.cmdFAWeg.UseVisualStyleBackColor = True
        '
        'lbFAmitdem
        '
        Me.lbFAmitdem.AutoSize = True
        Me.lbFAmitdem.Location = New System.Drawing.Point(473, 11)
        Me.lbFAmitdem.Name = "lbFAmitdem"
        Me.lbFAmitdem.Size = New System.Drawing.Size(103, 13)
        Me.lbFAmitdem.TabIndex = 9
        Me.lbFAmitdem.Text = "Objekt der Funktion:"
        '
        'lbFAder
        '
        Me.lbFAder.AutoSize = True
        Me.lbFAder.Location = New System.Drawing.Point(23, 11)
        Me.lbFAder.Name = "lbFAder"
        Me.lbFAder.Size = New System.Drawing.Size(83, 13)
        Me.lbFAder.TabIndex = 8
        Me.lbFAder.Text = "Funktionsträger:"
        '
        'lbFAaction
        '
        Me.lbFAaction.AutoSize = True
        Me.lbFAaction.Location = New System.Drawing.Point(286, 11)
        Me.lbFAaction.Name = "lbFAaction"
        Me.lbFAaction.Size = New System.Drawing.Size(40, 13)
        Me.lbFAaction.TabIndex = 7
        Me.lbFAaction.Text = "Aktion:"
        '
        'lvFktmod
        '
        Me.lvFktmod.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clmFktTr, Me.clmAktion, Me.clmObj})
        Me.lvFktmod.Location = New System.Drawing.Point(25, 110)
        Me.lvFktmod.Name = "lvFktmod"
        Me.lvFktmod.Size = New System.Drawing.Size(705, 136)
        Me.lvFktmod.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvFktmod.TabIndex = 6
        Me.lvFktmod.UseCompatibleStateImageBehavior = False
        Me.lvFktmod.View = System.Windows.Forms.View.Details
        '
        'clmFktTr
        '
        Me.clmFktTr.Text = "Funktionsträger"
        Me.clmFktTr.Width = 250
        '
        'clmAktion
        '
        Me.clmAktion.Text = "Aktion"
        Me.clmAktion.Width = 190
        '
        'clmObj
        '
        Me.clmObj.Text = "Objekt der Funktion"
        Me.clmObj.Width = 260
        '
        'cmdFAadd
        '
        Me.cmdFAadd.Location = New System.Drawing.Point(709, 8)
        Me.cmdFAadd.Name = "cmdFAadd"
        Me.cmdFAadd.Size = New System.Drawing.Size(22, 21)
        Me.cmdFAadd.TabIndex = 5
        Me.cmdFAadd.Text = "+"
        Me.cmdFAadd.UseVisualStyleBackColor = True
        '
        'cbFAObjDerFkt
        '
        Me.cbFAObjDerFkt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFAObjDerFkt.FormattingEnabled = True
        Me.cbFAObjDerFkt.Location = New System.Drawing.Point(582, 8)
        Me.cbFAObjDerFkt.Name = "cbFAObjDerFkt"
        Me.cbFAObjDerFkt.Size = New System.Drawing.Size(121, 21)
        Me.cbFAObjDerFkt.TabIndex = 4
        '
        'tbFAinterag
        '
        Me.tbFAinterag.Location = New System.Drawing.Point(332, 8)
        Me.tbFAinterag.Name = "tbFAinterag"
        Me.tbFAinterag.Size = New System.Drawing.Size(100, 20)
        Me.tbFAinterag.TabIndex = 3
        '
        'cbFAFktTraeger
        '
        Me.cbFAFktTraeger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFAFktTraeger.FormattingEnabled = True
        Me.cbFAFktTraeger.Location = New System.Drawing.Point(112, 8)
        Me.cbFAFktTraeger.Name = "cbFAFktTraeger"
        Me.cbFAFktTraeger.Size = New System.Drawing.Size(121, 21)
        Me.cbFAFktTraeger.TabIndex = 2
        '
        'lbFA
        '
        Me.lbFA.AutoSize = True
        Me.lbFA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFA.Location = New System.Drawing.Point(0, 0)
        Me.lbFA.Name = "lbFA"
        Me.lbFA.Size = New System.Drawing.Size(118, 15)
        Me.lbFA.TabIndex = 0
        Me.lbFA.Text = "Funktionsanalyse"
        '
        'pnlFAAnz
        '
        Me.pnlFAAnz.Controls.Add(Me.cmdFABack)
        Me.pnlFAAnz.Controls.Add(Me.cmdFAAufg)
        Me.pnlFAAnz.Controls.Add(Me.cmdFAChange)
        Me.pnlFAAnz.Controls.Add(Me.gbFANameAnz)
        Me.pnlFAAnz.Controls.Add(Me.gbFAAnz)
        Me.pnlFAAnz.Controls.Add(Me.lbFAAnz)
        Me.pnlFAAnz.Location = New System.Drawing.Point(257, 304)
        Me.pnlFAAnz.Name = "pnlFAAnz"
        Me.pnlFAAnz.Size = New System.Drawing.Size(120, 21)
        Me.pnlFAAnz.TabIndex = 63
        Me.pnlFAAnz.Visible = False
        '
        'cmdFABack
        '
        Me.cmdFABack.Location = New System.Drawing.Point(192, 412)
        Me.cmdFABack.Name = "cmdFABack"
        Me.cmdFABack.Size = New System.Drawing.Size(65, 25)
        Me.cmdFABack.TabIndex = 62
        Me.cmdFABack.Text = "Zurück"
        Me.cmdFABack.UseVisualStyleBackColor = True
        Me.cmdFABack.Visible = False
        '
        'cmdFAAufg
        '
        Me.cmdFAAufg.Location = New System.Drawing.Point(97, 412)
        Me.cmdFAAufg.Name = "cmdFAAufg"
        Me.cmdFAAufg.Size = New System.Drawing.Size(90, 38)
        Me.cmdFAAufg.TabIndex = 61
        Me.cmdFAAufg.Text = "Aufgabe ableiten"
        Me.cmdFAAufg.UseVisualStyleBackColor = True
        '
        'cmdFAChange
        '
        Me.cmdFAChange.Location = New System.Drawing.Point(3, 412)
        Me.cmdFAChange.Name = "cmdFAChange"
        Me.cmdFAChange.Size = New System.Drawing.Size(90, 39)
        Me.cmdFAChange.TabIndex = 60
        Me.cmdFAChange.Text = "Änderung übernehmen"
        Me.cmdFAChange.UseVisualStyleBackColor = True
        '
        'gbFANameAnz
        '
        Me.gbFANameAnz.Controls.Add(Me.tbFANameAnz)
        Me.gbFANameAnz.Location = New System.Drawing.Point(3, 27)
        Me.gbFANameAnz.Name = "gbFANameAnz"
        Me.gbFANameAnz.Size = New System.Drawing.Size(804, 49)
        Me.gbFANameAnz.TabIndex = 3
        Me.gbFANameAnz.TabStop = False
        Me.gbFANameAnz.Text = "1. Name der Funktionsanalyse"
        '
        'tbFANameAnz
        '
        Me.tbFANameAnz.Location = New System.Drawing.Point(20, 19)
        Me.tbFANameAnz.Name = "tbFANameAnz"
        Me.tbFANameAnz.Size = New System.Drawing.Size(277, 20)
        Me.tbFANameAnz.TabIndex = 11
        '
        'gbFAAnz
        '
        Me.gbFAAnz.Controls.Add(Me.tcFAAnz)
        Me.gbFAAnz.Location = New System.Drawing.Point(3, 82)
        Me.gbFAAnz.Name = "gbFAAnz"
        Me.gbFAAnz.Size = New System.Drawing.Size(804, 324)
        Me.gbFAAnz.TabIndex = 1
        Me.gbFAAnz.TabStop = False
        Me.gbFAAnz.Text = "2. Funktionsanalyse ausfüllen"
        '
        'tcFAAnz
        '
        Me.tcFAAnz.Controls.Add(Me.tabKompAnalAnz)
        Me.tcFAAnz.Controls.Add(Me.tabInteracAnz)
        Me.tcFAAnz.Controls.Add(Me.TabFunkModAnz)
        Me.tcFAAnz.Location = New System.Drawing.Point(12, 20)
        Me.tcFAAnz.Name = "tcFAAnz"
        Me.tcFAAnz.SelectedIndex = 0
        Me.tcFAAnz.Size = New System.Drawing.Size(784, 280)
        Me.tcFAAnz.TabIndex = 0
        '
        'tabKompAnalAnz
        '
        Me.tabKompAnalAnz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabKompAnalAnz.Controls.Add(Me.rtbFAHfktAnz)
        Me.tabKompAnalAnz.Controls.Add(Me.tbFASysAnz)
        Me.tabKompAnalAnz.Controls.Add(Me.dgvFAKompSuperAnz)
        Me.tabKompAnalAnz.Controls.Add(Me.dgvFAKompKompAnz)
        Me.tabKompAnalAnz.Controls.Add(Me.lbSFKompHauptfunkAnz)
        Me.tabKompAnalAnz.Controls.Add(Me.lbFAKompTechSysAnz)
        Me.tabKompAnalAnz.Location = New System.Drawing.Point(4, 22)
        Me.tabKompAnalAnz.Name = "tabKompAnalAnz"
        Me.tabKompAnalAnz.Padding = New System.Windows.Forms.Padding(3)
        Me.tabKompAnalAnz.Size = New System.Drawing.Size(776, 254)
        Me.tabKompAnalAnz.TabIndex = 0
        Me.tabKompAnalAnz.Text = "Komponentenanalyse"
        '
        'rtbFAHfktAnz
        '
        Me.rtbFAHfktAnz.Location = New System.Drawing.Point(30, 82)
        Me.rtbFAHfktAnz.Name = "rtbFAHfktAnz"
        Me.rtbFAHfktAnz.Size = New System.Drawing.Size(159, 35)
        Me.rtbFAHfktAnz.TabIndex = 13
        Me.rtbFAHfktAnz.Text = ""
        '
        'tbFASysAnz
        '
        Me.tbFASysAnz.Location = New System.Drawing.Point(28, 35)
        Me.tbFASysAnz.Name = "tbFASysAnz"
        Me.tbFASysAnz.Size = New System.Drawing.Size(159, 20)
        Me.tbFASysAnz.TabIndex = 12
        '
        'dgvFAKompSuperAnz
        '
        Me.dgvFAKompSuperAnz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFAKompSuperAnz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.dgvFAKompSuperAnz.Location = New System.Drawing.Point(504, 21)
        Me.dgvFAKompSuperAnz.Name = "dgvFAKompSuperAnz"
        Me.dgvFAKompSuperAnz.RowHeadersVisible = False
        Me.dgvFAKompSuperAnz.Size = New System.Drawing.Size(254, 213)
        Me.dgvFAKompSuperAnz.TabIndex = 11
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Supersystem Komponenten"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 251
        '
        'dgvFAKompKompAnz
        '
        Me.dgvFAKompKompAnz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFAKompKompAnz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.dgvFAKompKompAnz.Location = New System.Drawing.Point(219, 20)
        Me.dgvFAKompKompAnz.Name = "dgvFAKompKompAnz"
        Me.dgvFAKompKompAnz.RowHeadersVisible = False
        Me.dgvFAKompKompAnz.Size = New System.Drawing.Size(254, 214)
        Me.dgvFAKompKompAnz.TabIndex = 10
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Komponenten"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 251
        '
        'lbSFKompHauptfunkAnz
        '
        Me.lbSFKompHauptfunkAnz.AutoSize = True
        Me.lbSFKompHauptfunkAnz.Location = New System.Drawing.Point(27, 66)
        Me.lbSFKompHauptfunkAnz.Name = "lbSFKompHauptfunkAnz"
        Me.lbSFKompHauptfunkAnz.Size = New System.Drawing.Size(74, 13)
        Me.lbSFKompHauptfunkAnz.TabIndex = 5
        Me.lbSFKompHauptfunkAnz.Text = "Hauptfunktion"
        '
        'lbFAKompTechSysAnz
        '
        Me.lbFAKompTechSysAnz.AutoSize = True
        Me.lbFAKompTechSysAnz.Location = New System.Drawing.Point(27, 19)
        Me.lbFAKompTechSysAnz.Name = "lbFAKompTechSysAnz"
        Me.lbFAKompTechSysAnz.Size = New System.Drawing.Size(105, 13)
        Me.lbFAKompTechSysAnz.TabIndex = 4
        Me.lbFAKompTechSysAnz.Text = "Technisches System"
        '
        'tabInteracAnz
        '
        Me.tabInteracAnz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabInteracAnz.Controls.Add(Me.cmdFAKompAnz)
        Me.tabInteracAnz.Controls.Add(Me.dgvFAIntAnz)
        Me.tabInteracAnz.Location = New System.Drawing.Point(4, 22)
        Me.tabInteracAnz.Name = "tabInteracAnz"
        Me.tabInteracAnz.Padding = New System.Windows.Forms.Padding(3)
        Me.tabInteracAnz.Size = New System.Drawing.Size(776, 254)
        Me.tabInteracAnz.TabIndex = 1
        Me.tabInteracAnz.Text = "Interaktionsanalyse"
        '
        'cmdFAKompAnz
        '
        Me.cmdFAKompAnz.Location = New System.Drawing.Point(28, 7)
        Me.cmdFAKompAnz.Name = "cmdFAKompAnz"
        Me.cmdFAKompAnz.Size = New System.Drawing.Size(123, 34)
        Me.cmdFAKompAnz.TabIndex = 9
        Me.cmdFAKompAnz.Text = "Interaktionsanalyse ableiten"
        Me.cmdFAKompAnz.UseVisualStyleBackColor = True
        '
        'dgvFAIntAnz
        '
        Me.dgvFAIntAnz.AllowUserToDeleteRows = False
        Me.dgvFAIntAnz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFAIntAnz.Location = New System.Drawing.Point(28, 50)
        Me.dgvFAIntAnz.Name = "dgvFAIntAnz"
        Me.dgvFAIntAnz.RowHeadersVisible = False
        Me.dgvFAIntAnz.Size = New System.Drawing.Size(706, 190)
        Me.dgvFAIntAnz.TabIndex = 0
        '
        'TabFunkModAnz
        '
        Me.TabFunkModAnz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabFunkModAnz.Controls.Add(Me.dgvFAFunkAnz)
        Me.TabFunkModAnz.Controls.Add(Me.cmdFAWegAnz)
        Me.TabFunkModAnz.Controls.Add(Me.lvFktmodAnz)
        Me.TabFunkModAnz.Controls.Add(Me.lbFAmitdemAnz)
        Me.TabFunkModAnz.Controls.Add(Me.lbFAderAnz)
        Me.TabFunkModAnz.Controls.Add(Me.lbFAactionAnz)
        Me.TabFunkModAnz.Controls.Add(Me.cmdFAaddAnz)
        Me.TabFunkModAnz.Controls.Add(Me.cbFAObjDerFktAnz)
        Me.TabFunkModAnz.Controls.Add(Me.tbFAinteragAnz)
        Me.TabFunkModAnz.Controls.Add(Me.cbFAFktTraegerAnz)
        Me.TabFunkModAnz.Location = New System.Drawing.Point(4, 22)
        Me.TabFunkModAnz.Name = "TabFunkModAnz"
        Me.TabFunkModAnz.Size = New System.Drawing.Size(776, 254)
        Me.TabFunkModAnz.TabIndex = 2
        Me.TabFunkModAnz.Text = "Funktionsmodellierung"
        '
        'dgvFAFunkAnz
        '
        Me.dgvFAFunkAnz.AllowUserToDeleteRows = False
        Me.dgvFAFunkAnz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFAFunkAnz.Location = New System.Drawing.Point(23, 35)
        Me.dgvFAFunkAnz.Name = "dgvFAFunkAnz"
        Me.dgvFAFunkAnz.ReadOnly = True
        Me.dgvFAFunkAnz.Size = New System.Drawing.Size(705, 64)
        Me.dgvFAFunkAnz.TabIndex = 26
        '
        'cmdFAWegAnz
        '
        Me.cmdFAWegAnz.Location = New System.Drawing.Point(732, 104)
        Me.cmdFAWegAnz.Name = "cmdFAWegAnz"
        Me.cmdFAWegAnz.Size = New System.Drawing.Size(22, 21)
        Me.cmdFAWegAnz.TabIndex = 25
        Me.cmdFAWegAnz.Text = "-"
        Me.cmdFAWegAnz.UseVisualStyleBackColor = True
        '
        'lvFktmodAnz
        '
        Me.lvFktmodAnz.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvFktmodAnz.Location = New System.Drawing.Point(22, 105)
        Me.lvFktmodAnz.Name = "lvFktmodAnz"
        Me.lvFktmodAnz.Size = New System.Drawing.Size(705, 136)
        Me.lvFktmodAnz.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvFktmodAnz.TabIndex = 24
        Me.lvFktmodAnz.UseCompatibleStateImageBehavior = False
        Me.lvFktmodAnz.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Funktionsträger"
        Me.ColumnHeader1.Width = 250
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Aktion"
        Me.ColumnHeader2.Width = 190
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Objekt der Funktion"
        Me.ColumnHeader3.Width = 260
        '
        'lbFAmitdemAnz
        '
        Me.lbFAmitdemAnz.AutoSize = True
        Me.lbFAmitdemAnz.Location = New System.Drawing.Point(473, 11)
        Me.lbFAmitdemAnz.Name = "lbFAmitdemAnz"
        Me.lbFAmitdemAnz.Size = New System.Drawing.Size(103, 13)
        Me.lbFAmitdemAnz.TabIndex = 9
        Me.lbFAmitdemAnz.Text = "Objekt der Funktion:"
        '
        'lbFAderAnz
        '
        Me.lbFAderAnz.AutoSize = True
        Me.lbFAderAnz.Location = New System.Drawing.Point(23, 11)
        Me.lbFAderAnz.Name = "lbFAderAnz"
        Me.lbFAderAnz.Size = New System.Drawing.Size(83, 13)
        Me.lbFAderAnz.TabIndex = 8
        Me.lbFAderAnz.Text = "Funktionsträger:"
        '
        'lbFAactionAnz
        '
        Me.lbFAactionAnz.AutoSize = True
        Me.lbFAactionAnz.Location = New System.Drawing.Point(286, 11)
        Me.lbFAactionAnz.Name = "lbFAactionAnz"
        Me.lbFAactionAnz.Size = New System.Drawing.Size(40, 13)
        Me.lbFAactionAnz.TabIndex = 7
        Me.lbFAactionAnz.Text = "Aktion:"
        '
        'cmdFAaddAnz
        '
        Me.cmdFAaddAnz.Location = New System.Drawing.Point(709, 8)
        Me.cmdFAaddAnz.Name = "cmdFAaddAnz"
        Me.cmdFAaddAnz.Size = New System.Drawing.Size(22, 21)
        Me.cmdFAaddAnz.TabIndex = 5
        Me.cmdFAaddAnz.Text = "+"
        Me.cmdFAaddAnz.UseVisualStyleBackColor = True
        '
        'cbFAObjDerFktAnz
        '
        Me.cbFAObjDerFktAnz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFAObjDerFktAnz.FormattingEnabled = True
        Me.cbFAObjDerFktAnz.Location = New System.Drawing.Point(582, 8)
        Me.cbFAObjDerFktAnz.Name = "cbFAObjDerFktAnz"
        Me.cbFAObjDerFktAnz.Size = New System.Drawing.Size(121, 21)
        Me.cbFAObjDerFktAnz.TabIndex = 4
        '
        'tbFAinteragAnz
        '
        Me.tbFAinteragAnz.Location = New System.Drawing.Point(332, 8)
        Me.tbFAinteragAnz.Name = "tbFAinteragAnz"
        Me.tbFAinteragAnz.Size = New System.Drawing.Size(100, 20)
        Me.tbFAinteragAnz.TabIndex = 3
        '
        'cbFAFktTraegerAnz
        '
        Me.cbFAFktTraegerAnz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFAFktTraegerAnz.FormattingEnabled = True
        Me.cbFAFktTraegerAnz.Location = New System.Drawing.Point(112, 8)
        Me.cbFAFktTraegerAnz.Name = "cbFAFktTraegerAnz"
        Me.cbFAFktTraegerAnz.Size = New System.Drawing.Size(121, 21)
        Me.cbFAFktTraegerAnz.TabIndex = 2
        '
        'lbFAAnz
        '
        Me.lbFAAnz.AutoSize = True
        Me.lbFAAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFAAnz.Location = New System.Drawing.Point(0, 0)
        Me.lbFAAnz.Name = "lbFAAnz"
        Me.lbFAAnz.Size = New System.Drawing.Size(118, 15)
        Me.lbFAAnz.TabIndex = 0
        Me.lbFAAnz.Text = "Funktionsanalyse"
        '
        'pnlEDB
        '
        Me.pnlEDB.Controls.Add(Me.gbpEDBAufgWaehlen)
        Me.pnlEDB.Controls.Add(Me.gbEDBLinks)
        Me.pnlEDB.Controls.Add(Me.cmdEDBSave)
        Me.pnlEDB.Controls.Add(Me.gbEDBName)
        Me.pnlEDB.Controls.Add(Me.lbEDB)
        Me.pnlEDB.Location = New System.Drawing.Point(258, 172)
        Me.pnlEDB.Name = "pnlEDB"
        Me.pnlEDB.Size = New System.Drawing.Size(141, 19)
        Me.pnlEDB.TabIndex = 67
        Me.pnlEDB.Visible = False
        '
        'gbpEDBAufgWaehlen
        '
        Me.gbpEDBAufgWaehlen.Controls.Add(Me.lbpEDBAufgew)
        Me.gbpEDBAufgWaehlen.Controls.Add(Me.tbEDBAufName)
        Me.gbpEDBAufgWaehlen.Controls.Add(Me.cmdEDBWahl)
        Me.gbpEDBAufgWaehlen.Location = New System.Drawing.Point(3, 23)
        Me.gbpEDBAufgWaehlen.Name = "gbpEDBAufgWaehlen"
        Me.gbpEDBAufgWaehlen.Size = New System.Drawing.Size(807, 47)
        Me.gbpEDBAufgWaehlen.TabIndex = 46
        Me.gbpEDBAufgWaehlen.TabStop = False
        Me.gbpEDBAufgWaehlen.Text = "1. Problemstellung wählen"
        '
        'lbpEDBAufgew
        '
        Me.lbpEDBAufgew.AutoSize = True
        Me.lbpEDBAufgew.Location = New System.Drawing.Point(276, 22)
        Me.lbpEDBAufgew.Name = "lbpEDBAufgew"
        Me.lbpEDBAufgew.Size = New System.Drawing.Size(98, 13)
        Me.lbpEDBAufgew.TabIndex = 4
        Me.lbpEDBAufgew.Text = "Gewählte Aufgabe:"
        '
        'tbEDBAufName
        '
        Me.tbEDBAufName.Location = New System.Drawing.Point(380, 19)
        Me.tbEDBAufName.Name = "tbEDBAufName"
        Me.tbEDBAufName.Size = New System.Drawing.Size(242, 20)
        Me.tbEDBAufName.TabIndex = 3
        '
        'cmdEDBWahl
        '
        Me.cmdEDBWahl.Location = New System.Drawing.Point(6, 17)
        Me.cmdEDBWahl.Name = "cmdEDBWahl"
        Me.cmdEDBWahl.Size = New System.Drawing.Size(264, 23)
        Me.cmdEDBWahl.TabIndex = 1
        Me.cmdEDBWahl.Text = "Problemstellung wählen/erstellen"
        Me.cmdEDBWahl.UseVisualStyleBackColor = True
        '
        'gbEDBLinks
        '
        Me.gbEDBLinks.Controls.Add(Me.lbEDB4)
        Me.gbEDBLinks.Controls.Add(Me.llbEDB4)
        Me.gbEDBLinks.Controls.Add(Me.lbEDB3)
        Me.gbEDBLinks.Controls.Add(Me.llbEDB3)
        Me.gbEDBLinks.Controls.Add(Me.lbEDB2)
        Me.gbEDBLinks.Controls.Add(Me.llbEDB2)
        Me.gbEDBLinks.Controls.Add(Me.lbEDB1)
        Me.gbEDBLinks.Controls.Add(Me.llbEDB1)
        Me.gbEDBLinks.Controls.Add(Me.lbEDBLinks)
        Me.gbEDBLinks.Location = New System.Drawing.Point(3, 76)
        Me.gbEDBLinks.Name = "gbEDBLinks"
        Me.gbEDBLinks.Size = New System.Drawing.Size(804, 129)
        Me.gbEDBLinks.TabIndex = 45
        Me.gbEDBLinks.TabStop = False
        Me.gbEDBLinks.Text = "2. Effektedatenbanken durchsuchen"
        '
        'lbEDB4
        '
        Me.lbEDB4.AutoSize = True
        Me.lbEDB4.Location = New System.Drawing.Point(71, 98)
        Me.lbEDB4.Name = "lbEDB4"
        Me.lbEDB4.Size = New System.Drawing.Size(46, 13)
        Me.lbEDB4.TabIndex = 8
        Me.lbEDB4.Text = "CREAX:"
        '
        'llbEDB4
        '
        Me.llbEDB4.AutoSize = True
        Me.llbEDB4.Location = New System.Drawing.Point(123, 98)
        Me.llbEDB4.Name = "llbEDB4"
        Me.llbEDB4.Size = New System.Drawing.Size(97, 13)
        Me.llbEDB4.TabIndex = 7
        Me.llbEDB4.TabStop = True
        Me.llbEDB4.Text = "function.creax.com"
        '
        'lbEDB3
        '
        Me.lbEDB3.AutoSize = True
        Me.lbEDB3.Location = New System.Drawing.Point(39, 80)
        Me.lbEDB3.Name = "lbEDB3"
        Me.lbEDB3.Size = New System.Drawing.Size(81, 13)
        Me.lbEDB3.TabIndex = 6
        Me.lbEDB3.Text = "Koreanisch DB:"
        '
        'llbEDB3
        '
        Me.llbEDB3.AutoSize = True
        Me.llbEDB3.Location = New System.Drawing.Point(123, 80)
        Me.llbEDB3.Name = "llbEDB3"
        Me.llbEDB3.Size = New System.Drawing.Size(188, 13)
        Me.llbEDB3.TabIndex = 5
        Me.llbEDB3.TabStop = True
        Me.llbEDB3.Text = "http://www.triz.co.kr/TRIZ/frame.html"
        '
        'lbEDB2
        '
        Me.lbEDB2.AutoSize = True
        Me.lbEDB2.Location = New System.Drawing.Point(35, 62)
        Me.lbEDB2.Name = "lbEDB2"
        Me.lbEDB2.Size = New System.Drawing.Size(82, 13)
        Me.lbEDB2.TabIndex = 4
        Me.lbEDB2.Text = "FGM von GiNA:"
        '
        'llbEDB2
        '
        Me.llbEDB2.AutoSize = True
        Me.llbEDB2.Location = New System.Drawing.Point(123, 62)
        Me.llbEDB2.Name = "llbEDB2"
        Me.llbEDB2.Size = New System.Drawing.Size(176, 13)
        Me.llbEDB2.TabIndex = 3
        Me.llbEDB2.TabStop = True
        Me.llbEDB2.Text = "http://gina.ikmfbs.ing.tu-bs.de/fgm/"
        '
        'lbEDB1
        '
        Me.lbEDB1.AutoSize = True
        Me.lbEDB1.Location = New System.Drawing.Point(30, 44)
        Me.lbEDB1.Name = "lbEDB1"
        Me.lbEDB1.Size = New System.Drawing.Size(87, 13)
        Me.lbEDB1.TabIndex = 2
        Me.lbEDB1.Text = "Oxford Creativity:"
        '
        'llbEDB1
        '
        Me.llbEDB1.AutoSize = True
        Me.llbEDB1.Location = New System.Drawing.Point(123, 44)
        Me.llbEDB1.Name = "llbEDB1"
        Me.llbEDB1.Size = New System.Drawing.Size(297, 13)
        Me.llbEDB1.TabIndex = 1
        Me.llbEDB1.TabStop = True
        Me.llbEDB1.Text = "http://ftp5.dns-systems.net/~wbam2244/EDB_Welcome.php"
        '
        'lbEDBLinks
        '
        Me.lbEDBLinks.AutoSize = True
        Me.lbEDBLinks.Location = New System.Drawing.Point(17, 21)
        Me.lbEDBLinks.Name = "lbEDBLinks"
        Me.lbEDBLinks.Size = New System.Drawing.Size(500, 13)
        Me.lbEDBLinks.TabIndex = 0
        Me.lbEDBLinks.Tag = ""
        Me.lbEDBLinks.Text = "Nutzen Sie eine der Effektedatenbanken, um einen möglichen Effekt auszuwählen, de" & _
            "r das Problem löst."
        '
        'cmdEDBSave
        '
        Me.cmdEDBSave.Location = New System.Drawing.Point(3, 265)
        Me.cmdEDBSave.Name = "cmdEDBSave"
        Me.cmdEDBSave.Size = New System.Drawing.Size(69, 23)
        Me.cmdEDBSave.TabIndex = 44
        Me.cmdEDBSave.Text = "Speichern"
        Me.cmdEDBSave.UseVisualStyleBackColor = True
        '
        'gbEDBName
        '
        Me.gbEDBName.Controls.Add(Me.tbEDBName)
        Me.gbEDBName.Location = New System.Drawing.Point(3, 211)
        Me.gbEDBName.Name = "gbEDBName"
        Me.gbEDBName.Size = New System.Drawing.Size(804, 48)
        Me.gbEDBName.TabIndex = 3
        Me.gbEDBName.TabStop = False
        Me.gbEDBName.Text = "3. Gewählter Effekt"
        '
        'tbEDBName
        '
        Me.tbEDBName.Location = New System.Drawing.Point(20, 19)
        Me.tbEDBName.Name = "tbEDBName"
        Me.tbEDBName.Size = New System.Drawing.Size(335, 20)
        Me.tbEDBName.TabIndex = 11
        '
        'lbEDB
        '
        Me.lbEDB.AutoSize = True
        Me.lbEDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEDB.Location = New System.Drawing.Point(0, 0)
        Me.lbEDB.Name = "lbEDB"
        Me.lbEDB.Size = New System.Drawing.Size(134, 15)
        Me.lbEDB.TabIndex = 0
        Me.lbEDB.Text = "Effektedatenbanken"
        '
        'pnlEDBAnz
        '
        Me.pnlEDBAnz.Controls.Add(Me.cmdEDBAnzChange)
        Me.pnlEDBAnz.Controls.Add(Me.cmdEDBBack)
        Me.pnlEDBAnz.Controls.Add(Me.cmdEDBAnzAbl)
        Me.pnlEDBAnz.Controls.Add(Me.gbEDBAnzName)
        Me.pnlEDBAnz.Controls.Add(Me.gbEDBAnzZu)
        Me.pnlEDBAnz.Controls.Add(Me.gbEDBLinksAnz)
        Me.pnlEDBAnz.Controls.Add(Me.lbEDBAnz)
        Me.pnlEDBAnz.Location = New System.Drawing.Point(258, 405)
        Me.pnlEDBAnz.Name = "pnlEDBAnz"
        Me.pnlEDBAnz.Size = New System.Drawing.Size(137, 21)
        Me.pnlEDBAnz.TabIndex = 67
        Me.pnlEDBAnz.Visible = False
        '
        'cmdEDBAnzChange
        '
        Me.cmdEDBAnzChange.Location = New System.Drawing.Point(3, 220)
        Me.cmdEDBAnzChange.Name = "cmdEDBAnzChange"
        Me.cmdEDBAnzChange.Size = New System.Drawing.Size(90, 39)
        Me.cmdEDBAnzChange.TabIndex = 61
        Me.cmdEDBAnzChange.Text = "Änderung übernehmen"
        Me.cmdEDBAnzChange.UseVisualStyleBackColor = True
        '
        'cmdEDBBack
        '
        Me.cmdEDBBack.Location = New System.Drawing.Point(194, 220)
        Me.cmdEDBBack.Name = "cmdEDBBack"
        Me.cmdEDBBack.Size = New System.Drawing.Size(65, 25)
        Me.cmdEDBBack.TabIndex = 56
        Me.cmdEDBBack.Text = "Zurück"
        Me.cmdEDBBack.UseVisualStyleBackColor = True
        Me.cmdEDBBack.Visible = False
        '
        'cmdEDBAnzAbl
        '
        Me.cmdEDBAnzAbl.Location = New System.Drawing.Point(99, 220)
        Me.cmdEDBAnzAbl.Name = "cmdEDBAnzAbl"
        Me.cmdEDBAnzAbl.Size = New System.Drawing.Size(90, 38)
        Me.cmdEDBAnzAbl.TabIndex = 55
        Me.cmdEDBAnzAbl.Text = "Idee ableiten"
        Me.cmdEDBAnzAbl.UseVisualStyleBackColor = True
        '
        'gbEDBAnzName
        '
        Me.gbEDBAnzName.Controls.Add(Me.tbEDBNameAnz)
        Me.gbEDBAnzName.Location = New System.Drawing.Point(3, 37)
        Me.gbEDBAnzName.Name = "gbEDBAnzName"
        Me.gbEDBAnzName.Size = New System.Drawing.Size(297, 42)
        Me.gbEDBAnzName.TabIndex = 18
        Me.gbEDBAnzName.TabStop = False
        Me.gbEDBAnzName.Text = "1. Gewählter Effekt"
        '
        'tbEDBNameAnz
        '
        Me.tbEDBNameAnz.Location = New System.Drawing.Point(11, 16)
        Me.tbEDBNameAnz.Name = "tbEDBNameAnz"
        Me.tbEDBNameAnz.Size = New System.Drawing.Size(202, 20)
        Me.tbEDBNameAnz.TabIndex = 1
        '
        'gbEDBAnzZu
        '
        Me.gbEDBAnzZu.Controls.Add(Me.lbTEDBZugAnz)
        Me.gbEDBAnzZu.Location = New System.Drawing.Point(306, 37)
        Me.gbEDBAnzZu.Name = "gbEDBAnzZu"
        Me.gbEDBAnzZu.Size = New System.Drawing.Size(297, 42)
        Me.gbEDBAnzZu.TabIndex = 17
        Me.gbEDBAnzZu.TabStop = False
        Me.gbEDBAnzZu.Text = "2. Gewählte Aufgabe"
        '
        'lbTEDBZugAnz
        '
        Me.lbTEDBZugAnz.AutoSize = True
        Me.lbTEDBZugAnz.Location = New System.Drawing.Point(6, 19)
        Me.lbTEDBZugAnz.Name = "lbTEDBZugAnz"
        Me.lbTEDBZugAnz.Size = New System.Drawing.Size(39, 13)
        Me.lbTEDBZugAnz.TabIndex = 0
        Me.lbTEDBZugAnz.Text = "Label2"
        '
        'gbEDBLinksAnz
        '
        Me.gbEDBLinksAnz.Controls.Add(Me.lbEDB4Anz)
        Me.gbEDBLinksAnz.Controls.Add(Me.llbEDB4Anz)
        Me.gbEDBLinksAnz.Controls.Add(Me.lbEDB3Anz)
        Me.gbEDBLinksAnz.Controls.Add(Me.llbEDB3Anz)
        Me.gbEDBLinksAnz.Controls.Add(Me.lbEDB2Anz)
        Me.gbEDBLinksAnz.Controls.Add(Me.llbEDB2Anz)
        Me.gbEDBLinksAnz.Controls.Add(Me.lbEDB1Anz)
        Me.gbEDBLinksAnz.Controls.Add(Me.llbEDB1Anz)
        Me.gbEDBLinksAnz.Controls.Add(Me.lbEDBLinksAnz)
        Me.gbEDBLinksAnz.Location = New System.Drawing.Point(3, 85)
        Me.gbEDBLinksAnz.Name = "gbEDBLinksAnz"
        Me.gbEDBLinksAnz.Size = New System.Drawing.Size(804, 129)
        Me.gbEDBLinksAnz.TabIndex = 45
        Me.gbEDBLinksAnz.TabStop = False
        Me.gbEDBLinksAnz.Text = "3. Effektedatenbanken durchsuchen"
        '
        'lbEDB4Anz
        '
        Me.lbEDB4Anz.AutoSize = True
        Me.lbEDB4Anz.Location = New System.Drawing.Point(71, 98)
        Me.lbEDB4Anz.Name = "lbEDB4Anz"
        Me.lbEDB4Anz.Size = New System.Drawing.Size(46, 13)
        Me.lbEDB4Anz.TabIndex = 8
        Me.lbEDB4Anz.Text = "CREAX:"
        '
        'llbEDB4Anz
        '
        Me.llbEDB4Anz.AutoSize = True
        Me.llbEDB4Anz.Location = New System.Drawing.Point(123, 98)
        Me.llbEDB4Anz.Name = "llbEDB4Anz"
        Me.llbEDB4Anz.Size = New System.Drawing.Size(97, 13)
        Me.llbEDB4Anz.TabIndex = 7
        Me.llbEDB4Anz.TabStop = True
        Me.llbEDB4Anz.Text = "function.creax.com"
        '
        'lbEDB3Anz
        '
        Me.lbEDB3Anz.AutoSize = True
        Me.lbEDB3Anz.Location = New System.Drawing.Point(39, 80)
        Me.lbEDB3Anz.Name = "lbEDB3Anz"
        Me.lbEDB3Anz.Size = New System.Drawing.Size(87, 13)
        Me.lbEDB3Anz.TabIndex = 6
        Me.lbEDB3Anz.Text = "Koreanische DB:"
        '
        'llbEDB3Anz
        '
        Me.llbEDB3Anz.AutoSize = True
        Me.llbEDB3Anz.Location = New System.Drawing.Point(123, 80)
        Me.llbEDB3Anz.Name = "llbEDB3Anz"
        Me.llbEDB3Anz.Size = New System.Drawing.Size(188, 13)
        Me.llbEDB3Anz.TabIndex = 5
        Me.llbEDB3Anz.TabStop = True
        Me.llbEDB3Anz.Text = "http://www.triz.co.kr/TRIZ/frame.html"
        '
        'lbEDB2Anz
        '
        Me.lbEDB2Anz.AutoSize = True
        Me.lbEDB2Anz.Location = New System.Drawing.Point(35, 62)
        Me.lbEDB2Anz.Name = "lbEDB2Anz"
        Me.lbEDB2Anz.Size = New System.Drawing.Size(82, 13)
        Me.lbEDB2Anz.TabIndex = 4
        Me.lbEDB2Anz.Text = "FGM von GiNA:"
        '
        'llbEDB2Anz
        '
        Me.llbEDB2Anz.AutoSize = True
        Me.llbEDB2Anz.Location = New System.Drawing.Point(123, 62)
        Me.llbEDB2Anz.Name = "llbEDB2Anz"
        Me.llbEDB2Anz.Size = New System.Drawing.Size(176, 13)
        Me.llbEDB2Anz.TabIndex = 3
        Me.llbEDB2Anz.TabStop = True
        Me.llbEDB2Anz.Text = "http://gina.ikmfbs.ing.tu-bs.de/fgm/"
        '
        'lbEDB1Anz
        '
        Me.lbEDB1Anz.AutoSize = True
        Me.lbEDB1Anz.Location = New System.Drawing.Point(30, 44)
        Me.lbEDB1Anz.Name = "lbEDB1Anz"
        Me.lbEDB1Anz.Size = New System.Drawing.Size(87, 13)
        Me.lbEDB1Anz.TabIndex = 2
        Me.lbEDB1Anz.Text = "Oxford Creativity:"
        '
        'llbEDB1Anz
        '
        Me.llbEDB1Anz.AutoSize = True
        Me.llbEDB1Anz.Location = New System.Drawing.Point(123, 44)
        Me.llbEDB1Anz.Name = "llbEDB1Anz"
        Me.llbEDB1Anz.Size = New System.Drawing.Size(297, 13)
        Me.llbEDB1Anz.TabIndex = 1
        Me.llbEDB1Anz.TabStop = True
        Me.llbEDB1Anz.Text = "http://ftp5.dns-systems.net/~wbam2244/EDB_Welcome.php"
        '
        'lbEDBLinksAnz
        '
        Me.lbEDBLinksAnz.AutoSize = True
        Me.lbEDBLinksAnz.Location = New System.Drawing.Point(17, 21)
        Me.lbEDBLinksAnz.Name = "lbEDBLinksAnz"
        Me.lbEDBLinksAnz.Size = New System.Drawing.Size(304, 13)
        Me.lbEDBLinksAnz.TabIndex = 0
        Me.lbEDBLinksAnz.Tag = ""
        Me.lbEDBLinksAnz.Text = "Lesen Sie in den Effektedatenbanken mehr über diesen Effekt."
        '
        'lbEDBAnz
        '
        Me.lbEDBAnz.AutoSize = True
        Me.lbEDBAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEDBAnz.Location = New System.Drawing.Point(0, 0)
        Me.lbEDBAnz.Name = "lbEDBAnz"
        Me.lbEDBAnz.Size = New System.Drawing.Size(134, 15)
        Me.lbEDBAnz.TabIndex = 0
        Me.lbEDBAnz.Text = "Effektedatenbanken"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(310, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(1, 1)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Hauptfenster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1084, 562)
        Me.Controls.Add(Me.pnlEDB)
        Me.Controls.Add(Me.pnlFA)
        Me.Controls.Add(Me.pnlFT)
        Me.Controls.Add(Me.pnlTR)
        Me.Controls.Add(Me.pnlFTAnz)
        Me.Controls.Add(Me.pnlWB)
        Me.Controls.Add(Me.pnlFAAnz)
        Me.Controls.Add(Me.pnlSFA)
        Me.Controls.Add(Me.pnlWBAnz)
        Me.Controls.Add(Me.pnlIVAnz)
        Me.Controls.Add(Me.pnlTRAnz)
        Me.Controls.Add(Me.msHead)
        Me.Controls.Add(Me.pnlIV)
        Me.Controls.Add(Me.pnlSFAAnz)
        Me.Controls.Add(Me.pnlEDBAnz)
        Me.Controls.Add(Me.pnlpNFD)
        Me.Controls.Add(Me.tvControll)
        Me.Controls.Add(Me.pnlWelcome)
        Me.Controls.Add(Me.pnl9FD)
        Me.Controls.Add(Me.pnlPW)
        Me.Controls.Add(Me.pnlSFAIdeeAnz)
        Me.Controls.Add(Me.pnlAufgabeAnz)
        Me.Controls.Add(Me.pnlpNFDAnz)
        Me.Controls.Add(Me.pnlIdeeAnz)
        Me.Controls.Add(Me.pnlPWAnz)
        Me.Controls.Add(Me.pnlTW)
        Me.Controls.Add(Me.pnl9FDAnz)
        Me.Controls.Add(Me.pnlTWAnz)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1100, 600)
        Me.MinimumSize = New System.Drawing.Size(1100, 600)
        Me.Name = "Hauptfenster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TRIZ Basic Software"
        Me.gbEingabe.ResumeLayout(False)
        Me.gbEingabe.PerformLayout()
        Me.gbParameter.ResumeLayout(False)
        Me.gbPrizipien.ResumeLayout(False)
        Me.gbPrizipien.PerformLayout()
        Me.gbTWs.ResumeLayout(False)
        Me.gbTW2.ResumeLayout(False)
        Me.gbTW2.PerformLayout()
        Me.gbTW1.ResumeLayout(False)
        Me.gbTW1.PerformLayout()
        Me.gbTW.ResumeLayout(False)
        Me.gbTW.PerformLayout()
        Me.gbPrinzipien.ResumeLayout(False)
        Me.gbPrinzipien.PerformLayout()
        Me.gbLsg.ResumeLayout(False)
        Me.gbLsg.PerformLayout()
        Me.gbPhyWid.ResumeLayout(False)
        Me.gbPhyWid.PerformLayout()
        Me.pnlTW.ResumeLayout(False)
        Me.pnlTW.PerformLayout()
        Me.gbTWName.ResumeLayout(False)
        Me.gbTWName.PerformLayout()
        Me.gbTWProb.ResumeLayout(False)
        Me.gbTWProb.PerformLayout()
        Me.pnlPW.ResumeLayout(False)
        Me.pnlPW.PerformLayout()
        Me.gbPWName.ResumeLayout(False)
    End Sub

End Class
