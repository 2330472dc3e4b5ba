' Defines the main window, holding a device index, a six-byte buffer named DIOData, and WithEvents
' references to its buttons, check boxes, timer, labels and picture boxes. Main starts the message
' loop on the default My.Forms instance, whose constructor runs InitializeComponent to build the
' controls. Dispose releases the components container before the base form cleans up. Option
' Strict Off permits implicit narrowing conversions and late binding throughout.
Option Strict Off
Option Explicit On


Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts at UInteger.MaxValue (4294967295), the largest value the type can hold. Friend access
    ''' lets other code in the same assembly read and set it.
    ''' </summary>
    Friend DeviceIndex As UInteger = UInteger.MaxValue
    ''' <summary>
    ''' A bound of 5 gives six elements, indices 0 through 5, all initially 0.
    ''' </summary>
    Dim DIOData(5) As Byte

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses. Assigning
    ''' a different control to a field moves those handlers to the new object.
    ''' </summary>
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _OutButton_5 As System.Windows.Forms.CheckBox
    Public WithEvents _OutButton_4 As System.Windows.Forms.CheckBox
    Public WithEvents TristateButton As System.Windows.Forms.CheckBox
    Public WithEvents _OutButton_3 As System.Windows.Forms.CheckBox
    Public WithEvents _OutButton_2 As System.Windows.Forms.CheckBox
    Public WithEvents _OutButton_1 As System.Windows.Forms.CheckBox
    Public WithEvents _OutButton_0 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update controls
    ''' directly without marshalling.
    ''' </summary>
    Public WithEvents ReadTime As System.Windows.Forms.Timer
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents LowLevel As System.Windows.Forms.PictureBox
    Public WithEvents HighLevel As System.Windows.Forms.PictureBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents _LevelImage_47 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_46 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_45 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_44 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_43 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_42 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_41 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_40 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_39 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_38 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_37 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_36 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_35 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_34 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_33 As System.Windows.Forms.PictureBox
    Public WithEvents _LevelImage_32 As System.Windows.Forms.PictureBox
    Public WithEvents _BitLabelA_15 As System.Windows.Forms.Label
    Public WithEvents _BitLabelA_14 As System.Windows.Forms.Label
    Public WithEvents _BitLabelA_13 As System.Windows.Forms.Label
    Public WithEvents _BitLabelA_12 As System.Windows.Forms.Label
    Public WithEvents _BitLabelA_11 As System.Windows.Forms.Label
    Public WithEvents _BitLabelA_10 As System.Windows.Forms.Label
    Public WithEvents _BitLabelA_9 As System.Windows.Forms.Label
    Public WithEvents _BitLabelA_8 As System.Windows.Forms.Label
    Public WithEvents _BitLabelB_15 As System.Windows.Forms.Label
    Public WithEvents _BitLabelB_14 As System.Windows.Forms.Label
    Public WithEvents _BitLabelB_13 As System.Windows.Forms.Label
    Public WithEvents _BitLabelB_12 As System.Windows.Forms.Label
    Public WithEvents _BitLabelB_11 As System.Windows.Forms.Label
    Public WithEvents _BitLabelB_10 As System.Windows.Forms.Label
    Public WithEvents _BitLabelB_9 As System.Windows.Forms.Label
    Public WithEvents _BitLabelB_8 As System.Windows.Forms.Label
    Public WithEvents _BitLabelD_7 As System.Windows.Forms.Label
    Public WithEvents _BitLabelD_6 As System.Windows.Forms.Label
    Public WithEvents _BitLabelD_5 As System.Windows.Forms.Label
    Public WithEvents _BitLabelD_4 As System.Windows.Forms.Label
    Public WithEvents _BitLabelD_3 As System.Windows.Forms.Label
    Public WithEvents _BitLabelD_2 As System.Windows.Forms.Label
    Public WithEvents _BitLabelD_1 As System.Windows.Forms.Label
    Public WithEvents _BitLabelD_0 As System.Windows.Forms.Label
    Public WithEvents _BitLabelC_7 As System.Windows.Forms.Label

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread. Application.Run blocks
    ''' until the form closes, and reading My.Forms.MainForm creates the default instance on first
    ''' access.
    ''' </summary>
    <System.STAThread()> Public Shared Sub Main()
        Application.Run(My.Forms.MainForm)
    End Sub

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor, while InitializeComponent
    ''' still creates and places every control field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, not during finalization, so managed
        ' components are released only in that case.
        If Disposing Then
            ' The components container can be Nothing when no component was added to it, so it is
            ' checked before use.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Runs whether Disposing is True or False, so the base form always releases its own handle
        ' and resources.
        MyBase.Dispose(Disposing)
    End Sub
#End Region
End Class
