''' <summary>
''' The USBXpress library (SiUSBXp.dll) that drives the servo programming interface, and the
''' globals that frmLimit shares with its caller.
''' </summary>
Module Module1

    ''' <summary>
    ''' The count written here bounds the device indexes the other calls take; Timer6 walks indexes
    ''' 0 to gNumDevices - 1 and treats a count of zero as a lost interface.
    ''' </summary>
    Public Declare Function SI_GetNumDevices Lib "SiUSBXp.dll" (ByRef lpdwNumDevices As Integer) As Integer
    ''' <summary>
    ''' lpvDeviceString takes the first element of a byte buffer: Timer6 passes buf4(0), then reads
    ''' buf4(0) through buf4(38) as characters, so that buffer needs at least 39 entries.
    ''' </summary>
    Public Declare Function SI_GetProductString Lib "SiUSBXp.dll" (ByVal dwDeviceNum As Integer, ByRef lpvDeviceString As Byte, ByVal dwFlags As Integer) As Integer
    Public Declare Function SI_GetDriverVersion Lib "SiUSBXp.dll" (ByRef lpdwVersionMS As Integer, ByRef lpdwVersionLS As Integer) As Integer
    ''' <summary>
    ''' The handle written to cyHandle is what every later call with a cyHandle parameter takes, and
    ''' SI_Close releases it when Timer6 finds no device.
    ''' </summary>
    Public Declare Function SI_Open Lib "SiUSBXp.dll" (ByVal dwDevice As Integer, ByRef cyHandle As IntPtr) As Integer
    Public Declare Function SI_Close Lib "SiUSBXp.dll" (ByVal cyHandle As IntPtr) As Integer
    ''' <summary>
    ''' Unlike the calls around it, this one takes no device handle.
    ''' </summary>
    Public Declare Function SI_SetTimeouts Lib "SiUSBXp.dll" (ByVal dwReadTimeout As Integer, ByVal dwWriteTimeout As Integer) As Integer
    Public Declare Function SI_SetFlowControl Lib "SiUSBXp.dll" (ByVal cyHandle As IntPtr, ByVal bCTS_MaskCode As Byte, ByVal bRTS_MaskCode As Byte, ByVal bDTR_MaskCode As Byte, ByVal bDSR_MaskCode As Byte, ByVal bDCD_MaskCode As Byte, ByVal bFlowXonXoff As Integer) As Integer
    Public Declare Function SI_SetBreak Lib "SiUSBXp.dll" (ByVal cyHandle As IntPtr, ByVal wBreakState As Short) As Integer
    Public Declare Function SI_SetBaudRate Lib "SiUSBXp.dll" (ByVal cyHandle As IntPtr, ByVal dwBaudRate As Integer) As Integer
    Public Declare Function SI_FlushBuffers Lib "SiUSBXp.dll" (ByVal cyHandle As IntPtr, ByVal FlushTransmit As Byte, ByVal FlushReceive As Byte) As Integer
    ''' <summary>
    ''' lpBuffer takes the first element of a byte array, the same way SI_GetProductString does, and
    ''' dwBytesToWrite gives how many bytes from it are sent.
    ''' </summary>
    Public Declare Function SI_Write Lib "SiUSBXp.dll" (ByVal cyHandle As IntPtr, ByRef lpBuffer As Byte, ByVal dwBytesToWrite As Integer, ByRef lpdwBytesWritten As Integer, ByVal o As IntPtr) As Integer
    Public Declare Function SI_CheckRXQueue Lib "SiUSBXp.dll" (ByVal cyHandle As IntPtr, ByRef lpdwNumBytesInQueue As Integer, ByRef lpdwQueueStatus As Integer) As Integer
    Public Declare Function SI_Read Lib "SiUSBXp.dll" (ByVal cyHandle As IntPtr, ByRef lpBuffer As Byte, ByVal dwBytesToRead As Integer, ByRef lpdwBytesReturned As Integer, ByVal o As IntPtr) As Integer

    ''' <summary>True while frmLimit's "Read Temper." is checked; the caller then keeps DB961_temper_raw_value current.</summary>
    Public DB961_temper_reading As Boolean
    Public DB961_temper_raw_value As Integer

End Module
