' Reads and writes cartridge settings on a connected device for the main form: the abroad and
' agency area fields, the TD serial, and frequency and power. Each button handler dispatches on
' FormSetting.SelectModeType to a DUALSONIC routine or a shared routine, and LDM gets its own
' frequency/power routine. Each worker first paints a status box RUNNING through a *Start helper,
' then sends bracketed text commands with SendData and reads replies with PollingReceiveData or a
' reader helper. Helpers signal failure by returning Str of an ErrorList code, which callers
' compare against and convert back into Errcode. Failures jump to an ErrorHandler label that
' paints the box red, success paints it green, and every command build overwrites the shared
' tmpCmdMessage and cmdMessage fields.
Imports MySql.Data.MySqlClient

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fetches the device info record through ReadInfo and fills the abroad and agency boxes from
    ''' it, choosing field positions by record length.
    ''' </summary>
    Private Sub MAXIMUM_AreaReadFunc()
        Dim Errcode As Short

        Try
            Call AreaReadStart()

            Dim ReadData = ReadInfo()

            ' ReadInfo reports failure by returning Str of an ErrorList code, so the reply is
            ' compared with that same Str form; assigning it to the Short Errcode converts the
            ' text back to the number.
            If ReadData = Str(ErrorList.SendError) Or ReadData = Str(ErrorList.ReceiveError) Then

                Errcode = ReadData

                GoTo ErrorHandler

            End If

            Dim STRING_LIST = ReadData.Split(",")

            ' A 7-field record holds abroad and agency in fields 5 and 6. Any other length is read
            ' as the shorter layout with them in fields 3 and 4, e.g. "a,b,c,KR,X1" gives abroad
            ' KR and agency X1. A record with fewer than 5 fields raises an index exception, which
            ' the Catch handles.
            If STRING_LIST.Length = 7 Then

                txbAbroad.Text = STRING_LIST(5)
                txbAgency.Text = STRING_LIST(6)

            Else

                txbAbroad.Text = STRING_LIST(3)
                txbAgency.Text = STRING_LIST(4)

            End If

            txbAreaBox.Text = "SUCCESS"
            txbAreaBox.BackColor = Color.Green

        Catch ex As Exception

            MsgBox("출력 진행 도중 에러 발생!" & vbCrLf & ex.Message, vbCritical, FormName)

            GoTo ErrorHandler
        End Try

        ' Reached only on success; Exit Sub keeps the green result from being overwritten by the
        ' ErrorHandler block below.
        txbAreaBox.Refresh()
        Exit Sub

