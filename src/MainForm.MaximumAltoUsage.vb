' Queries and resets usage counters on the connected device and shows the results on the form.
' Each button handler first checks the selected mode. A read routine then marks its status box,
' sends a bracketed text command through SendData, takes the comma-separated reply from
' PollingReceiveData and fills day, hour, minute, second and count text boxes. The rdsinfo query
' functions and the wrsinfo4 writer share one send, poll and field-count sequence, and each
' returns either the raw reply or an ErrorList code string, so every caller compares against
' SendError and ReceiveError before parsing. Each routine ends by painting its status box either
' green SUCCESS or red Error with a code.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


#Region "Maximum Plus and Pro Use Method Code"

#Region "Maximum Plus and Pro Use Method Common Part"

#Region "전체 조회 관련 함수"

    ''' <summary>
    ''' Reads the first field of the rdsinfo4 reply as a duration and the first two fields of the
    ''' rdsinfo5 reply as counts, and shows them in the txbMxAll boxes. Each query's error check
    ''' must pass before its reply is parsed.
    ''' </summary>
    Private Sub MAXIMUM_UseReadFunc()
        ' Stays 0 when a parse step throws, so the box then reads "Error 0". Otherwise it holds
        ' the ErrorList code string converted to Short. Str puts a leading space before
        ' non-negative numbers.
        Dim IntErrCode As Short = 0           'Integer형 에러 변수

        Try
            MAXIMUM_All_ReadStart()
            Dim strTestAll As String = RunTimeSearch()     'Run Time를 구하는 함수를 실행

            'Error가 나오면
            If strTestAll = ErrorList.SendError Or strTestAll = ErrorList.ReceiveError Then
                ' The reply string holds an ErrorList code here, and it is implicitly converted to
                ' Short for display.
                IntErrCode = strTestAll
                GoTo LoadError
            End If


            ' The value takes the text before the first comma. Val reads its leading number,
            ' giving 0 if there is none. The result is divided by OneSecond, and CULng rounds to
            ' nearest with halves going to the even value: with OneSecond of 1000, 2500 gives 2
            ' and 3500 gives 4. A negative value overflows CULng and lands in the Catch.
            Dim LondSystemTime As ULong

            'Convert Long형을 이용해서 숫자가 아닌 문자입력과 아스키코드를 숫자로 변환(양수에 0)
            LondSystemTime = CULng(Val(Mid(strTestAll, 1, InStr(strTestAll, ",", CompareMethod.Binary) - 1)) / OneSecond)      'ms->s로 환산및 Ulong형 변환

            ' The seconds are split by OneDay, OneHour and OneMinute. If these hold 86400, 3600
            ' and 60, then 93784 s gives 1 day; 93784 Mod 86400 = 7384, so 2 h; 93784 Mod 3600 =
            ' 184, so 3 min; 93784 Mod 60 = 4 s.
            Dim IntDay As Integer                     'Integer형 변수(변환하기 위해)
            Dim ShortHour As Short
            Dim ShortMin As Short
            Dim ShortSec As Short

            ' Integer division keeps whole days only. Assigning a count beyond Integer range
            ' throws OverflowException, which the Catch reports.
            IntDay = LondSystemTime \ OneDay                         '나눗셈 후 소숫점이 나오는 문제로 \연산대입
            ShortHour = Convert.ToInt16(Math.Truncate((LondSystemTime Mod OneDay) / OneHour))
            ShortMin = Convert.ToInt16(Math.Truncate((LondSystemTime Mod OneHour) / OneMinute))
            ShortSec = Convert.ToInt16(Math.Truncate((LondSystemTime Mod OneMinute)))

            txbMxAllDay.Text = IntDay
            ' Hour, minute and second are padded to two digits, so 3 becomes "03". The day count
            ' is shown unpadded.
            If ShortHour < 10 Then
                txbMxAllHour.Text = "0" & ShortHour
            Else
                txbMxAllHour.Text = ShortHour
            End If
            If ShortMin < 10 Then
                txbMxAllMin.Text = "0" & ShortMin
            Else
                txbMxAllMin.Text = ShortMin
            End If
            If ShortSec < 10 Then
                txbMxAllSec.Text = "0" & ShortSec
            Else
                txbMxAllSec.Text = ShortSec
            End If

            ' strTestAll is reused for the rdsinfo5 reply, because the run-time reply is no longer
            ' needed after the time boxes are filled.
            strTestAll = ShotErrSearch()   'Shot과 Err 측정function 실행

            If strTestAll = ErrorList.SendError Or strTestAll = ErrorList.ReceiveError Then
                IntErrCode = strTestAll
                GoTo LoadError
            End If

            ' The first field is shown as the shot count. The string is then cut after the first
            ' comma, so the next Mid/InStr reads the second field as the error count. Both are
            ' copied as received text, not converted to numbers.
            txbMxAllShot.Text = Mid(strTestAll, 1, InStr(strTestAll, ",", CompareMethod.Binary) - 1)
            strTestAll = Mid(strTestAll, InStr(strTestAll, ",", CompareMethod.Binary) + 1, strTestAll.Length)
            txbMxAllErr.Text = Mid(strTestAll, 1, InStr(strTestAll, ",", CompareMethod.Binary) - 1)

            ' Reached only when both queries passed their checks and every parse step succeeded.
            txbMxAllBox.Text = "SUCCESS"
            txbMxAllBox.BackColor = Color.Green

        Catch ex As Exception
            ' On an exception, the message box shows the exception text. The status box then shows
            ' Error with code 0 unless an ErrorList code was set first.
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo LoadError
        End Try
        ' Success skips the red error display. Both paths meet at LoadEnd, so the box is repainted
        ' immediately.
        GoTo LoadEnd
LoadError:
        txbMxAllBox.Text = "Error" & Str(IntErrCode)
        txbMxAllBox.BackColor = Color.Red
LoadEnd:
        txbMxAllBox.Refresh()
    End Sub

    'Runtime 값을 구하는 함수.
    Private Function RunTimeSearch() As String

        ' tmpCmdMessage and cmdMessage are not local, so every query or write overwrites the
        ' values left by the previous one.
        tmpCmdMessage = "rdsinfo4"          'Function읽기 명령어



        ' Frames the command as "[rdsinfo4]" followed by CR LF.
        cmdMessage = "[" & tmpCmdMessage & "]" & vbCrLf

        ' SendData returning True is treated as a failed send, and no reply is polled in that
        ' case.
        If SendData(cmdMessage) = True Then         '전송
            Return ErrorList.SendError
        End If
        ' PollingReceiveData is called with 1000. Its reply is judged only by its number of
        ' comma-separated fields, not by content.
        Dim PollingValue As String = PollingReceiveData(1000)   '수신(문자열)

        Dim strValue() As String
        strValue = Split(PollingValue, ",")     '문자열을 ,로 잘라 배열로만듬
        ' Exactly seven fields are required (upper bound 6), the same count of values RunTimeWrtie
        ' sends. Any other count, including an empty reply that splits into one field, yields
        ' ReceiveError. The reply is returned unsplit, so callers re-parse it with Mid and InStr.
        If UBound(strValue) <> 6 Then         '배열에 없으면(-> 오류)
            Return ErrorList.ReceiveError
        End If


        '문자열 리턴
        Return PollingValue

    End Function

    'Shot과 Error를 구하는 함수.
    Private Function ShotErrSearch() As String

        ' Same send, poll and field-count sequence as RunTimeSearch, using the rdsinfo5 command.
        tmpCmdMessage = "rdsinfo5"          'Function읽기 명령어

        cmdMessage = "[" & tmpCmdMessage & "]" & vbCrLf

        If SendData(cmdMessage) = True Then         '전송
            Return ErrorList.SendError
        End If
        Dim PollingValue As String = PollingReceiveData(1000)    '수신(문자열)

        Dim strValue() As String
        strValue = Split(PollingValue, ",")     '문자열을 ,로 잘라 배열로만듬
        ' Exactly five fields are required. Callers read the first as the shot count and the
        ' second as the error count.
        If UBound(strValue) <> 4 Then         '배열에 없으면(-> 오류)
            Return ErrorList.ReceiveError
        End If


        '문자열 리턴
        Return PollingValue
    End Function

    'ALTO Total 연산횟수를 구하는 함수.
    Private Function ALTOFESearch() As String

        ' Same pattern with the rdsinfo7 command, also requiring five reply fields.
        tmpCmdMessage = "rdsinfo7"          'Function읽기 명령어

        cmdMessage = "[" & tmpCmdMessage & "]" & vbCrLf

        If SendData(cmdMessage) = True Then         '전송
            Return ErrorList.SendError
        End If
        Dim PollingValue As String = PollingReceiveData(1000)    '수신(문자열)

        Dim strValue() As String
        strValue = Split(PollingValue, ",")     '문자열을 ,로 잘라 배열로만듬
        If UBound(strValue) <> 4 Then         '배열에 없으면(-> 오류)
            Return ErrorList.ReceiveError
        End If


        '문자열 리턴
        Return PollingValue
    End Function

    'ALTO Total 연산횟수를 구하는 함수.
    Private Function ALTOLBSearch() As String

        ' Same pattern with the rdsinfo8 command, also requiring five reply fields.
        tmpCmdMessage = "rdsinfo8"          'Function읽기 명령어

        cmdMessage = "[" & tmpCmdMessage & "]" & vbCrLf

        If SendData(cmdMessage) = True Then         '전송
            Return ErrorList.SendError
        End If
        Dim PollingValue As String = PollingReceiveData(1000)    '수신(문자열)

        Dim strValue() As String
        strValue = Split(PollingValue, ",")     '문자열을 ,로 잘라 배열로만듬
        If UBound(strValue) <> 4 Then         '배열에 없으면(-> 오류)
            Return ErrorList.ReceiveError
        End If


        '문자열 리턴
        Return PollingValue
    End Function


    'Runtime 설정값 입력하는 함수.
    Private Function RunTimeWrtie(SystemTime As ULong, HIFUTime As ULong, FHIFUTime As ULong, EHIFUTime As ULong,
                                  RFTime As ULong, MCTime As ULong, EPTime As ULong) As String

        ' Sends all seven run-time values in one command. The acknowledgement goes through the
        ' same poll and field-count check as the reads.
        tmpCmdMessage = "wrsinfo4"          'Function쓰기 명령어

        ' The values are joined as decimal text after a space, so all zeros give "[wrsinfo4
        ' 0,0,0,0,0,0,0]" plus CR LF. Parameter order fixes which reply field of rdsinfo4 each
        ' value lines up with on later reads.
        cmdMessage = "[" & tmpCmdMessage & " " & SystemTime & "," & HIFUTime & "," & FHIFUTime & "," & EHIFUTime & "," &
            RFTime & "," & MCTime & "," & EPTime & "]" & vbCrLf

        If SendData(cmdMessage) = True Then         '전송
            Return ErrorList.SendError
        End If
        Dim PollingValue As String = PollingReceiveData(1000)    '수신(문자열)

        Dim strValue() As String
        strValue = Split(PollingValue, ",")     '문자열을 ,로 잘라 배열로만듬
        ' The acknowledgement must have five fields, not the seven that rdsinfo4 returns.
        If UBound(strValue) <> 4 Then         '배열에 없으면(-> 오류)
            Return ErrorList.ReceiveError
        End If


        '문자열 리턴
        Return PollingValue
    End Function

#End Region

#Region "조회 초기화 관련 함수"

    'Reset 버튼 클릭시 Maximum 일때 동작.
    Private Sub btnMxAllReset_Click(sender As System.Object, e As System.EventArgs) Handles btnMxAllReset.Click,
        btnMxHfReset.Click, btnMxEtReset.Click

        ' Shared by the three Reset buttons. Only MAXIMUM mode proceeds, so every one of them
        ' resets all run-time values and reports in txbMxAllBox.
        Select Case FormSetting.SelectModeType
            Case ModeList.MAXIMUM    'Maximum Plus, Pro
                MAXIMUM_UseResetFunc()
            Case Else
                MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
        End Select
    End Sub

    ''' <summary>
    ''' Writes zeros to every run-time value after user confirmation. The result is reported in the
    ''' whole-machine status box, whichever Reset button started it.
    ''' </summary>
    Private Sub MAXIMUM_UseResetFunc()
        Dim IntErrCode As Short = 0           'Integer형 에러 변수

        Try
            ' Runs before the prompt, so the status box has already changed while the user is
            ' deciding.
            MAXIMUM_All_ReadStart()         'Start Value write
            Select Case MsgBox("전체 항목에 대해 초기화 진행하시겠습니까?" & vbCrLf &
                               "초기화된 데이터는 복구가 불가능 합니다.", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, FormName)
                Case vbOK
                    ' Zeros all seven run-time values at once. The rdsinfo5 shot and error counts
                    ' are not written here.
                    Dim strReturn As String = RunTimeWrtie(0, 0, 0, 0, 0, 0, 0)     'Runtime 초기화

                    '에러 있는지 확인
                    If strReturn = ErrorList.SendError Or strReturn = ErrorList.ReceiveError Then        'Error면
                        IntErrCode = strReturn
                        GoTo LoadError
                    End If

                    txbMxAllBox.Text = "SUCCESS"
                    txbMxAllBox.BackColor = Color.Green
                    GoTo LoadEnd
                Case Else
                    ' Cancel is recorded as ErrorList.DataError, so a declined reset shows as an
                    ' error in the box.
                    IntErrCode = ErrorList.DataError
                    GoTo LoadError
            End Select

        Catch ex As Exception
            ' There is no GoTo after the message, so execution falls into LoadError and the box
            ' shows Error with the current code.
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
        End Try

' Entered by GoTo from the error paths or by fall-through after an exception. The OK path jumps
' past it to LoadEnd.
LoadError:
        txbMxAllBox.Text = "Error" & Str(IntErrCode)
        txbMxAllBox.BackColor = Color.Red
LoadEnd:
        txbMxAllBox.Refresh()
    End Sub

#End Region

#Region "조회 관련 함수"

    ''' <summary>
    ''' The HF read runs only when the selected mode is MAXIMUM.
    ''' </summary>
    Private Sub btnMxHfRead_Click(sender As System.Object, e As System.EventArgs) Handles btnMxHfRead.Click

        Select Case FormSetting.SelectModeType
            Case ModeList.MAXIMUM    'Maximum Plus, Pro
                MAXIMUM_HF_UseReadFunc()
            Case Else
                MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
        End Select
    End Sub

    ''' <summary>
    ''' Refresh repaints the box at once, so RUNNING appears before the handler blocks on device
    ''' I/O.
    ''' </summary>
    Private Sub MAXIMUM_HF_ReadStart()
        txbMxHfBox.Visible = True         '처리상태를 보여주기위해 textbox visible

        txbMxHfBox.Text = "RUNNING"
        txbMxHfBox.BackColor = Color.GreenYellow        'textbox배경 노란색변경
        txbMxHfBox.Refresh()
    End Sub

    ''' <summary>
    ''' Reads the third and fourth rdsinfo4 fields into the txbMxFc and txbMxEy boxes. These are the
    ''' positions RunTimeWrtie fills with FHIFUTime and EHIFUTime. The first rdsinfo5 field goes
    ''' into txbMxFcShot.
    ''' </summary>
    Private Sub MAXIMUM_HF_UseReadFunc()
        Dim IntErrCode As Short = 0           'short형 에러 변수

        Try
            MAXIMUM_HF_ReadStart()
            Dim strTestAll As String = RunTimeSearch()     'Run Time를 구하는 함수를 실행

            'Error가 나오면
            If strTestAll = ErrorList.SendError Or strTestAll = ErrorList.ReceiveError Then
                IntErrCode = strTestAll
                GoTo LoadError
            End If


            Dim LondSystemTimePass As ULong
            Dim LongFHIFUtime As ULong


            '앞2개 패스
            strTestAll = Mid(strTestAll, InStr(strTestAll, ",", CompareMethod.Binary) + 1, strTestAll.Length)       '문자열(String) 자르기
            ' The two cuts drop the first two fields, so "a,b,c,d,e,f,g" becomes "c,d,e,f,g".
            strTestAll = Mid(strTestAll, InStr(strTestAll, ",", CompareMethod.Binary) + 1, strTestAll.Length)

            'Convert Long형을 이용해서 숫자가 아닌 문자입력과 아스키코드를 숫자로 변환(양수에 0)
            LongFHIFUtime = CULng(Val(Mid(strTestAll, 1, InStr(strTestAll, ",", CompareMethod.Binary) - 1)) / OneSecond)      'ms->s로 환산및 Ulong형 변환
            ' Drops the third field, so the remainder starts at the fourth, which is read next
            ' into LondSystemTimePass.
            strTestAll = Mid(strTestAll, InStr(strTestAll, ",", CompareMethod.Binary) + 1, strTestAll.Length)       '문자열(String) 자르기(FHIFU부분 자르기)

            Dim IntDay As Integer                     'Integer형 변수(변환하기 위해)
            Dim ShortHour As Short
            Dim ShortMin As Short
            Dim ShortSec As Short


            ' Same day, hour, minute and second split as the whole-machine read, applied to the
            ' third field.
            IntDay = LongFHIFUtime \ OneDay                         '나눗셈후 소숫점이 나오는 문제로 \연산대입
            ShortHour = Convert.ToInt16(Math.Truncate((LongFHIFUtime Mod OneDay) / OneHour))
            ShortMin = Convert.ToInt16(Math.Truncate((LongFHIFUtime Mod OneHour) / OneMinute))
            ShortSec = Convert.ToInt16(Math.Truncate((LongFHIFUtime Mod OneMinute)))

            txbMxFcDay.Text = IntDay            '배열값 해당번째에 초기화된 문자열값 대입
            If ShortHour < 10 Then
                txbMxFcHour.Text = "0" & ShortHour
            Else
                txbMxFcHour.Text = ShortHour
            End If
            If ShortMin < 10 Then
                txbMxFcMin.Text = "0" & ShortMin
            Else
                txbMxFcMin.Text = ShortMin
            End If
            If ShortSec < 10 Then
                txbMxFcSec.Text = "0" & ShortSec
            Else
                txbMxFcSec.Text = ShortSec
            End If

            'Convert Long형을 이용해서 숫자가 아닌 문자입력과 아스키코드를 숫자로 변환(양수에 0)
            LondSystemTimePass = CULng(Val(Mid(strTestAll, 1, InStr(strTestAll, ",", CompareMethod.Binary) - 1)) / OneSecond)      'ms->s로 환산및 Ulong형 변환

            IntDay = LondSystemTimePass \ OneDay                         '나눗셈 후 소숫점이 나오는 문제로 \연산대입
            ShortHour = Convert.ToInt16(Math.Truncate((LondSystemTimePass Mod OneDay) / OneHour))
            ShortMin = Convert.ToInt16(Math.Truncate((LondSystemTimePass Mod OneHour) / OneMinute))
            ShortSec = Convert.ToInt16(Math.Truncate((LondSystemTimePass Mod OneMinute)))

            txbMxEyDay.Text = IntDay
            If ShortHour < 10 Then
                txbMxEyHour.Text = "0" & ShortHour
            Else
                txbMxEyHour.Text = ShortHour
            End If
            If ShortMin < 10 Then
                txbMxEyMin.Text = "0" & ShortMin
            Else
                txbMxEyMin.Text = ShortMin
            End If
            If ShortSec < 10 Then
                txbMxEySec.Text = "0" & ShortSec
            Else
                txbMxEySec.Text = ShortSec
            End If

            strTestAll = ShotErrSearch()   'Shot과 Err 측정function 실행

            If strTestAll = ErrorList.SendError Or strTestAll = ErrorList.ReceiveError Then
                IntErrCode = strTestAll
                GoTo LoadError
            End If

            ' Only the shot field of the rdsinfo5 reply is shown here; the error field is not
            ' read.
            txbMxFcShot.Text = Mid(strTestAll, 1, InStr(strTestAll, ",", CompareMethod.Binary) - 1)

            txbMxHfBox.Text = "SUCCESS"
            txbMxHfBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo LoadError
        End Try
        GoTo LoadEnd
LoadError:
        txbMxHfBox.Text = "Error" & Str(IntErrCode)
        txbMxHfBox.BackColor = Color.Red
LoadEnd:
        txbMxHfBox.Refresh()
    End Sub

    ''' <summary>
    ''' Same status-box preparation as MAXIMUM_HF_ReadStart, for txbMxEtBox.
    ''' </summary>
    Private Sub MAXIMUM_ET_ReadStart()
        txbMxEtBox.Visible = True         '처리상태를 보여주기위해 textbox visible

        txbMxEtBox.Text = "RUNNING"
        txbMxEtBox.BackColor = Color.GreenYellow        'textbox배경 노란색변경
        txbMxEtBox.Refresh()
    End Sub

    ''' <summary>
    ''' The ET read runs only when the selected mode is MAXIMUM.
    ''' </summary>
    Private Sub btnMxEtRead_Click(sender As System.Object, e As System.EventArgs) Handles btnMxEtRead.Click

        Select Case FormSetting.SelectModeType
            Case ModeList.MAXIMUM    'Maximum Plus, Pro
                MAXIMUM_ET_UseReadFunc()
            Case Else
                MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
        End Select
    End Sub

    ''' <summary>
    ''' Uses only the rdsinfo4 query. It reads the fifth, sixth and seventh fields, the positions
    ''' RunTimeWrtie fills with RFTime, MCTime and EPTime, into the txbMxTu, txbMxDu and txbMxCu
    ''' boxes.
    ''' </summary>
    Private Sub MAXIMUM_ET_UseReadFunc()
        Dim IntErrCode As Short = 0           'short형 에러 변수

        Try
            MAXIMUM_ET_ReadStart()
            Dim strTestAll As String = RunTimeSearch()     'Run Time를 구하는 함수를 실행

            'Error가 나오면
            If strTestAll = ErrorList.SendError Or strTestAll = ErrorList.ReceiveError Then
                IntErrCode = strTestAll
                GoTo LoadError
            End If


            Dim LondSystemTimePass As ULong
            Dim LongEyetime As ULong


            '앞4개 패스
            strTestAll = Mid(strTestAll, InStr(strTestAll, ",", CompareMethod.Binary) + 1, strTestAll.Length)       '문자열(String) 자르기
            strTestAll = Mid(strTestAll, InStr(strTestAll, ",", CompareMethod.Binary) + 1, strTestAll.Length)
            strTestAll = Mid(strTestAll, InStr(strTestAll, ",", CompareMethod.Binary) + 1, strTestAll.Length)
            ' Four cuts drop the first four fields, so "a,b,c,d,e,f,g" becomes "e,f,g".
            strTestAll = Mid(strTestAll, InStr(strTestAll, ",", CompareMethod.Binary) + 1, strTestAll.Length)

            'Convert Long형을 이용해서 숫자가 아닌 문자입력과 아스키코드를 숫자로 변환(양수에 0)
            LondSystemTimePass = CULng(Val(Mid(strTestAll, 1, InStr(strTestAll, ",", CompareMethod.Binary) - 1)) / OneSecond)      'ms->s로 환산및 Ulong형 변환
            ' Drops the fifth field after it is read, leaving "f,g".
            strTestAll = Mid(strTestAll, InStr(strTestAll, ",", CompareMethod.Binary) + 1, strTestAll.Length)       '문자열(String) 자르기(Treat Time부분 자르기)

            Dim IntDay As Integer                     'Integer형 변수(변환하기 위해)
            Dim ShortHour As Short
            Dim ShortMin As Short
            Dim ShortSec As Short


            IntDay = LondSystemTimePass \ OneDay                         '나눗셈 후 소숫점이 나오는 문제로 \연산대입
            ShortHour = Convert.ToInt16(Math.Truncate((LondSystemTimePass Mod OneDay) / OneHour))
            ShortMin = Convert.ToInt16(Math.Truncate((LondSystemTimePass Mod OneHour) / OneMinute))
            ShortSec = Convert.ToInt16(Math.Truncate((LondSystemTimePass Mod OneMinute)))

            txbMxTuDay.Text = IntDay            '배열값 해당번째에 초기화된 문자열값 대입
            If ShortHour < 10 Then
                txbMxTuHour.Text = "0" & ShortHour
            Else
                txbMxTuHour.Text = ShortHour
            End If
            If ShortMin < 10 Then
                txbMxTuMin.Text = "0" & ShortMin
            Else
                txbMxTuMin.Text = ShortMin
            End If
            If ShortSec < 10 Then
                txbMxTuSec.Text = "0" & ShortSec
            Else
                txbMxTuSec.Text = ShortSec
            End If


            '2번째 Time
            LongEyetime = CULng(Val(Mid(strTestAll, 1, InStr(strTestAll, ",", CompareMethod.Binary) - 1)) / OneSecond)      'ms->s로 환산및 Ulong형 변환
            ' Leaves only the seventh field, which has no trailing comma. It is therefore read
            ' later with Val on the whole remainder instead of Mid and InStr, which would get a
            ' negative length.
            strTestAll = Mid(strTestAll, InStr(strTestAll, ",", CompareMethod.Binary) + 1, strTestAll.Length)       '문자열(String) 자르기(Treat Time부분 자르기)


            IntDay = LongEyetime \ OneDay                         '나눗셈후 소숫점이 나오는 문제로 \연산대입
            ShortHour = Convert.ToInt16(Math.Truncate((LongEyetime Mod OneDay) / OneHour))
            ShortMin = Convert.ToInt16(Math.Truncate((LongEyetime Mod OneHour) / OneMinute))
            ShortSec = Convert.ToInt16(Math.Truncate((LongEyetime Mod OneMinute)))


            txbMxDuDay.Text = IntDay            '배열값 해당번째에 초기화된 문자열값 대입
            If ShortHour < 10 Then
                txbMxDuHour.Text = "0" & ShortHour
            Else
                txbMxDuHour.Text = ShortHour
            End If
            If ShortMin < 10 Then
                txbMxDuMin.Text = "0" & ShortMin
            Else
                txbMxDuMin.Text = ShortMin
            End If
            If ShortSec < 10 Then
                txbMxDuSec.Text = "0" & ShortSec
            Else
                txbMxDuSec.Text = ShortSec
            End If

            '3번째 Time

            LongEyetime = CULng(Val(strTestAll) / OneSecond)      'ms->s로 환산및 Ulong형 변환


            IntDay = LongEyetime \ OneDay                         '나눗셈 후 소숫점이 나오는 문제로 \연산대입
            ShortHour = Convert.ToInt16(Math.Truncate((LongEyetime Mod OneDay) / OneHour))
            ShortMin = Convert.ToInt16(Math.Truncate((LongEyetime Mod OneHour) / OneMinute))
            ShortSec = Convert.ToInt16(Math.Truncate((LongEyetime Mod OneMinute)))

            txbMxCuDay.Text = IntDay            '배열값 해당번째에 초기화된 문자열값 대입
            If ShortHour < 10 Then
                txbMxCuHour.Text = "0" & ShortHour
            Else
                txbMxCuHour.Text = ShortHour
            End If
            If ShortMin < 10 Then
                txbMxCuMin.Text = "0" & ShortMin
            Else
                txbMxCuMin.Text = ShortMin
            End If
            If ShortSec < 10 Then
                txbMxCuSec.Text = "0" & ShortSec
            Else
                txbMxCuSec.Text = ShortSec
            End If


            ' Reached only when all three durations were parsed without an exception.
            txbMxEtBox.Text = "SUCCESS"
            txbMxEtBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo LoadError
        End Try
        GoTo LoadEnd
