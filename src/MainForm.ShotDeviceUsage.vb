' Sends text commands to an attached device from the main form and shows each outcome in a status
' text box. It covers writing shot counts, authentication, reading and writing the device
' configuration, and reading, resetting and writing usage data. Each operation marks its box
' RUNNING, builds a command in the shared tmpCmdMessage and cmdMessage fields, and sends it with
' SendData, where a True result means the send failed. It then waits on PollingReceiveData,
' treating "False" as a receive failure and, for writes, anything other than "success" as a result
' error. Read replies are five comma-separated fields, and the matching writes send the same five
' fields in the same order.
Imports MySql.Data.MySqlClient

Partial Public Class MainForm
    Inherits Form

#Region "DUALSONIC"

    ''' <summary>
    ''' Writes the current shot count and then the maximum shot count to a DUALSONIC device, one
    ''' command and one reply for each. The two writes are not atomic: if the maximum write fails,
    ''' the current count has already been accepted by the device.
    ''' </summary>
    Private Sub DUALSONIC_ShotWrite()

        ' Stays 0 when the Catch block sends control to ErrorPart, so an unexpected exception
        ' shows as error code 0.
        Dim errCode As Int16 = 0

        Try

            ' ShotWriteStart returns True to signal a problem, so a True result aborts as a data
            ' error before anything is sent.
            If ShotWriteStart() Then
                errCode = ErrorList.DataError
                GoTo ErrorPart
            End If

            ' Val reads a leading number and gives 0 for empty or non-numeric text, so blank
            ' fields pass this check as 0 > 0 being false.
            If Val(txbShot.Text) > Val(txbMaxShot.Text) Then
                MsgBox("현재 샷 수가 전체 샷 수보다 큽니다.", MsgBoxStyle.Exclamation, FormName)
                errCode = ErrorList.DataError
                GoTo ErrorPart
            End If

            tmpCmdMessage = "rshotcnt"
            ' The frame is the bracketed "[sb" prefix, then the command name, a space and the
            ' argument. The raw textbox text is sent, not the Val result used in the comparison
            ' above.
            cmdMessage = "[sb" & tmpCmdMessage & " " & txbShot.Text & "]"

            If SendData(cmdMessage) Then
                errCode = ErrorList.SendError
                GoTo ErrorPart
            End If

            Dim recivedData As String

            ' A 1500 ms wait is used for these short acknowledgements; the device must answer with
            ' exactly "success" to continue.
            recivedData = PollingReceiveData(1500)

            If recivedData = "False" Then
                errCode = ErrorList.ReceiveError
                GoTo ErrorPart
            ElseIf recivedData <> "success" Then
                errCode = ErrorList.ResultError
                GoTo ErrorPart
            End If

            ' Sent only after the current-count write was acknowledged.
            tmpCmdMessage = "tshotcnt"
            cmdMessage = "[sb" & tmpCmdMessage & " " & txbMaxShot.Text & "]"

            If SendData(cmdMessage) Then
                errCode = ErrorList.SendError
                GoTo ErrorPart
            End If

            recivedData = PollingReceiveData(1500)

            If recivedData = "False" Then
                errCode = ErrorList.ReceiveError
                GoTo ErrorPart
            ElseIf recivedData <> "success" Then
                errCode = ErrorList.ResultError
                GoTo ErrorPart
            End If

            ' Reached only when both writes were acknowledged; the GoTo below then skips the error
            ' labelling.
            txbShotBox.Text = "SUCCESS"
            txbShotBox.BackColor = Color.Green
        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorPart
        End Try

        ' GoTo QuitPart skips ErrorPart on success. ErrorPart has no jump of its own and falls
        ' through into QuitPart, so Refresh runs on every path.
        GoTo QuitPart

ErrorPart:
        ' Str places a leading space before a non-negative number, so the box reads ERROR, a
        ' space, then the code.
        txbShotBox.Text = "ERROR" + Str(errCode)
        txbShotBox.BackColor = Color.Red

QuitPart:
        ' Refresh repaints the box at once instead of waiting for the message loop.
        txbShotBox.Refresh()
    End Sub
#End Region

#Region "MAXIMUM_USING_MODE"
    ''' <summary>
    ''' MAXIMUM-mode shot write: sends the shot count with shotconf. When database use is checked,
    ''' it also stores the same count against the device's serial in the cartridge table.
    ''' </summary>
    Private Sub MAXIMUM_ShotWrtie()
        Dim errCode As Int16 = 0
        Dim MxUseTbl As String

        ' LDM models keep their cartridge rows in a separate table; the choice here decides which
        ' table the UPDATE below targets.
        If SelectedModelInfo.LdmUseYn = "Y" Then
            MxUseTbl = UseLDMCartridgeTbl
        Else
            MxUseTbl = UseCartridgeTbl
        End If


        Try
            ' The return value is not checked here, unlike in the DUALSONIC path, so this call
            ' only prepares the status display.
            ShotWriteStart()

            '고주파 사용이 아닐 경우
            If SelectedModelInfo.HifuUseYn <> "Y" And SelectedModelInfo.LdmUseYn <> "Y" Then
                ' Models using neither HIFU nor LDM are reported green as not applicable, and
                ' nothing is sent or stored.
                txbShotBox.Text = "해당안됨"
                txbShotBox.BackColor = Color.Green
                GoTo QuitPart
            End If

            ' Val yields a Double that VB rounds to the Integer parameter, so a fractional entry
            ' such as 12.6 is sent as 13.
            Dim Process As String = ShotWriteFunc(Val(txbShot.Text))

            If Process = Str(ErrorList.SendError) Or Process = Str(ErrorList.ReceiveError) Then
                errCode = Process
                GoTo ErrorPart
            End If

            ' The database step runs only after the device accepted the count, so a device failure
            ' never changes the stored value.
            If ckbDBUse.Checked = True Then

                Dim PvSn As String
                ' Reads the serial from the device; an error code returned in place of a serial
                ' stops the update.
                PvSn = TDNameLoad()

                If PvSn = Str(ErrorList.SendError) Or PvSn = Str(ErrorList.ReceiveError) Then
                    MsgBox("TD 시리얼 번호를 확인할 수 없습니다. 저장하고자 하는 Serial 번호를 먼저 입력하여 주십시오.", MsgBoxStyle.Exclamation, FormName)
                    errCode = PvSn
                    GoTo ErrorPart
                End If

                ' Guards the UPDATE: without a registered row the statement would match nothing,
                ' so that case is reported as an error instead.
                Dim TDDBLoad As Boolean = TDNameDBLoad(PvSn)
                If TDDBLoad = False Then
                    MsgBox("TD 시리얼 번호가 데이터베이스에 등록되어 있지 않습니다.", MsgBoxStyle.Critical, FormName)
                    errCode = ErrorList.ReceiveError
                    GoTo ErrorPart
                End If

                ' The stored value is the Val result sent to the device. The row is matched on
                ' the serial read back from the device, and TDNameDBLoad must have found it above.
                DBCmd = "UPDATE " + MxUseTbl + " SET Ct_Remain_ShotCnt = '" + CStr(CInt(Val(txbShot.Text))) + "' WHERE PV_SN = '" + MySqlHelper.EscapeString(If(PvSn, String.Empty)) + "'"

                ' The outcome of DBCommand is not inspected here, so SUCCESS below reflects the
                ' device write and that the update was issued.
                DBCommand(DBCmd)
            End If

            txbShotBox.Text = "SUCCESS"
            txbShotBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorPart
        End Try

        ' Same label layout as the other operations: success skips ErrorPart, and both labels end
        ' in the Refresh under QuitPart.
        GoTo QuitPart
ErrorPart:
        txbShotBox.Text = "ERROR" + Str(errCode)
        txbShotBox.BackColor = Color.Red

QuitPart:
        txbShotBox.Refresh()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Sends shotconf without the "sb" prefix and with a trailing CRLF, unlike the other commands
    ''' in this file. Success requires the device to echo the same number back within 1000 ms. The
    ''' ErrorList values are returned converted to String.
    ''' </summary>
    Private Function ShotWriteFunc(ShotData As Integer) As String
        tmpCmdMessage = "shotconf"
        cmdMessage = "[" & tmpCmdMessage & " " & ShotData & "]" & vbCrLf

        If SendData(cmdMessage) Then
            Return ErrorList.SendError
        End If

        Dim recivedData As String
        recivedData = PollingReceiveData(1000)

        ' An exact string match: a reply with extra characters or a different number counts as a
        ' receive error.
        If recivedData = CStr(ShotData) Then
            Return ErrorList.NonError
        Else
            Return ErrorList.ReceiveError
        End If
    End Function
