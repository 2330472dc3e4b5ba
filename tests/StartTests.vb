''' <summary>
''' Checks that startup with a single device opens no dialog, and that closing the window stops the
''' timer.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartConfiguresTheOnlyDeviceAsInputsAndPolls()
        Assert.True(Run("8002", "0F00FF00FF00",
            Sub(Form)
                Assert.False(Form.DetectOK)
                Assert.True(Form.ReadTime.Enabled)
                For Each Expected In {"11110000" & "00000000" & "11111111" & "00000000" & "11111111" & "00000000", New String("1"c, 48)}
                    Dim Until = Date.Now.AddSeconds(5)
                    ' Waits on the real timer instead of calling Tick. Clearing the inputs
                    ' afterward makes the second pass expect every bit high.
                    While Levels(Form) <> Expected AndAlso Date.Now < Until
                        Application.DoEvents()
                    End While
                    Assert.Equal(Expected, Levels(Form))
                    Environment.SetEnvironmentVariable("AIOUSB_INPUTS", Nothing)
                Next
            End Sub))
    End Sub

    <Fact>
    Public Sub ClosingStopsThePoll()
        Dim Polling As Boolean? = Nothing
        Run("8002", Nothing,
            Sub(Form) AddHandler Form.FormClosed, Sub() Polling = Form.ReadTime.Enabled)
        Assert.False(Polling)
    End Sub
End Class
