Partial Public Class Hauptfenster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read from the user's saved settings as the form is built, before InitializeComponent runs;
    ''' an empty string means no folder was saved yet.
    ''' </summary>
    Public Pfad As String = GetSetting("TRIZ Basic Software", "User", "Pfad001", "")
    Public FAInt As Boolean = False                         ' False while FA rebuilds an interaction grid
    Public links As Boolean = False                         ' False while a right click selects a tree node, so its entry is not shown
    Public mehrfach As Boolean = False                      ' Set by the first TW or PW save; later saves of that method are numbered
    Public mehrfachCount As Integer = 1                     ' The number that the next such save appends to its title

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
