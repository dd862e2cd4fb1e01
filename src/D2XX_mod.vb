''' <summary>
''' Declares the constants, enumerations and external functions used to call the D2XX driver library
''' (FTD2XX.DLL) for USB serial devices. A caller counts and names devices through the
''' FT_ListDevices entry points, then opens one with FT_Open or FT_OpenEx, which hands back an
''' Integer handle by reference. That handle goes into every later configure, read, write and status
''' call until FT_Close. The newer declarations return FT_STATUS and the older ones return Integer.
''' Some declarations name the DLL by an absolute System32 path, while others give only the file
''' name and rely on the normal DLL search.
''' </summary>
Module D2XX_mod


''' <summary>
''' Flags for FT_OpenEx that say whether its byte-array argument holds a serial number or a
''' description.
''' </summary>
Public Const FT_OPEN_BY_SERIAL_NUMBER As Integer = 1
Public Const FT_OPEN_BY_DESCRIPTION As Integer = 2

''' <summary>
''' The literal sets only the sign bit of a 32-bit Integer, so the stored value is negative; the
''' native side reads the same 32 bits as a flag.
''' </summary>
Public Const FT_LIST_NUMBER_ONLY As Integer = &H80000000
Public Const FT_LIST_BY_INDEX As Integer = &H40000000
Public Const FT_LIST_ALL As Integer = &H20000000

''' <summary>
''' No As clause is given, so the type comes from the Or of three Integers; the combined bits equal
''' &amp;HE0000000.
''' </summary>
Public Const FT_LIST_MASK = (FT_LIST_NUMBER_ONLY Or FT_LIST_BY_INDEX Or FT_LIST_ALL)

''' <summary>
''' Single-bit values that can be combined with Or to form the Mask argument of
''' FT_SetEventNotification.
''' </summary>
Public Const FT_EVENT_RXCHAR As Integer = 1
Public Const FT_EVENT_MODEM_STATUS As Integer = 2

''' <summary>
''' Combine both with Or (value 3) to clear the receive and transmit queues in one FT_Purge call.
''' </summary>
Enum FT_PURGE_ As Byte
    FT_PURGE_RX = &H1
    FT_PURGE_TX = &H2
End Enum

''' <summary>
''' Each value is the literal number of data bits per character.
''' </summary>
Enum FT_BITS As Byte
    FT_BITS_8 = 8
    FT_BITS_7 = 7
    FT_BITS_6 = 6
    FT_BITS_5 = 5
End Enum

''' <summary>
''' These are codes, not counts; for example, 1 means one and a half stop bits.
''' </summary>
Enum FT_STOP As Byte
    FT_STOP_BITS_1 = 0
    FT_STOP_BITS_1_5 = 1
    FT_STOP_BITS_2 = 2
End Enum

Enum FT_PARITY As Byte
    FT_PARITY_NONE = 0
    FT_PARITY_ODD = 1
    FT_PARITY_EVEN = 2
    FT_PARITY_MARK = 3
    FT_PARITY_SPACE = 4
End Enum

''' <summary>
''' The bits sit in the high byte of a 16-bit value; FT_SetFlowControl's Xon and Xoff characters go
''' with FT_FLOW_XON_XOFF.
''' </summary>
Enum FT_FLOW As Short
    FT_FLOW_NONE = &H0
    FT_FLOW_RTS_CTS = &H100
    FT_FLOW_DTR_DSR = &H200
    FT_FLOW_XON_XOFF = &H400
End Enum