' Shared failure path. Str puts a leading space before a non-negative code, and Errcode is still 0
' when an exception arrives here, so that case shows "ERROR 0".
ErrorHandler:
        txbAreaBox.Text = "ERROR" & Str(Errcode)
        txbAreaBox.BackColor = Color.Red
        txbAreaBox.Refresh()
    End Sub

    ''' <summary>
    ''' Shows the running state, then returns True to reject the write when either area box is
    ''' empty, and False when both have text. Whitespace-only text counts as filled here, unlike in
    ''' the TD and frequency checks.
    ''' </summary>
    Private Function AreaWriteStart() As Boolean

        Call AreaReadStart()

        If txbAbroad.Text = String.Empty Or txbAgency.Text = String.Empty Then

            MsgBox("빈 칸이 존재합니다.", vbExclamation, FormName)

            AreaWriteStart = True

        Else

            AreaWriteStart = False

        End If

    End Function

    ''' <summary>
    ''' Area writes go to DUALSONIC_AreaWriteFunc in that mode and to MAXIMUM_AreaWriteFunc in the
    ''' five listed modes; any other mode only shows an error message.
    ''' </summary>
    Private Sub btnArWrite_Click(sender As Object, e As EventArgs) Handles btnArWrite.Click

        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC
                Call DUALSONIC_AreaWriteFunc()
            Case ModeList.MAXIMUM, ModeList.ALTO, ModeList.EFFECT, ModeList.LOW_PROD, ModeList.LDM
                Call MAXIMUM_AreaWriteFunc()
            Case Else
                MsgBox("잘못된 경로입니다.", vbCritical, FormName)
        End Select

    End Sub
    ''' <summary>
    ''' Writes abroad and then agency as two separate sb-prefixed commands, each needing a reply of
    ''' exactly "success". If the first succeeds and the second fails, the new abroad value stays on
    ''' the device.
    ''' </summary>
    Private Sub DUALSONIC_AreaWriteFunc()
        Dim Errcode As Short

        Try

            If AreaWriteStart() = True Then

                Errcode = ErrorList.DataError

                GoTo ErrorHandler

            End If


            tmpCmdMessage = "ctabroad"
            ' Built as "[sbctabroad <value>]" with no trailing CR/LF, unlike the commands built by
            ' TDDataWrtie and FPDataRead.
            cmdMessage = "[sb" & tmpCmdMessage & " " & txbAbroad.Text & "]"

            If SendData(cmdMessage) Then
                Errcode = ErrorList.SendError
                GoTo ErrorHandler
            End If

            Dim ReadData = PollingReceiveData(1500)

            ' "False" from PollingReceiveData marks no reply (ReceiveError); any other text than
            ' "success" is a reply the device did not accept (ResultError).
            If ReadData = "False" Then
                Errcode = ErrorList.ReceiveError
                GoTo ErrorHandler
            ElseIf ReadData <> "success" Then
                Errcode = ErrorList.ResultError
                GoTo ErrorHandler
            End If

            tmpCmdMessage = "ctagency"
            cmdMessage = "[sb" & tmpCmdMessage & " " & txbAgency.Text & "]"

            If SendData(cmdMessage) Then
                Errcode = ErrorList.SendError
                GoTo ErrorHandler
            End If

            ReadData = PollingReceiveData(1500)

            If ReadData = "False" Then
                Errcode = ErrorList.ReceiveError
                GoTo ErrorHandler
            ElseIf ReadData <> "success" Then
                Errcode = ErrorList.ResultError
                GoTo ErrorHandler
            End If

            txbAreaBox.Text = "SUCCESS"
            txbAreaBox.BackColor = Color.Green

        Catch ex As Exception

            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, vbCritical, FormName)

            GoTo ErrorHandler
        End Try

        txbAreaBox.Refresh()
        Exit Sub