#End Region

#Region "DEVICE_AUTHOR"
    ''' <summary>
    ''' Device authentication is only defined for DUALSONIC mode; any other mode shows a wrong-path
    ''' message and does nothing.
    ''' </summary>
    Private Sub btnDvAuth_Click(sender As Object, e As EventArgs) Handles btnDvAuth.Click
        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC
                DUALSONIC_DevAuth()
            Case Else
                MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Shows the authentication box in its RUNNING state before the exchange starts.
    ''' </summary>
    Private Sub DevAuthStart()
        txbDvAuthBox.Visible = True
        txbDvAuthBox.Text = "RUNNING"
        txbDvAuthBox.BackColor = Color.GreenYellow
        txbDvAuthBox.Refresh()
    End Sub

#Region "DUALSONIC"
    ''' <summary>
    ''' Sends mainauth and expects "success"; it uses the same RUNNING, SUCCESS and ERROR labelling
    ''' pattern as the shot write.
    ''' </summary>
    Private Sub DUALSONIC_DevAuth()
        Dim errCode As Int16 = 0

        Try
            DevAuthStart()

            tmpCmdMessage = "mainauth"
            cmdMessage = "[sb" & tmpCmdMessage & "]"

            If SendData(cmdMessage) Then
                errCode = ErrorList.SendError
                GoTo ErrorPart
            End If

            Dim ReceivedData As String

            ' Authentication gets a 10000 ms wait, much longer than the 1500 ms used for the other
            ' sb commands.
            ReceivedData = PollingReceiveData(10000)

            If ReceivedData = "False" Then
                errCode = ErrorList.ReceiveError
                GoTo ErrorPart
            ElseIf ReceivedData <> "success" Then
                errCode = ErrorList.ResultError
                GoTo ErrorPart
            End If

            txbDvAuthBox.Text = "SUCCESS"
            txbDvAuthBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorPart
        End Try

        GoTo QuitPart

ErrorPart:
        txbDvAuthBox.Text = "ERROR" + Str(errCode)
        txbDvAuthBox.BackColor = Color.Red

QuitPart:
        txbDvAuthBox.Refresh()
    End Sub
#End Region
#End Region

#Region "DEVICE_READ"
    ''' <summary>
    ''' Configuration reads are only defined for DUALSONIC mode; any other mode shows a wrong-path
    ''' message.
    ''' </summary>
    Private Sub btnDvRead_Click(sender As Object, e As EventArgs) Handles btnDvRead.Click
        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC
                DUALSONIC_DevRead()
            Case Else
                MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Also called by DevWriteStart, so reads and writes share the same status box.
    ''' </summary>
    Private Sub DevReadStart()
        txbDvInfoBox.Visible = True
        txbDvInfoBox.Text = "RUNNING"
        txbDvInfoBox.BackColor = Color.GreenYellow
        txbDvInfoBox.Refresh()
    End Sub

    ''' <summary>
    ''' Reads the device configuration with rdstconf and spreads the five reply fields over the
    ''' device code, serial, number, abroad and agency controls.
    ''' </summary>
    Private Sub DUALSONIC_DevRead()
        Dim errCode As Int16 = 0

        Try
            DevReadStart()

            tmpCmdMessage = "rdstconf"
            cmdMessage = "[sb" & tmpCmdMessage & "]"

            If SendData(cmdMessage) Then
                errCode = ErrorList.SendError
                GoTo ErrorPart
            End If

            Dim ReceivedData As String

            ' Only "False" is rejected here; any other text goes on to the field-count check.
            ReceivedData = PollingReceiveData(1500)

            If ReceivedData = "False" Then
                errCode = ErrorList.ReceiveError
                GoTo ErrorPart
            End If

            ' Split returning upper bound 4 means exactly five fields, that is four commas. Fewer
            ' or more are reported as a data error before any control is changed.
            If UBound(Split(ReceivedData, ",")) <> 4 Then
                errCode = ErrorList.DataError
                GoTo ErrorPart
            End If

            ' Each pair of lines takes the text before the first comma, then drops that field and
            ' its comma. For example, "A,B,C,D,E" becomes "B,C,D,E" after the first pair.
            txbDvCode.Text = Mid(ReceivedData, 1, InStr(ReceivedData, ",") - 1)
            ReceivedData = Mid(ReceivedData, InStr(ReceivedData, ",") + 1, ReceivedData.Length)

            Dim SN As String = Mid(ReceivedData, 1, InStr(ReceivedData, ",") - 1)
            ReceivedData = Mid(ReceivedData, InStr(ReceivedData, ",") + 1, ReceivedData.Length)

            Dim DvNumber As String = Mid(ReceivedData, 1, InStr(ReceivedData, ",") - 1)
            ReceivedData = Mid(ReceivedData, InStr(ReceivedData, ",") + 1, ReceivedData.Length)

            ' After four fields are removed, only the agency field remains and it has no comma.
            txbDvAbroad.Text = Mid(ReceivedData, 1, InStr(ReceivedData, ",") - 1)
            ReceivedData = Mid(ReceivedData, InStr(ReceivedData, ",") + 1, ReceivedData.Length)
            ' InStr returns 0 on the comma-free remainder, so Mid starts at position 1 and takes
            ' the whole agency text.
            txbDvAgency.Text = Mid(ReceivedData, InStr(ReceivedData, ",") + 1, ReceivedData.Length)

            ' The first two serial characters fill the year and the next two fill the month.
            nudDvYear.Text = Mid(SN, 1, 2)
            nudDvMonth.Text = Mid(SN, 3, 2)

            ' Substring throws if SN is shorter than 10 characters; the Catch then reports error
            ' 0.
            Dim FirstSection As String = SN.Substring(0, 4)
            Dim SecondSection As String = SN.Substring(4, 3)
            Dim ThirdSection As String = SN.Substring(7, 3) ' 7~9사이 : 000~999 숫자
            ' Swaps the two 3-digit groups. For example, "2403123456" gives "2403" & "456" & "123"
            ' = "2403456123", and the device number is prefixed to that.
            Dim NumberSection As String = FirstSection & ThirdSection & SecondSection

            txbDvNumber.Text = DvNumber & NumberSection
            ' Characters 5 to 10 of the serial, the same span as SecondSection and ThirdSection in
            ' their original order.
            nudDvSerial.Text = Mid(SN, 5, 6)

            txbDvInfoBox.Text = "SUCCESS"
            txbDvInfoBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorPart
        End Try

        GoTo QuitPart

