Imports TheProgram = Samp.My.MyProject

''' <summary>
''' Runs the program as its Sub Main does, with the devices and input levels that a test names,
''' and runs the test's steps once the main window is up.
''' </summary>
Module Runner
    Friend Sub Run(Devices As String, Inputs As String, Steps As Action(Of Global.Samp.MainForm))
        Environment.SetEnvironmentVariable("AIOUSB_DEVICES", Devices)
        Environment.SetEnvironmentVariable("AIOUSB_INPUTS", Inputs)
        Dim Failure As Exception = Nothing
        Dim Started As Boolean
        Dim OnIdle As EventHandler =
            Sub()
                If Started OrElse Not TheProgram.Forms.MainForm.Visible Then Exit Sub
                Started = True
                Try
                    Steps(TheProgram.Forms.MainForm)
                Catch e As Exception
                    Failure = e
                End Try
                TheProgram.Forms.MainForm.Close()
            End Sub
        AddHandler Application.Idle, OnIdle
        Try
            Global.Samp.MainForm.Main()
        Finally
            RemoveHandler Application.Idle, OnIdle
        End Try
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
        Assert.True(Started, "The main window never opened.")
        Assert.True(Started, "The main window never opened.")
    End Sub
End Module
