Public Class StartTests
    <Fact>
    Public Sub StartConfiguresTheOnlyDeviceAsInputsAndPolls()
        Run("8002", "0F00FF00FF00",
            Sub(Form)
                Assert.True(Form.ReadTime.Enabled)
                Dim Until = Date.Now.AddSeconds(5)
                While Form.LevelImage(47).Image Is Nothing AndAlso Date.Now < Until
                    Application.DoEvents()
                End While
                For Bit = 0 To 47
                    Dim High = Bit < 4 OrElse (Bit >= 16 AndAlso Bit < 24) OrElse (Bit >= 32 AndAlso Bit < 40)
                    Assert.Same(If(High, Form.HighLevel.Image, Form.LowLevel.Image), Form.LevelImage(Bit).Image)
                Next
            End Sub)
    End Sub
End Class