''' <summary>
''' Common rates only; FT_SetBaudRate takes a plain Integer, so other rates can also be passed.
''' </summary>
Enum FT_BAUD As Integer
    FT_BAUD_300 = 300
    FT_BAUD_600 = 600
    FT_BAUD_1200 = 1200
    FT_BAUD_2400 = 2400
    FT_BAUD_4800 = 4800
    FT_BAUD_9600 = 9600
    FT_BAUD_14400 = 14400
    FT_BAUD_19200 = 19200
    FT_BAUD_38400 = 38400
    FT_BAUD_57600 = 57600
    FT_BAUD_115200 = 115200
    FT_BAUD_230400 = 230400
    FT_BAUD_460800 = 460800
    FT_BAUD_921600 = 921600
End Enum

''' <summary>
''' Zero means success and any other value names a failure; Integer results from the older
''' declarations can be compared against these values.
''' </summary>
Enum FT_STATUS As Integer
    FT_OK = 0
    FT_INVALID_HANDLE = 1
    FT_DEVICE_NOT_FOUND = 2
    FT_DEVICE_NOT_OPENED = 3
    FT_IO_ERROR = 4
    FT_INSUFFICIENT_RESOURCES = 5
    FT_INVALID_PARAMETER = 6
    FT_INVALID_BAUD_RATE = 7
    FT_DEVICE_NOT_OPENED_FOR_ERASE = 8
    FT_DEVICE_NOT_OPENED_FOR_WRITE = 9
    FT_FAILED_TO_WRITE_DEVICE = 10
    FT_EEPROM_READ_FAILED = 11
    FT_EEPROM_WRITE_FAILED = 12
    FT_EEPROM_ERASE_FAILED = 13
    FT_EEPROM_NOT_PRESENT = 14
    FT_EEPROM_NOT_PROGRAMMED = 15
    FT_INVALID_ARGS = 16
    FT_NOT_SUPPORTED = 17
    FT_OTHER_ERROR = 18
End Enum
'****************************************************************
'** lngNumberOfDevices
'** Returns the number of devices as an integer
'****************************************************************
'****************************************************************
' Declare to call GetINumberOfDevices function
'****************************************************************
Public Declare Function FT_GetNumberOfDevices Lib _
                "c:\WINDOWS\System32\FTD2XX.DLL" _
                Alias "FT_ListDevices" _
                (ByRef lngNumberOfDevices As Integer, _
                ByVal pvArg2 As String, _
                ByVal lngFlags As Integer) As Integer


' This is for getting the serial number of a FT device based on its index

Public Declare Function FT_GetDeviceString Lib _
                "C:\WINDOWS\System32\FTD2XX.DLL" _
                Alias "FT_ListDevices" _
                (ByVal lngDeviceIndex As Integer, _
                ByVal lpszDeviceString As String, _
                ByVal lngFlags As Integer) As Integer


' ==============================================================================
'  LEGACY D2XX
' ==============================================================================

Public Declare Function FT_GetDeviceInfo Lib "C:\WINDOWS\System32\FTD2XX.DLL" ( _
    ByVal lngHandle As Integer, _
    ByRef lngFT_Type As Integer, _
    ByRef lngID As Integer, _
    ByVal pucSerialNumber As String, _
    ByVal pucDescription As String, _
    ByRef pvDummy As Byte) As Integer

''' <summary>
''' The current timer value comes back through the ByRef byte.
''' </summary>
Public Declare Function FT_GetLatencyTimer Lib "C:\WINDOWS\System32\FTD2XX.DLL" ( _
    ByVal lngHandle As Integer, _
    ByRef ucTimer As Byte) As Integer

Public Declare Function FT_SetLatencyTimer Lib "C:\WINDOWS\System32\FTD2XX.DLL" ( _
    ByVal lngHandle As Integer, _
    ByVal ucTimer As Byte) As Integer



