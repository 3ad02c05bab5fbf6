<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WBReport
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.wbrep1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.wbrepPB = New System.Windows.Forms.PictureBox
        Me.wbrep2 = New System.Windows.Forms.DataGridView
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.wbrep3 = New System.Windows.Forms.DataGridView
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.wbrep4 = New System.Windows.Forms.DataGridView
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.wbrep1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wbrepPB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wbrep2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wbrep3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wbrep4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'wbrep1
        '
        Me.wbrep1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.wbrep1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column13})
        Me.wbrep1.Location = New System.Drawing.Point(12, 12)
        Me.wbrep1.Name = "wbrep1"
        Me.wbrep1.Size = New System.Drawing.Size(302, 84)
        Me.wbrep1.TabIndex = 23
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Column13
        '
        Me.Column13.HeaderText = "Column13"
        Me.Column13.Name = "Column13"
        '
        'wbrepPB
        '
        Me.wbrepPB.Location = New System.Drawing.Point(12, 219)
        Me.wbrepPB.Name = "wbrepPB"
        Me.wbrepPB.Size = New System.Drawing.Size(485, 276)
        Me.wbrepPB.TabIndex = 22
        Me.wbrepPB.TabStop = False
        '
        'wbrep2
        '
        Me.wbrep2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.wbrep2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.wbrep2.Location = New System.Drawing.Point(12, 102)
        Me.wbrep2.Name = "wbrep2"
        Me.wbrep2.Size = New System.Drawing.Size(302, 93)
        Me.wbrep2.TabIndex = 24
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
        '
        'wbrep3
        '
        Me.wbrep3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.wbrep3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column8, Me.Column9})
        Me.wbrep3.Location = New System.Drawing.Point(337, 12)
        Me.wbrep3.Name = "wbrep3"
        Me.wbrep3.Size = New System.Drawing.Size(315, 84)
        Me.wbrep3.TabIndex = 25
        '
        'Column7
        '
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = "Column8"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "Column9"
        Me.Column9.Name = "Column9"
        '
        'wbrep4
        '
        Me.wbrep4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.wbrep4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column11, Me.Column12})
        Me.wbrep4.Location = New System.Drawing.Point(337, 102)
        Me.wbrep4.Name = "wbrep4"
        Me.wbrep4.Size = New System.Drawing.Size(315, 93)
        Me.wbrep4.TabIndex = 26
        '
        'Column10
        '
        Me.Column10.HeaderText = "Column10"
        Me.Column10.Name = "Column10"
        '
        'Column11
        '
        Me.Column11.HeaderText = "Column11"
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        Me.Column12.HeaderText = "Column12"
        Me.Column12.Name = "Column12"
        '
        'WBReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(676, 521)
        Me.Controls.Add(Me.wbrep4)
        Me.Controls.Add(Me.wbrep3)
        Me.Controls.Add(Me.wbrep2)
        Me.Controls.Add(Me.wbrep1)
        Me.Controls.Add(Me.wbrepPB)
        Me.Name = "WBReport"
        Me.Text = "WBReport"
        CType(Me.wbrep1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wbrepPB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wbrep2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wbrep3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wbrep4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents wbrepPB As System.Windows.Forms.PictureBox
    Friend WithEvents wbrep1 As System.Windows.Forms.DataGridView
    Friend WithEvents wbrep2 As System.Windows.Forms.DataGridView
    Friend WithEvents wbrep3 As System.Windows.Forms.DataGridView
    Friend WithEvents wbrep4 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
