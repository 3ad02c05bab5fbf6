<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AufgabeFreiDef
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AufgabeFreiDef))
        Me.lbBeschr = New System.Windows.Forms.Label
        Me.rtbBeschr = New System.Windows.Forms.RichTextBox
        Me.cmdSpeichern = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lbBeschr
        '
        Me.lbBeschr.AutoSize = True
        Me.lbBeschr.Location = New System.Drawing.Point(9, 9)
        Me.lbBeschr.Name = "lbBeschr"
        Me.lbBeschr.Size = New System.Drawing.Size(133, 13)
        Me.lbBeschr.TabIndex = 2
        Me.lbBeschr.Text = "Beschreibung der Aufgabe"
        '
        'rtbBeschr
        '
        Me.rtbBeschr.Location = New System.Drawing.Point(12, 25)
        Me.rtbBeschr.Name = "rtbBeschr"
        Me.rtbBeschr.Size = New System.Drawing.Size(592, 266)
        Me.rtbBeschr.TabIndex = 3
        Me.rtbBeschr.Text = ""
        '
        'cmdSpeichern
        '
        Me.cmdSpeichern.Location = New System.Drawing.Point(12, 297)
        Me.cmdSpeichern.Name = "cmdSpeichern"
        Me.cmdSpeichern.Size = New System.Drawing.Size(149, 23)
        Me.cmdSpeichern.TabIndex = 4
        Me.cmdSpeichern.Text = "Speichern"
        Me.cmdSpeichern.UseVisualStyleBackColor = True
        '
        'AufgabeFreiDef
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 332)
        Me.Controls.Add(Me.cmdSpeichern)
        Me.Controls.Add(Me.rtbBeschr)
        Me.Controls.Add(Me.lbBeschr)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AufgabeFreiDef"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aufgabe definieren"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbBeschr As System.Windows.Forms.Label
    Friend WithEvents rtbBeschr As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdSpeichern As System.Windows.Forms.Button
End Class
