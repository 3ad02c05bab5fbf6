<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class start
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
        Me.cmdNew = New System.Windows.Forms.Button()
        Me.tbProjname = New System.Windows.Forms.TextBox()
        Me.gbNew = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdload = New System.Windows.Forms.Button()
        Me.gbNew.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdNew
        '
        Me.cmdNew.Location = New System.Drawing.Point(202, 11)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(130, 29)
        Me.cmdNew.TabIndex = 2
        Me.cmdNew.Text = "Erzeugen"
        Me.cmdNew.UseVisualStyleBackColor = True
        '
        'tbProjname
        '
        Me.tbProjname.Location = New System.Drawing.Point(24, 16)
        Me.tbProjname.Name = "tbProjname"
        Me.tbProjname.Size = New System.Drawing.Size(161, 20)
        Me.tbProjname.TabIndex = 3
        Me.tbProjname.Text = "Projektname"
        '
        'gbNew
        '
        Me.gbNew.Controls.Add(Me.tbProjname)
        Me.gbNew.Controls.Add(Me.cmdNew)
        Me.gbNew.Location = New System.Drawing.Point(16, 10)
        Me.gbNew.Name = "gbNew"
        Me.gbNew.Size = New System.Drawing.Size(338, 45)
        Me.gbNew.TabIndex = 4
        Me.gbNew.TabStop = False
        Me.gbNew.Text = "Neues Projekt"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdload)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(338, 54)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Projekt öffnen"
        '
        'cmdload
        '
        Me.cmdload.Location = New System.Drawing.Point(58, 16)
        Me.cmdload.Name = "cmdload"
        Me.cmdload.Size = New System.Drawing.Size(214, 29)
        Me.cmdload.TabIndex = 2
        Me.cmdload.Text = "Ein Projekt finden und laden"
        Me.cmdload.UseVisualStyleBackColor = True
        '
        'start
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 120)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbNew)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(384, 158)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(384, 158)
        Me.Name = "start"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Willkommen! Was wollen Sie tun...?"
        Me.gbNew.ResumeLayout(False)
        Me.gbNew.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents tbProjname As System.Windows.Forms.TextBox
    Friend WithEvents gbNew As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdload As System.Windows.Forms.Button
End Class
