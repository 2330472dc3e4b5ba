' Mirrors the 48 lines of a digital I/O device, held as six 8-bit port bytes in DIOData, as
' clickable level images. Load configures the ports, falls back to DetectForm when that fails,
' then starts the ReadTime timer. Clicking an image flips that line's bit in DIOData and writes
' it. The OutButton and TristateButton handlers rebuild a six-bit direction mask and reconfigure
' the device. Each tick rereads all ports and repaints only the lines whose bits changed, unless
' DoUpdate asks for a full repaint.
Option Strict Off
Option Explicit On
Imports System.Math
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    Dim Direction As Short, b As Short
    Dim Status As Integer
    DeviceIndex = &HFFFFFFFDUI
    For b = 0 To 5
        ' Every port byte starts at 255, with all bits set, before the first configure call passes
        ' DIOData.
        DIOData(b) = 255
    Next

	Direction = 0 'Config the Ports
    Status = DIO_Configure(DeviceIndex, 0, Direction, DIOData(0))
    If Status <> ERROR_SUCCESS Then 'Make Sure It Worked
        ' When configuration fails, the user picks a device, and the form closes unless DetectForm
        ' reports success.
        DetectForm.ShowDialog()
        If Not DetectOK Then
            Me.Close()
			Exit Sub
		End If
		DIO_Configure(DeviceIndex, 0, Direction, DIOData(0)) 'Config the chosen device's ports too
	End If
	' Forces the first tick to paint all 48 images, not only the changed bits.
	DoUpdate = True
	ReadTime.Enabled = True

End Sub

Private Sub MainForm_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
	ReadTime.Enabled = False
End Sub

Private Sub LevelImage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _LevelImage_47.Click, _LevelImage_46.Click, _LevelImage_45.Click, _LevelImage_44.Click, _LevelImage_43.Click, _LevelImage_42.Click, _LevelImage_41.Click, _LevelImage_40.Click, _LevelImage_39.Click, _LevelImage_38.Click, _LevelImage_37.Click, _LevelImage_36.Click, _LevelImage_35.Click, _LevelImage_34.Click, _LevelImage_33.Click, _LevelImage_32.Click, _LevelImage_31.Click, _LevelImage_30.Click, _LevelImage_29.Click, _LevelImage_28.Click, _LevelImage_27.Click, _LevelImage_26.Click, _LevelImage_25.Click, _LevelImage_24.Click, _LevelImage_23.Click, _LevelImage_22.Click, _LevelImage_21.Click, _LevelImage_20.Click, _LevelImage_19.Click, _LevelImage_18.Click, _LevelImage_17.Click, _LevelImage_16.Click, _LevelImage_15.Click, _LevelImage_14.Click, _LevelImage_13.Click, _LevelImage_12.Click, _LevelImage_11.Click, _LevelImage_10.Click, _LevelImage_9.Click, _LevelImage_8.Click, _LevelImage_7.Click, _LevelImage_6.Click, _LevelImage_5.Click, _LevelImage_4.Click, _LevelImage_3.Click, _LevelImage_2.Click, _LevelImage_1.Click, _LevelImage_0.Click
	' Tag holds the line number 0 to 47. For example, 13 gives port 1 (13 \ 8), bit 5 (13 Mod 8)
	' and mask 32.
	Dim Index As Short = eventSender.Tag
	Dim I As Short, J As Short
    Dim NewState As Boolean
    J = Index Mod 8
    I = Index \ 8
    DIOData(I) = DIOData(I) Xor Round(2 ^ J)
    ' A nonzero And result converts to True, so NewState is the bit's value after the toggle.
    NewState = DIOData(I) And Round(2 ^ J)
    DIO_Write1(DeviceIndex, Index, NewState)
	DoUpdate = True
End Sub

Private Sub OutButton_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _OutButton_5.CheckStateChanged, _OutButton_4.CheckStateChanged, _OutButton_3.CheckStateChanged, _OutButton_2.CheckStateChanged, _OutButton_1.CheckStateChanged, _OutButton_0.CheckStateChanged
	Dim I As Short, Direction As Short
	Direction = 0
    For I = 0 To 5
        If OutButton(I).CheckState = CheckState.Checked Then Direction = Direction Or Round(2 ^ I)
    Next
    ' The current port bytes are passed along with the new mask and tristate flag.
    DIO_Configure(DeviceIndex, TristateButton.CheckState = CheckState.Checked, Direction, DIOData(0))
	DoUpdate = True
End Sub

Private Sub ReadTime_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReadTime.Tick
	Dim I As Short, K As Short
    Dim OldData(5) As Byte
    Dim UseData(5) As Byte
    For I = 0 To 5
        OldData(I) = DIOData(I)
    Next I
    DIO_ReadAll(DeviceIndex, DIOData(0))
    ' DoUpdate marks every bit as changed (255) once and is then cleared. Otherwise the XOR with
    ' the previous snapshot flags only changed bits: old 15 and new 11 give 4, so only bit 2 is
    ' repainted.
    If DoUpdate Then
        For I = 0 To 5
            UseData(I) = 255
        Next I
        DoUpdate = False
    Else
        For I = 0 To 5
            UseData(I) = DIOData(I) Xor OldData(I)
        Next I
    End If
    For I = 0 To 5
        For K = 0 To 7
            If UseData(I) And Round(2 ^ K) Then
                If DIOData(I) And Round(2 ^ K) Then
                    ' Index I*8+K reverses the port and bit split done in LevelImage_Click.
                    LevelImage((I * 8) + K).Image = HighLevel.Image
                Else
                    LevelImage((I * 8) + K).Image = LowLevel.Image
                End If
            End If
        Next K
    Next I
End Sub

Private Sub TristateButton_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TristateButton.CheckStateChanged
	Dim I As Short, Direction As Short
	Direction = 0
    For I = 0 To 5
        If OutButton(I).CheckState = CheckState.Checked Then Direction = Direction Or Round(2 ^ I)
    Next
    ' Builds the same mask as the OutButton handler, but does not set DoUpdate.
    DIO_Configure(DeviceIndex, TristateButton.CheckState = CheckState.Checked, Direction, DIOData(0))
End Sub
End Class
