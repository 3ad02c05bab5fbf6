Partial Class Hauptfenster
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'gbWBFAauswAnz
        '
        Me.gbWBFAauswAnz.TabIndex = 46
        Me.gbWBFAauswAnz.TabStop = False
        Me.gbWBFAauswAnz.Text = "2. Funktionsanalyse auswählen"
        '
        'cbWBinhAnz
        '
        Me.cbWBinhAnz.FormattingEnabled = True
        Me.cbWBinhAnz.Location = New System.Drawing.Point(20, 18)
        Me.cbWBinhAnz.Name = "cbWBinhAnz"
        Me.cbWBinhAnz.Size = New System.Drawing.Size(277, 21)
        Me.cbWBinhAnz.TabIndex = 0
        '
        'gbWBdruchfAnz
        '
        Me.gbWBdruchfAnz.Controls.Add(Me.tcBWMainAnz)
        Me.gbWBdruchfAnz.Location = New System.Drawing.Point(3, 136)
        Me.gbWBdruchfAnz.Name = "gbWBdruchfAnz"
        Me.gbWBdruchfAnz.Size = New System.Drawing.Size(804, 339)
        Me.gbWBdruchfAnz.TabIndex = 45
        Me.gbWBdruchfAnz.TabStop = False
        Me.gbWBdruchfAnz.Text = "3. Wertanalytische Betrachtung durchführen"
        '
        'tcBWMainAnz
        '
        Me.tcBWMainAnz.Controls.Add(Me.tabWBfaAnz)
        Me.tcBWMainAnz.Controls.Add(Me.tabWBKostenAnz)
        Me.tcBWMainAnz.Controls.Add(Me.tbWBgraphAnz)
        Me.tcBWMainAnz.Location = New System.Drawing.Point(6, 19)
        Me.tcBWMainAnz.Name = "tcBWMainAnz"
        Me.tcBWMainAnz.SelectedIndex = 0
        Me.tcBWMainAnz.Size = New System.Drawing.Size(790, 316)
        Me.tcBWMainAnz.TabIndex = 0
        '
        'tabWBfaAnz
        '
        Me.tabWBfaAnz.Controls.Add(Me.dgvWBKostenAnz)
        Me.tabWBfaAnz.Controls.Add(Me.dgvWBMainAnz)
        Me.tabWBfaAnz.Location = New System.Drawing.Point(4, 22)
        Me.tabWBfaAnz.Name = "tabWBfaAnz"
        Me.tabWBfaAnz.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWBfaAnz.Size = New System.Drawing.Size(782, 290)
        Me.tabWBfaAnz.TabIndex = 0
        Me.tabWBfaAnz.Text = "Bewertung und Kosten"
        Me.tabWBfaAnz.UseVisualStyleBackColor = True
        '
        'dgvWBKostenAnz
        '
        Me.dgvWBKostenAnz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWBKostenAnz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.dgvWBKostenAnz.Location = New System.Drawing.Point(395, 20)
        Me.dgvWBKostenAnz.Name = "dgvWBKostenAnz"
        Me.dgvWBKostenAnz.Size = New System.Drawing.Size(363, 247)
        Me.dgvWBKostenAnz.TabIndex = 5
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Komponente"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 140
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Material"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 50
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Montage"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 60
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Herstellung"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 70
        '
        'dgvWBMainAnz
        '
        Me.dgvWBMainAnz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWBMainAnz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.dgvWBMainAnz.Location = New System.Drawing.Point(21, 20)
        Me.dgvWBMainAnz.Name = "dgvWBMainAnz"
        Me.dgvWBMainAnz.Size = New System.Drawing.Size(343, 247)
        Me.dgvWBMainAnz.TabIndex = 1
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Funktion"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 250
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Rang"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Width = 50
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "invis"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'tabWBKostenAnz
        '
        Me.tabWBKostenAnz.Controls.Add(Me.Label1)
        Me.tabWBKostenAnz.Controls.Add(Me.Label2)
        Me.tabWBKostenAnz.Controls.Add(Me.dgvWBKostenNormAnz)
        Me.tabWBKostenAnz.Controls.Add(Me.dgvWBFunkNormAnz)
        Me.tabWBKostenAnz.Location = New System.Drawing.Point(4, 22)
        Me.tabWBKostenAnz.Name = "tabWBKostenAnz"
        Me.tabWBKostenAnz.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWBKostenAnz.Size = New System.Drawing.Size(782, 290)
        Me.tabWBKostenAnz.TabIndex = 1
        Me.tabWBKostenAnz.Text = "Normierung"
        Me.tabWBKostenAnz.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(392, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Kosten normieren"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Funktion normieren"
        '
        'dgvWBKostenNormAnz
        '
        Me.dgvWBKostenNormAnz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWBKostenNormAnz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.dgvWBKostenNormAnz.Location = New System.Drawing.Point(395, 37)
        Me.dgvWBKostenNormAnz.Name = "dgvWBKostenNormAnz"
        Me.dgvWBKostenNormAnz.Size = New System.Drawing.Size(363, 230)
        Me.dgvWBKostenNormAnz.TabIndex = 7
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Komponente"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 200
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Kosten"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 50
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "Normiert"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 70
        '
        'dgvWBFunkNormAnz
        '
        Me.dgvWBFunkNormAnz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWBFunkNormAnz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.dgvWBFunkNormAnz.Location = New System.Drawing.Point(21, 37)
        Me.dgvWBFunkNormAnz.Name = "dgvWBFunkNormAnz"
        Me.dgvWBFunkNormAnz.Size = New System.Drawing.Size(343, 230)
        Me.dgvWBFunkNormAnz.TabIndex = 6
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "Komponente"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 190
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Rang"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn24.Width = 50
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "Normiert"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 60
        '
        'tbWBgraphAnz
        '
        Me.tbWBgraphAnz.Controls.Add(Me.plnGraphAnz)
        Me.tbWBgraphAnz.Location = New System.Drawing.Point(4, 22)
        Me.tbWBgraphAnz.Name = "tbWBgraphAnz"
        Me.tbWBgraphAnz.Size = New System.Drawing.Size(782, 290)
        Me.tbWBgraphAnz.TabIndex = 2
        Me.tbWBgraphAnz.Text = "Graphische Darstellung"
        Me.tbWBgraphAnz.UseVisualStyleBackColor = True
        '
        'plnGraphAnz
        '
        Me.plnGraphAnz.Location = New System.Drawing.Point(169, 3)
        Me.plnGraphAnz.Name = "plnGraphAnz"
        Me.plnGraphAnz.Size = New System.Drawing.Size(434, 272)
        Me.plnGraphAnz.TabIndex = 3
        '
        'gbWBNameAnz
        '
        Me.gbWBNameAnz.Controls.Add(Me.tbWBNameAnz)
        Me.gbWBNameAnz.Location = New System.Drawing.Point(3, 27)
        Me.gbWBNameAnz.Name = "gbWBNameAnz"
        Me.gbWBNameAnz.Size = New System.Drawing.Size(804, 49)
        Me.gbWBNameAnz.TabIndex = 3
        Me.gbWBNameAnz.TabStop = False
        Me.gbWBNameAnz.Text = "1. Name der wertanalytischen Betrachtung"
        '
        'tbWBNameAnz
        '
        Me.tbWBNameAnz.Location = New System.Drawing.Point(20, 19)
        Me.tbWBNameAnz.Name = "tbWBNameAnz"
        Me.tbWBNameAnz.Size = New System.Drawing.Size(277, 20)
        Me.tbWBNameAnz.TabIndex = 11
        '
        'lbWBAnz
        '
        Me.lbWBAnz.AutoSize = True
        Me.lbWBAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbWBAnz.Location = New System.Drawing.Point(0, 0)
        Me.lbWBAnz.Name = "lbWBAnz"
        Me.lbWBAnz.Size = New System.Drawing.Size(189, 15)
        Me.lbWBAnz.TabIndex = 0
        Me.lbWBAnz.Text = "Wertanalytische Betrachtung"
        '
        'pnlTRAnz
        '
        Me.pnlTRAnz.Controls.Add(Me.cmdTRBack)
        Me.pnlTRAnz.Controls.Add(Me.cmdTRAufg)
        Me.pnlTRAnz.Controls.Add(Me.cmdTRChange)
        Me.pnlTRAnz.Controls.Add(Me.gbTRDurchfAnz)
        Me.pnlTRAnz.Controls.Add(Me.gbTRFAauswAnz)
        Me.pnlTRAnz.Controls.Add(Me.gbTRNameAnz)
        Me.pnlTRAnz.Controls.Add(Me.lbTRAnz)
        Me.pnlTRAnz.Location = New System.Drawing.Point(255, 364)
        Me.pnlTRAnz.Name = "pnlTRAnz"
        Me.pnlTRAnz.Size = New System.Drawing.Size(71, 17)
        Me.pnlTRAnz.TabIndex = 67
        Me.pnlTRAnz.Visible = False
        '
        'cmdTRBack
        '
        Me.cmdTRBack.Location = New System.Drawing.Point(189, 440)
        Me.cmdTRBack.Name = "cmdTRBack"
        Me.cmdTRBack.Size = New System.Drawing.Size(65, 25)
        Me.cmdTRBack.TabIndex = 59
        Me.cmdTRBack.Text = "Zurück"
        Me.cmdTRBack.UseVisualStyleBackColor = True
        Me.cmdTRBack.Visible = False
        '
        'cmdTRAufg
        '
        Me.cmdTRAufg.Location = New System.Drawing.Point(94, 440)
        Me.cmdTRAufg.Name = "cmdTRAufg"
        Me.cmdTRAufg.Size = New System.Drawing.Size(90, 38)
        Me.cmdTRAufg.TabIndex = 58
        Me.cmdTRAufg.Text = "Aufgabe ableiten"
        Me.cmdTRAufg.UseVisualStyleBackColor = True
        '
        'cmdTRChange
        '
        Me.cmdTRChange.Location = New System.Drawing.Point(0, 440)
        Me.cmdTRChange.Name = "cmdTRChange"
        Me.cmdTRChange.Size = New System.Drawing.Size(90, 39)
        Me.cmdTRChange.TabIndex = 57
        Me.cmdTRChange.Text = "Änderung übernehmen"
        Me.cmdTRChange.UseVisualStyleBackColor = True
        '
        'gbTRDurchfAnz
        '
        Me.gbTRDurchfAnz.Controls.Add(Me.cmdTRremAnz)
        Me.gbTRDurchfAnz.Controls.Add(Me.cmdTRaddAnz)
        Me.gbTRDurchfAnz.Controls.Add(Me.lvTRAnz)
        Me.gbTRDurchfAnz.Controls.Add(Me.cbTRNeuerFTAnz)
        Me.gbTRDurchfAnz.Controls.Add(Me.lbTRNeuFTAnz)
        Me.gbTRDurchfAnz.Controls.Add(Me.cbTRruleAnz)
        Me.gbTRDurchfAnz.Controls.Add(Me.lbTRRegelAnz)
        Me.gbTRDurchfAnz.Controls.Add(Me.cbTRFunkAnz)
        Me.gbTRDurchfAnz.Controls.Add(Me.lbTRFunkAnz)
        Me.gbTRDurchfAnz.Controls.Add(Me.lbTRKompAnz)
        Me.gbTRDurchfAnz.Controls.Add(Me.cbTRKompAnz)
        Me.gbTRDurchfAnz.Location = New System.Drawing.Point(3, 136)
        Me.gbTRDurchfAnz.Name = "gbTRDurchfAnz"
        Me.gbTRDurchfAnz.Size = New System.Drawing.Size(804, 298)
        Me.gbTRDurchfAnz.TabIndex = 47
        Me.gbTRDurchfAnz.TabStop = False
        Me.gbTRDurchfAnz.Text = "3. Trimm-Algorythmus durchführen"
        '
        'cmdTRremAnz
        '
        Me.cmdTRremAnz.Location = New System.Drawing.Point(735, 70)
        Me.cmdTRremAnz.Name = "cmdTRremAnz"
        Me.cmdTRremAnz.Size = New System.Drawing.Size(29, 23)
        Me.cmdTRremAnz.TabIndex = 10
        Me.cmdTRremAnz.Text = "-"
        Me.cmdTRremAnz.UseVisualStyleBackColor = True
        '
        'cmdTRaddAnz
        '
        Me.cmdTRaddAnz.Location = New System.Drawing.Point(616, 41)
        Me.cmdTRaddAnz.Name = "cmdTRaddAnz"
        Me.cmdTRaddAnz.Size = New System.Drawing.Size(29, 23)
        Me.cmdTRaddAnz.TabIndex = 9
        Me.cmdTRaddAnz.Text = "+"
        Me.cmdTRaddAnz.UseVisualStyleBackColor = True
        '
        'lvTRAnz
        '
        Me.lvTRAnz.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lvTRAnz.Location = New System.Drawing.Point(20, 70)
        Me.lvTRAnz.Name = "lvTRAnz"
        Me.lvTRAnz.Size = New System.Drawing.Size(709, 215)
        Me.lvTRAnz.TabIndex = 8
        Me.lvTRAnz.UseCompatibleStateImageBehavior = False
        Me.lvTRAnz.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Komponente"
        Me.ColumnHeader4.Width = 204
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Funktion"
        Me.ColumnHeader5.Width = 160
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Neuer Funktionsträger"
        Me.ColumnHeader6.Width = 205
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Trimmen-Regel"
        Me.ColumnHeader7.Width = 136
        '
        'cbTRNeuerFTAnz
        '
        Me.cbTRNeuerFTAnz.FormattingEnabled = True
        Me.cbTRNeuerFTAnz.Location = New System.Drawing.Point(338, 43)
        Me.cbTRNeuerFTAnz.Name = "cbTRNeuerFTAnz"
        Me.cbTRNeuerFTAnz.Size = New System.Drawing.Size(152, 21)
        Me.cbTRNeuerFTAnz.TabIndex = 7
        '
        'lbTRNeuFTAnz
        '
        Me.lbTRNeuFTAnz.AutoSize = True
        Me.lbTRNeuFTAnz.Location = New System.Drawing.Point(335, 27)
        Me.lbTRNeuFTAnz.Name = "lbTRNeuFTAnz"
        Me.lbTRNeuFTAnz.Size = New System.Drawing.Size(115, 13)
        Me.lbTRNeuFTAnz.TabIndex = 6
        Me.lbTRNeuFTAnz.Text = "Neuer Funktionsträger:"
        '
        'cbTRruleAnz
        '
        Me.cbTRruleAnz.FormattingEnabled = True
        Me.cbTRruleAnz.Items.AddRange(New Object() {"Regel A", "Regel B", "Regel C"})
        Me.cbTRruleAnz.Location = New System.Drawing.Point(509, 43)
        Me.cbTRruleAnz.Name = "cbTRruleAnz"
        Me.cbTRruleAnz.Size = New System.Drawing.Size(89, 21)
        Me.cbTRruleAnz.TabIndex = 5
        '
        'lbTRRegelAnz
        '
        Me.lbTRRegelAnz.AutoSize = True
        Me.lbTRRegelAnz.Location = New System.Drawing.Point(506, 27)
        Me.lbTRRegelAnz.Name = "lbTRRegelAnz"
        Me.lbTRRegelAnz.Size = New System.Drawing.Size(81, 13)
        Me.lbTRRegelAnz.TabIndex = 4
        Me.lbTRRegelAnz.Text = "Trimmen-Regel:"
        '
        'cbTRFunkAnz
        '
        Me.cbTRFunkAnz.FormattingEnabled = True
        Me.cbTRFunkAnz.Location = New System.Drawing.Point(203, 43)
        Me.cbTRFunkAnz.Name = "cbTRFunkAnz"
        Me.cbTRFunkAnz.Size = New System.Drawing.Size(116, 21)
        Me.cbTRFunkAnz.TabIndex = 3
        '
        'lbTRFunkAnz
        '
        Me.lbTRFunkAnz.AutoSize = True
        Me.lbTRFunkAnz.Location = New System.Drawing.Point(200, 27)
        Me.lbTRFunkAnz.Name = "lbTRFunkAnz"
        Me.lbTRFunkAnz.Size = New System.Drawing.Size(51, 13)
        Me.lbTRFunkAnz.TabIndex = 2
        Me.lbTRFunkAnz.Text = "Funktion:"
        '
        'lbTRKompAnz
        '
        Me.lbTRKompAnz.AutoSize = True
        Me.lbTRKompAnz.Location = New System.Drawing.Point(17, 27)
        Me.lbTRKompAnz.Name = "lbTRKompAnz"
        Me.lbTRKompAnz.Size = New System.Drawing.Size(70, 13)
        Me.lbTRKompAnz.TabIndex = 1
        Me.lbTRKompAnz.Text = "Komponente:"
        '
        'cbTRKompAnz
        '
        Me.cbTRKompAnz.FormattingEnabled = True
        Me.cbTRKompAnz.Location = New System.Drawing.Point(20, 43)
        Me.cbTRKompAnz.Name = "cbTRKompAnz"
        Me.cbTRKompAnz.Size = New System.Drawing.Size(166, 21)
        Me.cbTRKompAnz.TabIndex = 0
        '
        'gbTRFAauswAnz
        '
        Me.gbTRFAauswAnz.Controls.Add(Me.dgvTRFAAnz)
        Me.gbTRFAauswAnz.Controls.Add(Me.cbTRinhAnz)
        Me.gbTRFAauswAnz.Location = New System.Drawing.Point(3, 82)
        Me.gbTRFAauswAnz.Name = "gbTRFAauswAnz"
        Me.gbTRFAauswAnz.Size = New System.Drawing.Size(804, 48)
        Me.gbTRFAauswAnz.TabIndex = 46
        Me.gbTRFAauswAnz.TabStop = False
        Me.gbTRFAauswAnz.Text = "2. Funktionsanalyse auswählen"
        '
        'dgvTRFAAnz
        '
        Me.dgvTRFAAnz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTRFAAnz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26})
        Me.dgvTRFAAnz.Location = New System.Drawing.Point(320, 15)
        Me.dgvTRFAAnz.Name = "dgvTRFAAnz"
        Me.dgvTRFAAnz.Size = New System.Drawing.Size(268, 44)
        Me.dgvTRFAAnz.TabIndex = 1
        Me.dgvTRFAAnz.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'cbTRinhAnz
        '
        Me.cbTRinhAnz.FormattingEnabled = True
        Me.cbTRinhAnz.Location = New System.Drawing.Point(20, 18)
        Me.cbTRinhAnz.Name = "cbTRinhAnz"
        Me.cbTRinhAnz.Size = New System.Drawing.Size(277, 21)
        Me.cbTRinhAnz.TabIndex = 0
        '
        'gbTRNameAnz
        '
        Me.gbTRNameAnz.Controls.Add(Me.tbTRNameAnz)
        Me.gbTRNameAnz.Location = New System.Drawing.Point(3, 27)
        Me.gbTRNameAnz.Name = "gbTRNameAnz"
        Me.gbTRNameAnz.Size = New System.Drawing.Size(804, 49)
        Me.gbTRNameAnz.TabIndex = 3
        Me.gbTRNameAnz.TabStop = False
        Me.gbTRNameAnz.Text = "1. Name des Trimmens"
        '
        'tbTRNameAnz
        '
        Me.tbTRNameAnz.Location = New System.Drawing.Point(20, 19)
        Me.tbTRNameAnz.Name = "tbTRNameAnz"
        Me.tbTRNameAnz.Size = New System.Drawing.Size(277, 20)
        Me.tbTRNameAnz.TabIndex = 11
        '
        'lbTRAnz
        '
        Me.lbTRAnz.AutoSize = True
        Me.lbTRAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTRAnz.Location = New System.Drawing.Point(0, 0)
        Me.lbTRAnz.Name = "lbTRAnz"
        Me.lbTRAnz.Size = New System.Drawing.Size(64, 15)
        Me.lbTRAnz.TabIndex = 0
        Me.lbTRAnz.Text = "Trimmen"
        '
        'LöschenToolStripMenuItem
        '
        Me.LöschenToolStripMenuItem.Name = "LöschenToolStripMenuItem"
        Me.LöschenToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.LöschenToolStripMenuItem.Text = "Löschen"
        '
        'cmsBaumBearbeiten
        '
        Me.cmsBaumBearbeiten.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LöschenToolStripMenuItem})
        Me.cmsBaumBearbeiten.Name = "cmsBaumBearbeiten"
        Me.cmsBaumBearbeiten.Size = New System.Drawing.Size(119, 26)
        '
        'pnlFT
        '
        Me.pnlFT.Controls.Add(Me.gbFTEig)
        Me.pnlFT.Controls.Add(Me.gbFTBas)
        Me.pnlFT.Controls.Add(Me.cmdFTSave)
        Me.pnlFT.Controls.Add(Me.gbFTKon)
        Me.pnlFT.Controls.Add(Me.gbFTVorteil)
        Me.pnlFT.Controls.Add(Me.gbFTSys)
        Me.pnlFT.Controls.Add(Me.gbFTName)
        Me.pnlFT.Controls.Add(Me.lbFT)
        Me.pnlFT.Location = New System.Drawing.Point(259, 149)
        Me.pnlFT.Name = "pnlFT"
        Me.pnlFT.Size = New System.Drawing.Size(126, 18)
        Me.pnlFT.TabIndex = 68
        Me.pnlFT.Visible = False
        '
        'gbFTEig
        '
        Me.gbFTEig.Controls.Add(Me.lbFTFrage)
        Me.gbFTEig.Controls.Add(Me.tbFTEig)
        Me.gbFTEig.Location = New System.Drawing.Point(3, 378)
        Me.gbFTEig.Name = "gbFTEig"
        Me.gbFTEig.Size = New System.Drawing.Size(411, 90)
        Me.gbFTEig.TabIndex = 62
        Me.gbFTEig.TabStop = False
        Me.gbFTEig.Text = "6. Zu übertragende Eigenschaft angeben"
        '
        'lbFTFrage
        '
        Me.lbFTFrage.AutoSize = True
        Me.lbFTFrage.Location = New System.Drawing.Point(29, 16)
        Me.lbFTFrage.Name = "lbFTFrage"
        Me.lbFTFrage.Size = New System.Drawing.Size(321, 39)
        Me.lbFTFrage.TabIndex = 1
        Me.lbFTFrage.Text = "Welche Eigenschaft (Charakteristikum, Merkmal, Feature) ist dafür " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "verantwortlich, dass " &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "so gut in ist?"
        '
        'tbFTEig
        '
        Me.tbFTEig.Location = New System.Drawing.Point(28, 61)
        Me.tbFTEig.Name = "tbFTEig"
        Me.tbFTEig.Size = New System.Drawing.Size(326, 20)
        Me.tbFTEig.TabIndex = 0
        '
        'gbFTBas
        '
        Me.gbFTBas.Controls.Add(Me.rbFTBas2)
        Me.gbFTBas.Controls.Add(Me.rbFTBas1)
        Me.gbFTBas.Location = New System.Drawing.Point(3, 294)
        Me.gbFTBas.Name = "gbFTBas"
        Me.gbFTBas.Size = New System.Drawing.Size(411, 78)
        Me.gbFTBas.TabIndex = 61
        Me.gbFTBas.TabStop = False
        Me.gbFTBas.Text = "5. Basissystem festlegen"
        '
        'rbFTBas2
        '
        Me.rbFTBas2.AutoSize = True
        Me.rbFTBas2.Location = New System.Drawing.Point(28, 46)
        Me.rbFTBas2.Name = "rbFTBas2"
        Me.rbFTBas2.Size = New System.Drawing.Size(28, 17)
        Me.rbFTBas2.TabIndex = 1
        Me.rbFTBas2.TabStop = True
        Me.rbFTBas2.Text = "-"
        Me.rbFTBas2.UseVisualStyleBackColor = True
        '
        'rbFTBas1
        '
        Me.rbFTBas1.AutoSize = True
        Me.rbFTBas1.Location = New System.Drawing.Point(28, 23)
        Me.rbFTBas1.Name = "rbFTBas1"
        Me.rbFTBas1.Size = New System.Drawing.Size(28, 17)
        Me.rbFTBas1.TabIndex = 0
        Me.rbFTBas1.TabStop = True
        Me.rbFTBas1.Text = "-"
        Me.rbFTBas1.UseVisualStyleBackColor = True
        '
        'cmdFTSave
        '
        Me.cmdFTSave.Location = New System.Drawing.Point(3, 474)
        Me.cmdFTSave.Name = "cmdFTSave"
        Me.cmdFTSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdFTSave.TabIndex = 44
        Me.cmdFTSave.Text = "Speichern"
        Me.cmdFTSave.UseVisualStyleBackColor = True
        '
        'gbFTKon
        '
        Me.gbFTKon.Controls.Add(Me.tbFTKon)
        Me.gbFTKon.Controls.Add(Me.lbFTKonk)
        Me.gbFTKon.Location = New System.Drawing.Point(3, 221)
        Me.gbFTKon.Name = "gbFTKon"
        Me.gbFTKon.Size = New System.Drawing.Size(411, 67)
        Me.gbFTKon.TabIndex = 6
        Me.gbFTKon.TabStop = False
        Me.gbFTKon.Text = "4. Konkurrierendes System identifizieren"
        '
        'tbFTKon
        '
        Me.tbFTKon.Location = New System.Drawing.Point(171, 25)
        Me.tbFTKon.Name = "tbFTKon"
        Me.tbFTKon.Size = New System.Drawing.Size(196, 20)
        Me.tbFTKon.TabIndex = 1
        '
        'lbFTKonk
        '
        Me.lbFTKonk.AutoSize = True
        Me.lbFTKonk.Location = New System.Drawing.Point(28, 28)
        Me.lbFTKonk.Name = "lbFTKonk"
        Me.lbFTKonk.Size = New System.Drawing.Size(124, 13)
        Me.lbFTKonk.TabIndex = 0
        Me.lbFTKonk.Text = "Konkurrierendes System:"
        '
        'gbFTVorteil
        '
        Me.gbFTVorteil.Controls.Add(Me.tbFTNach)
        Me.gbFTVorteil.Controls.Add(Me.lbFTVor)
        Me.gbFTVorteil.Controls.Add(Me.tbFTVor)
        Me.gbFTVorteil.Controls.Add(Me.lbFTNachteil)
        Me.gbFTVorteil.Location = New System.Drawing.Point(3, 137)
        Me.gbFTVorteil.Name = "gbFTVorteil"
        Me.gbFTVorteil.Size = New System.Drawing.Size(410, 78)
        Me.gbFTVorteil.TabIndex = 5
        Me.gbFTVorteil.TabStop = False
        Me.gbFTVorteil.Text = "3. Vor- und Nachteil des Systems bestimmen"
        '
        'tbFTNach
        '
        Me.tbFTNach.Location = New System.Drawing.Point(172, 51)
        Me.tbFTNach.Name = "tbFTNach"
        Me.tbFTNach.Size = New System.Drawing.Size(196, 20)
        Me.tbFTNach.TabIndex = 3
        '
        'lbFTVor
        '
        Me.lbFTVor.AutoSize = True
        Me.lbFTVor.Location = New System.Drawing.Point(49, 25)
        Me.lbFTVor.Name = "lbFTVor"
        Me.lbFTVor.Size = New System.Drawing.Size(104, 13)
        Me.lbFTVor.TabIndex = 0
        Me.lbFTVor.Text = "Vorteil des Systems: "
        '
        'tbFTVor
        '
        Me.tbFTVor.Location = New System.Drawing.Point(172, 22)
        Me.tbFTVor.Name = "tbFTVor"
        Me.tbFTVor.Size = New System.Drawing.Size(196, 20)
        Me.tbFTVor.TabIndex = 2
        '
        'lbFTNachteil
        '
        Me.lbFTNachteil.AutoSize = True
        Me.lbFTNachteil.Location = New System.Drawing.Point(39, 54)
        Me.lbFTNachteil.Name = "lbFTNachteil"
        Me.lbFTNachteil.Size = New System.Drawing.Size(114, 13)
        Me.lbFTNachteil.TabIndex = 1
        Me.lbFTNachteil.Text = "Nachteil des Systems: "
        '
        'gbFTSys
        '
        Me.gbFTSys.Controls.Add(Me.tbFTFkt)
        Me.gbFTSys.Controls.Add(Me.lbFTHauptfkt)
        Me.gbFTSys.Controls.Add(Me.tbFTSys)
        Me.gbFTSys.Controls.Add(Me.lbFTSys)
        Me.gbFTSys.Location = New System.Drawing.Point(3, 82)
        Me.gbFTSys.Name = "gbFTSys"
        Me.gbFTSys.Size = New System.Drawing.Size(804, 49)
        Me.gbFTSys.TabIndex = 4
        Me.gbFTSys.TabStop = False
        Me.gbFTSys.Text = "2. System und Hauptfunktion bestimmen"
        '
        'tbFTFkt
        '
        Me.tbFTFkt.Location = New System.Drawing.Point(374, 19)
        Me.tbFTFkt.Name = "tbFTFkt"
        Me.tbFTFkt.Size = New System.Drawing.Size(364, 20)
        Me.tbFTFkt.TabIndex = 3
        '
        'lbFTHauptfkt
        '
        Me.lbFTHauptfkt.AutoSize = True
        Me.lbFTHauptfkt.Location = New System.Drawing.Point(291, 22)
        Me.lbFTHauptfkt.Name = "lbFTHauptfkt"
        Me.lbFTHauptfkt.Size = New System.Drawing.Size(77, 13)
        Me.lbFTHauptfkt.TabIndex = 2
        Me.lbFTHauptfkt.Text = "Hauptfunktion:"
        '
        'tbFTSys
        '
        Me.tbFTSys.Location = New System.Drawing.Point(69, 19)
        Me.tbFTSys.Name = "tbFTSys"
        Me.tbFTSys.Size = New System.Drawing.Size(199, 20)
        Me.tbFTSys.TabIndex = 1
        '
        'lbFTSys
        '
        Me.lbFTSys.AutoSize = True
        Me.lbFTSys.Location = New System.Drawing.Point(19, 22)
        Me.lbFTSys.Name = "lbFTSys"
        Me.lbFTSys.Size = New System.Drawing.Size(44, 13)
        Me.lbFTSys.TabIndex = 0
        Me.lbFTSys.Text = "System:"
        '
        'gbFTName
        '
        Me.gbFTName.Controls.Add(Me.tbFTName)
        Me.gbFTName.Location = New System.Drawing.Point(3, 27)
        Me.gbFTName.Name = "gbFTName"
        Me.gbFTName.Size = New System.Drawing.Size(317, 49)
        Me.gbFTName.TabIndex = 3
        Me.gbFTName.TabStop = False
        Me.gbFTName.Text = "1. Name des Feature Transfer"
        '
        'tbFTName
        '
        Me.tbFTName.Location = New System.Drawing.Point(20, 19)
        Me.tbFTName.Name = "tbFTName"
        Me.tbFTName.Size = New System.Drawing.Size(277, 20)
        Me.tbFTName.TabIndex = 11
        '
        'lbFT
        '
        Me.lbFT.AutoSize = True
        Me.lbFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFT.Location = New System.Drawing.Point(0, 0)
        Me.lbFT.Name = "lbFT"
        Me.lbFT.Size = New System.Drawing.Size(113, 15)
        Me.lbFT.TabIndex = 0
        Me.lbFT.Text = "Feature Transfer"
        '
        'pnlFTAnz
        '
        Me.pnlFTAnz.Controls.Add(Me.cmdFTBack)
        Me.pnlFTAnz.Controls.Add(Me.gbFTEigAnz)
        Me.pnlFTAnz.Controls.Add(Me.cmdFTAufg)
        Me.pnlFTAnz.Controls.Add(Me.gbFTBasAnz)
        Me.pnlFTAnz.Controls.Add(Me.cmdFTChange)
        Me.pnlFTAnz.Controls.Add(Me.gbFTKonAnz)
        Me.pnlFTAnz.Controls.Add(Me.gbFTVorteilAnz)
        Me.pnlFTAnz.Controls.Add(Me.gbFTSysAnz)
        Me.pnlFTAnz.Controls.Add(Me.gbFTNameAnz)
        Me.pnlFTAnz.Controls.Add(Me.lbFTAnz)
        Me.pnlFTAnz.Location = New System.Drawing.Point(256, 381)
        Me.pnlFTAnz.Name = "pnlFTAnz"
        Me.pnlFTAnz.Size = New System.Drawing.Size(126, 22)
        Me.pnlFTAnz.TabIndex = 63
        Me.pnlFTAnz.Visible = False
        '
        'cmdFTBack
        '
        Me.cmdFTBack.Location = New System.Drawing.Point(192, 474)
        Me.cmdFTBack.Name = "cmdFTBack"
        Me.cmdFTBack.Size = New System.Drawing.Size(65, 25)
        Me.cmdFTBack.TabIndex = 62
        Me.cmdFTBack.Text = "Zurück"
        Me.cmdFTBack.UseVisualStyleBackColor = True
        Me.cmdFTBack.Visible = False
        '
        'gbFTEigAnz
        '
        Me.gbFTEigAnz.Controls.Add(Me.lbFTFrageAnz)
        Me.gbFTEigAnz.Controls.Add(Me.tbFTEigAnz)
        Me.gbFTEigAnz.Location = New System.Drawing.Point(3, 378)
        Me.gbFTEigAnz.Name = "gbFTEigAnz"
        Me.gbFTEigAnz.Size = New System.Drawing.Size(411, 90)
        Me.gbFTEigAnz.TabIndex = 62
        Me.gbFTEigAnz.TabStop = False
        Me.gbFTEigAnz.Text = "6. Zu übertragende Eigenschaft angeben"
        '
        'lbFTFrageAnz
        '
        Me.lbFTFrageAnz.AutoSize = True
        Me.lbFTFrageAnz.Location = New System.Drawing.Point(29, 16)
        Me.lbFTFrageAnz.Name = "lbFTFrageAnz"
        Me.lbFTFrageAnz.Size = New System.Drawing.Size(321, 39)
        Me.lbFTFrageAnz.TabIndex = 1
        Me.lbFTFrageAnz.Text = "Welche Eigenschaft (Charakteristikum, Merkmal, Feature) ist dafür " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "verantwortlich, dass " &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "so gut in ist?"
        '
        'tbFTEigAnz
        '
        Me.tbFTEigAnz.Location = New System.Drawing.Point(28, 61)
        Me.tbFTEigAnz.Name = "tbFTEigAnz"
        Me.tbFTEigAnz.Size = New System.Drawing.Size(326, 20)
        Me.tbFTEigAnz.TabIndex = 0
        '
        'cmdFTAufg
        '
        Me.cmdFTAufg.Location = New System.Drawing.Point(97, 474)
        Me.cmdFTAufg.Name = "cmdFTAufg"
        Me.cmdFTAufg.Size = New System.Drawing.Size(90, 38)
        Me.cmdFTAufg.TabIndex = 61
        Me.cmdFTAufg.Text = "Aufgabe ableiten"
        Me.cmdFTAufg.UseVisualStyleBackColor = True
        '
        'gbFTBasAnz
        '
        Me.gbFTBasAnz.Controls.Add(Me.rbFTBas2Anz)
        Me.gbFTBasAnz.Controls.Add(Me.rbFTBas1Anz)
        Me.gbFTBasAnz.Location = New System.Drawing.Point(3, 294)
        Me.gbFTBasAnz.Name = "gbFTBasAnz"
        Me.gbFTBasAnz.Size = New System.Drawing.Size(411, 78)
        Me.gbFTBasAnz.TabIndex = 61
        Me.gbFTBasAnz.TabStop = False
        Me.gbFTBasAnz.Text = "5. Basissystem festlegen"
        '
        'rbFTBas2Anz
        '
        Me.rbFTBas2Anz.AutoSize = True
        Me.rbFTBas2Anz.Location = New System.Drawing.Point(28, 46)
        Me.rbFTBas2Anz.Name = "rbFTBas2Anz"
        Me.rbFTBas2Anz.Size = New System.Drawing.Size(28, 17)
        Me.rbFTBas2Anz.TabIndex = 1
        Me.rbFTBas2Anz.TabStop = True
        Me.rbFTBas2Anz.Text = "-"
        Me.rbFTBas2Anz.UseVisualStyleBackColor = True
        '
        'rbFTBas1Anz
        '
        Me.rbFTBas1Anz.AutoSize = True
        Me.rbFTBas1Anz.Location = New System.Drawing.Point(28, 23)
        Me.rbFTBas1Anz.Name = "rbFTBas1Anz"
        Me.rbFTBas1Anz.Size = New System.Drawing.Size(28, 17)
        Me.rbFTBas1Anz.TabIndex = 0
        Me.rbFTBas1Anz.TabStop = True
        Me.rbFTBas1Anz.Text = "-"
        Me.rbFTBas1Anz.UseVisualStyleBackColor = True
        '
        'cmdFTChange
        '
        Me.cmdFTChange.Location = New System.Drawing.Point(3, 474)
        Me.cmdFTChange.Name = "cmdFTChange"
        Me.cmdFTChange.Size = New System.Drawing.Size(90, 39)
        Me.cmdFTChange.TabIndex = 60
        Me.cmdFTChange.Text = "Änderung übernehmen"
        Me.cmdFTChange.UseVisualStyleBackColor = True
        '
        'gbFTKonAnz
        '
        Me.gbFTKonAnz.Controls.Add(Me.tbFTKonAnz)
        Me.gbFTKonAnz.Controls.Add(Me.lbFTKonkAnz)
        Me.gbFTKonAnz.Location = New System.Drawing.Point(3, 221)
        Me.gbFTKonAnz.Name = "gbFTKonAnz"
        Me.gbFTKonAnz.Size = New System.Drawing.Size(411, 67)
        Me.gbFTKonAnz.TabIndex = 6
        Me.gbFTKonAnz.TabStop = False
        Me.gbFTKonAnz.Text = "4. Konkurrierendes System identifizieren"
        '
        'tbFTKonAnz
        '
        Me.tbFTKonAnz.Location = New System.Drawing.Point(171, 25)
        Me.tbFTKonAnz.Name = "tbFTKonAnz"
        Me.tbFTKonAnz.Size = New System.Drawing.Size(196, 20)
        Me.tbFTKonAnz.TabIndex = 1
        '
        'lbFTKonkAnz
        '
        Me.lbFTKonkAnz.AutoSize = True
        Me.lbFTKonkAnz.Location = New System.Drawing.Point(28, 28)
        Me.lbFTKonkAnz.Name = "lbFTKonkAnz"
        Me.lbFTKonkAnz.Size = New System.Drawing.Size(124, 13)
        Me.lbFTKonkAnz.TabIndex = 0
        Me.lbFTKonkAnz.Text = "Konkurrierendes System:"
        '
        'gbFTVorteilAnz
        '
        Me.gbFTVorteilAnz.Controls.Add(Me.tbFTNachAnz)
        Me.gbFTVorteilAnz.Controls.Add(Me.lbFTVorAnz)
        Me.gbFTVorteilAnz.Controls.Add(Me.tbFTVorAnz)
        Me.gbFTVorteilAnz.Controls.Add(Me.lbFTNachteilAnz)
        Me.gbFTVorteilAnz.Location = New System.Drawing.Point(3, 137)
        Me.gbFTVorteilAnz.Name = "gbFTVorteilAnz"
        Me.gbFTVorteilAnz.Size = New System.Drawing.Size(410, 78)
        Me.gbFTVorteilAnz.TabIndex = 5
        Me.gbFTVorteilAnz.TabStop = False
        Me.gbFTVorteilAnz.Text = "3. Vor- und Nachteil des Systems bestimmen"
        '
        'tbFTNachAnz
        '
        Me.tbFTNachAnz.Location = New System.Drawing.Point(172, 51)
        Me.tbFTNachAnz.Name = "tbFTNachAnz"
        Me.tbFTNachAnz.Size = New System.Drawing.Size(196, 20)
        Me.tbFTNachAnz.TabIndex = 3
        '
        'lbFTVorAnz
        '
        Me.lbFTVorAnz.AutoSize = True
        Me.lbFTVorAnz.Location = New System.Drawing.Point(49, 25)
        Me.lbFTVorAnz.Name = "lbFTVorAnz"
        Me.lbFTVorAnz.Size = New System.Drawing.Size(104, 13)
        Me.lbFTVorAnz.TabIndex = 0
        Me.lbFTVorAnz.Text = "Vorteil des Systems: "
        '
        'tbFTVorAnz
        '
        Me.tbFTVorAnz.Location = New System.Drawing.Point(172, 22)
        Me.tbFTVorAnz.Name = "tbFTVorAnz"
        Me.tbFTVorAnz.Size = New System.Drawing.Size(196, 20)
        Me.tbFTVorAnz.TabIndex = 2
        '
        'lbFTNachteilAnz
        '
        Me.lbFTNachteilAnz.AutoSize = True
        Me.lbFTNachteilAnz.Location = New System.Drawing.Point(39, 54)
        Me.lbFTNachteilAnz.Name = "lbFTNachteilAnz"
        Me.lbFTNachteilAnz.Size = New System.Drawing.Size(114, 13)
        Me.lbFTNachteilAnz.TabIndex = 1
        Me.lbFTNachteilAnz.Text = "Nachteil des Systems: "
        '
        'gbFTSysAnz
        '
        Me.gbFTSysAnz.Controls.Add(Me.tbFTFktAnz)
        Me.gbFTSysAnz.Controls.Add(Me.lbFTHauptfktAnz)
        Me.gbFTSysAnz.Controls.Add(Me.tbFTSysAnz)
        Me.gbFTSysAnz.Controls.Add(Me.lbFTSysAnz)
        Me.gbFTSysAnz.Location = New System.Drawing.Point(3, 82)
        Me.gbFTSysAnz.Name = "gbFTSysAnz"
        Me.gbFTSysAnz.Size = New System.Drawing.Size(804, 49)
        Me.gbFTSysAnz.TabIndex = 4
        Me.gbFTSysAnz.TabStop = False
        Me.gbFTSysAnz.Text = "2. System und Hauptfunktion bestimmen"
        '
        'tbFTFktAnz
        '
        Me.tbFTFktAnz.Location = New System.Drawing.Point(374, 19)
        Me.tbFTFktAnz.Name = "tbFTFktAnz"
        Me.tbFTFktAnz.Size = New System.Drawing.Size(364, 20)
        Me.tbFTFktAnz.TabIndex = 3
        '
        'lbFTHauptfktAnz
        '
        Me.lbFTHauptfktAnz.AutoSize = True
        Me.lbFTHauptfktAnz.Location = New System.Drawing.Point(291, 22)
        Me.lbFTHauptfktAnz.Name = "lbFTHauptfktAnz"
        Me.lbFTHauptfktAnz.Size = New System.Drawing.Size(77, 13)
        Me.lbFTHauptfktAnz.TabIndex = 2
        Me.lbFTHauptfktAnz.Text = "Hauptfunktion:"
        '
        'tbFTSysAnz
        '
        Me.tbFTSysAnz.Location = New System.Drawing.Point(69, 19)
        Me.tbFTSysAnz.Name = "tbFTSysAnz"
        Me.tbFTSysAnz.Size = New System.Drawing.Size(199, 20)
        Me.tbFTSysAnz.TabIndex = 1
        '
        'lbFTSysAnz
        '
        Me.lbFTSysAnz.AutoSize = True
        Me.lbFTSysAnz.Location = New System.Drawing.Point(19, 22)
        Me.lbFTSysAnz.Name = "lbFTSysAnz"
        Me.lbFTSysAnz.Size = New System.Drawing.Size(44, 13)
        Me.lbFTSysAnz.TabIndex = 0
        Me.lbFTSysAnz.Text = "System:"
        '
        'gbFTNameAnz
        '
        Me.gbFTNameAnz.Controls.Add(Me.tbFTNameAnz)
        Me.gbFTNameAnz.Location = New System.Drawing.Point(3, 27)
        Me.gbFTNameAnz.Name = "gbFTNameAnz"
        Me.gbFTNameAnz.Size = New System.Drawing.Size(317, 49)
        Me.gbFTNameAnz.TabIndex = 3
        Me.gbFTNameAnz.TabStop = False
        Me.gbFTNameAnz.Text = "1. Name des Feature Transfer"
        '
        'tbFTNameAnz
        '
        Me.tbFTNameAnz.Location = New System.Drawing.Point(20, 19)
        Me.tbFTNameAnz.Name = "tbFTNameAnz"
        Me.tbFTNameAnz.Size = New System.Drawing.Size(277, 20)
        Me.tbFTNameAnz.TabIndex = 11
        '
        'lbFTAnz
        '
        Me.lbFTAnz.AutoSize = True
        Me.lbFTAnz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFTAnz.Location = New System.Drawing.Point(0, 0)
        Me.lbFTAnz.Name = "lbFTAnz"
        Me.lbFTAnz.Size = New System.Drawing.Size(113, 15)
        Me.lbFTAnz.TabIndex = 0
        Me.lbFTAnz.Text = "Feature Transfer"
        '
        'pnlFA
        '
        Me.pnlFA.Controls.Add(Me.cmdFASave)
        Me.pnlFA.Controls.Add(Me.gbFAName)
        Me.pnlFA.Controls.Add(Me.gbFA)
        Me.pnlFA.Controls.Add(Me.lbFA)
        Me.pnlFA.Location = New System.Drawing.Point(258, 73)
        Me.pnlFA.Name = "pnlFA"
        Me.pnlFA.Size = New System.Drawing.Size(121, 19)
        Me.pnlFA.TabIndex = 69
        Me.pnlFA.Visible = False
        '
        'cmdFASave
        '
        Me.cmdFASave.Location = New System.Drawing.Point(3, 412)
        Me.cmdFASave.Name = "cmdFASave"
        Me.cmdFASave.Size = New System.Drawing.Size(75, 23)
        Me.cmdFASave.TabIndex = 44
        Me.cmdFASave.Text = "Speichern"
        Me.cmdFASave.UseVisualStyleBackColor = True
        '
        'gbFAName
        '
        Me.gbFAName.Controls.Add(Me.tbFAName)
        Me.gbFAName.Location = New System.Drawing.Point(3, 27)
        Me.gbFAName.Name = "gbFAName"
        Me.gbFAName.Size = New System.Drawing.Size(804, 49)
        Me.gbFAName.TabIndex = 3
        Me.gbFAName.TabStop = False
        Me.gbFAName.Text = "1. Name der Funktionsanalyse"
        '
        'tbFAName
        '
        Me.tbFAName.Location = New System.Drawing.Point(20, 19)
        Me.tbFAName.Name = "tbFAName"
        Me.tbFAName.Size = New System.Drawing.Size(277, 20)
        Me.tbFAName.TabIndex = 11
        '
        'gbFA
        '
        Me.gbFA.Controls.Add(Me.tcFA)
        Me.gbFA.Location = New System.Drawing.Point(3, 82)
        Me.gbFA.Name = "gbFA"
        Me.gbFA.Size = New System.Drawing.Size(804, 324)
        Me.gbFA.TabIndex = 1
        Me.gbFA.TabStop = False
        Me.gbFA.Text = "2. Funktionsanalyse ausfüllen"
        '
        'tcFA
        '
        Me.tcFA.Controls.Add(Me.tabKompAnal)
        Me.tcFA.Controls.Add(Me.tabInterac)
        Me.tcFA.Controls.Add(Me.TabFunkMod)
        Me.tcFA.Location = New System.Drawing.Point(12, 20)
        Me.tcFA.Name = "tcFA"
        Me.tcFA.SelectedIndex = 0
        Me.tcFA.Size = New System.Drawing.Size(784, 280)
        Me.tcFA.TabIndex = 0
        '
        'tabKompAnal
        '
        Me.tabKompAnal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabKompAnal.Controls.Add(Me.rtbFAHfkt)
        Me.tabKompAnal.Controls.Add(Me.tbFASys)
        Me.tabKompAnal.Controls.Add(Me.dgvFAKompSuper)
        Me.tabKompAnal.Controls.Add(Me.dgvFAKompKomp)
        Me.tabKompAnal.Controls.Add(Me.lbSFKompHauptfunk)
        Me.tabKompAnal.Controls.Add(Me.lbFAKompTechSys)
        Me.tabKompAnal.Location = New System.Drawing.Point(4, 22)
        Me.tabKompAnal.Name = "tabKompAnal"
        Me.tabKompAnal.Padding = New System.Windows.Forms.Padding(3)
        Me.tabKompAnal.Size = New System.Drawing.Size(776, 254)
        Me.tabKompAnal.TabIndex = 0
        Me.tabKompAnal.Text = "Komponentenanalyse"
        '
        'rtbFAHfkt
        '
        Me.rtbFAHfkt.Enabled = False
        Me.rtbFAHfkt.Location = New System.Drawing.Point(30, 82)
        Me.rtbFAHfkt.Name = "rtbFAHfkt"
        Me.rtbFAHfkt.Size = New System.Drawing.Size(159, 35)
        Me.rtbFAHfkt.TabIndex = 13
        Me.rtbFAHfkt.Text = ""
        '
        'tbFASys
        '
        Me.tbFASys.Location = New System.Drawing.Point(28, 35)
        Me.tbFASys.Name = "tbFASys"
        Me.tbFASys.Size = New System.Drawing.Size(159, 20)
        Me.tbFASys.TabIndex = 12
        '
        'dgvFAKompSuper
        '
        Me.dgvFAKompSuper.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFAKompSuper.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.dgvFAKompSuper.Enabled = False
        Me.dgvFAKompSuper.Location = New System.Drawing.Point(504, 21)
        Me.dgvFAKompSuper.Name = "dgvFAKompSuper"
        Me.dgvFAKompSuper.RowHeadersVisible = False
        Me.dgvFAKompSuper.Size = New System.Drawing.Size(254, 213)
        Me.dgvFAKompSuper.TabIndex = 11
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Supersystem Komponenten"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 251
        '
        'dgvFAKompKomp
        '
        Me.dgvFAKompKomp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFAKompKomp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmFAKompKomp})
        Me.dgvFAKompKomp.Enabled = False
    End Sub
End Class