LoadError:
        txbMxEtBox.Text = "Error" & Str(IntErrCode)
        txbMxEtBox.BackColor = Color.Red
LoadEnd:
        txbMxEtBox.Refresh()
    End Sub

#End Region

#End Region

#End Region

#Region "ALTO Use Method Code"

#Region "ALTO_ALL Use Method"

    ''' <summary>
    ''' The ALTO whole-machine read runs only when the selected mode is ALTO.
    ''' </summary>
    Private Sub btnALAllRead_Click(sender As System.Object, e As System.EventArgs) Handles btnALAllRead.Click
        Select Case FormSetting.SelectModeType
            Case ModeList.ALTO    'ALTO
                ALTO_ALL_UseReadFunc()
            Case Else
                MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
        End Select
    End Sub

    Private Sub ALTO_ALL_ReadStart()
        txbALAllBox.Visible = True         '처리상태를 보여주기위해 textbox visible

        txbALAllBox.Text = "RUNNING"
        txbALAllBox.BackColor = Color.GreenYellow        'textbox배경 노란색변경
        txbALAllBox.Refresh()
    End Sub

    ''' <summary>
    ''' Reads the first rdsinfo4 field into the txbALAll time boxes and the second rdsinfo5 field
    ''' into txbALAllErr. The shot count is not shown in this mode.
    ''' </summary>
    Private Sub ALTO_ALL_UseReadFunc()
        Dim IntErrCode As Short = 0           'short형 에러 변수

        Try
            ALTO_ALL_ReadStart()
            Dim strTestAll As String = RunTimeSearch()     'Run Time를 구하는 함수를 실행

            'Error가 나오면
            If strTestAll = ErrorList.SendError Or strTestAll = ErrorList.ReceiveError Then
                IntErrCode = strTestAll
                GoTo LoadError
            End If


            Dim LondSystemTime As ULong

            'Convert Long형을 이용해서 숫자가 아닌 문자입력과 아스키코드를 숫자로 변환(양수에 0)
            LondSystemTime = CULng(Val(Mid(strTestAll, 1, InStr(strTestAll, ",", CompareMethod.Binary) - 1)) / OneSecond)      'ms->s로 환산및 Ulong형 변환

            Dim IntDay As Integer                     'Integer형 변수(변환하기 위해)
            Dim ShortHour As Short
            Dim ShortMin As Short
            Dim ShortSec As Short

            IntDay = LondSystemTime \ OneDay                         '나눗셈 후 소숫점이 나오는 문제로 \연산대입
            ShortHour = Convert.ToInt16(Math.Truncate((LondSystemTime Mod OneDay) / OneHour))
            ShortMin = Convert.ToInt16(Math.Truncate((LondSystemTime Mod OneHour) / OneMinute))
            ShortSec = Convert.ToInt16(Math.Truncate((LondSystemTime Mod OneMinute)))

            txbALAllDay.Text = IntDay
            If ShortHour < 10 Then
                txbALAllHour.Text = "0" & ShortHour
            Else
                txbALAllHour.Text = ShortHour
            End If
            If ShortMin < 10 Then
                txbALAllMin.Text = "0" & ShortMin
            Else
                txbALAllMin.Text = ShortMin
            End If
            If ShortSec < 10 Then
                txbALAllSec.Text = "0" & ShortSec
            Else
                txbALAllSec.Text = ShortSec
            End If


            LondSystemTime = CULng(Val(Mid(strTestAll, 1, InStr(strTestAll, ",", CompareMethod.Binary) - 1)) / OneSecond)      'ms->s로 환산및 Ulong형 변환

            IntDay = LondSystemTime \ OneDay                         '나눗셈 후 소숫점이 나오는 문제로 \연산대입
            ShortHour = Convert.ToInt16(Math.Truncate((LondSystemTime Mod OneDay) / OneHour))
            ShortMin = Convert.ToInt16(Math.Truncate((LondSystemTime Mod OneHour) / OneMinute))
            ShortSec = Convert.ToInt16(Math.Truncate((LondSystemTime Mod OneMinute)))

            strTestAll = ShotErrSearch()   'Shot과 Err 측정function 실행

            If strTestAll = ErrorList.SendError Or strTestAll = ErrorList.ReceiveError Then
                IntErrCode = strTestAll
                GoTo LoadError
            End If

            ' Drops the shot field, so the following Mid/InStr picks up the error count, which is
            ' the second field.
            strTestAll = Mid(strTestAll, InStr(strTestAll, ",", CompareMethod.Binary) + 1, strTestAll.Length)       '문자열(String) 자르기(Shot부분 자르기)
            txbALAllErr.Text = Mid(strTestAll, 1, InStr(strTestAll, ",", CompareMethod.Binary) - 1)

            txbALAllBox.Text = "SUCCESS"
            txbALAllBox.BackColor = Color.Green

        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo LoadError
        End Try
        GoTo LoadEnd
LoadError:
        txbALAllBox.Text = "Error" & Str(IntErrCode)
        txbALAllBox.BackColor = Color.Red
LoadEnd:
        txbALAllBox.Refresh()
    End Sub

    ''' <summary>
    ''' Same RUNNING status-box preparation as the other ReadStart routines, for txbALFuncBox1.
    ''' </summary>
    Private Sub ALTO_Func1_ReadStart()
        txbALFuncBox1.Visible = True         '처리상태를 보여주기위해 textbox visible

        txbALFuncBox1.Text = "RUNNING"
        txbALFuncBox1.BackColor = Color.GreenYellow        'textbox배경 노란색변경
        txbALFuncBox1.Refresh()
    End Sub

#End Region

#End Region

End Class
