' Drives a USB I/O board through the FTDI D2XX driver using a line-based text protocol: each
' command is a short ASCII string ended by a carriage return, and the board answers with one
' CR-terminated line that echoes the command's two-letter code, followed by hex digits for reads.
' USB_Open must succeed before any command is sent. USB_Write sends a line, and USB_Read collects
' bytes up to the next CR. Each public command method wraps these two calls in a loop of up to
' three tries, reopening the connection whenever a read comes back empty. Out_Resv keeps a
' module-wide copy of the output bytes last sent, while Block_IO_data, Status_data, ExtIoF and
' VerStr receive decoded replies. Every reported error goes through DspErrMs, which ends the
' program.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Module USB_IO
	
	
	'DLL Functions
	Private Declare Function FT_Open Lib "FTD2XX.DLL" (ByVal intDeviceNumber As Short, ByRef lngHandle As Integer) As Integer
	Private Declare Function FT_Close Lib "FTD2XX.DLL" (ByVal lngHandle As Integer) As Integer
	Private Declare Function FT_Read Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal lpszBuffer As String, ByVal lngBufferSize As Integer, ByRef lngBytesReturned As Integer) As Integer
	Private Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal lpszBuffer As String, ByVal lngBufferSize As Integer, ByRef lngBytesWritten As Integer) As Integer
	Private Declare Function FT_SetBaudRate Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal lngBaudRate As Integer) As Integer
	Private Declare Function FT_SetDataCharacteristics Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal byWordLength As Byte, ByVal byStopBits As Byte, ByVal byParity As Byte) As Integer
	Private Declare Function FT_SetFlowControl Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal intFlowControl As Short, ByVal byXonChar As Byte, ByVal byXoffChar As Byte) As Integer
	Private Declare Function FT_ResetDevice Lib "FTD2XX.DLL" (ByVal lngHandle As Integer) As Integer
	Private Declare Function FT_SetDtr Lib "FTD2XX.DLL" (ByVal lngHandle As Integer) As Integer
	Private Declare Function FT_ClrDtr Lib "FTD2XX.DLL" (ByVal lngHandle As Integer) As Integer
	Private Declare Function FT_SetRts Lib "FTD2XX.DLL" (ByVal lngHandle As Integer) As Integer
	Private Declare Function FT_ClrRts Lib "FTD2XX.DLL" (ByVal lngHandle As Integer) As Integer
	Private Declare Function FT_GetModemStatus Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByRef lngModemStatus As Integer) As Integer
	Private Declare Function FT_Purge Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal lngMask As Integer) As Integer
	Private Declare Function FT_GetStatus Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByRef lngRxBytes As Integer, ByRef lngTxBytes As Integer, ByRef lngEventsDWord As Integer) As Integer
	Private Declare Function FT_GetQueueStatus Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByRef lngRxBytes As Integer) As Integer
	Private Declare Function FT_GetEventStatus Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByRef lngEventsDWord As Integer) As Integer
	Private Declare Function FT_SetChars Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal byEventChar As Byte, ByVal byEventCharEnabled As Byte, ByVal byErrorChar As Byte, ByVal byErrorCharEnabled As Byte) As Integer
	Private Declare Function FT_SetTimeouts Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal lngReadTimeout As Integer, ByVal lngWriteTimeout As Integer) As Integer
	Private Declare Function FT_SetBreakOn Lib "FTD2XX.DLL" (ByVal lngHandle As Integer) As Integer
	Private Declare Function FT_SetBreakOff Lib "FTD2XX.DLL" (ByVal lngHandle As Integer) As Integer

	''' <summary>
	''' Filled by FT_Open in USB_Open and passed to every later driver call, including the reopen
	''' done by USB_Close_ReOpen.
	''' </summary>
	Public lngHandle As Integer ' Variable to hold device handle
	Public strWriteBuffer As String ' Variable to hold characters to write
	Public lngBytesWritten As Integer ' Variable to hold number of bytes written
	Public strRead As String
	Public lngBytesRead As Integer ' Variable to hold number of bytes received
	Public lngTotalBytesRead As Integer ' Variable to hold number of total bytes received

	''' <summary>
	''' FT_Read writes into this buffer; USB_Read asks for one byte per call and looks only at its
	''' first character.
	''' </summary>
	Public strReadBuffer As New VB6.FixedLengthString(128) ' Variable to hold received characters
	Public strLoggerBuffer As String
	Public flFailed As Boolean ' Flag for failed device connection
	Public flTimedout As Boolean ' Flag for timed out device connection
	Public flFatalError As Boolean
	Public ftStatus As Integer ' Return code
	' **** USB status and control ****
	Public Status_data(4) As Byte
	''' <summary>
	''' GetIOport fills indices 0 to 15 from the EB reply; index 16 is never written here.
	''' </summary>
	Public Block_IO_data(16) As Byte
	''' <summary>
	''' Copy of the byte last sent to each output port; PortOut, BitOn and BitOff update index PT
	''' before the board confirms, and AllInit and AllOutCls zero indices 0 to 8 (an array declared
	''' (8) has nine slots).
	''' </summary>
	Public Out_Resv(8) As Byte
	''' <summary>
	''' Last character taken from the driver by USB_Read; it keeps its value between calls.
	''' </summary>
	Public strReadData As String
	Public Rxd(32) As Byte
	Public EndOfData As Boolean
	Public EndOfData1 As Boolean
	''' <summary>
	''' Set True only after USB_Open has completed all three setup steps; USB_Close uses it to skip
	''' closing when nothing is open.
	''' </summary>
	Public OpenFlg As Boolean
	''' <summary>
	''' Mirrors Status_data(0), set by GetStatus.
	''' </summary>
	Public ExtIoF As Short
	Public VerStr As String
	'local Variable
	Private startTick As Integer
	
	''' <summary>
	''' Driver return codes; USB_Read treats FT_IO_ERROR the same as FT_OK and lets the byte count
	''' decide.
	''' </summary>
	Private Const FT_OK As Short = 0
	Private Const FT_INVALID_HANDLE As Short = 1
	Private Const FT_DEVICE_NOT_FOUND As Short = 2
	Private Const FT_DEVICE_NOT_OPENED As Short = 3
	Private Const FT_IO_ERROR As Short = 4
	Private Const FT_INSUFFICIENT_RESOURCES As Short = 5

	'Word Length
	Private Const FT_BITS_8 As Short = &H8S
	Private Const FT_BITS_7 As Short = &H7S
	'Stop Bits
	Private Const FT_STOP_BITS_1 As Short = 0
	Private Const FT_STOP_BITS_1_5 As Short = 1
	Private Const FT_STOP_BITS_2 As Short = 2
	'Parity
	Private Const FT_PARITY_NONE As Short = 0
	Private Const FT_PARITY_ODD As Short = 1
	Private Const FT_PARITY_EVEN As Short = 2
	Private Const FT_PARITY_MARK As Short = 3
	Private Const FT_PARITY_SPACE As Short = 4
	'Flow Control
	Private Const FT_FLOW_NONE As Short = &H0S
	Private Const FT_FLOW_RTS_CTS As Short = &H100S
	Private Const FT_FLOW_DTR_DSR As Short = &H200S
	Private Const FT_FLOW_XON_XOFF As Short = &H400S
	' Purge modes
	Private Const FT_PURGE_RX As Short = 1
	Private Const FT_PURGE_TX As Short = 2
	
	' *** open/close ****
	''=============================================
	'Purpose:USBIO open
	'Input :None
	'return :ftStatus OK or NG
	'[ USBIO_open ]
	''=============================================
	Public Sub USB_Open()
		Dim DspWr As String
		flFailed = True
		' Opens the first FTDI device (index 0); the read timeout of 2000 ms makes a single
		' FT_Read return with zero bytes when nothing arrives for 2 s, which is how USB_Read
		' detects a timeout.
		If (FT_Open(0, lngHandle) <> FT_OK) Then
			DspWr = "USB I/O board is not found" : DspErrMs(DspWr)
		ElseIf (FT_SetTimeouts(lngHandle, 2000, 0) <> FT_OK) Then
			DspWr = "SetFlowControl Failed" : DspErrMs(DspWr)
			USB_Close()
		ElseIf (FT_Purge(lngHandle, FT_PURGE_RX Or FT_PURGE_TX) <> FT_OK) Then 'Purge both Rx and Tx buffers
			DspWr = "Buff Reset Failed" : DspErrMs(DspWr)
			USB_Close()
		Else
			OpenFlg = True
		End If
	End Sub
	
	''=============================================
	'Purpose:USBIO Close
	'Input :None
	'return :ftStatus OK or NG
	'[ USBIO_close ]
	''=============================================
	Public Sub USB_Close()
		Dim DspWr As String
		' Returns at once when no handle is open, so a reconnect after a failed open does not try
		' to close it.
		If OpenFlg = False Then Exit Sub
		If FT_Close(lngHandle) <> FT_OK Then
			DspWr = "Close Failed" : DspErrMs(DspWr)
		Else
			OpenFlg = False
		End If
	End Sub
	
	
	''------------------------------------------------
	'Send Message
	' Input: WrtMes  Command(2 Byte)
	''------------------------------------------------
	Public Sub USB_Write(ByVal WrtMes As String)
		Dim DspWr As String
		
		' Every command is terminated by CR, and the board's reply is read up to CR as well; for
		' example, "EN23" goes out as five bytes: E, N, 2, 3, CR.
		strWriteBuffer = WrtMes & vbCr
		lngBytesWritten = 0 ' Zero bytes written
		If FT_Write(lngHandle, strWriteBuffer, Len(strWriteBuffer), lngBytesWritten) <> FT_OK Then
			DspWr = "Write Failed" : DspErrMs(DspWr)
		End If
	End Sub
	
	''------------------------------------------------
	'Receive Message
	' Input: rtf                           0 : error message display
	'                              Not 0 : no display
	' return: received message
	''------------------------------------------------
	Public Function USB_Read(ByVal rtf As Short) As String
		Dim DspWr As String
		' All per-call state is reset, so a timeout or partial line from an earlier read cannot
		' carry into this one.
		flTimedout = False ' Reset timeout flag
		flFatalError = False
		lngTotalBytesRead = 0 ' Reset total bytes read
		EndOfData = False
		EndOfData1 = False
		strRead = ""
		Do
			lngBytesRead = 0 ' Zero bytes received
			' Reads a single byte per call so the loop stops exactly at the CR, leaving any later
			' bytes queued for the next read.
			ftStatus = FT_Read(lngHandle, strReadBuffer.Value, 1, lngBytesRead)
			If EndOfData = True And strReadData = vbCr Then
				EndOfData1 = True
				Exit Do
			End If
			If ftStatus = FT_OK Or ftStatus = FT_IO_ERROR Then
				If lngBytesRead > 0 Then ' If data received
					strReadData = Left(strReadBuffer.Value, 1)
					' The CR ends the line without being stored; characters below space, such as
					' LF, are dropped, and only printable ones are appended.
					If strReadData = vbCr Then
						EndOfData = True
					ElseIf strReadData >= " " Then
						strRead = strRead & strReadData
					End If
				Else ' If nothing received
					' A zero-byte read means no byte came within the 2000 ms timeout; any partial
					' line already gathered is thrown away, because the function then returns "".
					flTimedout = True
				End If
			Else
				flFatalError = True
			End If
		Loop Until EndOfData Or EndOfData1 Or flTimedout = True Or flFatalError = True
		If flTimedout = True Then
			' With rtf = 0 the error goes to DspErrMs, which ends the program; every caller in
			' this module passes 1, so it gets "" and retries.
			If rtf = 0 Then
				DspWr = "FT_Read timeout" : DspErrMs(DspWr)
			End If
			USB_Read = ""
		ElseIf flFatalError = True Then
			If rtf = 0 Then
				DspWr = "FT_Read error" : DspErrMs(DspWr)
			End If
			USB_Read = ""
		Else
			USB_Read = strRead
		End If
	End Function
	
	''=============================================
	'Purpose:All Component Initialize
	'Input :None
	'return :Rxd
	'' Memory Initialize
	'[ al_zyoutai ]
	''=============================================
	Public Sub AllInit()
		Dim DspWr As String
		Dim i, cnt1 As Short
		cnt1 = 3
        ' Each try sends ET and expects the exact echo "ET"; an empty reply triggers a reconnect,
        ' but that try still counts. For example, the replies "", "", "ET" succeed on the third
        ' pass with cnt1 = 1.
        Do
            USB_Write("ET")
            DspWr = USB_Read(1)
            If DspWr = "" Then
                USB_Close_ReOpen()
            End If
            If DspWr = "ET" Then Exit Do

            cnt1 = cnt1 - 1
            If cnt1 <= 0 Then
                DspWr = "Write response error" : DspErrMs(DspWr) : Exit Sub
            End If
        Loop
		' The output copy is cleared only after the board has confirmed the command.
		For i = 0 To 8
			Out_Resv(i) = 0
		Next 
	End Sub
	
	''=============================================
	'Purpose:All out Clear
	'Input :None
	'return :Rxd
	'' Memory Initialize
	'[ al_zyoutai ]
	''=============================================
	Public Sub AllOutCls()
		Dim DspWr As String
		Dim i, cnt1 As Short
		cnt1 = 3
        ' Same three-try loop as AllInit, but with the command EC and the echo "EC".
        Do
            USB_Write("EC")
            DspWr = USB_Read(1)
            If DspWr = "" Then
                USB_Close_ReOpen()
            End If
            If DspWr = "EC" Then Exit Do

            cnt1 = cnt1 - 1
            If cnt1 <= 0 Then
                DspWr = "Write response error" : DspErrMs(DspWr) : Exit Sub
            End If
        Loop
		For i = 0 To 8
			Out_Resv(i) = 0
		Next 
	End Sub
	
	''=============================================
	'Purpose:Port output
	'Input :PT Port number
	'     :DT Output data(8bit)
	'return :Rxd
	' [ poat_no_syuturyoku ]
	''=============================================
	Public Sub PortOut(ByRef PT As Short, ByRef DT As Short)
		Dim DspWr As String
		Dim cnt1 As Short
		
		' 送信データ作成
		If PT > 7 Then Exit Sub
		Out_Resv(PT) = DT
        cnt1 = 3
        Do
            ' The command is EO, then one hex digit for the port, then two hex digits for the
            ' value padded with 0; for example, PT = 3 and DT = 10 give "EO30A", and the reply
            ' must be exactly "EO".
            USB_Write("EO" & Hex(PT) & Right("0" & Hex(DT), 2))
            DspWr = USB_Read(1)
            If DspWr = "" Then
                USB_Close_ReOpen()
            End If
            If DspWr = "EO" Then Exit Do
            cnt1 = cnt1 - 1
            If cnt1 <= 0 Then
                DspWr = "Write response error" : DspErrMs(DspWr)
                Exit Do
            End If
        Loop
	End Sub
	
	''=============================================
	'Purpose:Port read
	'Input :PT Port number
	'     :DT Output data(8bit)
	'return :Function value
	' [ poat_no_nyuuryou ]
	''=============================================
	Public Function PortQinp(ByRef PT As Short) As Short
		Dim DspWr As String
		Dim cnt1 As Short
		' 送信データ作成
		If PT > 7 Then
			PortQinp = 0 : Exit Function
		End If
        cnt1 = 3
        Do
            ' EO with only the port digit and no data digits asks for the port's value; the reply
            ' is accepted by its first two letters.
            USB_Write("EO" & Hex(PT))
            DspWr = USB_Read(1)
            If DspWr = "" Then
                USB_Close_ReOpen()
            End If
            If Left(DspWr, 2) = "EO" Then Exit Do

            cnt1 = cnt1 - 1
            If cnt1 <= 0 Then
                DspWr = "Write response error" : DspErrMs(DspWr) : PortQinp = 0 : Exit Function
            End If
        Loop
        ' Characters 4 and 5 of the reply are read as hex; for example, the reply "EO3A5" gives
        ' Mid = "A5", so PortQinp returns 165.
        PortQinp = Val("&H" & Mid(DspWr, 4, 2))
	End Function
	
	''=============================================
	'Purpose:Output Bit On
	'Input :PT Port number   BT Bit number
	'return :Rxd
	'[ bit_onn ]
	''=============================================
	Public Sub BitOn(ByRef PT As Short, ByRef BT As Short)
		Dim DspWr As String
		Dim cnt1 As Short
		
		' 送信データ作成
		If PT > 7 Or BT > 7 Then Exit Sub
		' 2 ^ BT gives 1, 2, 4 and so on up to 128; for example, Out_Resv(2) = 1 with BT = 3 gives
		' 1 Or 8 = 9.
		Out_Resv(PT) = Out_Resv(PT) Or (2 ^ BT)
        cnt1 = 3
        Do
            ' EN, then the port digit, then the bit digit; for example, PT = 2 and BT = 3 send
            ' "EN23".
            USB_Write("EN" & Hex(PT) & Hex(BT))
            DspWr = USB_Read(1)
            If DspWr = "" Then
                USB_Close_ReOpen()
            End If
            If DspWr = "EN" Then Exit Do
            cnt1 = cnt1 - 1
            If cnt1 <= 0 Then
                DspWr = "Write response error" : DspErrMs(DspWr)
                Exit Do
            End If
        Loop
	End Sub
	
	''=============================================
	'Purpose:Output Bit Off
	'Input :PT Port number   BT Bit number
	'return :Rxd
	'[ bit_ofa ]
	''=============================================
	Public Sub BitOff(ByRef PT As Short, ByRef BT As Short)
		Dim DspWr As String
		Dim cnt1 As Short
		
		' 送信データ作成
		If PT > 7 Or BT > 7 Then Exit Sub
		' Not applied to the converted 2 ^ BT gives a negative Long, so masking with &HFF keeps
		' the result within Byte range; for example, BT = 3 gives Not 8 And &HFF = &HF7, and 9 And
		' &HF7 = 1.
		Out_Resv(PT) = Out_Resv(PT) And ((Not (2 ^ BT)) And &HFFS)
        cnt1 = 3
        Do
            USB_Write("EF" & Hex(PT) & Hex(BT))
            DspWr = USB_Read(1)
            If DspWr = "" Then
                USB_Close_ReOpen()
            End If
            If DspWr = "EF" Then Exit Do

            cnt1 = cnt1 - 1
            If cnt1 <= 0 Then
                DspWr = "Write response error" : DspErrMs(DspWr)
                Exit Do
            End If
        Loop
	End Sub
	
	''=============================================
	'Purpose:Port read
	'Input :PT Port number
	'     :DT Output data(8bit)
	'return :Function value
	' [ poat_no_nyuuryou ]
	''=============================================
	Public Function PortIinp(ByRef PT As Short) As Short
		Dim DspWr As String
		Dim cnt1 As Short
		' 送信データ作成
        If PT > 7 Then
            PortIinp = 0 : Exit Function
        End If
        cnt1 = 3
        Do
            ' EI plus the port digit reads input port PT; the value is decoded from characters 4
            ' and 5, as in PortQinp.
            USB_Write("EI" & Hex(PT))

            DspWr = USB_Read(1)
            If DspWr = "" Then
                USB_Close_ReOpen()
            End If
            If Left(DspWr, 2) = "EI" Then Exit Do

            cnt1 = cnt1 - 1
            If cnt1 <= 0 Then
                DspWr = "Write response error" : DspErrMs(DspWr) : PortIinp = 0 : Exit Function
            End If
        Loop
		PortIinp = Val("&H" & Mid(DspWr, 4, 2))
	End Function
	
	''=============================================
	'Purpose:Get IO port status
	'Input :Block_IO_data() output data(8bit)
	'return :Function value
	'[ block_IO_sutetasu_read ]
	''=============================================
	Public Sub GetIOport()
		Dim DspWr As String
		Dim i, cnt1 As Short
        cnt1 = 3
        Do
            USB_Write("EB")
            DspWr = USB_Read(1)
            If DspWr = "" Then
                USB_Close_ReOpen()
            End If
            If Left(DspWr, 2) = "EB" Then Exit Do
            cnt1 = cnt1 - 1
            If cnt1 <= 0 Then
                DspWr = "Write response error" : DspErrMs(DspWr) : Exit Sub
            End If
        Loop
		' The EB reply carries 16 bytes as 32 hex digits starting at character 4; byte i starts at
		' character 4 + 2i, so byte 0 is characters 4–5 and byte 15 is characters 34–35.
		For i = 0 To 15
			Block_IO_data(i) = Val("&H" & Mid(DspWr, 4 + (i * 2), 2))
		Next 
	End Sub
	
	''------------------------------------------------
	'USB再接続処理(USB再接続要求時)
	''------------------------------------------------
	Private Sub USB_Close_ReOpen()
        ' The close is followed by USB_Open, which gets a new handle and purges both queues, so a
        ' late reply to the failed command is not read as the answer to the next try.
        Call WaitH(10)
        USB_Close()
        Call WaitH(10)
        USB_Open()
        Call WaitH(10)
	End Sub
	
	''=============================================
	'Purpose:USBIO status read and Version read
	'Input :
	'return :
	' Key operation and LED control IO
	'[ Bas_keyrd ]
	''=============================================
	Public Sub GetStatus()
		Dim DspWr As String
		Dim cnt1 As Short
		
		cnt1 = 3
        Do
            USB_Write("EE")

            ' Unlike the other commands, EE waits 10 ms between the send and the read.
            Call WaitH(10)
            DspWr = USB_Read(1)
            If DspWr = "" Then
                USB_Close_ReOpen()
            End If
            If Left(DspWr, 2) = "EE" Then Exit Do
            cnt1 = cnt1 - 1
            If cnt1 <= 0 Then
                DspWr = "Write response error" : DspErrMs(DspWr) : Exit Sub
            End If
        Loop


        ' Characters 4 to 10 of the EE reply name the board type; only the exact text O32-I32 sets
        ' both Status_data(0) and ExtIoF to 1.
        If (Mid(DspWr, 4, 7) = "O32-I32") Then
			Status_data(0) = 1
			ExtIoF = 1
		Else
			Status_data(0) = 0
			ExtIoF = 0
		End If
		Call WaitH(10)

		cnt1 = 3
		Do 
			' For the version request V, a reply is accepted when it starts with U; an empty reply
			' here does not trigger a reconnect and only uses up a try.
			USB_Write("V")
			Call WaitH(10)
			DspWr = USB_Read(1)
			If Left(DspWr, 1) = "U" Then Exit Do
			cnt1 = cnt1 - 1
            If cnt1 <= 0 Then
                DspWr = "Write response error" : DspErrMs(DspWr) : Exit Sub
            End If
        Loop
		' The whole reply line, including the leading U, is kept.
		VerStr = DspWr
    End Sub

    ''----------------------------------------------------
    'WaitH取得(取得後経過後待機処理実行)
    'inPut
    '  tw:waITタイム
    ''----------------------------------------------------
    Public Sub WaitH(ByRef tw As Short)
        ' Busy-waits on the millisecond tick count without yielding, so the calling thread is held
        ' for at least tw ms; the real length follows GetTickCount's resolution of typically 10 to
        ' 16 ms.
        startTick = GetTickCount()
        Do
            If GetTickCount() - startTick >= tw Then Exit Do
        Loop
	End Sub

    'SCI通信の初期設定
    'InPut 不要 outPut なし ダミー
    Public Sub SciComOpen(ByRef ComMod As Short)
	End Sub
	''------------------------------------------------
	'Close Comport & User port
	'inPut:none outPut:none
	''------------------------------------------------
	Public Sub SciComClose()
	End Sub
	
	''------------------------------------------------
	'Send Message
    'InPut:Cm      command
	' 不要報 outPut:none  ダミー
	''------------------------------------------------
    Public Sub SendSci(ByRef Cm As String)
    End Sub

    '' ------------------------------------------------
    'RequestSCI
    ''inPut :  不要
    ''outPut:  不要
    ''' ------------------------------------------------
    Public Sub ReciveSci()
    End Sub

    ''' <summary>
    ''' Milliseconds since system start, from kernel32; only WaitH uses it.
    ''' </summary>
    Public Declare Function GetTickCount Lib "kernel32" () As Integer
    ''' <summary>
    ''' Every error path in the module ends here: after the message box, the form's default instance
    ''' is closed and End stops the whole application, so no caller resumes after this call.
    ''' </summary>
    Private Sub DspErrMs(ByRef mess As String)
        MsgBox(mess)
        Call FrmUsbIo.DefInstance.Close()
        End
    End Sub

End Module
