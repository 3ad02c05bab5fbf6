<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IdeePNFD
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
        Me.cmdPNFDIdeeSave = New System.Windows.Forms.Button()
        Me.gbPNFDIdeeBeschr = New System.Windows.Forms.GroupBox()
        Me.rtbPNFDIdeeBeschr = New System.Windows.Forms.RichTextBox()
        Me.gbPNFDIdeeBeschr.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdPNFDIdeeSave
        '
        Me.cmdPNFDIdeeSave.Location = New System.Drawing.Point(12, 300)
        Me.cmdPNFDIdeeSave.Name = "cmdPNFDIdeeSave"
        Me.cmdPNFDIdeeSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdPNFDIdeeSave.TabIndex = 13
        Me.cmdPNFDIdeeSave.Text = "Speichern"
        Me.cmdPNFDIdeeSave.UseVisualStyleBackColor = True
        '
        'gbPNFDIdeeBeschr
        '
        Me.gbPNFDIdeeBeschr.Controls.Add(Me.rtbPNFDIdeeBeschr)
        Me.gbPNFDIdeeBeschr.Location = New System.Drawing.Point(12, 12)
        Me.gbPNFDIdeeBeschr.Name = "gbPNFDIdeeBeschr"
        Me.gbPNFDIdeeBeschr.Size = New System.Drawing.Size(657, 284)
        Me.gbPNFDIdeeBeschr.TabIndex = 12
        Me.gbPNFDIdeeBeschr.TabStop = False
        Me.gbPNFDIdeeBeschr.Text = "Beschreiben Sie Ihre Idee"
        '
        'rtbPNFDIdeeBeschr
        '
        Me.rtbPNFDIdeeBeschr.Location = New System.Drawing.Point(6, 19)
        Me.rtbPNFDIdeeBeschr.Name = "rtbPNFDIdeeBeschr"
        Me.rtbPNFDIdeeBeschr.Size = New System.Drawing.Size(623, 259)
        Me.rtbPNFDIdeeBeschr.TabIndex = 5
        Me.rtbPNFDIdeeBeschr.Text = ""
        '
        'IdeePNFD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(681, 335)
        Me.Controls.Add(Me.cmdPNFDIdeeSave)
        Me.Controls.Add(Me.gbPNFDIdeeBeschr)
        Me.Name = "IdeePNFD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Idee ableiten"
        Me.gbPNFDIdeeBeschr.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdPNFDIdeeSave As System.Windows.Forms.Button
    Friend WithEvents gbPNFDIdeeBeschr As System.Windows.Forms.GroupBox
    Friend WithEvents rtbPNFDIdeeBeschr As System.Windows.Forms.RichTextBox
End Class