''' <summary>
''' Requested sizes of the USB transfer buffers for incoming and outgoing data.
''' </summary>
Public Declare Function FT_SetUSBParameters Lib "C:\WINDOWS\System32\FTD2XX.DLL" ( _
    ByVal lngHandle As Integer, _
    ByVal lngInTransferSize As Integer, _
    ByVal lngOutTransferSize As Integer) As Integer

''' <summary>
''' Overload chosen when an Integer variable is passed first, so the device count can be written
''' back into it.
''' </summary>
Public Declare Function FT_ListDevices Lib "FTD2XX.DLL" (ByRef pArg1 As Integer, ByVal pArg2 As Integer, ByVal Flags As Integer) As FT_STATUS

''' <summary>
''' Overload chosen for a byte buffer; here pArg1 is a device index, and the caller must size the
''' array to hold the returned string.
''' </summary>
Public Declare Function FT_ListDevices Lib "FTD2XX.DLL" (ByVal pArg1 As Integer, ByVal pArg2() As Byte, ByVal Flags As Integer) As FT_STATUS

''' <summary>
''' Opens by zero-based device index; the handle comes back in pHandle only through the ByRef
''' argument.
''' </summary>
Public Declare Function FT_Open Lib "FTD2XX.DLL" (ByVal deviceNumber As Integer, ByRef pHandle As Integer) As FT_STATUS

''' <summary>
''' Flags must be FT_OPEN_BY_SERIAL_NUMBER or FT_OPEN_BY_DESCRIPTION, so that pArg1 is read as that
''' kind of string.
''' </summary>
Public Declare Function FT_OpenEx Lib "FTD2XX.DLL" (ByVal pArg1() As Byte, ByVal Flags As Integer, ByRef pHandle As Integer) As FT_STATUS

Public Declare Function FT_Close Lib "FTD2XX.DLL" (ByVal pHandle As Integer) As FT_STATUS

''' <summary>
''' The String buffer must already be at least nBufferSize characters long; lpBytesReturned gives
''' the count actually read.
''' </summary>
Public Declare Function FT_Read Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal lpBuffer As String, ByVal nBufferSize As Integer, ByRef lpBytesReturned As Integer) As FT_STATUS

Public Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal lpBuffer As String, ByVal nBufferSize As Integer, ByRef lpBytesWritten As Integer) As FT_STATUS

''' <summary>
''' Byte-array overloads of read and write; nBufferSize should not exceed the array length.
''' </summary>
Public Declare Function FT_Read Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal lpBuffer() As Byte, ByVal nBufferSize As Integer, ByRef lpBytesReturned As Integer) As FT_STATUS

Public Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal lpBuffer() As Byte, ByVal nBufferSize As Integer, ByRef lpBytesWritten As Integer) As FT_STATUS

Public Declare Function FT_SetBaudRate Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal BaudRate As Integer) As FT_STATUS

''' <summary>
''' Takes the enum values directly, so each is marshalled as a single byte.
''' </summary>
Public Declare Function FT_SetDataCharacteristics Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal WordLength As FT_BITS, ByVal StopBits As FT_STOP, ByVal Parity As FT_PARITY) As FT_STATUS

Public Declare Function FT_SetFlowControl Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal FlowControl As FT_FLOW, ByVal XonChar As Byte, ByVal XoffChar As Byte) As FT_STATUS

Public Declare Function FT_ResetDevice Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

Public Declare Function FT_SetDtr Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

Public Declare Function FT_ClrDtr Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

Public Declare Function FT_SetRts Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

Public Declare Function FT_ClrRts Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

Public Declare Function FT_GetModemStatus Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByRef pModemStatus As Long) As FT_STATUS

''' <summary>
''' Each Enabled byte acts as an on/off switch for the character before it.
''' </summary>
Public Declare Function FT_SetChars Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal EventChar As Byte, ByVal EventCharEnabled As Byte, ByVal ErrorChar As Byte, ByVal ErrorCharEnabled As Byte) As FT_STATUS

''' <summary>
''' Mask is built from FT_PURGE_ values.
''' </summary>
Public Declare Function FT_Purge Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal Mask As Integer) As FT_STATUS

''' <summary>
''' Both timeouts are in milliseconds.
''' </summary>
Public Declare Function FT_SetTimeouts Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal ReadTimeout As Integer, ByVal WriteTimeout As Integer) As FT_STATUS

''' <summary>
''' Reports how many bytes are waiting, so a read can ask for exactly that many.
''' </summary>
Public Declare Function FT_GetQueueStatus Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByRef dwRxBytes As Integer) As FT_STATUS

''' <summary>
''' Param carries the native event handle that is signalled for the bits set in Mask.
''' </summary>
Public Declare Function FT_SetEventNotification Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByVal Mask As Integer, ByVal Param As IntPtr) As FT_STATUS

Public Declare Function FT_GetEventStatus Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByRef dwEventsDWord As Integer) As FT_STATUS

Public Declare Function FT_GetStatus Lib "FTD2XX.DLL" (ByVal ftHandle As Integer, ByRef dwRxBytes As Integer, ByRef dwTxBytes As Integer, ByRef dwEventDWord As Integer) As FT_STATUS

''' <summary>
''' Pair with FT_SetBreakOff to end the break condition.
''' </summary>
Public Declare Function FT_SetBreakOn Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS

Public Declare Function FT_SetBreakOff Lib "FTD2XX.DLL" (ByVal ftHandle As Integer) As FT_STATUS
End Module
