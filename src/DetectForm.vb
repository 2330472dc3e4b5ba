' Scans eight device slots, lists each, and lets the user hand a usable one to MainForm. The
' detect handler sets one DeviceOK flag per slot, true only for product ID &H8002. Go reads those
' flags, so detection must run first, as Load does.
Option Strict Off
Option Explicit On
Friend Class DetectForm
	Inherits System.Windows.Forms.Form
	
	
	Private DeviceOK(7) As Boolean
	
	Private Sub DetectButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DetectButton.Click
		Dim i, DeviceMask, PID As Integer
		Dim DeviceName As String
        Dim AnyDeviceOK As Boolean
		Dim DeviceIndex As Short
		
		DeviceList.Items.Clear()
		DeviceMask = AIOUSB.GetDevices
		AnyDeviceOK = False
		For DeviceIndex = 0 To 7
			DeviceOK(DeviceIndex) = False
			
			' Slot n is present when bit n of the mask is set; a mask of 9 marks slots 0 and 3.
			If DeviceMask And 2 ^ DeviceIndex Then
				' a device is at this index
				
				' query the device name
				i = 256
				DeviceName = Space(i)
                AIOUSB.QueryDeviceInfo(DeviceIndex, PID, i, DeviceName, 0, 0)
				' Keeps the first i characters, cutting the 256-space buffer to the length i holds
				' after the query.
				DeviceName = Strings.Left(DeviceName, i)
				
				' is it of the right DeviceID?
				If PID = &H8002 Then
					DeviceOK(DeviceIndex) = True
					AnyDeviceOK = True
				Else
					DeviceName = DeviceName & " <not for this sample>"
				End If
			Else
				DeviceName = "<no device at this index>"
			End If
            DeviceList.Items.Add(Str(DeviceIndex) & ": " & DeviceName)
		Next 
		If AnyDeviceOK Then
			StatusMemo.Text = "Select the device you want to work with and click Go."
		Else
			StatusMemo.Text = "No compatible devices found; your device may not be installed, or may not be installed properly. Click Redetect to check again."
		End If
	End Sub
	
    Private Sub DetectForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Call DetectButton_Click(DetectButton, New System.EventArgs())
        ' Detection always adds eight rows, so row 0 exists, though it may be unusable.
        DeviceList.SetSelected(0, True)
    End Sub
	
    Private Sub GoButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GoButton.Click
        Dim i As Short
        i = DeviceList.SelectedIndex
        ' Go does nothing without a selection (-1) or on an unusable slot.
        If i = -1 OrElse Not DeviceOK(i) Then
            Exit Sub
        End If
        MainForm.DetectOK = True
        MainForm.DeviceIndex = i
        Me.Close()
    End Sub
End Class