ErrorPart:
        txbDvInfoBox.Text = "ERROR" + Str(errCode)
        txbDvInfoBox.BackColor = Color.Red

QuitPart:
        txbDvInfoBox.Refresh()

    End Sub
#End Region

#Region "DEVICE_WRITE"
    ''' <summary>
    ''' Configuration writes are only defined for DUALSONIC mode; any other mode shows a wrong-path
    ''' message.
    ''' </summary>
    Private Sub btnDvWrite_Click(sender As Object, e As EventArgs) Handles btnDvWrite.Click
        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC
                DUALSONIC_DevWrite()
            Case Else
                MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Returns True when a required field is blank, so True means "do not send".
    ''' </summary>
    Private Function DevWriteStart() As Boolean
        ' Sets the shared info box to RUNNING before validation.
        DevReadStart()

        ' An empty device code is replaced by a default before the blank check, so the code field
        ' alone never fails validation.
        If txbDvCode.Text = String.Empty Then
            txbDvCode.Text = "jomt"
        End If

        ' Removing spaces makes all-space entries count as blank.
        If txbDvCode.Text.Replace(" ", "") = "" Or
            nudDvYear.Text.Replace(" ", "") = "" Or
            nudDvMonth.Text.Replace(" ", "") = "" Or
            nudDvSerial.Text.Replace(" ", "") = "" Or
            txbDvAbroad.Text.Replace(" ", "") = "" Or
            txbDvAgency.Text.Replace(" ", "") = "" Then

            MsgBox("빈 칸이 존재합니다.", MsgBoxStyle.Exclamation, FormName)

            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Writes the device configuration with wrstconf in the same five-field order that rdstconf
    ''' returns.
    ''' </summary>
    Private Sub DUALSONIC_DevWrite()
        Dim errCode As Int16 = 0

        Try
            Dim DevWErrCheck As Boolean

            ' Validation failure skips the send and shows a data error.
            DevWErrCheck = DevWriteStart()

            If DevWErrCheck Then
                errCode = ErrorList.DataError
                GoTo ErrorPart
            End If

            Dim Monthdata As String = MonthSetting(nudDvMonth.Value.ToString)
            Dim serial As String = nudDvYear.Value & Monthdata & SerialNumSetting(nudDvSerial.Value)
            ' The device number is not taken from the form but built from the selected model's
            ' Code with "0" appended.
            Dim DvNumber As String = SelectedModelInfo.Code & "0"

            tmpCmdMessage = "wrstconf"
            ' The user-entered code, abroad and agency texts are inserted as they are, separated
            ' by commas, so a comma inside one of them would change the field count.
            cmdMessage = "[sb" & tmpCmdMessage & " " & txbDvCode.Text & "," & serial & "," & DvNumber & "," & txbDvAbroad.Text & "," & txbDvAgency.Text & "]"

            If SendData(cmdMessage) Then
                errCode = ErrorList.SendError
                GoTo ErrorPart
            End If

            Dim ReceivedData As String
            ReceivedData = PollingReceiveData(1500)

            If ReceivedData = "False" Then
                errCode = ErrorList.ReceiveError
                GoTo ErrorPart
            ElseIf ReceivedData <> "success" Then
                errCode = ErrorList.ResultError
                GoTo ErrorPart
            End If

            txbDvInfoBox.Text = "SUCCESS"
            txbDvInfoBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorPart
        End Try

        GoTo QuitPart

ErrorPart:
        txbDvInfoBox.Text = "ERROR" + Str(errCode)
        txbDvInfoBox.BackColor = Color.Red

QuitPart:
        txbDvInfoBox.Refresh()
    End Sub
#End Region

#Region "USING_DATA"
#Region "READY_READ"
    ''' <summary>
    ''' Reads usage data with rdstinfo: total time, ready time, face count, eye count and error
    ''' value. The two times are shown as day, hour, minute and second fields.
    ''' </summary>
    Private Sub btnDuReady_Click(sender As Object, e As EventArgs) Handles btnDuReady.Click

        Dim errCode As Int16 = 0

        Try
            DuReadyStart()

            ' Requests the same five-field layout that btnDuWrite_Click and the reset write back.
            tmpCmdMessage = "rdstinfo"
            cmdMessage = "[sb" & tmpCmdMessage & "]"

            If SendData(cmdMessage) Then
                errCode = ErrorList.SendError
                GoTo ErrorPart
            End If

            Dim ReceivedData As String

            ReceivedData = PollingReceiveData(1500)

            If ReceivedData = "False" Then
                errCode = ErrorList.ReceiveError
                GoTo ErrorPart
            End If

            ' Exactly five comma-separated fields are required, as in the configuration read.
            If UBound(Split(ReceivedData, ",")) <> 4 Then
                errCode = ErrorList.DataError
                GoTo ErrorPart
            End If

            ' The first field is the total time. Val on its text feeds a ULong, so a negative or
            ' non-numeric value becomes 0 or raises an exception that is caught below.
            Dim totalMls As ULong = Val(Mid(ReceivedData, 1, InStr(ReceivedData, ",") - 1))
            ReceivedData = Mid(ReceivedData, InStr(ReceivedData, ",") + 1, ReceivedData.Length)

            ' Dividing gives a Double that is rounded, not truncated, when stored back into the
            ' ULong.
            totalMls = totalMls / OneSecond
            ' Integer division gives whole days; the Mod steps below take what is left for hours,
            ' minutes and seconds, each truncated.
            Dim totalDay As Integer = (totalMls \ OneDay)
            Dim totalHour As Int16 = Convert.ToInt16(Math.Truncate((totalMls Mod OneDay) / OneHour))
            Dim totalMin As Int16 = Convert.ToInt16(Math.Truncate((totalMls Mod OneHour) / OneMinute))
            Dim totalSec As Int16 = Convert.ToInt16(Math.Truncate(totalMls Mod OneMinute))

            txbDuFullDay.Text = totalDay

            ' Values below 10 get a leading zero, so 5 shows as "05". Days are not padded.
            If totalHour < 10 Then
                txbDuFullHour.Text = "0" & totalHour
            Else
                txbDuFullHour.Text = totalHour
            End If

            If totalMin < 10 Then
                txbDuFullMin.Text = "0" & totalMin
            Else
                txbDuFullMin.Text = totalMin
            End If

            If totalSec < 10 Then
                txbDuFullSec.Text = "0" & totalSec
            Else
                txbDuFullSec.Text = totalSec
            End If

            ' The second field is the ready time, broken down in the same way as the total time.
            totalMls = Val(Mid(ReceivedData, 1, InStr(ReceivedData, ",") - 1))
            ReceivedData = Mid(ReceivedData, InStr(ReceivedData, ",") + 1, ReceivedData.Length)

            totalMls = totalMls / OneSecond
            totalDay = (totalMls \ OneDay)
            totalHour = Convert.ToInt16(Math.Truncate((totalMls Mod OneDay) / OneHour))
            totalMin = Convert.ToInt16(Math.Truncate((totalMls Mod OneHour) / OneMinute))
            totalSec = Convert.ToInt16(Math.Truncate(totalMls Mod OneMinute))

            txbDuReadyDay.Text = totalDay

            If totalHour < 10 Then
                txbDuReadyHour.Text = "0" & totalHour
            Else
                txbDuReadyHour.Text = totalHour
            End If

            If totalMin < 10 Then
                txbDuReadyMin.Text = "0" & totalMin
            Else
                txbDuReadyMin.Text = totalMin
            End If

            If totalSec < 10 Then
                txbDuReadySec.Text = "0" & totalSec
            Else
                txbDuReadySec.Text = totalSec
            End If

            ' Face and eye counts pass through Val, so non-numeric text shows as 0.
            txbDuFace.Text = Val(Mid(ReceivedData, 1, InStr(ReceivedData, ",") - 1))
            ReceivedData = Mid(ReceivedData, InStr(ReceivedData, ",") + 1, ReceivedData.Length)
            txbDuEye.Text = Val(Mid(ReceivedData, 1, InStr(ReceivedData, ",") - 1))
            ReceivedData = Mid(ReceivedData, InStr(ReceivedData, ",") + 1, ReceivedData.Length)
            ' The last field has no comma left, so InStr gives 0 and the whole remainder becomes
            ' the error text.
            txbDuError.Text = Mid(ReceivedData, InStr(ReceivedData, ",") + 1, ReceivedData.Length)

            txbDuUseBox.Text = "SUCCESS"
            txbDuUseBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorPart
        End Try

        GoTo QuitPart

ErrorPart:
        txbDuUseBox.Text = "ERROR" + Str(errCode)
        txbDuUseBox.BackColor = Color.Red

QuitPart:
        txbDuUseBox.Refresh()

    End Sub

    ''' <summary>
    ''' Shared by the read, reset and write handlers for the usage box.
    ''' </summary>
    Private Sub DuReadyStart()
        txbDuUseBox.Visible = True
        txbDuUseBox.Text = "RUNNING"
        txbDuUseBox.BackColor = Color.GreenYellow
        txbDuUseBox.Refresh()
    End Sub