ErrorHandler:
        txbAreaBox.Text = "ERROR" & Str(Errcode)
        txbAreaBox.BackColor = Color.Red
        txbAreaBox.Refresh()

    End Sub
    ''' <summary>
    ''' Re-reads the current info record so its leading fields can be sent back unchanged with the
    ''' new abroad and agency values. When the DB checkbox is ticked, it then mirrors the two values
    ''' into the database row for the TD serial.
    ''' </summary>
    Private Sub MAXIMUM_AreaWriteFunc()
        Dim Errcode As Short

        Try

            If AreaWriteStart() = True Then

                Errcode = ErrorList.DataError

                GoTo ErrorHandler

            End If

            Dim ReadData = ReadInfo()

            If ReadData = Str(ErrorList.SendError) Or ReadData = Str(ErrorList.ReceiveError) Then
                Errcode = ReadData
                GoTo ErrorHandler
            End If

            Dim STRING_LIST = ReadData.Split(",")

            ' Record length picks the write helper. A 7-field record passes its first five fields
            ' to OptimumInfoWrite; any other length passes its first three to MAXInfoWrite. Each
            ' call adds the edited abroad and agency text.
            If STRING_LIST.Length = 7 Then

                ReadData = OptimumInfoWrite(STRING_LIST(0), STRING_LIST(1), STRING_LIST(2), STRING_LIST(3), STRING_LIST(4), txbAbroad.Text, txbAgency.Text)

            Else

                ReadData = MAXInfoWrite(STRING_LIST(0), STRING_LIST(1), STRING_LIST(2), txbAbroad.Text, txbAgency.Text)

            End If

            ' Here the reply is compared directly with the ErrorList values rather than with their
            ' Str text.
            If ReadData = ErrorList.SendError Or ReadData = ErrorList.ReceiveError Then
                Errcode = ReadData
                GoTo ErrorHandler
            End If

            ' The database step runs only after the device write has succeeded, so a database
            ' failure leaves the device already updated.
            If ckbDBUse.Checked = True Then


                Dim TDSN As String = TDNameLoad()

                If TDSN = Str(ErrorList.SendError) Or TDSN = Str(ErrorList.ReceiveError) Then

                    MsgBox("TD 시리얼 번호를 확인할 수 없습니다. 저장하고자 하는 Serial 번호를 먼저 입력하여 주십시오.", vbExclamation, FormName)

                    Errcode = TDSN
                    GoTo ErrorHandler
                End If

                ' The serial must already exist in the database; a False lookup is reported as
                ' ReceiveError.
                Dim CheckSelectDB As Boolean = TDNameDBLoad(TDSN)

                If CheckSelectDB = False Then

                    MsgBox("TD 시리얼 번호가 데이터베이스에 등록되어 있지 않습니다.", vbCritical, FormName)

                    Errcode = ErrorList.ReceiveError

                    GoTo ErrorHandler
                End If

                ' Table choice: a model whose TDUseYn is not "Y" uses NonCartridgeTbl, a TD model
                ' with LdmUseYn "Y" uses UseLDMCartridgeTbl, and any other TD model keeps
                ' UseCartridgeTbl.
                Dim CartTbl As String = MySqlMoudule.UseCartridgeTbl

                If Not SelectedModelInfo.TDUseYn = "Y" Then
                    CartTbl = MySqlMoudule.NonCartridgeTbl
                ElseIf SelectedModelInfo.LdmUseYn = "Y" Then
                    CartTbl = MySqlMoudule.UseLDMCartridgeTbl
                End If


                ' Both box values are trimmed, and all three values pass through
                ' MySqlHelper.EscapeString before being quoted. The row is matched on PV_SN equal
                ' to the serial read from the device, not the one typed in the form.
                DBCmd = "UPDATE " & CartTbl & " SET Ct_Abroad = '" & MySqlHelper.EscapeString(Me.txbAbroad.Text.Trim) & "', Ct_Agency = '" & MySqlHelper.EscapeString(Me.txbAgency.Text.Trim) & "' WHERE PV_SN = '" & MySqlHelper.EscapeString(TDSN) & "'"
                DBCommand(DBCmd)
            End If

            txbAreaBox.Text = "SUCCESS"
            txbAreaBox.BackColor = Color.Green

        Catch ex As Exception

            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, vbCritical, FormName)

            GoTo ErrorHandler
        End Try

        txbAreaBox.Refresh()
        Exit Sub

ErrorHandler:
        txbAreaBox.Text = "ERROR" & Str(Errcode)
        txbAreaBox.BackColor = Color.Red
        txbAreaBox.Refresh()
    End Sub

    Private Sub btnTdRead_Click(sender As Object, e As EventArgs) Handles btnTdRead.Click

        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC
                Call DUALSONIC_TDReadFunc()
            Case ModeList.MAXIMUM, ModeList.ALTO, ModeList.EFFECT, ModeList.LOW_PROD, ModeList.LDM
                Call MAXIMUM_TDReadFunc()
            Case Else
                MsgBox("잘못된 경로입니다.", vbCritical, FormName)
        End Select

    End Sub

    ''' <summary>
    ''' Refresh forces the RUNNING state to paint before the blocking device calls that follow.
    ''' </summary>
    Private Sub TDReadStart()

        txbTDBox.Visible = True

        txbTDBox.Text = "RUNNING"
        txbTDBox.BackColor = Color.GreenYellow
        txbTDBox.Refresh()

    End Sub

    Private Sub DUALSONIC_TDReadFunc()
        Dim Errcode As Short

        Try
            Call TDReadStart()

            MsgBox("현재 기능 없음")

            txbTDBox.Text = "기능없음"
            txbTDBox.BackColor = Color.Red

        Catch ex As Exception

            MsgBox("출력 진행 도중 에러 발생!" & vbCrLf & ex.Message, vbCritical, FormName)

            GoTo ErrorHandler
        End Try

        txbTDBox.Refresh()
        Exit Sub

