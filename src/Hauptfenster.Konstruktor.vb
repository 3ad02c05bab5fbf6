Partial Public Class Hauptfenster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read from the user's saved settings as the form is built, before InitializeComponent runs;
    ''' an empty string means no folder was saved yet.
    ''' </summary>
    Public Pfad As String = GetSetting("TRIZ Basic Software", "User", "Pfad001", "")
    Public FAInt As Boolean = False                         ' Student wants to formulate function attributes interactively
    Public links As Boolean = False                         ' Student is working at column 1 (profile links)
    Public mehrfach As Boolean = False                      ' Student is working with more than one experts
    Public mehrfachCount As Integer = 1                     ' Counter that indicates how often you switched to a different persona

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base form is disposed even if a component throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.

End Class