#End Region

#Region "RESET"
    ''' <summary>
    ''' Resets the usage data by writing all five fields as zero, after the user confirms.
    ''' </summary>
    Private Sub btnDuRest_Click(sender As Object, e As EventArgs) Handles btnDuReset.Click
        Dim errCode As Int16 = 0

        Try
            DuReadyStart()

            ' Only OK sends the reset. Cancel and a caught exception both fall through to
            ' ErrorPart with errCode still 0.
            If MsgBox("한 번 초기화된 사용 기록은 되돌릴 수 없습니다." &
                      vbCrLf & "정말 초기화 하시겠습니까?", MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, FormName) = MsgBoxResult.Ok Then

                tmpCmdMessage = "wrstinfo"
                ' Five zeros, one for each usage field.
                cmdMessage = "[sb" & tmpCmdMessage & " 0,0,0,0,0]"

                If SendData(cmdMessage) Then
                    errCode = ErrorList.SendError
                    GoTo ErrorPart
                End If

                Dim ReceivedData As String
                ReceivedData = PollingReceiveData(1500)

                If ReceivedData = "False" Then
                    errCode = ErrorList.ReceiveError
                    GoTo ErrorPart
                ElseIf ReceivedData <> "success" Then
                    errCode = ErrorList.ResultError
                    GoTo ErrorPart
                End If

                txbDuUseBox.Text = "SUCCESS"
                txbDuUseBox.BackColor = Color.Green
                GoTo QuitPart
            End If

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
        End Try

' There is no GoTo QuitPart before this label, so every path except a successful reset ends here.
ErrorPart:
        txbDuUseBox.Text = "ERROR" + Str(errCode)
        txbDuUseBox.BackColor = Color.Red

QuitPart:
        txbDuUseBox.Refresh()

    End Sub
#End Region

#Region "DUALSONIC_WRITE"
    ''' <summary>
    ''' Writes the usage fields edited on the form back to the device with wrstinfo.
    ''' </summary>
    Private Sub btnDuWrite_Click(sender As Object, e As EventArgs) Handles btnDuWrite.Click
        Dim errCode As Int16 = 0

        Try
            DuReadyStart()
            ' Converts the day, hour, minute and second fields back into the five-field text.
            Dim WriteData As String = ParseDualsonicWriteData()

            tmpCmdMessage = "wrstinfo"
            cmdMessage = "[sb" & tmpCmdMessage & " " & WriteData & "]"

            If SendData(cmdMessage) Then
                errCode = ErrorList.SendError
                GoTo ErrorPart
            End If

            Dim ReceivedData As String
            ReceivedData = PollingReceiveData(1500)

            If ReceivedData = "False" Then
                errCode = ErrorList.ReceiveError
                GoTo ErrorPart
            ElseIf ReceivedData <> "success" Then
                errCode = ErrorList.ResultError
                GoTo ErrorPart
            End If

            txbDuUseBox.Text = "SUCCESS"
            txbDuUseBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ErrorPart
        End Try

        GoTo QuitPart
