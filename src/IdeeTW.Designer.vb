<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IdeeTW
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
        Me.cbTWIdeePrin = New System.Windows.Forms.ComboBox()
        Me.rtbTWIdeeBeschr = New System.Windows.Forms.RichTextBox()
        Me.gbTWIdeePrin = New System.Windows.Forms.GroupBox()
        Me.gbTWIdeeBeschr = New System.Windows.Forms.GroupBox()
        Me.cmdTWIdeeSave = New System.Windows.Forms.Button()
        Me.gbTWIdeePrin.SuspendLayout()
        Me.gbTWIdeeBeschr.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbTWIdeePrin
        '
        Me.cbTWIdeePrin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTWIdeePrin.FormattingEnabled = True
        Me.cbTWIdeePrin.Items.AddRange(New Object() {"1 - Zerlegen, Zerteilen", "2 - Abtrennen", "3 - Lokale Eigenschaften", "4 - Asymmetrie", "5 - Vereinen", "6 - Mehrzwecknutzung", "7 - Verschachtelung", "8 - Gegengewicht", "9 - Vorgezogene Gegenaktion", "10 - Vorgezogene Aktion", "11 - Vorbeugemaßnahme", "12 - Äquipotentialprinzip", "13 - Funktionsumkehr", "14 - Krümmung", "15 - Anpassung", "16 - Partielle/überschüssige Wirkung", "17 - Höhere Dimension", "18 - Schwingungen", "19 - Periodische Wirkung", "20 - Kontinuität nützlicher Aktionen", "21 - Durcheilen und Überspringen", "22 - Zulassen des Unzulässigen", "23 - Rückkopplung/Rückmeldung", "24 - Mediator, Vermittler", "25 - Selbstversorgung-/bedingung", "26 - Arbeiten mit Modellen/Kopien", "27 - Billige Kurzlebigkeit statt teuerer Langlebigkeit", "28 - Ersatz mechanischer Wirkprinzipien", "29 - Pneumatik und Hydraulik", "30 - Flexible Hüllen und Folien", "31 - Poröse Materialien", "32 - Veränderung von Farbe und Durchsichtigkeit", "33 - Gleichartigkeit bzw. Homogenität", "34 - Beseitigung und Regeneration", "35 - Veränderung des Aggregatszustandes", "36 - Anwenden von Phasenübergängen", "37 - Wärmeausdehnung", "38 - Starkes Oxidationsmittel", "39 - Träges Medium/Inerte Atmosphäre", "40 - Verbundmaterial"})
        Me.cbTWIdeePrin.Location = New System.Drawing.Point(6, 16)
        Me.cbTWIdeePrin.Name = "cbTWIdeePrin"
        Me.cbTWIdeePrin.Size = New System.Drawing.Size(361, 21)
        Me.cbTWIdeePrin.TabIndex = 3
        '
        'rtbTWIdeeBeschr
        '
        Me.rtbTWIdeeBeschr.Location = New System.Drawing.Point(6, 19)
        Me.rtbTWIdeeBeschr.Name = "rtbTWIdeeBeschr"
        Me.rtbTWIdeeBeschr.Size = New System.Drawing.Size(623, 259)
        Me.rtbTWIdeeBeschr.TabIndex = 5
        Me.rtbTWIdeeBeschr.Text = ""
        '
        'gbTWIdeePrin
        '
        Me.gbTWIdeePrin.Controls.Add(Me.cbTWIdeePrin)
        Me.gbTWIdeePrin.Location = New System.Drawing.Point(12, 12)
        Me.gbTWIdeePrin.Name = "gbTWIdeePrin"
        Me.gbTWIdeePrin.Size = New System.Drawing.Size(395, 43)
        Me.gbTWIdeePrin.TabIndex = 7
        Me.gbTWIdeePrin.TabStop = False
        Me.gbTWIdeePrin.Text = "Wählen Sie ein Prinzip"
        '
        'gbTWIdeeBeschr
        '
        Me.gbTWIdeeBeschr.Controls.Add(Me.rtbTWIdeeBeschr)
        Me.gbTWIdeeBeschr.Location = New System.Drawing.Point(12, 61)
        Me.gbTWIdeeBeschr.Name = "gbTWIdeeBeschr"
        Me.gbTWIdeeBeschr.Size = New System.Drawing.Size(657, 284)
        Me.gbTWIdeeBeschr.TabIndex = 8
        Me.gbTWIdeeBeschr.TabStop = False
        Me.gbTWIdeeBeschr.Text = "Beschreiben Sie Ihre Idee"
        '
        'cmdTWIdeeSave
        '
        Me.cmdTWIdeeSave.Location = New System.Drawing.Point(12, 351)
        Me.cmdTWIdeeSave.Name = "cmdTWIdeeSave"
        Me.cmdTWIdeeSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdTWIdeeSave.TabIndex = 9
        Me.cmdTWIdeeSave.Text = "Speichern"
        Me.cmdTWIdeeSave.UseVisualStyleBackColor = True
        '
        'IdeeTW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(681, 386)
        Me.Controls.Add(Me.cmdTWIdeeSave)
        Me.Controls.Add(Me.gbTWIdeeBeschr)
        Me.Controls.Add(Me.gbTWIdeePrin)
        Me.Name = "IdeeTW"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Idee ableiten"
        Me.gbTWIdeePrin.ResumeLayout(False)
        Me.gbTWIdeeBeschr.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbTWIdeePrin As System.Windows.Forms.ComboBox
    Friend WithEvents rtbTWIdeeBeschr As System.Windows.Forms.RichTextBox
    Friend WithEvents gbTWIdeePrin As System.Windows.Forms.GroupBox
    Friend WithEvents gbTWIdeeBeschr As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTWIdeeSave As System.Windows.Forms.Button
End Class
