Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the program's own forms. Visual Basic keeps its default form instances per thread, so
''' each test runs on a thread of its own and meets a new main window.
''' </summary>
Friend Module Fenster

    Public Sub Lauf(ByVal body As Action)
        Dim fehler As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    fehler = ex
                                Finally
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(120000) Then Throw New TimeoutException("Test blieb stehen (Dialog offen?)")
        If fehler IsNot Nothing Then Throw New Exception(fehler.Message, fehler)
    End Sub

    Public Function H() As Hauptfenster
        Return Global.WindowsApplication.My.MyProject.Forms.Hauptfenster
    End Function

    Public ReadOnly Property Forms As Global.WindowsApplication.My.MyProject.MyForms
        Get
            Return Global.WindowsApplication.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Raises an event of a control the way the user's action would, through its OnX method.</summary>
    Public Sub Ereignis(ByVal ziel As Object, ByVal name As String, Optional ByVal args As EventArgs = Nothing)
        Dim m = ziel.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public) _
                .First(Function(x) x.Name = "On" & name AndAlso x.GetParameters().Length = 1)
        m.Invoke(ziel, New Object() {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>Starts the program's main window and creates a project through the start dialog, in a new folder.</summary>
    Public Function NeuesProjekt(Optional ByVal name As String = "Testprojekt") As String
        Dim ordner = Path.Combine(Path.GetTempPath(), "triz-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(ordner)
        Environment.CurrentDirectory = ordner
        BeimDialog(Sub(dialog)
                       Forms.start.tbProjname.Text = name
                       Forms.start.cmdNew.PerformClick()
                   End Sub)
        H().Show()
        Return Path.Combine(ordner, name & ".xml")
    End Function

    ''' <summary>Starts the program's main window and opens a project file through the start dialog.</summary>
    Public Sub ProjektÖffnen(ByVal pfad As String)
        BeimDialog(Sub(dialog)
                       DateiAntwort(pfad)
                       Forms.start.cmdload.PerformClick()
                   End Sub)
        H().Show()
    End Sub

    ''' <summary>The project file as it is on disk now.</summary>
    Public Function Datei() As XDocument
        Return XDocument.Load(H().Pfad)
    End Function

    ''' <summary>The entry with the given title in the project file.</summary>
    Public Function Eintrag(ByVal titel As String) As XElement
        Return Datei().Root.Elements("Eintrag").FirstOrDefault(Function(x) x.Element("Titel").Value = titel)
    End Function

    ''' <summary>
    ''' Answers the next modal dialog the code opens: a timer runs antwort on it once it shows, and
    ''' again while it stays open (a dialog that is still being built may ignore the first answer).
    ''' </summary>
    Public Sub BeimDialog(ByVal antwort As Action(Of Form), Optional ByVal erkannt As Func(Of Form, Boolean) = Nothing)
        Dim uhr As New System.Windows.Forms.Timer With {.Interval = 200}
        Dim beantwortet As Form = Nothing
        Dim läuft = False
        AddHandler uhr.Tick, Sub()
                                 If läuft Then Return
                                 If beantwortet IsNot Nothing AndAlso Not beantwortet.Visible Then uhr.Stop() : Return
                                 Dim dialog = If(beantwortet, Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso If(erkannt Is Nothing, f.Modal, erkannt(f))))
                                 If dialog Is Nothing Then Return
                                 beantwortet = dialog
                                 läuft = True
                                 antwort(dialog)
                                 läuft = False
                                 If Not dialog.Visible Then uhr.Stop()
                             End Sub
        uhr.Start()
    End Sub

    ''' <summary>Answers the next file dialog with this path (Mono's dialog has its file-name box focused).</summary>
    Public Sub DateiAntwort(ByVal ziel As String)
        BeimDialog(Sub(dialog)
                       dialog.ActiveControl.Text = ziel
                       dialog.AcceptButton.PerformClick()
                   End Sub, Function(f) TypeOf f.ActiveControl Is ComboBox)
    End Sub
End Module