ErrorHandler:
        txbTDBox.Text = "ERROR" & Str(Errcode)
        txbTDBox.BackColor = Color.Red
        txbTDBox.Refresh()
    End Sub

    ''' <summary>
    ''' Reads the TD serial from the device and shows it only when its length equals TDNameSize; a
    ''' reply of any other length becomes DataError and leaves the serial box unchanged.
    ''' </summary>
    Private Sub MAXIMUM_TDReadFunc()
        Dim Errcode As Short

        Try
            Call TDReadStart()

            Dim ReadData = TDNameLoad()

            If ReadData = Str(ErrorList.SendError) Or ReadData = Str(ErrorList.ReceiveError) Then

                Errcode = ReadData

                GoTo ErrorHandler

            ElseIf ReadData.Length <> TDNameSize Then
                Errcode = ErrorList.DataError

                GoTo ErrorHandler

            Else

                txbTDSerial.Text = ReadData
                txbTDBox.Text = "SUCCESS"
                txbTDBox.BackColor = Color.Green

            End If

        Catch ex As Exception

            MsgBox("출력 진행 도중 에러 발생!" & vbCrLf & ex.Message, vbCritical, FormName)

            GoTo ErrorHandler
        End Try

        txbTDBox.Refresh()
        Exit Sub

ErrorHandler:
        txbTDBox.Text = "ERROR" & Str(Errcode)
        txbTDBox.BackColor = Color.Red
        txbTDBox.Refresh()
    End Sub

    ''' <summary>
    ''' Returns True to reject the entry when the serial box holds only spaces or when its length
    ''' differs from TDNameSize. The length is measured on the untrimmed text, so leading or
    ''' trailing spaces count toward it.
    ''' </summary>
    Private Function TDWriteStart() As Boolean
        Call TDReadStart()
        If txbTDSerial.Text.Replace(" ", "") = "" Then
            MsgBox("빈 칸이 존재합니다.", vbExclamation, FormName)
            TDWriteStart = True
            Exit Function
        ElseIf txbTDSerial.Text.Length <> TDNameSize Then
            MsgBox("TD 규격에 맞지 않는 데이터 입니다.(10자)", vbExclamation, FormName)
            TDWriteStart = True
            Exit Function

        End If
        TDWriteStart = False

    End Function

    Private Sub btnTdWrite_Click(sender As Object, e As EventArgs) Handles btnTdWrite.Click

        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC
                Call DUALSONIC_TDWrtieFunc()
            Case ModeList.MAXIMUM, ModeList.ALTO, ModeList.EFFECT, ModeList.LOW_PROD, ModeList.LDM
                Call MAXIMUM_TDWrtieFunc()
            Case Else
                MsgBox("잘못된 경로입니다.", vbCritical, FormName)
        End Select

    End Sub
    Private Sub DUALSONIC_TDWrtieFunc()
        Dim Errcode As Short

        Try

            If TDWriteStart() Then
                Errcode = ErrorList.DataError
                GoTo ErrorHandler
            End If

            MsgBox("해당 기능 없음")

            txbTDBox.Text = "SUCCESS"
            txbTDBox.BackColor = Color.Green

        Catch ex As Exception

            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, vbCritical, FormName)

            GoTo ErrorHandler
        End Try

        txbTDBox.Refresh()
        Exit Sub

ErrorHandler:
        txbTDBox.Text = "ERROR" & Str(Errcode)
        txbTDBox.BackColor = Color.Red
        txbTDBox.Refresh()
    End Sub

    ''' <summary>
    ''' Validates the serial box, then sends it through TDDataWrtie, which returns the echoed serial
    ''' on success or an ErrorList sentinel string on failure.
    ''' </summary>
    Private Sub MAXIMUM_TDWrtieFunc()
        Dim Errcode As Short

        Try

            If TDWriteStart() Then
                Errcode = ErrorList.DataError
                GoTo ErrorHandler
            End If

            Dim ReadData = TDDataWrtie(txbTDSerial.Text)

            If ReadData = Str(ErrorList.SendError) Or ReadData = Str(ErrorList.ReceiveError) Then

                Errcode = ReadData
                GoTo ErrorHandler

            End If

            txbTDBox.Text = "SUCCESS"
            txbTDBox.BackColor = Color.Green

        Catch ex As Exception

            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, vbCritical, FormName)

            GoTo ErrorHandler
        End Try

        txbTDBox.Refresh()
        Exit Sub

ErrorHandler:
        txbTDBox.Text = "ERROR" & Str(Errcode)
        txbTDBox.BackColor = Color.Red
        txbTDBox.Refresh()
    End Sub

    ''' <summary>
    ''' Sends "[settdsn &lt;serial&gt;]" plus CR/LF, or setldmsn for models with LdmUseYn "Y". The
    ''' write counts as confirmed only when the device echoes the serial unchanged or in lower case,
    ''' so saving "AB12345678" accepts an echo of "ab12345678". Any other reply, including "False",
    ''' returns Str(ReceiveError).
    ''' </summary>
    Private Function TDDataWrtie(ByVal SaveData As String) As String
        tmpCmdMessage = "settdsn"

        If SelectedModelInfo.LdmUseYn = "Y" Then
            tmpCmdMessage = "setldmsn"
        End If

        cmdMessage = "[" & tmpCmdMessage & " " & SaveData & "]" & vbCrLf
        If SendData(cmdMessage) Then Return Str(ErrorList.SendError)
        Dim ReadData = PollingReceiveData(1500)
        If ReadData = SaveData.ToLower Or ReadData = SaveData Then
            TDDataWrtie = ReadData

        Else
            TDDataWrtie = Str(ErrorList.ReceiveError)
        End If
    End Function

    ''' <summary>
    ''' The normal and LDM read buttons share this handler, and routing depends only on the mode,
    ''' not on which button was pressed. ALTO is marked ERROR with no code and without contacting
    ''' the device.
    ''' </summary>
    Private Sub btnFPRead_Click(sender As Object, e As EventArgs) Handles btnFPRead.Click, btnLDMFPRead.Click

        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC
                Call DUALSONIC_FPReadFunc()
            Case ModeList.MAXIMUM, ModeList.EFFECT, ModeList.LOW_PROD
                Call MAXIMUM_FPReadFunc()
            Case ModeList.LDM
                Call LDM_FPReadFunc()
            Case ModeList.ALTO
                txbFPBox.Text = "ERROR"
                txbFPBox.BackColor = Color.Red
                txbFPBox.Refresh()
            Case Else
                MsgBox("잘못된 경로입니다.", vbCritical, FormName)
        End Select

    End Sub

    ''' <summary>
    ''' Picks the LDM status box or the normal one from the model's LdmUseYn flag and paints it
    ''' RUNNING.
    ''' </summary>
    Private Sub FPReadStart()
        If SelectedModelInfo.LdmUseYn = "Y" Then

            txbLDMFPBox.Visible = True

            txbLDMFPBox.Text = "RUNNING"
            txbLDMFPBox.BackColor = Color.GreenYellow
            txbLDMFPBox.Refresh()

        Else

            txbFPBox.Visible = True

            txbFPBox.Text = "RUNNING"
            txbFPBox.BackColor = Color.GreenYellow
            txbFPBox.Refresh()

        End If
    End Sub

    Private Sub DUALSONIC_FPReadFunc()
        Dim Errcode As Short

        Try
            Call FPReadStart()

            tmpCmdMessage = "cartfreq"
            cmdMessage = "[sb" & tmpCmdMessage & "]"

            If SendData(cmdMessage) Then
                Errcode = ErrorList.SendError
                GoTo ErrorHandler
            End If

            Dim ReadData = PollingReceiveData(1500)

            If ReadData = "False" Then
                Errcode = ErrorList.ReceiveError
                GoTo ErrorHandler
            End If

            ' The frequency reply is shown as received, with no range or format check.
            txbFreq.Text = ReadData

            tmpCmdMessage = "ctpower"
            cmdMessage = "[sb" & tmpCmdMessage & "]"

            If SendData(cmdMessage) Then
                Errcode = ErrorList.SendError
                GoTo ErrorHandler
            End If

            ReadData = PollingReceiveData(1500)

            If ReadData = "False" Then
                Errcode = ErrorList.ReceiveError
                GoTo ErrorHandler
            End If

            ' Power arrives as a whole number in hundredths, so a reply of "25" shows as 0.25; Val
            ' turns non-numeric text into 0.
            txbPower.Text = Val(ReadData) / 100

            txbFPBox.Text = "SUCCESS"
            txbFPBox.BackColor = Color.Green

        Catch ex As Exception

            MsgBox("출력 진행 도중 에러 발생!" & vbCrLf & ex.Message, vbCritical, FormName)

            GoTo ErrorHandler
        End Try

        txbFPBox.Refresh()
        Exit Sub

