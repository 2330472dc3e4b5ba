''' <summary>
''' Drives the device dialog that opens when the startup configure on the only-device index fails,
''' through Run's Dialog callback. With two devices, picking slot 1 must open the main window on
''' that slot with every port reset. With no compatible device, Go must do nothing, and closing the
''' dialog must end the program so that Run returns False.
''' </summary>
Public Class DeviceSelectionTests
    <Fact>
    Public Sub GoOnACompatibleRowOpensTheMainWindowOnThatDeviceSetUpAsAtStart()
        ' An earlier run leaves port 0 of slot 1 an output with bit 0 low.
        Run(",8002", Nothing,
            Sub(Form)
                Form.OutButton(0).CheckState = CheckState.Checked
                Raise(Form.LevelImage(0), "OnClick")
            End Sub)
        ' Two devices make the startup configure fail, so the dialog opens. Choosing row 1 then
        ' configures slot 1 as all inputs with latches of 255, which replaces the output and low
        ' bit left by the earlier run.
        Assert.True(Run("8001,8002", Nothing,
            Sub(Form)
                Tick(Form)
                Assert.Equal(New String("1"c, 48), Levels(Form))
                Assert.True(Form.Enabled)
                Assert.True(Form.DetectOK)
                Assert.Equal(1UI, Form.DeviceIndex)
                Assert.True(Form.ReadTime.Enabled)
            End Sub,
            Sub(Dialog)
                Assert.EndsWith(" <not for this sample>", Dialog.DeviceList.Items(0).ToString())
                Assert.StartsWith(" 1: ", Dialog.DeviceList.Items(1).ToString())
                Assert.DoesNotContain("<", Dialog.DeviceList.Items(1).ToString())
                Assert.False(Dialog.DeviceList.Items(1).ToString().EndsWith(" "))
                Assert.Equal(" 7: <no device at this index>", Dialog.DeviceList.Items(7).ToString())
                Assert.Equal("Select the device you want to work with and click Go.", Dialog.StatusMemo.Text)
                Dialog.DeviceList.SelectedIndex = 1
                Dialog.GoButton.PerformClick()
            End Sub))
    End Sub

    <Fact>
    Public Sub GoWithoutACompatibleDeviceDoesNothingAndClosingTheDialogEndsTheProgram()
        Dim Main As Global.Samp.MainForm = Nothing
        Assert.False(Run("", Nothing, Nothing,
            Sub(Dialog)
                Main = Application.OpenForms.OfType(Of Global.Samp.MainForm)().First()
                Assert.Equal(" 0: <no device at this index>", Dialog.DeviceList.Items(0).ToString())
                Assert.StartsWith("No compatible devices found", Dialog.StatusMemo.Text)
                ' No compatible device is listed, so Go keeps DetectOK False and leaves the dialog
                ' open.
                Dialog.GoButton.PerformClick()
                Assert.False(Main.DetectOK)
                Assert.True(Dialog.Visible)

                ' Detect rescans with the new device list, and the single 8001 device is listed
                ' but marked as not for this sample.
                Environment.SetEnvironmentVariable("AIOUSB_DEVICES", "8001")
                Dialog.DetectButton.PerformClick()
                Assert.EndsWith(" <not for this sample>", Dialog.DeviceList.Items(0).ToString())
                Assert.StartsWith("No compatible devices found", Dialog.StatusMemo.Text)
                Dialog.DeviceList.SelectedIndex = 0
                Dialog.GoButton.PerformClick()
                Assert.False(Main.DetectOK)
                Assert.True(Dialog.Visible)
            End Sub))
        ' Run closed the dialog while it was still open, so Load saw DetectOK False and closed the
        ' main window.
        Assert.True(Main.IsDisposed)
    End Sub
End Class
