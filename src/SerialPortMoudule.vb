''' <summary>
''' Runs request and response exchanges with a device over one shared serial port. The caller first
''' passes in the SerialPort with UseSerialSetting, opens it with OpenSerial, writes a command line
''' with SendData, and then waits in PollingReceiveData for one reply line. The reply is kept in
''' module-level text, and ParsingData splits it from the form [command v1,v2,...] into up to seven
''' values. It returns them joined by commas, and the command name decides how many are returned.
''' Exceptions inside these methods are caught and shown in a message box instead of being thrown,
''' and each public method reports failure through its return value.
''' </summary>
Module SerialPortMoudule

    '--------------------------------------------------------------------------------------
    ' CREATE DATED      :   Feb. 2019
    '
    ' CREATE DATED      :   2020.08.19
    '
    ' FILE NAME         :   ModuleSerialPort.vb
    '
    ' MODULE NAME       :   ModuleSerialPort
    '
    ' GENERAL PURPOSE   :   통신포트 간편화 함수
    '
    ' PROJECT NAME      :   Dualsonic Product_Manager
    '--------------------------------------------------------------------------------------

    Private Const FormName As String = "DUALSONIC Product Manager Serial Port Ver 3.0.2"

    '--------------------------------------------------------  
    ' NAME          : UseSerial_Ch1
    '                 
    ' DISCRIPTION   : 사용 시리얼 포트
    '                 
    '-------------------------------------------------------- 
    Public UseSerial_Ch1 As IO.Ports.SerialPort

    '--------------------------------------------------------  
    ' NAME          : UseSerialSetting
    '                 
    ' NOTE          : 사용 시리얼 포트 사용자 옵션 설정
    ' 
    '-------------------------------------------------------- 
    Public Sub UseSerialSetting(ByVal UseSerial As IO.Ports.SerialPort)

        ' Every other method reaches the port only through this field, so this call must come
        ' first. If the field is still Nothing, the IsOpen check in each method throws
        ' NullReferenceException inside its Try, and that method shows the error box and returns
        ' its failure value.
        UseSerial_Ch1 = UseSerial

    End Sub

    '--------------------------------------------------------  
    ' NAME			: OpenSerial
    '			 
    ' INPUT         : SelectPort : O/O COM PORT
    '			 
    ' OUTPUT        : BOOLEAN
    '			 
    ' NOTE			: COM PORT를 Open 하여주는 함수
    ' 
    '-------------------------------------------------------- 
    Public Function OpenSerial(ByVal SelectPort As String) As Boolean

        ' Returns True only when the port was closed and Open succeeded. It returns False when the
        ' port is already open or when configuring or opening it throws.
        Try
            ' PortName and the framing can only be changed on a closed port, so an open port is
            ' refused with a warning instead of being reconfigured.
            If UseSerial_Ch1.IsOpen = False Then

                With UseSerial_Ch1
                    .PortName = SelectPort
                    ' The framing is 230400 baud, 8 data bits, no parity, one stop bit and no flow
                    ' control. The device must use the same settings, or lines arrive garbled and
                    ' ReadLine may never see its terminator.
                    .BaudRate = 230400
                    .DataBits = 8
                    .Parity = IO.Ports.Parity.None
                    .StopBits = IO.Ports.StopBits.One
                    .Handshake = IO.Ports.Handshake.None
                    ' Open throws when the named port does not exist or is already in use by
                    ' another process. The Catch below turns that into a message box and False.
                    .Open()
                End With

                Return True
            Else
                MsgBox("해당 포트는 Open 상태입니다. 연결을 끊고 다시 연결하여 주십시오.", MsgBoxStyle.Exclamation, FormName)
                Return False
            End If
        Catch ex As Exception
            MsgBox("COM 포트 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
            Return False
        End Try

    End Function

    '--------------------------------------------------------  
    ' NAME			: SendData
    '			 
    ' INPUT         : SendMessage : 문자열
    '			 
    ' OUTPUT        : BOOLEAN
    '			 
    ' NOTE			: SendMessage를 넘겨주면 COM PORT로 전송하여준다.
    ' 
    '-------------------------------------------------------- 
    Public Function SendData(ByVal SendMessage As String) As Boolean

        ' The return values run the other way from OpenSerial. The method returns False after the
        ' line has been written, and True when the port is closed or the write throws.
        Try

            If UseSerial_Ch1.IsOpen Then

                ' Pending input is dropped before sending, so a line left over from an earlier
                ' exchange cannot be read by the next PollingReceiveData as the reply to this
                ' command.
                UseSerial_Ch1.DiscardInBuffer()

                UseSerial_Ch1.DiscardOutBuffer()

                ' A WriteTimeout of -1 is the infinite timeout, so the write blocks until the
                ' driver has accepted all of the bytes.
                UseSerial_Ch1.WriteTimeout = -1

                ' WriteLine appends the port's NewLine text, which by default is a line feed.
                ' ReadLine waits for that same terminator.
                UseSerial_Ch1.WriteLine(SendMessage)

                Return False

            Else

                MsgBox("통신 포트가 열리지 않았습니다.", MsgBoxStyle.Critical, FormName)

                Return True

            End If

        Catch ex As Exception
            MsgBox("COM 포트 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)

            Return True

        End Try



    End Function

    ''' <summary>
    ''' rxMessage carries the raw reply from PollingReceiveData to ParsingData, and cmdMessage holds
    ''' the part not yet split. Because both are shared module state, receive calls must not
    ''' overlap.
    ''' </summary>
    Private rxMessage As String = String.Empty
    Private cmdMessage As String = String.Empty
    '--------------------------------------------------------  
    ' NAME			: ReceiveData
    '			 
    ' INPUT         : none
    '			 
    ' OUTPUT        : String : Receive Data
    '			 
    ' NOTE			: RS232 통신 RECEIVE 한번 사용
    ' R19,value
 
    Public Function PollingReceiveData(ByVal RdTimeout As Long) As String

        ' Makes a blocking read of one line with the given timeout in milliseconds, then hands the
        ' line to ParsingData and returns its text.
        Try

            If UseSerial_Ch1.IsOpen Then

                rxMessage = ""

                ' CInt throws OverflowException for values outside the Int32 range, and the Catch
                ' below handles it. A value of -1 waits forever, and this timeout also applies to
                ' later reads until it is changed.
                UseSerial_Ch1.ReadTimeout = CInt(RdTimeout)

                ' ReadLine returns the line without its terminator. If no full line arrives within
                ' the timeout it throws TimeoutException, which the Catch reports.
                rxMessage = UseSerial_Ch1.ReadLine()

                Return ParsingData()

            Else

                MsgBox("통신 포트가 열리지 않았습니다.", MsgBoxStyle.Critical, FormName)

                ' The function returns String, so the Boolean False reaches the caller as the text
                ' False. The same happens at the other False returns here and in ParsingData.
                Return False

            End If

        Catch ex As Exception
            MsgBox("COM 포트 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)

            Return False

        End Try

    End Function

    '--------------------------------------------------------  
    ' NAME			: ReceiveData
    '			 
    ' INPUT         : rxMessage : Recvier Device String
    '			 
    ' OUTPUT        : cmd, rx_value0,1,2,3,4,5,6,7
    '			 
    ' NOTE			: RS232 통신 RECEIVE 한번 사용
    ' R19,value
    '--------------------------------------------------------
    Private Function ParsingData() As String

        ' Splits rxMessage into a command name and a list of values, then picks which values to
        ' return by command.
        Dim cmd, rx_value As String
        ' Slots 1 to 7 hold the values and slot 0 is never used, so at most seven values are kept.
        Dim rx_values(7) As String


        Try

            ' The value 0 matches no Case, so a line that does not start with a bracket falls
            ' through to the final False.
            cmd = "0"

            If rxMessage <> "" Then

                ' For [rdtemp 25,30], the first space is at position 8, so cmd takes 8-2=6
                ' characters of cmdMessage, giving rdtemp; the -2 skips the bracket and the space.
                ' The rest is taken from position 9, giving 25,30]. A line with no space gives a
                ' length of -2, Mid throws ArgumentException, and the Catch reports it.
                cmdMessage = ""

                'Rx 메세지 앞 캐릭터 '[' 확인
                If Mid(rxMessage, 1, 1) = "[" Then

                    'RX 한칸 뒤로 이동 ( [XXXX OK] -> XXXX OK]
                    cmdMessage = Mid(rxMessage, 2, Len(rxMessage))

                    'cmd insert sub string
                    cmd = Mid(cmdMessage, 1, InStr(rxMessage, " ") - 2)

                    'cmd 정보 제거 (XXXX OK]
                    cmdMessage = Mid(rxMessage, InStr(rxMessage, " ") + 1, Len(cmdMessage))

                    ' Each pass cuts off the text before the first comma. For 25,30], slot 1 gets
                    ' 25, leaving 30], and the bracket branch then puts 30 in slot 2. Any values
                    ' after the seventh are dropped.
                    For i = 1 To (rx_values.Length - 1)

                        '콤마 포함 확인
                        If InStr(cmdMessage, ",") <> 0 Then

                            '콤마 제거 for문
                            rx_values(i) = Mid(cmdMessage, 1, InStr(cmdMessage, ",") - 1)

                            'rx_values(i) insert ex R02,58]
                            cmdMessage = Mid(cmdMessage, InStr(cmdMessage, ",") + 1, Len(cmdMessage))

                        ElseIf InStr(cmdMessage, "]") <> 0 Then

                            ' The last value ends the loop, so the slots after it stay Nothing and
                            ' the joins below turn them into empty text.
                            rx_values(i) = Mid(cmdMessage, 1, InStr(cmdMessage, "]") - 1)
                            ' For [cartauth ] the remainder is only the bracket, so slot 1 becomes
                            ' an empty string rather than Nothing.
                            Exit For

                        Else
                            ' Text with neither a comma nor a closing bracket is discarded, and
                            ' the current slot and every slot after it stay Nothing.
                            Exit For
                        End If

                    Next

                    ' The raw line is cleared before dispatch, including for unknown commands, so
                    ' it cannot be parsed a second time.
                    rxMessage = ""

                    ' Each Case sets how many values make up the reply. Single-value commands
                    ' return slot 1 and ignore any further values, and a command not listed here
                    ' falls through to the final False.
                    Select Case cmd

                        'Next = 요청 커맨드, Value = 응답 커맨드
                        '***Main Device***
                        Case "cartauth"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "cartmanu"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "ctmodel"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "carttype"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "cartsn"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "ctabroad"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "ctagency"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "cartfreq"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "ctpower"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "frontsen"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "rshotcnt"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "tshotcnt"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "mainauth"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "rdstconf"
                            ' Returns five values joined by commas, whatever count the device
                            ' actually sent.
                            rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5)

                            Return rx_value

                        Case "wrstconf"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "rdsconf1"

                            ' The reply width depends on the selected model's code. A
                            ' two-character code returns seven values, and any other length
                            ' returns five, so slots 6 and 7 are dropped.
                            If MainForm.SelectedModelInfo.Code.Length = 2 Then
                                rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5) & "," & rx_values(6) & "," & rx_values(7)
                            Else
                                rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5)
                            End If

                            Return rx_value

                        Case "wrsconf1"

                            If MainForm.SelectedModelInfo.Code.Length = 2 Then

                                rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5) & "," & rx_values(6) & "," & rx_values(7)
                            Else
                                rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5)
                            End If

                            Return rx_value

                        Case "shotconf"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "rdstinfo"
                            rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5)

                            Return rx_value

                        Case "wrstinfo"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "rdsinfo4"
                            ' Returns all seven slots, which is the most the loop above can fill.
                            rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5) & "," & rx_values(6) & "," & rx_values(7)

                            Return rx_value

                        Case "rdsinfo5"
                            rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5)

                            Return rx_value

                        Case "wrsinfo4"
                            rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5)

                            Return rx_value

                        Case "deviceon"
                            rx_value = rx_values(1)

                            Return rx_value

                            '***Sub Device***

                            'MFT
                        Case "entermft"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "mftmode"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "runmc"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "runrf"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "runep"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "endmft"
                            rx_value = rx_values(1)

                            Return rx_value

                            'DB
                        Case "runhifu"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "dsfwver"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "rdbattlv"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "rdtemp"
                            ' Returns two values; for the example [rdtemp 25,30] the result is
                            ' 25,30.
                            rx_value = rx_values(1) & "," & rx_values(2)

                            Return rx_value

                        Case "resetinf"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "settdsn"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "settdcnf"
                            rx_value = rx_values(1) & "," & rx_values(2)

                            Return rx_value

                        Case "runled"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "setmotor"
                            rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5)

                            Return rx_value

                        Case "runbuzz"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "rdsinfo7"
                            rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5)

                            Return rx_value

                        Case "rdsinfo8"
                            rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5)

                            Return rx_value

                        Case "setldmsn"
                            rx_value = rx_values(1)

                            Return rx_value

                        Case "setldmcnf"
                            ' Returns six values, the only command here that takes exactly six.
                            rx_value = rx_values(1) & "," & rx_values(2) & "," & rx_values(3) & "," & rx_values(4) & "," & rx_values(5) & "," & rx_values(6)

                            Return rx_value

                    End Select

                End If

            End If

            ' Reached for an empty line, a line that does not start with a bracket, or a command
            ' that no Case lists.
            Return False

        Catch ex As Exception

            ' The line is cleared on failure too, so a malformed reply is not split again on a
            ' later call.
            rxMessage = ""

            MsgBox("Receive 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)

            Return False

        End Try

    End Function

End Module