ErrorHandler:
        txbFPBox.Text = "ERROR" & Str(Errcode)
        txbFPBox.BackColor = Color.Red
        txbFPBox.Refresh()
    End Sub

    Private Sub MAXIMUM_FPReadFunc()
        Dim Errcode As Short

        Try
            Call FPReadStart()

            ' A model without HifuUseYn "Y" skips the device read and shows a not-applicable
            ' message in green.
            If SelectedModelInfo.HifuUseYn <> "Y" Then
                txbFPBox.Text = "해당안됨"
                txbFPBox.BackColor = Color.Green
            Else

                Dim ReadData = FPDataRead()

                If ReadData = Str(ErrorList.SendError) Or ReadData = Str(ErrorList.ReceiveError) Then
                    Errcode = ReadData
                    GoTo ErrorHandler
                End If

                ' The reply is "freq,power". For "6950,25", InStr finds the comma at 5, the
                ' frequency is characters 1–4 ("6950"), and the power is everything after the
                ' comma: 25 / 100 = 0.25.
                txbFreq.Text = Mid(ReadData, 1, InStr(ReadData, ",") - 1)
                txbPower.Text = Val(Mid(ReadData, InStr(ReadData, ",") + 1, ReadData.Length)) / 100

                txbFPBox.Text = "SUCCESS"
                txbFPBox.BackColor = Color.Green

            End If
        Catch ex As Exception

            MsgBox("출력 진행 도중 에러 발생!" & vbCrLf & ex.Message, vbCritical, FormName)

            GoTo ErrorHandler
        End Try

        txbFPBox.Refresh()
        Exit Sub

