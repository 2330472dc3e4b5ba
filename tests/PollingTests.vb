''' <summary>
''' Checks that a tick redraws only the LEDs whose bits changed, and redraws all 48 after a write or
''' a port configure.
''' </summary>
Public Class PollingTests
    <Fact>
    Public Sub ATickRedrawsOnlyTheChangedBitsAndAllOfThemAfterAWriteOrAConfigure()
        Run("8002", "000000000000",
            Sub(Form)
                Dim Clear = Sub() Array.ForEach(Form.LevelImage, Sub(L) L.Image = Nothing)
                Tick(Form)
                Assert.Equal(New String("0"c, 48), Levels(Form))
                Clear()
                Environment.SetEnvironmentVariable("AIOUSB_INPUTS", "000000000080")
                Tick(Form)
                Assert.Equal(New String("-"c, 47) & "1", Levels(Form))
                Tick(Form)
                Assert.Equal(New String("-"c, 47) & "1", Levels(Form))

                Clear()
                Raise(Form.LevelImage(0), "OnClick")
                Tick(Form)
                Assert.Equal(New String("0"c, 47) & "1", Levels(Form))

                Clear()
                ' Port 5's latch still holds 80 hex from the last read, so making the port an
                ' output keeps bit 47 high while the forced redraw fills in all 48.
                Form.OutButton(5).CheckState = CheckState.Checked
                Tick(Form)
                Assert.Equal(New String("0"c, 47) & "1", Levels(Form))
            End Sub)
    End Sub
End Class
