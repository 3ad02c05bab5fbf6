<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aufgabenstellung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Aufgabenstellung))
        Me.liTitel = New System.Windows.Forms.ListBox()
        Me.lbAufgBez = New System.Windows.Forms.Label()
        Me.rtbBeschr = New System.Windows.Forms.RichTextBox()
        Me.cmdAuswahl = New System.Windows.Forms.Button()
        Me.cmdNeu = New System.Windows.Forms.Button()
        Me.lbBeschr = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'liTitel
        '
        Me.liTitel.FormattingEnabled = True
        Me.liTitel.Location = New System.Drawing.Point(12, 25)
        Me.liTitel.Name = "liTitel"
        Me.liTitel.Size = New System.Drawing.Size(224, 121)
        Me.liTitel.TabIndex = 0
        '
        'lbAufgBez
        '
        Me.lbAufgBez.AutoSize = True
        Me.lbAufgBez.Location = New System.Drawing.Point(12, 9)
        Me.lbAufgBez.Name = "lbAufgBez"
        Me.lbAufgBez.Size = New System.Drawing.Size(130, 13)
        Me.lbAufgBez.TabIndex = 1
        Me.lbAufgBez.Text = "Bezeichnung der Aufgabe"
        '
        'rtbBeschr
        '
        Me.rtbBeschr.Location = New System.Drawing.Point(242, 25)
        Me.rtbBeschr.Name = "rtbBeschr"
        Me.rtbBeschr.Size = New System.Drawing.Size(337, 92)
        Me.rtbBeschr.TabIndex = 2
        Me.rtbBeschr.Text = ""
        '
        'cmdAuswahl
        '
        Me.cmdAuswahl.Location = New System.Drawing.Point(242, 123)
        Me.cmdAuswahl.Name = "cmdAuswahl"
        Me.cmdAuswahl.Size = New System.Drawing.Size(164, 23)
        Me.cmdAuswahl.TabIndex = 3
        Me.cmdAuswahl.Text = "Diese Aufgabe auswählen"
        Me.cmdAuswahl.UseVisualStyleBackColor = True
        '
        'cmdNeu
        '
        Me.cmdNeu.Location = New System.Drawing.Point(412, 123)
        Me.cmdNeu.Name = "cmdNeu"
        Me.cmdNeu.Size = New System.Drawing.Size(167, 23)
        Me.cmdNeu.TabIndex = 4
        Me.cmdNeu.Text = "Neue Aufgabe definieren"
        Me.cmdNeu.UseVisualStyleBackColor = True
        '
        'lbBeschr
        '
        Me.lbBeschr.AutoSize = True
        Me.lbBeschr.Location = New System.Drawing.Point(239, 9)
        Me.lbBeschr.Name = "lbBeschr"
        Me.lbBeschr.Size = New System.Drawing.Size(133, 13)
        Me.lbBeschr.TabIndex = 5
        Me.lbBeschr.Text = "Beschreibung der Aufgabe"
        '
        'Aufgabenstellung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(586, 156)
        Me.Controls.Add(Me.lbBeschr)
        Me.Controls.Add(Me.cmdNeu)
        Me.Controls.Add(Me.cmdAuswahl)
        Me.Controls.Add(Me.rtbBeschr)
        Me.Controls.Add(Me.lbAufgBez)
        Me.Controls.Add(Me.liTitel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Aufgabenstellung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Aufgabenstellung wählen"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents liTitel As System.Windows.Forms.ListBox
    Friend WithEvents lbAufgBez As System.Windows.Forms.Label
    Friend WithEvents rtbBeschr As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdAuswahl As System.Windows.Forms.Button
    Friend WithEvents cmdNeu As System.Windows.Forms.Button
    Friend WithEvents lbBeschr As System.Windows.Forms.Label
End Class