ErrorHandler:
        txbFPBox.Text = "ERROR" & Str(Errcode)
        txbFPBox.BackColor = Color.Red
        txbFPBox.Refresh()
    End Sub

    Private Sub LDM_FPReadFunc()
        Dim Errcode As Short

        Try
            Call FPReadStart()


            Dim ReadData = LDMFPDataRead()

            If ReadData = Str(ErrorList.SendError) Or ReadData = Str(ErrorList.ReceiveError) Then
                Errcode = ReadData
                GoTo ErrorHandler
            End If

            ' The reply lists three frequencies followed by three powers, so field i pairs with
            ' field i+3. The loop bound Min(Length-4, 2) keeps i+3 inside the array: with 6 fields
            ' i runs 0..2, and with 5 fields only 0..1, leaving the third cartridge's boxes with
            ' their old text.
            Dim tmpData = ReadData.Split(",")
            ' txbFreq and txbPower are the first cartridge here and are also the only boxes the
            ' other modes and FPWrtieStart use.
            Dim CartFreq() As TextBox = {txbFreq, txbFreq2, txbFreq3}
            Dim CartPower() As TextBox = {txbPower, txbPower2, txbPower3}

            For i = 0 To Math.Min(tmpData.Length - 4, CartFreq.Length - 1)
                CartFreq(i).Text = tmpData(i)
                CartPower(i).Text = (Val(tmpData(i + 3)) / 100).ToString
            Next

            txbLDMFPBox.Text = "SUCCESS"
            txbLDMFPBox.BackColor = Color.Green

        Catch ex As Exception

            MsgBox("출력 진행 도중 에러 발생!" & vbCrLf & ex.Message, vbCritical, FormName)

            GoTo ErrorHandler
        End Try

        txbLDMFPBox.Refresh()
        Exit Sub

