Imports System.Reflection

''' <summary>
''' Runs the program's own screens in a test. Each test runs on a thread of its own, because the
''' default form instances (My.Forms) belong to a thread: so every test starts with new screens.
''' </summary>
Module Programm
    Public Const Schlüssel As String = "HKEY_CURRENT_USER\Software\LORLAVIO\Igases\"

    Public ReadOnly Property Forms As IGASESforWindows.My.MyProject.MyForms
        Get
            Return IGASESforWindows.My.MyProject.Forms
        End Get
    End Property

    Public Function Wert(ByVal teil As String, ByVal name As String) As Object
        Return Microsoft.Win32.Registry.GetValue(Schlüssel + teil, name, Nothing)
    End Function

    ''' <summary>
    ''' Empties the program's registry key, stores the language when one is given, and runs the test.
    ''' </summary>
    Public Sub Starten(ByVal sprache As String, ByVal test As Action)
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\LORLAVIO", False)
        If sprache <> "" Then Microsoft.Win32.Registry.SetValue(Schlüssel + "Sprache", "Culture", sprache)
        ImThread(test)
    End Sub

    ''' <summary>
    ''' Runs the test on a new thread, as a new start of the program with the stored registry.
    ''' </summary>
    Public Sub ImThread(ByVal test As Action)
        Dim fehler As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    test()
                Catch ex As Exception
                    fehler = ex
                Finally
                    For Each fenster As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        fenster.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If fehler IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(fehler).Throw()
    End Sub

    ''' <summary>
    ''' Raises an event of a control as Windows Forms does, e.g. "MouseEnter", or "Activated", which a
    ''' window manager brings when a shown window comes to the front (Xvfb runs none).
    ''' </summary>
    Public Sub Auslösen(ByVal element As Control, ByVal ereignis As String, Optional ByVal e As EventArgs = Nothing)
        element.GetType().GetMethod("On" + ereignis, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(element, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' A click as the user makes it: raises Click, and a check box changes its state first.
    ''' </summary>
    Public Sub Klicken(ByVal element As Control)
        Auslösen(element, "Click")
    End Sub

    ''' <summary>
    ''' Runs aktion while a timer on this thread calls tick, also inside the modal loops that aktion opens.
    ''' </summary>
    Public Sub Während(ByVal aktion As Action, ByVal tick As Action)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub() tick()
        timer.Start()
        Try
            aktion()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs aktion, answers each message box that it shows with OK, and gives back their texts.
    ''' </summary>
    Public Function Meldungen(ByVal aktion As Action) As List(Of String)
        Dim texte As New List(Of String)
        Während(aktion,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
                    texte.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Close()
                Next
            End Sub)
        Return texte
    End Function
End Module