ErrorPart:
        ' Labels failures "Error" where the other operations use "ERROR".
        txbDuUseBox.Text = "Error" + Str(errCode)
        txbDuUseBox.BackColor = Color.Red

QuitPart:
        txbDuUseBox.Refresh()
    End Sub

#Region "MY_METHOD"
    ''' <summary>
    ''' The reverse of the usage read: each time becomes whole seconds from its four fields and is
    ''' then scaled by OneSecond. The result is joined with face, eye and error into
    ''' "total,ready,face,eye,errors".
    ''' </summary>
    Private Function ParseDualsonicWriteData() As String
        Dim totalMls As ULong
        ' Val turns empty fields into 0, so blank boxes add nothing to the total.
        Dim totalDay As Integer = Val(txbDuFullDay.Text)
        Dim totalHour As Integer = Val(txbDuFullHour.Text)
        Dim totalMin As Integer = Val(txbDuFullMin.Text)
        Dim totalSec As Integer = Val(txbDuFullSec.Text)

        ' For example, 1 day, 02:03:04 gives 86400 + 7200 + 180 + 4 = 93784 seconds. A negative
        ' sum cannot be stored in the ULong and throws, which the caller's Catch reports.
        totalMls = totalDay * 86400L + totalHour * 3600L + totalMin * 60L + totalSec
        totalMls = totalMls * OneSecond

        Dim ReadyMls As ULong

        Dim readyDay As Integer = Val(txbDuReadyDay.Text)
        Dim readyHour As Integer = Val(txbDuReadyHour.Text)
        Dim readyMin As Integer = Val(txbDuReadyMin.Text)
        Dim readySec As Integer = Val(txbDuReadySec.Text)

        ReadyMls = readyDay * 86400L + readyHour * 3600L + readyMin * 60L + readySec
        ReadyMls = ReadyMls * OneSecond

        Dim Face As String = txbDuFace.Text.Trim
        Dim Eye As String = txbDuEye.Text.Trim
        Dim Errors As String = txbDuError.Text.Trim

        ' Face, eye and error are sent as trimmed text without numeric checks.
        Return totalMls.ToString & "," & ReadyMls.ToString & "," & Face & "," & Eye & "," & Errors
    End Function
#End Region
#End Region

#End Region

#Region "DATA_UPLOAD"

    ''' <summary>
    ''' Puts the MAXIMUM all-data box into its RUNNING state.
    ''' </summary>
    Private Sub MAXIMUM_All_ReadStart()

        txbMxAllBox.Visible = True
        txbMxAllBox.Text = "RUNNING"
        txbMxAllBox.BackColor = Color.GreenYellow
        txbMxAllBox.Refresh()
    End Sub

#Region "MAXIMUM_USING_MODE"

    ''' <summary>
    ''' Full usage reads are only defined for MAXIMUM mode; any other mode shows a wrong-path
    ''' message.
    ''' </summary>
    Private Sub btnMxAllRead_Click(sender As Object, e As EventArgs) Handles btnMxAllRead.Click
        Select Case FormSetting.SelectModeType
            Case ModeList.MAXIMUM
                MAXIMUM_UseReadFunc()
            Case Else
                MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
                Exit Sub
        End Select
    End Sub

#End Region

#End Region

End Class