ErrorHandler:
        txbLDMFPBox.Text = "ERROR" & Str(Errcode)
        txbLDMFPBox.BackColor = Color.Red
        txbLDMFPBox.Refresh()
    End Sub

    ''' <summary>
    ''' Sends "[settdcnf]" and accepts any reply containing a comma as the frequency,power pair. A
    ''' reply without a comma, including "False", becomes Str(ReceiveError). It polls with 500
    ''' rather than the 1500 used elsewhere in this class.
    ''' </summary>
    Private Function FPDataRead() As String
        tmpCmdMessage = "settdcnf"
        cmdMessage = "[" & tmpCmdMessage & "]" & vbCrLf

        If SendData(cmdMessage) Then Return Str(ErrorList.SendError)

        Dim ReadData = PollingReceiveData(500)

        If InStr(1, ReadData, ",") > 0 Then
            FPDataRead = ReadData
        Else
            FPDataRead = Str(ErrorList.ReceiveError)
        End If
    End Function

    ''' <summary>
    ''' Same exchange as FPDataRead but with the setldmcnf command; LDM_FPReadFunc splits the reply
    ''' into per-cartridge fields.
    ''' </summary>
    Private Function LDMFPDataRead() As String
        tmpCmdMessage = "setldmcnf"
        cmdMessage = "[" & tmpCmdMessage & "]" & vbCrLf

        If SendData(cmdMessage) Then Return Str(ErrorList.SendError)

        Dim ReadData = PollingReceiveData(500)

        If InStr(1, ReadData, ",") > 0 Then
            LDMFPDataRead = ReadData
        Else
            LDMFPDataRead = Str(ErrorList.ReceiveError)
        End If
    End Function

    ''' <summary>
    ''' ALTO selects an empty case, so pressing write in that mode does nothing, not even a message.
    ''' </summary>
    Private Sub btnFPWrite_Click(sender As Object, e As EventArgs) Handles btnFPWrite.Click, btnLDMFPWrite.Click

        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC
                Call DUALSONIC_FPWriteFunc()
            Case ModeList.MAXIMUM, ModeList.EFFECT, ModeList.LOW_PROD
                Call MAXIMUM_FPWriteFunc()
            Case ModeList.LDM
                Call LDM_FPWriteFunc()
            Case ModeList.ALTO

            Case Else
                MsgBox("잘못된 경로입니다.", vbCritical, FormName)
        End Select

    End Sub

    ''' <summary>
    ''' Returns True to reject blank frequency or power, a frequency outside 6700–7200, or a power
    ''' outside -0.5 to 0.5. Only the first cartridge's boxes are checked. "6950" with "0.25"
    ''' passes, while "7300" fails the first range test and returns before power is examined.
    ''' </summary>
    Private Function FPWrtieStart() As Boolean
        Call FPReadStart()

        If txbFreq.Text.Replace(" ", "") = "" Or txbPower.Text.Replace(" ", "") = "" Then
            MsgBox("빈 칸이 존재합니다.", vbExclamation, FormName)
            FPWrtieStart = True
        Else

            If Val(txbFreq.Text) < 6700 Or Val(txbFreq.Text) > 7200 Then
                MsgBox("주파수 범위에 어긋나는 값입니다.(6700 ~ 7200)", vbExclamation, FormName)
                FPWrtieStart = True
                Exit Function
            End If

            ' Val reads only the leading numeric part, so "0.3x" is checked as 0.3 and non-numeric
            ' text is checked as 0, which lies inside the range.
            If CSng(Val(txbPower.Text)) < -0.5 Or CSng(Val(txbPower.Text)) > 0.5 Then
                MsgBox("파워 범위에 어긋나는 값입니다.(-0.5 ~ 0.5)", vbExclamation, FormName)
                FPWrtieStart = True
                Exit Function
            End If

            FPWrtieStart = False

        End If

    End Function

End Class
