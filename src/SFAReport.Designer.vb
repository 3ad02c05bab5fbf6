<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SFAReport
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
        Me.pbSFALsg = New System.Windows.Forms.PictureBox()
        Me.pbSFAProb = New System.Windows.Forms.PictureBox()
        CType(Me.pbSFALsg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSFAProb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbSFALsg
        '
        Me.pbSFALsg.Image = My.Resources.Resources.Lsg5
        Me.pbSFALsg.Location = New System.Drawing.Point(254, 39)
        Me.pbSFALsg.Name = "pbSFALsg"
        Me.pbSFALsg.Size = New System.Drawing.Size(137, 137)
        Me.pbSFALsg.TabIndex = 1
        Me.pbSFALsg.TabStop = False
        '
        'pbSFAProb
        '
        Me.pbSFAProb.Image = My.Resources.Resources.Lsg5
        Me.pbSFAProb.Location = New System.Drawing.Point(64, 39)
        Me.pbSFAProb.Name = "pbSFAProb"
        Me.pbSFAProb.Size = New System.Drawing.Size(137, 137)
        Me.pbSFAProb.TabIndex = 2
        Me.pbSFAProb.TabStop = False
        '
        'SFAReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 217)
        Me.Controls.Add(Me.pbSFAProb)
        Me.Controls.Add(Me.pbSFALsg)
        Me.Name = "SFAReport"
        Me.Text = "SFAReport"
        CType(Me.pbSFALsg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSFAProb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbSFALsg As System.Windows.Forms.PictureBox
    Friend WithEvents pbSFAProb As System.Windows.Forms.PictureBox
End Class
