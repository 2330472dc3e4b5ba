Option Strict Off
Option Explicit On
''' <summary>
''' The driver's calls that this program makes. DeviceIndex is a slot number (0 to 31), or
''' &HFFFFFFFD for the only device present. Each call but GetDevices returns 0 when it worked.
''' </summary>
Module AIOUSB
    ''' <summary>Returns the mask of the slots that hold a device: bit n set for slot n.</summary>
    Declare Function GetDevices Lib "AIOUSB" () As Integer
    ''' <summary>
    ''' Fills in the device's product id and name; NameSize goes in as the size of Name and comes
    ''' back as the name's length.
    ''' </summary>
    Declare Function QueryDeviceInfo Lib "AIOUSB" (ByVal DeviceIndex As UInteger, ByRef PID As Integer, ByRef NameSize As Integer, ByVal Name As String, ByRef DIOBytes As Integer, ByRef Counters As Integer) As Integer
    ''' <summary>
    ''' Sets the tristate flag, the output mask (bit n set: port n is an output) and the six port
    ''' latches, read from Data and the five bytes after it.
    ''' </summary>
    Declare Function DIO_Configure Lib "AIOUSB" (ByVal DeviceIndex As UInteger, ByVal Tristate As Boolean, ByVal OutMask As Short, ByRef Data As Byte) As Integer
    ''' <summary>Sets or clears one output bit, 0 to 47.</summary>
    Declare Function DIO_Write1 Lib "AIOUSB" (ByVal DeviceIndex As UInteger, ByVal BitIndex As Short, ByVal Data As Boolean) As Integer
    ''' <summary>Reads the levels of all six ports into Data and the five bytes after it.</summary>
    Declare Function DIO_ReadAll Lib "AIOUSB" (ByVal DeviceIndex As UInteger, ByRef Data As Byte) As Integer
End Module
