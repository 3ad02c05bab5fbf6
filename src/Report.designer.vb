<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Report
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("0. Projekte")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("9 Felder Denken")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Funktionsanalyse")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inkrementelle Verbesserung")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Wertanalystische Betrachtung")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Trimmen")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Feature Transfer")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1. Aufgabe analysieren", New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7})
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Problemorientiertes 9 Felder Denken")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Technischer Widerspruch")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Physikalischer Widerspruch")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Stoff-Feld-Analyse")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2. Herausforderung bearbeiten", New System.Windows.Forms.TreeNode() {TreeNode9, TreeNode10, TreeNode11, TreeNode12})
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3. Lösungskonzept auswählen")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aufgabenpool")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ideenpool")
        Me.rtbVorschau = New System.Windows.Forms.RichTextBox()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdNeu = New System.Windows.Forms.Button()
        Me.gbBaum = New System.Windows.Forms.GroupBox()
        Me.tvDB = New System.Windows.Forms.TreeView()
        Me.cmDown = New System.Windows.Forms.Button()
        Me.cmdWeg = New System.Windows.Forms.Button()
        Me.cmdZu = New System.Windows.Forms.Button()
        Me.cmdUp = New System.Windows.Forms.Button()
        Me.gbAuswahl = New System.Windows.Forms.GroupBox()
        Me.lvAuswahl = New System.Windows.Forms.ListView()
        Me.cmName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmArt = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.gbVorschau = New System.Windows.Forms.GroupBox()
        Me.gbBaum.SuspendLayout()
        Me.gbAuswahl.SuspendLayout()
        Me.gbVorschau.SuspendLayout()
        Me.SuspendLayout()
        '
        'rtbVorschau
        '
        Me.rtbVorschau.Location = New System.Drawing.Point(3, 16)
        Me.rtbVorschau.Name = "rtbVorschau"
        Me.rtbVorschau.Size = New System.Drawing.Size(383, 487)
        Me.rtbVorschau.TabIndex = 2
        Me.rtbVorschau.Text = ""
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(796, 12)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(89, 27)
        Me.cmdPrint.TabIndex = 3
        Me.cmdPrint.Text = "Erstellen"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(891, 12)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(89, 27)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "Abbrechen"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdNeu
        '
        Me.cmdNeu.Location = New System.Drawing.Point(701, 12)
        Me.cmdNeu.Name = "cmdNeu"
        Me.cmdNeu.Size = New System.Drawing.Size(89, 27)
        Me.cmdNeu.TabIndex = 5
        Me.cmdNeu.Text = "Neu"
        Me.cmdNeu.UseVisualStyleBackColor = True
        '
        'gbBaum
        '
        Me.gbBaum.Controls.Add(Me.tvDB)
        Me.gbBaum.Controls.Add(Me.cmDown)
        Me.gbBaum.Controls.Add(Me.cmdWeg)
        Me.gbBaum.Controls.Add(Me.cmdZu)
        Me.gbBaum.Controls.Add(Me.cmdUp)
        Me.gbBaum.Location = New System.Drawing.Point(12, 12)
        Me.gbBaum.Name = "gbBaum"
        Me.gbBaum.Size = New System.Drawing.Size(293, 542)
        Me.gbBaum.TabIndex = 6
        Me.gbBaum.TabStop = False
        Me.gbBaum.Text = "Datenbankeinträge"
        '
        'tvDB
        '
        Me.tvDB.Location = New System.Drawing.Point(6, 19)
        Me.tvDB.Name = "tvDB"
        TreeNode1.Name = "tkProjekt"
        TreeNode1.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode1.Text = "0. Projekte"
        TreeNode2.Name = "tuk9FD"
        TreeNode2.Text = "9 Felder Denken"
        TreeNode3.Name = "tukFA"
        TreeNode3.Text = "Funktionsanalyse"
        TreeNode4.Name = "tukInkVerb"
        TreeNode4.Text = "Inkrementelle Verbesserung"
        TreeNode5.Name = "tukWB"
        TreeNode5.Text = "Wertanalystische Betrachtung"
        TreeNode6.Name = "tukTr"
        TreeNode6.Text = "Trimmen"
        TreeNode7.Name = "tukFT"
        TreeNode7.Text = "Feature Transfer"
        TreeNode8.Name = "tkAnal"
        TreeNode8.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode8.Text = "1. Aufgabe analysieren"
        TreeNode9.Name = "tukHerProb9FD"
        TreeNode9.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode9.Text = "Problemorientiertes 9 Felder Denken"
        TreeNode10.Name = "tukHerTW"
        TreeNode10.Text = "Technischer Widerspruch"
        TreeNode11.Name = "tukHerPW"
        TreeNode11.Text = "Physikalischer Widerspruch"
        TreeNode12.Name = "tukHerSFA"
        TreeNode12.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode12.Text = "Stoff-Feld-Analyse"
        TreeNode13.Name = "tkHerausf"
        TreeNode13.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode13.Text = "2. Herausforderung bearbeiten"
        TreeNode14.Name = "tkLsg"
        TreeNode14.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode14.Text = "3. Lösungskonzept auswählen"
        TreeNode15.Name = "tkAufPool"
        TreeNode15.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode15.Text = "Aufgabenpool"
        TreeNode16.Name = "tkIdeePool"
        TreeNode16.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode16.Text = "Ideenpool"
        Me.tvDB.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode8, TreeNode13, TreeNode14, TreeNode15, TreeNode16})
        Me.tvDB.Size = New System.Drawing.Size(258, 517)
        Me.tvDB.TabIndex = 20
        '
        'cmDown
        '
        Me.cmDown.Image = My.Resources.Resources.down
        Me.cmDown.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmDown.Location = New System.Drawing.Point(270, 276)
        Me.cmDown.Name = "cmDown"
        Me.cmDown.Size = New System.Drawing.Size(18, 19)
        Me.cmDown.TabIndex = 4
        Me.cmDown.UseVisualStyleBackColor = True
        '
        'cmdWeg
        '
        Me.cmdWeg.Image = My.Resources.Resources.weg
        Me.cmdWeg.Location = New System.Drawing.Point(270, 251)
        Me.cmdWeg.Name = "cmdWeg"
        Me.cmdWeg.Size = New System.Drawing.Size(18, 19)
        Me.cmdWeg.TabIndex = 3
        Me.cmdWeg.UseVisualStyleBackColor = True
        '
        'cmdZu
        '
        Me.cmdZu.Image = My.Resources.Resources.zu
        Me.cmdZu.Location = New System.Drawing.Point(270, 226)
        Me.cmdZu.Name = "cmdZu"
        Me.cmdZu.Size = New System.Drawing.Size(18, 19)
        Me.cmdZu.TabIndex = 2
        Me.cmdZu.UseVisualStyleBackColor = True
        '
        'cmdUp
        '
        Me.cmdUp.Image = My.Resources.Resources.up
        Me.cmdUp.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdUp.Location = New System.Drawing.Point(270, 201)
        Me.cmdUp.Name = "cmdUp"
        Me.cmdUp.Size = New System.Drawing.Size(18, 19)
        Me.cmdUp.TabIndex = 1
        Me.cmdUp.UseVisualStyleBackColor = True
        '
        'gbAuswahl
        '
        Me.gbAuswahl.Controls.Add(Me.lvAuswahl)
        Me.gbAuswahl.Location = New System.Drawing.Point(311, 12)
        Me.gbAuswahl.Name = "gbAuswahl"
        Me.gbAuswahl.Size = New System.Drawing.Size(271, 542)
        Me.gbAuswahl.TabIndex = 7
        Me.gbAuswahl.TabStop = False
        Me.gbAuswahl.Text = "Meine Auswahl"
        '
        'lvAuswahl
        '
        Me.lvAuswahl.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.cmName, Me.cmArt})
        Me.lvAuswahl.Location = New System.Drawing.Point(6, 19)
        Me.lvAuswahl.Name = "lvAuswahl"
        Me.lvAuswahl.Size = New System.Drawing.Size(257, 517)
        Me.lvAuswahl.TabIndex = 1
        Me.lvAuswahl.UseCompatibleStateImageBehavior = False
        Me.lvAuswahl.View = System.Windows.Forms.View.Details
        '
        'cmName
        '
        Me.cmName.Text = "Name"
        Me.cmName.Width = 193
        '
        'cmArt
        '
        Me.cmArt.Text = "Typ"
        '
        'gbVorschau
        '
        Me.gbVorschau.Controls.Add(Me.rtbVorschau)
        Me.gbVorschau.Location = New System.Drawing.Point(588, 45)
        Me.gbVorschau.Name = "gbVorschau"
        Me.gbVorschau.Size = New System.Drawing.Size(392, 509)
        Me.gbVorschau.TabIndex = 8
        Me.gbVorschau.TabStop = False
        Me.gbVorschau.Text = "Vorschau"
        '
        'Report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(984, 562)
        Me.Controls.Add(Me.gbVorschau)
        Me.Controls.Add(Me.gbAuswahl)
        Me.Controls.Add(Me.gbBaum)
        Me.Controls.Add(Me.cmdNeu)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdPrint)
        Me.MaximumSize = New System.Drawing.Size(1000, 600)
        Me.MinimumSize = New System.Drawing.Size(1000, 598)
        Me.Name = "Report"
        Me.Text = "Report"
        Me.gbBaum.ResumeLayout(False)
        Me.gbAuswahl.ResumeLayout(False)
        Me.gbVorschau.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtbVorschau As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdNeu As System.Windows.Forms.Button
    Friend WithEvents gbBaum As System.Windows.Forms.GroupBox
    Friend WithEvents gbAuswahl As System.Windows.Forms.GroupBox
    Friend WithEvents gbVorschau As System.Windows.Forms.GroupBox
    Friend WithEvents cmdWeg As System.Windows.Forms.Button
    Friend WithEvents cmdZu As System.Windows.Forms.Button
    Friend WithEvents cmdUp As System.Windows.Forms.Button
    Friend WithEvents cmDown As System.Windows.Forms.Button
    Friend WithEvents lvAuswahl As System.Windows.Forms.ListView
    Friend WithEvents cmName As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmArt As System.Windows.Forms.ColumnHeader
    Friend WithEvents tvDB As System.Windows.Forms.TreeView
End Class
