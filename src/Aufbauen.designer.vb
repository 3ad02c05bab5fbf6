<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aufbauen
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
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neues 9 Felder Denken")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("9 Felder Denken", New System.Windows.Forms.TreeNode() {TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neue Funktionsanalyse")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Funktionsanalyse", New System.Windows.Forms.TreeNode() {TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neue ink. Verbesserung")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inkrementelle Verbesserung", New System.Windows.Forms.TreeNode() {TreeNode6})
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neues Trimmen")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Trimmen", New System.Windows.Forms.TreeNode() {TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neuer Feature Transfer")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Feature Transfer", New System.Windows.Forms.TreeNode() {TreeNode10})
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1. Aufgabe analysieren", New System.Windows.Forms.TreeNode() {TreeNode3, TreeNode5, TreeNode7, TreeNode9, TreeNode11})
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neues problem. 9 Felder Denken")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Problemorientiertes 9 Felder Denken", New System.Windows.Forms.TreeNode() {TreeNode13})
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neuer technischer Widerspruch")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Technischer Widerspruch", New System.Windows.Forms.TreeNode() {TreeNode15})
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neuer physikalischer Widerspruch")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Physikalischer Widerspruch", New System.Windows.Forms.TreeNode() {TreeNode17})
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neue Stoff-Feld-Analyse")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Stoff-Feld-Analyse", New System.Windows.Forms.TreeNode() {TreeNode19})
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2. Herausforderung bearbeiten", New System.Windows.Forms.TreeNode() {TreeNode14, TreeNode16, TreeNode18, TreeNode20})
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3. Lösungskonzept auswählen")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neue Aufgabe frei definieren")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aufgabenpool", New System.Windows.Forms.TreeNode() {TreeNode23})
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neue Idee frei eingeben")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ideenpool", New System.Windows.Forms.TreeNode() {TreeNode25})
        Me.tvControll = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'tvControll
        '
        Me.tvControll.Location = New System.Drawing.Point(5, 31)
        Me.tvControll.Name = "tvControll"
        TreeNode1.Name = "tkProjekt"
        TreeNode1.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode1.Text = "0. Projekte"
        TreeNode2.Name = "tuuk9FD"
        TreeNode2.Text = "Neues 9 Felder Denken"
        TreeNode3.Name = "tuk9FD"
        TreeNode3.Text = "9 Felder Denken"
        TreeNode4.Name = "tuukFA"
        TreeNode4.Text = "Neue Funktionsanalyse"
        TreeNode5.Name = "tukFA"
        TreeNode5.Text = "Funktionsanalyse"
        TreeNode6.Name = "tuukIV"
        TreeNode6.Text = "Neue ink. Verbesserung"
        TreeNode7.Name = "tukInkVerb"
        TreeNode7.Text = "Inkrementelle Verbesserung"
        TreeNode8.Name = "tuukTr"
        TreeNode8.Text = "Neues Trimmen"
        TreeNode9.Name = "tukTr"
        TreeNode9.Text = "Trimmen"
        TreeNode10.Name = "tuukFT"
        TreeNode10.Text = "Neuer Feature Transfer"
        TreeNode11.Name = "tukFT"
        TreeNode11.Text = "Feature Transfer"
        TreeNode12.Name = "tkAnal"
        TreeNode12.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode12.Text = "1. Aufgabe analysieren"
        TreeNode13.Name = "tuukP9FD"
        TreeNode13.Text = "Neues problem. 9 Felder Denken"
        TreeNode14.Name = "tukHerProb9FD"
        TreeNode14.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode14.Text = "Problemorientiertes 9 Felder Denken"
        TreeNode15.Name = "tuukTWNeu"
        TreeNode15.Text = "Neuer technischer Widerspruch"
        TreeNode16.Name = "tukHerTW"
        TreeNode16.Text = "Technischer Widerspruch"
        TreeNode17.Name = "tuukPWNeu"
        TreeNode17.Text = "Neuer physikalischer Widerspruch"
        TreeNode18.Name = "tukHerPW"
        TreeNode18.Text = "Physikalischer Widerspruch"
        TreeNode19.Name = "tuukSFA"
        TreeNode19.Text = "Neue Stoff-Feld-Analyse"
        TreeNode20.Name = "tukHerSFA"
        TreeNode20.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode20.Text = "Stoff-Feld-Analyse"
        TreeNode21.Name = "tkHerausf"
        TreeNode21.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode21.Text = "2. Herausforderung bearbeiten"
        TreeNode22.Name = "tkLsg"
        TreeNode22.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode22.Text = "3. Lösungskonzept auswählen"
        TreeNode23.Name = "tukNewAufgabe"
        TreeNode23.Text = "Neue Aufgabe frei definieren"
        TreeNode24.Name = "tkAufPool"
        TreeNode24.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode24.Text = "Aufgabenpool"
        TreeNode25.Name = "tukNewIdee"
        TreeNode25.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode25.Text = "Neue Idee frei eingeben"
        TreeNode26.Name = "tkIdeePool"
        TreeNode26.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode26.Text = "Ideenpool"
        Me.tvControll.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode12, TreeNode21, TreeNode22, TreeNode24, TreeNode26})
        Me.tvControll.Size = New System.Drawing.Size(248, 524)
        Me.tvControll.TabIndex = 20
        '
        'Aufbauen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 562)
        Me.Controls.Add(Me.tvControll)
        Me.Location = New System.Drawing.Point(259, 31)
        Me.Name = "Aufbauen"
        Me.Text = "Aufbauen"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tvControll As System.Windows.Forms.TreeView
End Class
