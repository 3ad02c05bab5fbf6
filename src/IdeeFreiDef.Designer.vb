<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IdeeFreiDef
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IdeeFreiDef))
    Me.lbBeschr = New System.Windows.Forms.Label
    Me.rtbBeschrIdee = New System.Windows.Forms.RichTextBox
    Me.cmdSpeichern = New System.Windows.Forms.Button
    Me.Label1 = New System.Windows.Forms.Label
    Me.rtbBeschr = New System.Windows.Forms.RichTextBox
    Me.lbAufgBez = New System.Windows.Forms.Label
    Me.liTitel = New System.Windows.Forms.ListBox
    Me.lbZuordnen = New System.Windows.Forms.Label
    Me.SuspendLayout()
    '
    'lbBeschr
    '
    Me.lbBeschr.AutoSize = True
    Me.lbBeschr.Location = New System.Drawing.Point(12, 9)
    Me.lbBeschr.Name = "lbBeschr"
    Me.lbBeschr.Size = New System.Drawing.Size(114, 13)
    Me.lbBeschr.TabIndex = 2
    Me.lbBeschr.Text = "Beschreibung der Idee"
    '
    'rtbBeschrIdee
    '
    Me.rtbBeschrIdee.Location = New System.Drawing.Point(15, 25)
    Me.rtbBeschrIdee.Name = "rtbBeschrIdee"
    Me.rtbBeschrIdee.Size = New System.Drawing.Size(746, 184)
    Me.rtbBeschrIdee.TabIndex = 3
    Me.rtbBeschrIdee.Text = ""
    '
    'cmdSpeichern
    '
    Me.cmdSpeichern.Location = New System.Drawing.Point(15, 331)
    Me.cmdSpeichern.Name = "cmdSpeichern"
    Me.cmdSpeichern.Size = New System.Drawing.Size(149, 23)
    Me.cmdSpeichern.TabIndex = 4
    Me.cmdSpeichern.Text = "Speichern"
    Me.cmdSpeichern.UseVisualStyleBackColor = True
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(242, 240)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(133, 13)
    Me.Label1.TabIndex = 9
    Me.Label1.Text = "Beschreibung der Aufgabe"
    '
    'rtbBeschr
    '
    Me.rtbBeschr.Location = New System.Drawing.Point(245, 256)
    Me.rtbBeschr.Name = "rtbBeschr"
    Me.rtbBeschr.Size = New System.Drawing.Size(516, 69)
    Me.rtbBeschr.TabIndex = 8
    Me.rtbBeschr.Text = ""
    '
    'lbAufgBez
    '
    Me.lbAufgBez.AutoSize = True
    Me.lbAufgBez.Location = New System.Drawing.Point(15, 240)
    Me.lbAufgBez.Name = "lbAufgBez"
    Me.lbAufgBez.Size = New System.Drawing.Size(130, 13)
    Me.lbAufgBez.TabIndex = 7
    Me.lbAufgBez.Text = "Bezeichnung der Aufgabe"
    '
    'liTitel
    '
    Me.liTitel.FormattingEnabled = True
    Me.liTitel.Location = New System.Drawing.Point(15, 256)
    Me.liTitel.Name = "liTitel"
    Me.liTitel.Size = New System.Drawing.Size(224, 69)
    Me.liTitel.TabIndex = 6
    '
    'lbZuordnen
    '
    Me.lbZuordnen.AutoSize = True
    Me.lbZuordnen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbZuordnen.Location = New System.Drawing.Point(12, 222)
    Me.lbZuordnen.Name = "lbZuordnen"
    Me.lbZuordnen.Size = New System.Drawing.Size(221, 13)
    Me.lbZuordnen.TabIndex = 10
    Me.lbZuordnen.Text = "Ordnen Sie der Idee eine Aufgabe zu:"
    '
    'IdeeFreiDef
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(770, 362)
    Me.Controls.Add(Me.lbZuordnen)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.rtbBeschr)
    Me.Controls.Add(Me.lbAufgBez)
    Me.Controls.Add(Me.liTitel)
    Me.Controls.Add(Me.cmdSpeichern)
    Me.Controls.Add(Me.rtbBeschrIdee)
    Me.Controls.Add(Me.lbBeschr)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "IdeeFreiDef"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Idee frei eingeben"
    Me.TopMost = True
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents lbBeschr As System.Windows.Forms.Label
  Friend WithEvents rtbBeschrIdee As System.Windows.Forms.RichTextBox
  Friend WithEvents cmdSpeichern As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents rtbBeschr As System.Windows.Forms.RichTextBox
  Friend WithEvents lbAufgBez As System.Windows.Forms.Label
  Friend WithEvents liTitel As System.Windows.Forms.ListBox
  Friend WithEvents lbZuordnen As System.Windows.Forms.Label
End Class
