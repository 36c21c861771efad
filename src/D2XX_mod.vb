''' <summary>
''' Declarations of the FTDI D2XX driver's functions that the program calls. Under Mono, App.config
''' maps the driver's library name to its Linux file name.
''' </summary>
Module D2XX_mod
    ''' <summary>
    ''' Each call returns this status. The callers here test only whether it equals FT_OK, so any
    ''' other value counts as failure.
    ''' </summary>
    Public Enum FT_STATUS As Integer
        FT_OK = 0
        FT_INVALID_HANDLE = 1
        FT_DEVICE_NOT_FOUND = 2
        FT_DEVICE_NOT_OPENED = 3
        FT_IO_ERROR = 4
    End Enum

    ''' <summary>
    ''' FT_Open in AVR_FT_Connect fills this handle, and every later call in AVR_mod and Form1
    ''' passes it.
    ''' </summary>
    Public ftHandle As IntPtr

    ''' <summary>
    ''' AVR_FT_Connect passes device number 0, which opens the first adapter the driver lists.
    ''' </summary>
    Public Declare Function FT_Open Lib "FTD2XX.DLL" (ByVal deviceNumber As Integer, ByRef handle As IntPtr) As FT_STATUS
    Public Declare Function FT_Close Lib "FTD2XX.DLL" (ByVal handle As IntPtr) As FT_STATUS
    Public Declare Function FT_SetBaudRate Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByVal baudRate As Integer) As FT_STATUS
    Public Declare Function FT_SetDataCharacteristics Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByVal wordLength As Byte, ByVal stopBits As Byte, ByVal parity As Byte) As FT_STATUS
    ''' <summary>
    ''' Both timeouts are in milliseconds.
    ''' </summary>
    Public Declare Function FT_SetTimeouts Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByVal readTimeout As Integer, ByVal writeTimeout As Integer) As FT_STATUS
    ''' <summary>
    ''' If the read timeout expires, the call can return FT_OK with fewer bytes than asked for. This
    ''' is why AvrCommand also compares bytesReturned with the count.
    ''' </summary>
    Public Declare Function FT_Read Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByVal buffer As Byte(), ByVal bytesToRead As Integer, ByRef bytesReturned As Integer) As FT_STATUS
    Public Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByVal buffer As Byte(), ByVal bytesToWrite As Integer, ByRef bytesWritten As Integer) As FT_STATUS
    ''' <summary>
    ''' AVR_GetCTS reads the CTS line from bit &amp;H10 of modemStatus.
    ''' </summary>
    Public Declare Function FT_GetModemStatus Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByRef modemStatus As Integer) As FT_STATUS
    Public Declare Function FT_GetStatus Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByRef rxQueue As Integer, ByRef txQueue As Integer, ByRef eventStatus As Integer) As FT_STATUS
    Public Declare Function FT_Purge Lib "FTD2XX.DLL" (ByVal handle As IntPtr, ByVal mask As Integer) As FT_STATUS
End Module
