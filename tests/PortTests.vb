''' <summary>
''' Checks the output-bit clicks, the per-port direction boxes and the tristate box against the
''' levels that a tick draws.
''' </summary>
Public Class PortTests
    <Fact>
    Public Sub ClickingAnOutputBitsLedFlipsIt()
        Run("8002", Nothing,
            Sub(Form)
                Tick(Form)
                Form.OutButton(0).CheckState = CheckState.Checked
                Tick(Form)
                Assert.Equal(New String("1"c, 48), Levels(Form))
                Raise(Form.LevelImage(3), "OnClick")
                Tick(Form)
                ' The click XORs the port 0 latch from FF to F7 hex and writes bit 3 low.
                Assert.Equal("11101111", Levels(Form).Substring(0, 8))
                Raise(Form.LevelImage(3), "OnClick")
                Tick(Form)
                Assert.Equal(New String("1"c, 48), Levels(Form))
            End Sub)
    End Sub

    <Fact>
    Public Sub EachCheckBoxMakesItsOwnPortAnOutputOrAnInput()
        Run("8002", "000000000000",
            Sub(Form)
                Tick(Form)
                For Port = 0 To 5
                    Form.OutButton(Port).CheckState = CheckState.Checked
                    Raise(Form.LevelImage(Port * 8), "OnClick")
                    Tick(Form)
                    Assert.Equal(New String("0"c, Port * 8) & "1" & New String("0"c, 47 - Port * 8), Levels(Form))
                    ' Unchecking configures the port as an input again, so it reads the all-zero
                    ' input level even though its latch still holds 1.
                    Form.OutButton(Port).CheckState = CheckState.Unchecked
                    Tick(Form)
                    Assert.Equal(New String("0"c, 48), Levels(Form))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub TristateAllShowsTheInputLevelsOnEveryPort()
        Run("8002", "0F0000000000",
            Sub(Form)
                Tick(Form)
                Form.OutButton(0).CheckState = CheckState.Checked
                Raise(Form.LevelImage(7), "OnClick")
                Tick(Form)
                Assert.Equal("11110001" & New String("0"c, 40), Levels(Form))
                ' Tristate hides the 8F hex latch, so port 0 reads its 0F input again. This box
                ' sets no DoUpdate, so only bit 7, the bit that changed, is redrawn.
                Form.TristateButton.CheckState = CheckState.Checked
                Tick(Form)
                Assert.Equal("11110000" & New String("0"c, 40), Levels(Form))
            End Sub)
    End Sub
End Class
