' Handles the front-panel, motor and shot-count buttons for several device modes over a command
' link and can optionally record accepted settings in a MySQL table. Each click handler picks a
' worker from FormSetting.SelectModeType. Each worker first marks its status box as running or
' validates its input. It then builds a bracketed command in the shared tmpCmdMessage and
' cmdMessage fields, sends it with SendData and checks the reply from PollingReceiveData. Any
' failure jumps to an ErrorCheck label that paints the status box red with the error code.
' Database updates run only after the device has confirmed the new values.
Imports MySql.Data.MySqlClient
Imports System.IO.Ports

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "DUALSONIC 1500만샷 카트리지 - 프론트패널 (Set Button)"
    ''' <summary>
    ''' Sends frequency and power as two separate "sb" commands, and the power command goes out only
    ''' after the frequency reply was exactly "success". A reply of "False" maps to ReceiveError and
    ''' any other reply maps to ResultError, so the status box can tell a link failure from a
    ''' rejected value.
    ''' </summary>
    Private Sub DUALSONIC_FPWriteFunc()
        Dim ReturnResult As Short = 0
        Try

            ' A True result from FPWrtieStart means the input was refused, so nothing is sent and
            ' the box shows LimitCheckError.
            If (FPWrtieStart()) Then
                ReturnResult = ErrorList.LimitCheckError
                GoTo ErrorCheck
            End If

            'Dualsonic Freq
            tmpCmdMessage = "cartfreq"
            ' The frequency text goes out exactly as typed and is not scaled, while the power
            ' below is multiplied by 100.
            cmdMessage = "[sb" & tmpCmdMessage & " " & txbFreq.Text & "]"
            If (SendData(cmdMessage)) Then
                ReturnResult = ErrorList.SendError
                GoTo ErrorCheck
            End If
            Dim ReceivedString As String = PollingReceiveData(1500)
            If (ReceivedString = "False") Then
                ReturnResult = ErrorList.ReceiveError
                GoTo ErrorCheck
            End If
            If (ReceivedString <> "success") Then
                ReturnResult = ErrorList.ResultError
                GoTo ErrorCheck
            End If

            'Dualsonic Power
            Dim tmpint As Integer = Val(txbPower.Text) * 100
            ' tmpint holds Val(power)×100, rounded to an Integer, so "1.5" is sent as 150 and
            ' "1.234" as 123. Text that does not start with a number becomes 0.
            tmpCmdMessage = "ctpower"
            cmdMessage = "[sb" & tmpCmdMessage & " " & tmpint & "]"
            If (SendData(cmdMessage)) Then
                ReturnResult = ErrorList.SendError
                GoTo ErrorCheck
            End If
            ReceivedString = PollingReceiveData(1500)
            If (ReceivedString = "False") Then
                ReturnResult = ErrorList.ReceiveError
                GoTo ErrorCheck
            End If
            If (ReceivedString <> "success") Then
                ReturnResult = ErrorList.ResultError
                GoTo ErrorCheck
            End If

            txbFPBox.Text = "SUCCESS"
            txbFPBox.BackColor = Color.Green

        Catch ex As Exception
            ' After an exception, ReturnResult still holds whatever was set before the throw,
            ' often 0, so the box can read "ERROR 0".
            MsgBox("입력 진행 도중 에러 발생!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorCheck
        End Try

        ' Success skips the ErrorCheck block, but both paths end at ExitFunc so the status box is
        ' always repainted.
        GoTo ExitFunc
ErrorCheck:
        ' Str puts a leading space before non-negative numbers, so the box shows "ERROR" followed
        ' by a space and the code.
        txbFPBox.Text = "ERROR" & Str(ReturnResult)
        txbFPBox.BackColor = Color.Red
ExitFunc:
        txbFPBox.Refresh()
    End Sub
#End Region

#Region "MAXIMUM 1500만샷 카트리지 - 프론트패널 (Set Button)"
    ''' <summary>
    ''' Same shape as the DUALSONIC version, but the values go out as one "settdcnf" command through
    ''' FPWrtieSetting. When the selected model has no HIFU flag of "Y", the routine skips
    ''' everything and reports the "not applicable" text in green, treating it as success.
    ''' </summary>
    Private Sub MAXIMUM_FPWriteFunc()
        Dim ReturnResult As Short = 0
        Try

            If (FPWrtieStart()) Then
                ReturnResult = ErrorList.LimitCheckError
                GoTo ErrorCheck
            End If

            If (SelectedModelInfo.HifuUseYn <> "Y") Then
                txbFPBox.Text = "해당안됨"
                txbFPBox.BackColor = Color.Green
                GoTo ExitFunc
            End If

            ' Val turns bad text into 0, but CSng on the next line throws on non-numeric power
            ' text, and that exception lands in the Catch block.
            Dim SetFreq As Integer = Val(txbFreq.Text)
            Dim SetPower As Single = CSng(txbPower.Text)
            Dim ReturnValue As SByte = FPWrtieSetting(SetFreq, SetPower)
            ' Only SendError and ReceiveError abort here; NonError or any other return value
            ' continues to the database step.
            Select Case ReturnValue
                Case ErrorList.SendError, ErrorList.ReceiveError
                    ReturnResult = ReturnValue
                    GoTo ErrorCheck
            End Select

            ' The database is touched only when ckbDBUse is checked, and only after the device has
            ' echoed the new values.
            If (ckbDBUse.Checked) Then
                Dim SerialNumber As String = TDNameLoad()
                ' TDNameLoad reports failure by returning an error code as a string, so it is
                ' compared against Str(...) with the same leading space. Assigning SerialNumber to
                ' ReturnResult converts that string back to a number for display.
                If ((SerialNumber = Str(ErrorList.SendError)) Or (SerialNumber = Str(ErrorList.ReceiveError))) Then
                    MsgBox("TD 시리얼 번호를 확인할 수 없습니다. 저장하고자 하는 Serial 번호를 먼저 입력하여 주십시오.", MsgBoxStyle.Exclamation, FormName)
                    ReturnResult = SerialNumber
                    GoTo ErrorCheck
                End If
                ' A serial number that is not registered in the database is reported as
                ' ReceiveError.
                Dim bCheck As Boolean = TDNameDBLoad(SerialNumber)
                If (bCheck = False) Then
                    MsgBox("TD 시리얼 번호가 데이터베이스에 등록되어 있지 않습니다.", MsgBoxStyle.Critical, FormName)
                    ReturnResult = ErrorList.ReceiveError
                    GoTo ErrorCheck
                End If

                ' Str always writes "." as the decimal separator, so these numbers can be placed
                ' unquoted in the SQL. Power is stored as entered, e.g. 1.5, not as the 150 sent
                ' to the device.
                Dim tmpFreq As String = Str(Val(txbFreq.Text))
                Dim tmpPower As String = Str(Val(txbPower.Text))
                ' Only the serial number is escaped and quoted. If(SerialNumber, "") replaces
                ' Nothing with an empty string before escaping.
                DBCmd = "UPDATE " & UseCartridgeTbl & " SET Ct_Frequency = " & tmpFreq & ", Ct_Power = " & tmpPower & " WHERE PV_SN = '" & MySqlHelper.EscapeString(If(SerialNumber, "")) & "'"
                DBCommand(DBCmd)
            End If

            txbFPBox.Text = "SUCCESS"
            txbFPBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("출력 진행 도중 에러 발생!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorCheck
        End Try

        GoTo ExitFunc
ErrorCheck:
        txbFPBox.Text = "ERROR" & Str(ReturnResult)
        txbFPBox.BackColor = Color.Red
ExitFunc:
        txbFPBox.Refresh()
    End Sub
#End Region

#Region "MAXIMUM LDM 1500만샷 카트리지 - 프론트패널 (Set Button)"
    ''' <summary>
    ''' Handles three frequency/power pairs in one "setldmcnf" command. Unlike the MAXIMUM version
    ''' there is no HIFU check, and results go to txbLDMFPBox instead of txbFPBox.
    ''' </summary>
    Private Sub LDM_FPWriteFunc()
        Dim ReturnResult As Short = 0
        Try

            ' A True result from FPWrtieStart aborts with LimitCheckError before anything is
            ' sent.
            If (FPWrtieStart()) Then
                ReturnResult = ErrorList.LimitCheckError
                GoTo ErrorCheck
            End If

            ' Each CSng throws on non-numeric power text, so a bad entry in any of the three power
            ' boxes stops the routine before anything is sent.
            Dim SetFreq As Integer = Val(txbFreq.Text)
            Dim SetPower As Single = CSng(txbPower.Text)
            Dim SetFreq2 As Integer = Val(txbFreq2.Text)
            Dim SetPower2 As Single = CSng(txbPower2.Text)
            Dim SetFreq3 As Integer = Val(txbFreq3.Text)
            Dim SetPower3 As Single = CSng(txbPower3.Text)
            Dim ReturnValue As SByte = ldmfpwriteSetting(SetFreq, SetPower, SetFreq2, SetPower2, SetFreq3, SetPower3)
            Select Case ReturnValue
                Case ErrorList.SendError, ErrorList.ReceiveError
                    ReturnResult = ReturnValue
                    GoTo ErrorCheck
            End Select

            If (ckbDBUse.Checked) Then
                Dim SerialNumber As String = TDNameLoad()
                If ((SerialNumber = Str(ErrorList.SendError)) Or (SerialNumber = Str(ErrorList.ReceiveError))) Then
                    MsgBox("LDM 시리얼 번호를 확인할 수 없습니다. 저장하고자 하는 Serial 번호를 먼저 입력하여 주십시오.", MsgBoxStyle.Exclamation, FormName)
                    ReturnResult = SerialNumber
                    GoTo ErrorCheck
                End If
                Dim bCheck As Boolean = TDNameDBLoad(SerialNumber)
                If (bCheck = False) Then
                    MsgBox("LDM 시리얼 번호가 데이터베이스에 등록되어 있지 않습니다.", MsgBoxStyle.Critical, FormName)
                    ReturnResult = ErrorList.ReceiveError
                    GoTo ErrorCheck
                End If

                Dim tmpFreq As String = Str(Val(txbFreq.Text))
                Dim tmpPower As String = Str(Val(txbPower.Text))
                Dim tmpFreq2 As String = Str(Val(txbFreq2.Text))
                Dim tmpPower2 As String = Str(Val(txbPower2.Text))
                Dim tmpFreq3 As String = Str(Val(txbFreq3.Text))
                Dim tmpPower3 As String = Str(Val(txbPower3.Text))
                ' Writes all six values to the LDM cartridge table in one UPDATE, keyed by the
                ' same escaped serial number.
                DBCmd = "UPDATE " & UseLDMCartridgeTbl & " SET Ct_Frequency = " & tmpFreq & ", Ct_Power = " & tmpPower & ", Ct_Frequency2 = " & tmpFreq2 & ", Ct_Power2 = " & tmpPower2 & ", Ct_Frequency3 = " & tmpFreq3 & ", Ct_Power3 = " & tmpPower3 & " WHERE PV_SN = '" & MySqlHelper.EscapeString(If(SerialNumber, "")) & "'"
                DBCommand(DBCmd)
            End If

            txbLDMFPBox.Text = "SUCCESS"
            txbLDMFPBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("출력 진행 도중 에러 발생!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorCheck
        End Try

        GoTo ExitFunc
ErrorCheck:
        txbLDMFPBox.Text = "ERROR" & Str(ReturnResult)
        txbLDMFPBox.BackColor = Color.Red
ExitFunc:
        txbLDMFPBox.Refresh()
    End Sub
#End Region

#Region "Front Panel Setting (MAXIMUM 1500만샷 & DUALSONIC 1500만샷 - Front Panel)"
    ''' <summary>
    ''' Scales power by 100, sends "[settdcnf f,p]" followed by a newline, and accepts only an exact
    ''' echo of "f,p". For example, Frequency 7 and Power 1.5 send "[settdcnf 7,150]" and expect the
    ''' reply "7,150". Because the expected echo is built with the same concatenation, the device
    ''' must return the values in the same text form.
    ''' </summary>
    Private Function FPWrtieSetting(ByVal Frequency As Integer, ByVal [Power] As Single) As SByte
        Power *= 100
        tmpCmdMessage = "settdcnf"
        cmdMessage = "[" & tmpCmdMessage & " " & Frequency & "," & Power & "]" & vbNewLine

        If (SendData(cmdMessage)) Then
            Return ErrorList.SendError
        End If
        Dim ReceivedString = PollingReceiveData(2500)
        If (ReceivedString <> Frequency & "," & [Power]) Then
            Return ErrorList.ReceiveError
        End If
        Return ErrorList.NonError
    End Function
#End Region

#Region "Front Panel LDM Setting (MAXIMUM 1500만샷 LDM - Front Panel)"
    ''' <summary>
    ''' The field order is all three frequencies, then all three powers, not pairs. For example,
    ''' (1,0.5),(2,1),(3,1.5) sends "[setldmcnf 1,2,3,50,100,150]" and must be echoed as
    ''' "1,2,3,50,100,150".
    ''' </summary>
    Private Function ldmfpwriteSetting(ByVal Frequency1 As Integer, ByVal Power1 As Single, ByVal Frequency2 As Integer, ByVal Power2 As Single, ByVal Frequency3 As Integer, ByVal Power3 As Single) As SByte
        Power1 *= 100
        Power2 *= 100
        Power3 *= 100
        tmpCmdMessage = "setldmcnf"
        cmdMessage = "[" & tmpCmdMessage & " " & Frequency1 & "," & Frequency2 & "," & Frequency3 & "," & Power1 & "," & Power2 & "," & Power3 & "]" & vbNewLine
        If (SendData(cmdMessage)) Then
            Return ErrorList.SendError
        End If
        Dim ReceivedString = PollingReceiveData(2500)
        If (ReceivedString <> Frequency1 & "," & Frequency2 & "," & Frequency3 & "," & Power1 & "," & Power2 & "," & Power3) Then
            Return ErrorList.ReceiveError
        End If

        Return ErrorList.NonError
    End Function
#End Region

#Region "모터 값 읽기 (Read Button)"
    ''' <summary>
    ''' ALTO paints the front-panel box txbFPBox red, not the motor box. LOW_PROD and LDM return
    ''' silently, and any other mode shows a wrong-path message.
    ''' </summary>
    Private Sub btnMtRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMtRead.Click
        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC : DUALSONIC_MtRead()
            Case ModeList.MAXIMUM, ModeList.EFFECT : MAXIMUM_MtRead()
            Case ModeList.ALTO : txbFPBox.Text = "ERROR" : txbFPBox.BackColor = Color.Red : txbFPBox.Refresh()
            Case ModeList.LOW_PROD, ModeList.LDM : Exit Sub
            Case Else : MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
        End Select
    End Sub

    ''' <summary>
    ''' Shared by the read routines and by MoterWrtieStart, so a write also shows RUNNING before its
    ''' input is validated.
    ''' </summary>
    Private Sub MoterReadStart()
        txbMtBox.Visible = True
        txbMtBox.Text = "RUNNING"
        txbMtBox.BackColor = Color.GreenYellow
        txbMtBox.Refresh()
    End Sub

#Region "DUALSONIC 1500만샷 카트리지 - 모터 (Read Button)"
    ''' <summary>
    ''' Reads use "[sbfrontsen]" with no argument; the write routine sends the same command with a
    ''' value. Only the reply "False" counts as a failure, and any other reply is copied into
    ''' txbMotor unchanged.
    ''' </summary>
    Private Sub DUALSONIC_MtRead()
        Dim ReturnResult As Short = 0
        Try
            MoterReadStart()

            tmpCmdMessage = "frontsen"
            cmdMessage = "[sb" & tmpCmdMessage & "]"
            If (SendData(cmdMessage)) Then
                ReturnResult = ErrorList.SendError
                GoTo ErrorCheck
            End If
            Dim ReceivedString As String = PollingReceiveData(1500)
            If (ReceivedString = "False") Then
                ReturnResult = ErrorList.ReceiveError
                GoTo ErrorCheck
            End If

            txbMotor.Text = ReceivedString

            txbMtBox.Text = "SUCCESS"
            txbMtBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("출력 진행 도중 에러 발생!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorCheck
        End Try

        GoTo ExitFunc
ErrorCheck:
        txbMtBox.Text = "ERROR" & Str(ReturnResult)
        txbMtBox.BackColor = Color.Red
ExitFunc:
        txbMtBox.Refresh()
    End Sub
#End Region

#Region "MAXIMUM 1500만샷 카트리지 & MAXIMUM 1000만샷 카트리지 - 모터 (Read Button)"
    ''' <summary>
    ''' MoterRead returns either the device's full five-field reply or an error code converted to a
    ''' string, and the Select Case picks out the error codes.
    ''' </summary>
    Private Sub MAXIMUM_MtRead()
        Dim ReturnResult As Short = 0
        Try
            MoterReadStart()

            Dim RevString As String = MoterRead()
            Select Case RevString
                Case ErrorList.SendError, ErrorList.ReceiveError
                    ReturnResult = RevString
                    GoTo ErrorCheck
            End Select

            ' Only the first comma field is shown, so "3,0,0,0,0" displays "3". MoterRead has
            ' already ensured that a comma is present.
            txbMotor.Text = Mid(RevString, 1, InStr(1, RevString, ",") - 1)

            txbMtBox.Text = "SUCCESS"
            txbMtBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorCheck
        End Try

        GoTo ExitFunc
ErrorCheck:
        txbMtBox.Text = "ERROR" & Str(ReturnResult)
        txbMtBox.BackColor = Color.Red
ExitFunc:
        txbMtBox.Refresh()
    End Sub

    ''' <summary>
    ''' Sends "[setmotor]" with no arguments to read the setting and accepts only a reply with
    ''' exactly five comma-separated fields (UBound 4). Anything else, including an empty reply,
    ''' becomes ReceiveError.
    ''' </summary>
    Private Function MoterRead() As String
        tmpCmdMessage = "setmotor"
        cmdMessage = "[" & tmpCmdMessage & "]"
        If (SendData(cmdMessage)) Then
            Return ErrorList.SendError
        End If
        Dim ReceiveString = PollingReceiveData(1000)
        Dim tmpLine() As String = Split(ReceiveString, ",")
        If (UBound(tmpLine) = 4) Then
            Return ReceiveString
        End If
        Return ErrorList.ReceiveError
    End Function
#End Region

#End Region

#Region "모터 값 쓰기 (Set Button)"
    ''' <summary>
    ''' ALTO exits silently here. LOW_PROD and LDM have no case of their own, so they fall into Case
    ''' Else and show the wrong-path message.
    ''' </summary>
    Private Sub btnMtWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMtWrite.Click
        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC : DUALSONIC_MtWrite()
            Case ModeList.MAXIMUM, ModeList.EFFECT : MAXIMUM_MtWrite()
            Case ModeList.ALTO : Exit Sub
            Case Else : MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
        End Select
    End Sub

    ''' <summary>
    ''' Returns True to reject the input: blank text after removing spaces, or a Val outside -5..5.
    ''' For example, "6" is rejected and "-5" is accepted, while "abc" evaluates to 0 and passes.
    ''' </summary>
    Private Function MoterWrtieStart() As Boolean
        MoterReadStart()

        If (txbMotor.Text.Replace(" ", "") = "") Then
            MsgBox("빈 칸이 존재합니다.", MsgBoxStyle.Exclamation, FormName)
            Return True
        End If
        If (Val(txbMotor.Text) > 5) Or (Val(txbMotor.Text) < -5) Then
            MsgBox("모터 범위값을 벗어났습니다.", MsgBoxStyle.Exclamation, FormName)
            Return True
        End If

        Return False
    End Function

#Region "DUALSONIC 1500만샷 카트리지 - 모터 (Set Button)"
    ''' <summary>
    ''' Sends the motor text as typed, e.g. "[sbfrontsen 3]". Only a "False" reply fails, and this
    ''' path never writes to the database.
    ''' </summary>
    Private Sub DUALSONIC_MtWrite()
        Dim ReturnResult As Short = 0
        Try

            If (MoterWrtieStart()) Then
                ReturnResult = ErrorList.LimitCheckError
                GoTo ErrorCheck
            End If

            tmpCmdMessage = "frontsen"
            cmdMessage = "[sb" & tmpCmdMessage & " " & txbMotor.Text & "]"
            If (SendData(cmdMessage)) Then
                ReturnResult = ErrorList.SendError
                GoTo ErrorCheck
            End If
            Dim ReceivedString As String = PollingReceiveData(1500)
            If (ReceivedString = "False") Then
                ReturnResult = ErrorList.ReceiveError
                GoTo ErrorCheck
            End If

            txbMtBox.Text = "SUCCESS"
            txbMtBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorCheck
        End Try

        GoTo ExitFunc
ErrorCheck:
        txbMtBox.Text = "ERROR" & Str(ReturnResult)
        txbMtBox.BackColor = Color.Red
ExitFunc:
        txbMtBox.Refresh()
    End Sub
#End Region

#Region "MAXIMUM 1500만샷 & MAXIMUM 1000만샷 - 모터 (Set Button)"
    Private Sub MAXIMUM_MtWrite()
        Dim ReturnResult As Short = 0
        Try

            If (MoterWrtieStart()) Then
                ReturnResult = ErrorList.LimitCheckError
                GoTo ErrorCheck
            End If

            ' Converting Val to Integer rounds to the nearest even value on .5, so "2.5" becomes 2
            ' and "3.5" becomes 4.
            Dim SetPulse As Integer = Val(txbMotor.Text)

            ' MoterSetting returns NonError as a string on success, so only the two error codes
            ' stop the routine here.
            Dim RevString As String = MoterSetting(SetPulse)
            Select Case RevString
                Case ErrorList.SendError, ErrorList.ReceiveError
                    ReturnResult = RevString
                    GoTo ErrorCheck
            End Select

            If (ckbDBUse.Checked) Then
                Dim SerialNumber As String = TDNameLoad()
                If ((SerialNumber = Str(ErrorList.SendError)) Or (SerialNumber = Str(ErrorList.ReceiveError))) Then
                    MsgBox("TD 시리얼 번호를 확인할 수 없습니다. 저장하고자 하는 Serial 번호를 먼저 입력하여 주십시오.", MsgBoxStyle.Exclamation, FormName)
                    ReturnResult = SerialNumber
                    GoTo ErrorCheck
                End If
                Dim bCheck As Boolean = TDNameDBLoad(SerialNumber)
                If (bCheck = False) Then
                    MsgBox("TD 시리얼 번호가 데이터베이스에 등록되어 있지 않습니다.", MsgBoxStyle.Critical, FormName)
                    ReturnResult = ErrorList.ReceiveError
                    GoTo ErrorCheck
                End If
                ' The database stores the rounded pulse that was sent to the device.
                DBCmd = "UPDATE " & UseCartridgeTbl & " SET Ct_Motor_Lv = '" & SetPulse & "' WHERE PV_SN = '" & MySqlHelper.EscapeString(If(SerialNumber, "")) & "'"
                DBCommand(DBCmd)
            End If

            txbMtBox.Text = "SUCCESS"
            txbMtBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorCheck
        End Try

        GoTo ExitFunc
ErrorCheck:
        txbMtBox.Text = "ERROR" & Str(ReturnResult)
        txbMtBox.BackColor = Color.Red
ExitFunc:
        txbMtBox.Refresh()
    End Sub

    ''' <summary>
    ''' Sends the pulse followed by four zero fields and succeeds only on the exact echo
    ''' "pulse,0,0,0,0". For example, -3 sends "[setmotor -3,0,0,0,0]" and expects "-3,0,0,0,0".
    ''' </summary>
    Private Function MoterSetting(ByVal SetPulse As Integer) As String
        tmpCmdMessage = "setmotor"
        cmdMessage = "[" & tmpCmdMessage & " " & SetPulse & ",0,0,0,0]"
        If (SendData(cmdMessage)) Then
            Return ErrorList.SendError
        End If
        Dim ReceivedString = PollingReceiveData(1000)
        If (ReceivedString = SetPulse & ",0,0,0,0") Then
            Return ErrorList.NonError
        End If
        Return ErrorList.ReceiveError
    End Function
#End Region

#End Region

#Region "샷 수 읽기 (Read Button)"
    ''' <summary>
    ''' LOW_PROD and LDM share the MAXIMUM shot path. ALTO paints txbFPBox red instead of the shot
    ''' box.
    ''' </summary>
    Private Sub btnShRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShRead.Click
        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC : DUALSONIC_ShotRead()
            Case ModeList.MAXIMUM, ModeList.EFFECT, ModeList.LOW_PROD, ModeList.LDM : MAXIMUM_ShotRead()
            Case ModeList.ALTO : txbFPBox.Text = "ERROR" : txbFPBox.BackColor = Color.Red : txbFPBox.Refresh()
            Case Else : MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
        End Select
    End Sub

    Private Sub ShotReadStart()
        txbShotBox.Visible = True
        txbShotBox.Text = "RUNNING"
        txbShotBox.BackColor = Color.GreenYellow
        txbShotBox.Refresh()
    End Sub

#Region "DUALSONIC 1500만샷 카트리지 - 샷 수 (Read Button)"
    ''' <summary>
    ''' Reads the used count into txbShot, then the maximum into txbMaxShot. If the second command
    ''' fails, txbShot keeps the value already read.
    ''' </summary>
    Private Sub DUALSONIC_ShotRead()
        Dim ReturnResult As Short = 0
        Try

            ShotReadStart()

            'CT 사용 횟수 읽기
            tmpCmdMessage = "rshotcnt"
            cmdMessage = "[sb" & tmpCmdMessage & "]"
            If (SendData(cmdMessage)) Then
                ReturnResult = ErrorList.SendError
                GoTo ErrorCheck
            End If
            Dim ReceivedString As String = PollingReceiveData(1500)
            If (ReceivedString = "False") Then
                ReturnResult = ErrorList.ReceiveError
                GoTo ErrorCheck
            End If
            txbShot.Text = ReceivedString

            'Max CT 사용 횟수
            tmpCmdMessage = "tshotcnt"
            cmdMessage = "[sb" & tmpCmdMessage & "]"
            If (SendData(cmdMessage)) Then
                ReturnResult = ErrorList.SendError
                GoTo ErrorCheck
            End If
            ReceivedString = PollingReceiveData(1500)
            If (ReceivedString = "False") Then
                ReturnResult = ErrorList.ReceiveError
                GoTo ErrorCheck
            End If
            txbMaxShot.Text = ReceivedString

            txbShotBox.Text = "SUCCESS"
            txbShotBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorCheck
        End Try

        GoTo ExitFunc
ErrorCheck:
        txbShotBox.Text = "ERROR" & Str(ReturnResult)
        txbShotBox.BackColor = Color.Red
ExitFunc:
        txbShotBox.Refresh()
    End Sub
#End Region

#Region "MAXIMUM 1500만샷 카트리지 & MAXIMUM 3000만샷 카트리지 & MAXIMUM 1000만샷 카트리지 & IR250 - (Read Button)"
    ''' <summary>
    ''' Skipped, with the "not applicable" text shown in green, when neither the HIFU flag nor the
    ''' LDM flag is "Y". This path fills only txbShot and leaves txbMaxShot untouched.
    ''' </summary>
    Private Sub MAXIMUM_ShotRead()
        Dim ReturnResult As Short = 0
        Try

            ShotReadStart()

            If (SelectedModelInfo.HifuUseYn <> "Y") And (SelectedModelInfo.LdmUseYn <> "Y") Then
                txbShotBox.Text = "해당안됨"
                txbShotBox.BackColor = Color.Green
                GoTo ExitFunc
            End If

            Dim ReceivedString As String = ShotReadFunc()
            Select Case ReceivedString
                Case ErrorList.SendError, ErrorList.ReceiveError
                    ReturnResult = ReceivedString
                    GoTo ErrorCheck
            End Select
            txbShot.Text = ReceivedString

            txbShotBox.Text = "SUCCESS"
            txbShotBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorCheck
        End Try

        GoTo ExitFunc
ErrorCheck:
        txbShotBox.Text = "ERROR" & Str(ReturnResult)
        txbShotBox.BackColor = Color.Red
ExitFunc:
        txbShotBox.Refresh()
    End Sub

    ''' <summary>
    ''' Sends "[shotconf]" followed by a newline and returns the reply unchanged if IsNumeric
    ''' accepts it; any non-numeric reply becomes ReceiveError.
    ''' </summary>
    Private Function ShotReadFunc() As String
        tmpCmdMessage = "shotconf"
        cmdMessage = "[" & tmpCmdMessage & "]" & vbNewLine
        If (SendData(cmdMessage)) Then
            Return ErrorList.SendError
        End If
        Dim ReceivedString As String = PollingReceiveData(1000)
        If (Not IsNumeric(ReceivedString)) Then
            Return ErrorList.ReceiveError
        End If

        Return ReceivedString
    End Function
#End Region

#End Region

#Region "샷 수 쓰기 (Set Button)"
    ''' <summary>
    ''' LOW_PROD and LDM go to the MAXIMUM write routine, while ALTO returns without any message.
    ''' </summary>
    Private Sub btnShWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShWrite.Click
        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC : DUALSONIC_ShotWrite()
            Case ModeList.MAXIMUM, ModeList.EFFECT, ModeList.LOW_PROD, ModeList.LDM : MAXIMUM_ShotWrtie()
            Case ModeList.ALTO : Exit Sub
            Case Else : MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
        End Select
    End Sub

    ''' <summary>
    ''' Returns True to reject the input when either shot field is blank after removing spaces. It
    ''' does not check here whether the text is numeric.
    ''' </summary>
    Private Function ShotWriteStart() As Boolean
        ShotReadStart()

        If (txbShot.Text.Replace(" ", "") = "") Or (txbMaxShot.Text.Replace(" ", "") = "") Then
            MsgBox("빈 칸이 존재합니다.", MsgBoxStyle.Exclamation, FormName)
            Return True
        End If

        Return False
    End Function
#End Region

End Class
