Imports System.Reflection
Imports TheProgram = Samp.My.MyProject

''' <summary>
''' Runs the program as its Sub Main does, with the devices and input levels that a test names.
''' Dialog takes the device dialog where it opens; Steps take the main window once it is shown,
''' which is then closed. Returns whether the main window opened.
''' </summary>
Module Runner
    Friend Function Run(Devices As String, Inputs As String, Steps As Action(Of Global.Samp.MainForm), Optional Dialog As Action(Of Global.Samp.DetectForm) = Nothing) As Boolean
        Environment.SetEnvironmentVariable("AIOUSB_DEVICES", Devices)
        Environment.SetEnvironmentVariable("AIOUSB_INPUTS", Inputs)
        Dim Failure As Exception = Nothing
        Dim Busy, DialogDone, Shown, Opened As Boolean
        Dim Main = TheProgram.Forms.MainForm
        AddHandler Main.Shown, Sub() Shown = True
        Dim OnIdle As EventHandler =
            Sub()
                If Busy OrElse Opened Then Exit Sub
                Busy = True
                Dim Detect = Application.OpenForms.OfType(Of Global.Samp.DetectForm)().FirstOrDefault(Function(F) F.Visible)
                Try
                    If Detect IsNot Nothing AndAlso Not DialogDone Then
                        DialogDone = True
                        If Dialog Is Nothing Then Throw New Exception("The device dialog opened.")
                        Dialog(Detect)
                    ElseIf Shown Then
                        Opened = True
                        Steps(Main)
                    End If
                Catch e As Exception
                    Failure = e
                End Try
                If Detect IsNot Nothing AndAlso Detect.Visible Then Detect.Close()
                If Opened Then Main.Close()
                ' Mono leaves a disabled window open on Close: end its loop all the same.
                If Opened AndAlso Main.Visible Then Application.ExitThread()
                Busy = False
            End Sub
        AddHandler Application.Idle, OnIdle
        Try
            Global.Samp.MainForm.Main()
        Finally
            RemoveHandler Application.Idle, OnIdle
            TheProgram.Forms.DetectForm = Nothing
            TheProgram.Forms.MainForm = Nothing
        End Try
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
        Return Opened
    End Function

    ''' <summary>What each LED shows, bit 0 first: 1 for the high image, 0 for the low one, - for none.</summary>
    Friend Function Levels(Form As Global.Samp.MainForm) As String
        Return String.Concat(Form.LevelImage.Select(Function(L) If(L.Image Is Nothing, "-", If(L.Image Is Form.HighLevel.Image, "1", "0"))))
    End Function

    ''' <summary>Raises an event through the control's own protected On... method, as the user or the timer would.</summary>
    Friend Sub Raise(Target As Object, Method As String)
        Target.GetType().GetMethod(Method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, {EventArgs.Empty})
    End Sub

    Friend Sub Tick(Form As Global.Samp.MainForm)
        Raise(Form.ReadTime, "OnTick")
    End Sub
End Module
