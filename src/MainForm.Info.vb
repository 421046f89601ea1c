Imports System.IO.Ports
Imports System.Threading.Thread
Imports Microsoft.VisualBasic.ApplicationServices
Imports MySql.Data.MySqlClient

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


    'DB 출력 쿼리 변수

#Region "Info Write Funciton"
    ''' <summary>
    ''' Writes manufacturer, model, type and serial as four separate [sb...] commands, each waiting
    ''' 1500 ms for "success". It stops at the first failure: -1 send failed, -2 receive returned
    ''' "False", -3 any other reply, -5 a precondition failed. Fields already written stay written.
    ''' </summary>
    Private Sub DUALSONIC_WriteFunc()
        Dim LastResult As Short = 0
        Try
            'Info 출력 준비 시작 - 결과 값을 받아 함수 종료 여부를 결정한다.
            If InfoWriteStart() Then
                ' A True result from InfoWriteStart aborts with -5 before anything is sent.
                LastResult = ErrorList.DataError
                GoTo ERROR_END
            End If

            '모델 타입 코드 취득
            Dim ProductCode As String = SelectedModelInfo.Code
            Dim TypeValue As String = comboBoxType.SelectedItem.Value.ToString
            Dim ReceivedMsg As String

            'Ct에 출력 할 메세지(제조사) 작성
            tmpCmdMessage = "cartmanu"
            cmdMessage = "[sb" + tmpCmdMessage + " " + txbIfCode.Text + "]" 'Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol
            If SerialPortMoudule.SendData(cmdMessage) Then
                LastResult = ErrorList.SendError
                GoTo ERROR_END
            End If

            '출력 결과 확인
            ReceivedMsg = SerialPortMoudule.PollingReceiveData(1500)
            ' The text "False" from PollingReceiveData marks a failed receive, which is kept apart
            ' from a wrong reply.
            If ReceivedMsg = "False" Then
                LastResult = ErrorList.ReceiveError
                GoTo ERROR_END
            ElseIf ReceivedMsg <> "success" Then
                LastResult = ErrorList.ResultError
                GoTo ERROR_END
            End If

            '================================ 모델 =================================

            'Ct에 출력 할 메세지(모델) 작성
            tmpCmdMessage = "ctmodel"
            ' The model value is code and type joined, so "3" and "1" send "31". carttype then
            ' sends the type again on its own.
            cmdMessage = "[sb" + tmpCmdMessage + " " + ProductCode & TypeValue + "]" 'Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol
            If SerialPortMoudule.SendData(cmdMessage) Then
                LastResult = ErrorList.SendError
                GoTo ERROR_END
            End If

            '출력 결과 확인
            ReceivedMsg = SerialPortMoudule.PollingReceiveData(1500)
            If ReceivedMsg = "False" Then
                LastResult = ErrorList.ReceiveError
                GoTo ERROR_END
            ElseIf ReceivedMsg <> "success" Then
                LastResult = ErrorList.ResultError
                GoTo ERROR_END
            End If

            '===============================  타입  ================================
            'Ct에 출력 메세지(타입) 작성
            tmpCmdMessage = "carttype"
            cmdMessage = "[sb" + tmpCmdMessage + " " + TypeValue + "]" 'Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol
            If SerialPortMoudule.SendData(cmdMessage) Then
                LastResult = ErrorList.SendError
                GoTo ERROR_END
            End If

            '출력 결과 확인
            ReceivedMsg = SerialPortMoudule.PollingReceiveData(1500)
            If ReceivedMsg = "False" Then
                LastResult = ErrorList.ReceiveError
                GoTo ERROR_END
            ElseIf ReceivedMsg <> "success" Then
                LastResult = ErrorList.ResultError
                GoTo ERROR_END
            End If

            '====================================== Ct의 시리얼 번호 출력 ====================================================

            'Serial Number, Month Value 수정
            Dim SerialNumValue As String = SerialNumSetting(nudIfSerial.Value.ToString)
            Dim MonthValue As String = MonthSetting(nudIfMonth.Value.ToString)
            ' Or evaluates both calls, and either "FAIL" aborts with -5 before the serial step is
            ' sent.
            If SerialNumValue = "FAIL" Or MonthValue = "FAIL" Then
                LastResult = ErrorList.DataError
                GoTo ERROR_END
            Else
                If SerialNumValue.Length <> WriteSerialLength Then
                    LastResult = ErrorList.DataError 'The setting Serial number length abnormal
                    GoTo ERROR_END
                End If
            End If


            '출력할 시리얼 번호 계산
            Dim AllSerialNum As String = nudIfYear.Text & MonthValue & Mid(SerialNumValue, 4, 3) & Mid(SerialNumValue, 1, 3)

            '시리얼 번호 출력(년, 월, 일련번호) 으로 합침(TD 용 Max 제품에서는 사용하지 않음)
            Dim AllSerialNumver As String =
                CInt(ProductCode) _
                & CInt(TypeValue) _
                & AllSerialNum

            '시리얼 번호 출력(년, 월, 일련번호)
            txbIfNumber.Text = AllSerialNumver

            ' AllSerialNum puts the last three serial digits before the first three: year 25,
            ' month 03 and serial 001234 send "2503234001". Only this value goes to the device.
            ' The code and type prefix shown above passes through CInt, so "05" shows as "5" and a
            ' non-numeric code lands in the Catch.
            tmpCmdMessage = "cartsn"
            cmdMessage = "[sb" + tmpCmdMessage + " " + AllSerialNum + "]" 'Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol
            If SerialPortMoudule.SendData(cmdMessage) Then
                LastResult = ErrorList.SendError
                GoTo ERROR_END
            End If

            '출력 결과 확인
            ReceivedMsg = SerialPortMoudule.PollingReceiveData(1500)
            If ReceivedMsg = "False" Then
                LastResult = ErrorList.ReceiveError
                GoTo ERROR_END
            ElseIf ReceivedMsg <> "success" Then
                LastResult = ErrorList.ResultError
                GoTo ERROR_END
            End If

            '설정 성공
            txbInfoBox.Text = "SUCCESS"
            txbInfoBox.BackColor = Color.Green
        Catch ex As Exception
            ' LastResult is still 0 whenever this Catch runs, so an exception shows "ERROR 0"
            ' after the message box.
            MsgBox("입력 진행 도중 에러 발생!" + vbNewLine + ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ERROR_END
        End Try

        ' Skips ERROR_END so the success state set above is kept.
        GoTo FUNC_END

ERROR_END:
        ' Str pads non-negative numbers with a space, so -5 shows "ERROR-5" and 0 shows "ERROR 0".
        txbInfoBox.Text = "ERROR" & Str(LastResult)
        txbInfoBox.BackColor = Color.Red
FUNC_END:
        txbInfoBox.Refresh()
    End Sub

    ''' <summary>
    ''' The DB option adds a TD serial read, an existence check and a final UPDATE around one
    ''' wrsconf1 write. Codes -1 and -2 come from the write helpers.
    ''' </summary>
    Private Sub MAXIMUM_WriteFunc()
        Dim LastResult As Short = 0
        ' lastTdName stays empty when the DB option is off. The UPDATE runs only when the option
        ' is on, so the empty value never reaches its WHERE clause.
        Dim lastTdName As String = String.Empty
        Try
            'Info 출력 준비 시작 - 결과 값을 받아 함수 종료 여부를 결정한다.
            If InfoWriteStart() Then
                LastResult = ErrorList.DataError
                GoTo ERROR_END
            End If


            '후설정 옵션의 TD 시리얼 번호 로드 사용 여부에 따른 설정 값 취득
            If ckbDBUse.Checked Then

                'TD 시리얼 번호 취득
                lastTdName = TDNameLoad()

                'TD 시리얼 번호 취득 실패에 따른 에러 출력 및 종료 
                If lastTdName = Str(ErrorList.SendError) Or lastTdName = Str(ErrorList.ReceiveError) Then
                    MsgBox("TD 시리얼 번호를 확인할 수 없습니다. 저장하고자 하는 Serial 번호를 먼저 입력하여 주십시오.", MsgBoxStyle.Exclamation, FormName)
                    ' TDNameLoad returned Str of an ErrorList value, and assigning it to the Short
                    ' turns that text back into the number shown after ERROR.
                    LastResult = lastTdName
                    GoTo ERROR_END
                End If

                '취득한 TD 시리얼 번호 존재 유무 확인
                Dim TDExist As Boolean = TDNameDBLoad(lastTdName)
                ' The TD serial is read and checked against the database before wrsconf1. A
                ' missing or unregistered TD stops the run without writing to the device.
                If TDExist = False Then
                    MsgBox("TD 시리얼 번호가 데이터베이스에 등록되어 있지 않습니다.", MsgBoxStyle.Critical, FormName)
                    LastResult = ErrorList.ReceiveError
                    GoTo ERROR_END
                End If
            End If

            '====================================== Ct의 시리얼 번호 출력 ====================================================

            'Serial Number, Month Value 수정
            Dim SerialNumValue As String = SerialNumSetting(nudIfSerial.Value.ToString)
            Dim MonthValue As String = MonthSetting(nudIfMonth.Value.ToString)

            'TD 용 일련번호 사이에 년도 및 월 정보 입력
            'GF24112001 이 TD 용 일련번호라 할 때 GF2411[SerialNumValue]001 로 년도 및 월 정보가 입력됨
            Dim ChangeForTdSerialNum As String = SerialNumValue
            ' Year, month and the six digits join unswapped, so 25, "03" and "001234" give
            ' "2503001234". ChangeForTdSerialNum keeps only the six digits for the Ct_SN column.
            SerialNumValue = nudIfYear.Value & MonthValue & SerialNumValue

            Dim ProductCode As String = comboBoxType.SelectedItem.Value.ToString
            Dim TypeValue As String = comboBoxColor.SelectedItem.Value.ToString
            Dim QcValue As String = comboBoxClass.SelectedItem.Value.ToString
            Dim VerValue As String = comboBoxVersion.SelectedItem.Value.ToString

            ' A 2-character model code selects the combined wrsconf1 layout. Any other length uses
            ' the MAX layout, with the type appended to the code.
            If SelectedModelInfo.Code.Length = 2 Then
                '최적화 모델에서는 조합하여 출력
                Dim AfterOptValue As String = QcValue & ProductCode & VerValue
                ' 82 and 0 are passed as AboardNum and AgencyNum. They go into the frame and must
                ' also appear in the echo.
                Dim OptimumResult As Short = OptimumInfoWrite(txbIfCode.Text, SerialNumValue, SelectedModelInfo.Code, TypeValue, AfterOptValue, 82, 0)

                If OptimumResult = ErrorList.SendError Or OptimumResult = ErrorList.ReceiveError Then
                    'Max 제품은 FAIL을 가져온다
                    LastResult = OptimumResult
                    GoTo ERROR_END
                End If

                ' This is code, colour, serial and class/type/version, the same layout
                ' MAXIMUM_ReadFunc rebuilds from fields 2, 3, 1 and 4. The UPDATE below stores
                ' this text as Product_SN, so it must be set first.
                txbIfNumber.Text = SelectedModelInfo.Code & TypeValue & SerialNumValue & AfterOptValue
            Else
                'MAX 전용 모델은 Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol
                Dim StandMaxCode As String = SelectedModelInfo.Code & ProductCode
                ' The device receives the serial unswapped. The txbIfNumber text set after the
                ' write puts digits 8-10 before 5-7, so "2503001234" shows as "2503234001". The
                ' UPDATE stores that text as Product_SN.
                Dim MaximumResult As Short = MAXInfoWrite(txbIfCode.Text, SerialNumValue, StandMaxCode, 82, 0)

                If MaximumResult = ErrorList.SendError Or MaximumResult = ErrorList.ReceiveError Then
                    'Max 제품은 FAIL을 가져온다
                    LastResult = MaximumResult
                    GoTo ERROR_END
                End If

                'TD 로드(모델명, 제조사, Date Code) + QC Code
                txbIfNumber.Text = StandMaxCode & Mid(SerialNumValue, 1, 4) & Mid(SerialNumValue, 8, 3) & Mid(SerialNumValue, 5, 3)
            End If

            '=========================DB 처리======================================
            If ckbDBUse.Checked Then

                '릴레이션 선택
                Dim UseTable As String = MySqlMoudule.UseCartridgeTbl

                ' The table choice must match TDNameDBLoad, so the existence check and this UPDATE
                ' hit the same table: LDM flag first, then TD flag, then the fixed table.
                If SelectedModelInfo.LdmUseYn = "Y" Then
                    '시료량 측정 기기
                    UseTable = MySqlMoudule.UseLDMCartridgeTbl
                ElseIf SelectedModelInfo.TDUseYn = "Y" Then
                    '산포관리 가능 기기
                    'UseTable을 변경할 필요없음
                Else
                    'TD 시리얼 번호 관리 기기가 아님
                    UseTable = MySqlMoudule.NonCartridgeTbl
                End If

                'DB 수정 쿼리 작성
                Dim UpdateCmd As String = "UPDATE " &
                    UseTable &
                    " SET Product_SN = '" & SqlText(txbIfNumber.Text) &
                    "', Ct_Manufacture_Name = '" & SqlText(txbIfCode.Text) &
                    "', Ct_Manufacture_Year = '" & nudIfYear.Value &
                    "', Ct_Manufacture_Month = '" & nudIfMonth.Value &
                    "', Ct_SN = '" & SqlText(ChangeForTdSerialNum) &
                    "', Ct_Model = '" & SqlText(SelectedModelInfo.Name) &
                    "', Ct_Type = '" & SqlText(comboBoxType.SelectedItem.Key.ToString) &
                    "' WHERE PV_SN = '" & SqlText(lastTdName) & "'"

                'DB 수정 진행
                MySqlMoudule.DBCommand(UpdateCmd)
            End If

            '설정 성공
            txbInfoBox.Text = "SUCCESS"
            txbInfoBox.BackColor = Color.Green
        Catch ex As Exception
            ' LastResult is still 0 here too, so an exception shows "ERROR 0".
            MsgBox("입력 진행 도중 에러 발생!" + vbNewLine + ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ERROR_END
        End Try

        GoTo FUNC_END

ERROR_END:
        txbInfoBox.Text = "ERROR" & Str(LastResult)
        txbInfoBox.BackColor = Color.Red
FUNC_END:
        txbInfoBox.Refresh()
    End Sub

    ''' --------------------------------- 하위 Write 함수에서 공통적으로 사용되는 함수 -----------------------------------------
    Private Function OptimumInfoWrite(Factory As String, ProdNum As String, ModelType As String, ModelOpt As String, QcOpt As String, AboardNum As Integer, AgencyNum As Integer) As Short
        ' Sends factory, serial, code, colour, class/type/version and the two numbers in one
        ' wrsconf1 frame, then waits 2000 ms for the echo. It returns 0 on success, -1 when the
        ' send fails and -2 on a mismatched reply.
        tmpCmdMessage = "wrsconf1"
        ' wrsconf1 frames end with vbNewLine, while the [sb...] commands are sent without one.
        cmdMessage = "[" + tmpCmdMessage + " " & Factory & "," & ProdNum & "," & ModelType & "," & ModelOpt & "," & QcOpt & "," & AboardNum & "," & AgencyNum & "]" + vbNewLine

        If SerialPortMoudule.SendData(cmdMessage) Then
            Return ErrorList.SendError
        Else
            '출력 결과 확인
            Dim ReceivedMsg = SerialPortMoudule.PollingReceiveData(2000)
            ' The reply must repeat every field exactly, comma-joined without the command name or
            ' brackets. Any difference, including a failed receive, returns -2.
            If ReceivedMsg <> Factory & "," & ProdNum & "," & ModelType & "," &
                               ModelOpt & "," & QcOpt & "," & AboardNum & "," & AgencyNum Then
                Return ErrorList.ReceiveError
            End If
        End If

        Return ErrorList.NonError
    End Function

    ''' <summary>
    ''' This works like OptimumInfoWrite but without the colour and class/type/version fields.
    ''' </summary>
    Private Function MAXInfoWrite(Factory As String, ProdNum As String, ModelType As String, AboardNum As Integer, AgencyNum As Integer) As Short
        tmpCmdMessage = "wrsconf1"
        cmdMessage = "[" + tmpCmdMessage + " " & Factory & "," & ProdNum & "," & ModelType & "," & AboardNum & "," & AgencyNum & "]" + vbNewLine

        If SerialPortMoudule.SendData(cmdMessage) Then
            Return ErrorList.SendError
        Else
            '출력 결과 확인
            Dim ReceivedMsg = SerialPortMoudule.PollingReceiveData(2000)
            ' Only this MAX echo compares Factory in lower case; OptimumInfoWrite expects it back
            ' as sent. A factory of "AB" must come back as "ab,..." here.
            If ReceivedMsg <> Factory.ToLower() & "," & ProdNum & "," & ModelType & "," & AboardNum & "," & AgencyNum Then
                Return ErrorList.ReceiveError
            End If
        End If

        Return ErrorList.NonError
    End Function

    ''' <summary>
    ''' Returns a two-digit month, so "7" becomes "07". Any other length returns "FAIL".
    ''' </summary>
    Private Function MonthSetting(MonthData As String) As String
        'TD 일련번호에서 사용하는 형태로 반환

        If Len(MonthData) = 2 Then
            Return MonthData
        ElseIf Len(MonthData) = 1 Then
            Return "0" & MonthData
        Else
            '비정상 인자입니다.
            '07이 7로 넘어오는등 2칸으로 숫자가 보정 되지않는 경우 발생 할 수 있음
            Return "FAIL"
        End If
    End Function

    ''' <summary>
    ''' Cartridge SerialNumber 를 설정합니다. 
    ''' </summary>
    ''' <param name="SerialNum"></param>
    ''' <returns></returns>
    Private Function SerialNumSetting(SerialNum As String) As String
        ' Empty text becomes "000000".
        Dim OrglLength As Integer = Len(SerialNum)
        ' Prepends one zero per missing digit: "42" loops from 2 to 5 and becomes "000042". Six or
        ' more digits skip the loop, and more than six returns "FAIL".
        For Count As Integer = OrglLength To 5
            SerialNum = "0" & SerialNum
        Next

        '비정상 인자에 대한 예외처리
        If SerialNum.Length = WriteSerialLength Then
            Return SerialNum
        Else
            Return "FAIL"
        End If
    End Function

#End Region

#Region "Info Read Funciton"
    Private Sub btnIfRead_Click(sender As Object, e As EventArgs) Handles btnIfRead.Click
        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC
                DUALSONIC_ReadFunc()
            ' Every mode listed here shares the rdsconf1 read path. Unlisted modes only show the
            ' message.
            Case ModeList.MAXIMUM, ModeList.ALTO,
                 ModeList.EFFECT, ModeList.LOW_PROD,
                 ModeList.LDM
                MAXIMUM_ReadFunc()
            Case Else
                MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
        End Select

    End Sub

    ''' <summary>
    ''' Reads manufacturer, model, type and serial one [sb...] command at a time and fills the
    ''' controls. A model digit that differs from the selected code stops with -5.
    ''' </summary>
    Private Sub DUALSONIC_ReadFunc()
        Dim LastResult As Short = 0
        Try
            'Info 입력 상태 초기화 및 준비 시작!
            InfoResest()
            InfoReadReady()

            '====================================== 모델 타입 ====================================================
            Dim ReceivedMsg As String

            'Ct에 입력 할 메세지(제조사) 작성
            tmpCmdMessage = "cartmanu"
            cmdMessage = "[sb" + tmpCmdMessage + "]" 'Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol
            If SerialPortMoudule.SendData(cmdMessage) Then
                LastResult = ErrorList.SendError
                GoTo ERROR_END
            End If

            '입력 결과 확인
            ReceivedMsg = SerialPortMoudule.PollingReceiveData(1500)
            If ReceivedMsg = "False" Then
                LastResult = ErrorList.ReceiveError
                GoTo ERROR_END
            Else
                txbIfCode.Text = ReceivedMsg
            End If

            '============================== Ct의 모델 타입 입력 ====================================================

            'Ct에 출력 할 메세지(모델) 작성
            tmpCmdMessage = "ctmodel"
            cmdMessage = "[sb" + tmpCmdMessage + "]" 'Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol
            If SerialPortMoudule.SendData(cmdMessage) Then
                LastResult = ErrorList.SendError
                GoTo ERROR_END
            End If
            ReceivedMsg = SerialPortMoudule.PollingReceiveData(1500)
            If ReceivedMsg = "False" Then
                LastResult = ErrorList.ReceiveError
                GoTo ERROR_END
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' 옵셋 숫자와 제품코드 숫자의 db숫자가 동일한지 확인합니다.
            ' 동일하지않으면 잘못된 제품군이기 때문에 에러를 반환합니다.
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Dim OffSetNum As Short = Val(Mid(ReceivedMsg, 1, 1))
            ' Only the first character of the ctmodel reply is kept. Val turns a non-digit into 0,
            ' and the Short is compared with the code as a number.
            If OffSetNum <> SelectedModelInfo.Code Then
                LastResult = ErrorList.DataError
                MsgBox(SelectedModelInfo.Name + " 제품군이 아닙니다.", MsgBoxStyle.Critical, FormName)
                GoTo ERROR_END
            End If

            '===============================  타입  ================================

            'Ct에 출력 메세지(타입) 작성
            tmpCmdMessage = "carttype"
            cmdMessage = "[sb" + tmpCmdMessage + "]" 'Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol
            If SerialPortMoudule.SendData(cmdMessage) Then
                LastResult = ErrorList.SendError
                GoTo ERROR_END
            End If

            '출력 결과 확인
            ReceivedMsg = SerialPortMoudule.PollingReceiveData(1500)
            If ReceivedMsg = "False" Then
                LastResult = ErrorList.ReceiveError
                GoTo ERROR_END
            End If

            ' Only the first character of the carttype reply is used to find the type entry.
            Dim ProductTypeValue = Mid(ReceivedMsg, 1, 1)
            Dim FindIndexValue As Integer = FindIndexMachingValue(comboBoxType, ProductTypeValue)

            If FindIndexValue <> -1 Then
                comboBoxType.SelectedIndex = FindIndexValue
            Else
                MsgBox("없는 타입 번호입니다.", MsgBoxStyle.Critical, FormName)
                ' LastResult is still 0 here, so an unknown type shows "ERROR 0".
                GoTo ERROR_END
            End If


            '====================================== Ct의 시리얼 번호 입력 ====================================================

            ' '' 혹시나 전체합쳐서 사용되는 경우가 있을 수도있으니 그대로 사용은한다.
            ' '' 그래서 읽어온 값을 조합해서 사용하고 여기서 다시 분리해서 뿌려준다.

            'Ct에 출력 할 메세지(시리얼번호) 작성
            tmpCmdMessage = "cartsn"
            cmdMessage = "[sb" + tmpCmdMessage + "]" 'Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol
            If SerialPortMoudule.SendData(cmdMessage) Then
                LastResult = ErrorList.SendError
                GoTo ERROR_END
            End If

            '시리얼 번호 결과 확인
            ReceivedMsg = SerialPortMoudule.PollingReceiveData(1500)
            Dim SerialNumValue As Long

            If ReceivedMsg = "False" Then
                LastResult = ErrorList.ReceiveError
                GoTo ERROR_END
            Else

                ' 출력되어있는 데이터가 라즈베리에서 제대로 출력하지못하면 음수로 출력됨
                ' 이를 조치하기위해서는 계산식을 사용하여 SerialNumValue에 저장한다.
                SerialNumValue = Long.Parse(ReceivedMsg)

                ' 값이 음수로 이루어져있으면 이 값을 양수로 변환시켜준다.
                If SerialNumValue < 0 Then
                    ' Long.Parse keeps the sign, so a reply that wrapped into a negative 32-bit
                    ' value gets 2^32 added back. For example, "-1788843840" becomes 2506123456,
                    ' the unsigned 10-digit value.
                    SerialNumValue = SerialNumValue + TwosComplement32Mask
                End If

                ' 문자열로 사용하기위해서 형변환
                ReceivedMsg = SerialNumValue.ToString()
            End If


            '문자열 합치기 =================================================================================
            '모델 + 타입 + 시리얼번호(년, 월, 시리얼번호)
            Dim AllSerialNum As String
            AllSerialNum = OffSetNum & ProductTypeValue & ReceivedMsg
            ' 12 is one offset digit, one type digit and the 10-digit year/month/serial. Any other
            ' length stops with -5 before the fields are filled.
            If AllSerialNum.Length <> OldSerialParsingLength Then
                LastResult = ErrorList.DataError
                GoTo ERROR_END
            End If
            ' Positions 8-10 go before 5-7, which undoes the swap made on write. After the offset
            ' and type digits, "2503234001" shows as "2503001234".
            txbIfNumber.Text = OffSetNum & ProductTypeValue & Mid(ReceivedMsg, 1, 2) & Mid(ReceivedMsg, 3, 2) & Mid(ReceivedMsg, 8, 3) & Mid(ReceivedMsg, 5, 3)

            '문자열 분리 =================================================================================
            '년
            nudIfYear.Text = Mid(ReceivedMsg, 1, 2)
            '월
            nudIfMonth.Text = Mid(ReceivedMsg, 3, 2)
            '시리얼번호
            nudIfSerial.Text = Mid(ReceivedMsg, 5, 6)

            '클래스
            Dim ProductClassValue As String = Mid(ReceivedMsg, 5, 1)
            ' Class and colour are the first two of the six digits as the device stores them. In
            ' "2503234001" the class is "2" and the colour "3".
            Dim ProductIndex As Integer = FindIndexMachingValue(comboBoxClass, ProductClassValue)
            If ProductIndex <> -1 Then
                comboBoxClass.SelectedIndex = ProductIndex
            Else
                'Invalid Arguemetn
                LastResult = ErrorList.DataError
                GoTo ERROR_END
            End If

            '색상
            Dim ProductColorValue As String = Mid(ReceivedMsg, 6, 1)
            ProductIndex = FindIndexMachingValue(comboBoxColor, ProductColorValue)
            If ProductIndex <> -1 Then
                comboBoxColor.SelectedIndex = ProductIndex
            Else
                'Invalid Arguemetn
                LastResult = ErrorList.DataError
                GoTo ERROR_END
            End If


            '입력 성공
            txbInfoBox.Text = "SUCCESS"
            txbInfoBox.BackColor = Color.Green
        Catch ex As Exception
            MsgBox("출력 진행 도중 에러 발생!" + vbNewLine + ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ERROR_END
        End Try

        GoTo FUNC_END

ERROR_END:
        txbInfoBox.Text = "ERROR" & Str(LastResult)
        txbInfoBox.BackColor = Color.Red
FUNC_END:
        txbInfoBox.Refresh()
    End Sub

    Private Sub MAXIMUM_ReadFunc()
        Dim LastResult As Short = 0
        Try

            ' Nothing is cleared here, so on failure the controls keep the values they held before
            ' the read.
            InfoReadReady()

            Dim Result As String = ReadInfo()


            ' ReadInfo returns -1 or -2 as text on failure; any other text is split as data.
            If Result = Str(ErrorList.SendError) Or Result = Str(ErrorList.ReceiveError) Then
                LastResult = Result
                GoTo ERROR_END
            End If

            ' Field 0 is the manufacturer, 1 the serial and 2 the code. Seven fields mark the
            ' combined layout, where 3 is colour and 4 is class/type/version; fields 5 and 6 are
            ' not read.
            Dim SplitData() As String = Result.Split(",")

            '모델명
            Dim ProductCode As String = SplitData(0)
            '시리얼번호
            Dim SerialNum As String = SplitData(1)

            ' Split 데이터가 7은 0Q기기 
            ' 미출력 TD 기기들은 1,2+MONTH 기기 각각 SplitData.Length 가 3, 2 이다.
            ' 0Q 기기의 경우 보기위해선은 SplitData(2) 이후 모든 값을 분리하여 순서대로 본다.
            If SplitData.Length = 7 Then

                Dim ModelCodeValue As String = SplitData(2)
                Dim ProductColorValue As String = SplitData(3)
                Dim AfterOptValue As String = SplitData(4)

                '타입
                Dim ProductTypeValue As String = Mid(AfterOptValue, 2, 1)
                '클래스
                Dim ProductClassValue As String = Mid(AfterOptValue, 1, 1)
                '버전
                Dim ProductVersionValue As String = Mid(AfterOptValue, 3, 1)

                '파싱 진행
                txbIfCode.Text = ProductCode

                '문자열 합치기 =================================================================================
                '모델 + 타입 + 시리얼번호(년, 월, 시리얼번호)

                Dim AllSerialNum As String
                AllSerialNum = ModelCodeValue & ProductColorValue & SerialNum & AfterOptValue
                ' A 2-character code, 1-character colour, 10-digit serial and 3-character
                ' class/type/version total 16. Only the total is checked, not each field.
                If AllSerialNum.Length <> NewSerialParsingLength Then
                    LastResult = ErrorList.DataError
                    GoTo ERROR_END
                End If
                txbIfNumber.Text = AllSerialNum

                '문자열 분리 =================================================================================
                '년
                nudIfYear.Text = Mid(SerialNum, 1, 2)
                '월
                nudIfMonth.Text = Mid(SerialNum, 3, 2)
                '시리얼번호
                nudIfSerial.Text = Mid(SerialNum, 5, 6)

                '모델명 같으면 표시 아니면 에러
                If ModelCodeValue <> SelectedModelInfo.Code Then
                    LastResult = ErrorList.DataError
                    MsgBox(SelectedModelInfo.Name + " 제품군이 아닙니다.", MsgBoxStyle.Critical, FormName)
                    GoTo ERROR_END
                End If

                '타입
                Dim FindIndexValue As Integer = FindIndexMachingValue(comboBoxType, ProductTypeValue)
                If FindIndexValue <> -1 Then
                    comboBoxType.SelectedIndex = FindIndexValue
                Else
                    LastResult = ErrorList.DataError
                    GoTo ERROR_END
                End If

                '색상
                FindIndexValue = FindIndexMachingValue(comboBoxColor, ProductColorValue)
                If FindIndexValue <> -1 Then
                    comboBoxColor.SelectedIndex = FindIndexValue
                Else
                    LastResult = ErrorList.DataError
                    GoTo ERROR_END
                End If

                '클래스
                FindIndexValue = FindIndexMachingValue(comboBoxClass, ProductClassValue)
                If FindIndexValue <> -1 Then
                    comboBoxClass.SelectedIndex = FindIndexValue
                Else
                    LastResult = ErrorList.DataError
                    GoTo ERROR_END
                End If

                '버전
                FindIndexValue = FindIndexMachingValue(comboBoxVersion, ProductVersionValue)
                If FindIndexValue <> -1 Then
                    comboBoxVersion.SelectedIndex = FindIndexValue
                Else
                    LastResult = ErrorList.DataError
                    GoTo ERROR_END
                End If


            Else
                'Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol
                Dim StandMaxCode As String = SplitData(2)
                '모델
                Dim ModelCodeValue As String = Mid(StandMaxCode, 1, 1)
                '타입
                Dim ProductTypeValue As String = Mid(StandMaxCode, 2, 1)
                '색상
                Dim ProductColorValue As String = Mid(SerialNum, 6, 1)
                '클래스
                Dim ProductClassValue As String = Mid(SerialNum, 5, 1)

                txbIfCode.Text = ProductCode

                '문자열 합치기 =================================================================================
                '모델 + 타입 + 시리얼번호(년, 월, 시리얼번호)

                Dim AllSerialNum As String
                ' 12 is the 2-character model/type code plus the 10-digit serial. Only the first
                ' character of the code is compared as the model.
                AllSerialNum = StandMaxCode & SerialNum
                If AllSerialNum.Length <> OldSerialParsingLength Then
                    LastResult = ErrorList.DataError
                    GoTo ERROR_END
                End If
                ' This uses the same digit swap as the MAX write display: digits 8-10 come before
                ' 5-7.
                txbIfNumber.Text = StandMaxCode & Mid(SerialNum, 1, 2) & Mid(SerialNum, 3, 2) & Mid(SerialNum, 8, 3) & Mid(SerialNum, 5, 3)

                '문자열 분리 =================================================================================
                '년
                nudIfYear.Text = Mid(SerialNum, 1, 2)
                '월
                nudIfMonth.Text = Mid(SerialNum, 3, 2)
                '시리얼번호
                nudIfSerial.Text = Mid(SerialNum, 5, 6)

                '모델명 같으면 표시 아니면 에러
                If ModelCodeValue <> SelectedModelInfo.Code Then
                    LastResult = ErrorList.DataError
                    MsgBox(SelectedModelInfo.Name + " 제품군이 아닙니다.", MsgBoxStyle.Critical, FormName)
                    GoTo ERROR_END
                End If

                '타입
                Dim FindIndexValue As Integer = FindIndexMachingValue(comboBoxType, ProductTypeValue)
                If FindIndexValue <> -1 Then
                    comboBoxType.SelectedIndex = FindIndexValue
                Else
                    LastResult = ErrorList.DataError
                    GoTo ERROR_END
                End If

                '색상
                FindIndexValue = FindIndexMachingValue(comboBoxColor, ProductColorValue)
                If FindIndexValue <> -1 Then
                    comboBoxColor.SelectedIndex = FindIndexValue
                Else
                    LastResult = ErrorList.DataError
                    GoTo ERROR_END
                End If

                '클래스
                FindIndexValue = FindIndexMachingValue(comboBoxClass, ProductClassValue)
                If FindIndexValue <> -1 Then
                    comboBoxClass.SelectedIndex = FindIndexValue
                Else
                    LastResult = ErrorList.DataError
                    GoTo ERROR_END
                End If

            End If


            '입력 성공
            txbInfoBox.Text = "SUCCESS"
            txbInfoBox.BackColor = Color.Green
        Catch ex As Exception
            MsgBox("출력 진행 도중 에러 발생!" + vbNewLine + ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ERROR_END
        End Try

        GoTo FUNC_END

ERROR_END:
        txbInfoBox.Text = "ERROR" & Str(LastResult)
        txbInfoBox.BackColor = Color.Red
FUNC_END:
        txbInfoBox.Refresh()
    End Sub

    ' 정보를 읽기
    Private Function ReadInfo() As String
        tmpCmdMessage = "rdsconf1"
        cmdMessage = "[" + tmpCmdMessage + "]" + vbNewLine
        If SerialPortMoudule.SendData(cmdMessage) Then
            Return ErrorList.SendError
        Else
            Dim ReceivedMsg As String = SerialPortMoudule.PollingReceiveData(2000)
            ' A reply counts as data only if it contains a comma; nothing else is checked.
            If InStr(1, ReceivedMsg, ",") > 0 Then
                Return ReceivedMsg
            Else
                Return ErrorList.ReceiveError
            End If
        End If
    End Function

    ''' <summary>
    ''' 읽기를 위해서 초기화 한다.
    ''' </summary>
    Private Sub InfoReadReady()

        'Info 입력 상태 초기화 및 준비 시작!
        txbInfoBox.Visible = True
        txbInfoBox.Text = "RUNNING"
        txbInfoBox.BackColor = Color.GreenYellow
        txbInfoBox.Refresh()
    End Sub

    ''' <summary>
    ''' 이전에 값이 유지되어있을수도있어서 0으로 바꾼다.
    ''' </summary>
    Private Sub InfoResest()
        '초기화
        txbIfNumber.Text = String.Empty
        txbIfNumber.Refresh()
        txbIfCode.Text = String.Empty
        txbIfCode.Refresh()
        ' Year and month reset to the current date as two-digit text.
        nudIfYear.Text = Format(Now, "yy")
        nudIfYear.Refresh()
        nudIfMonth.Text = Format(Now, "MM")
        nudIfMonth.Refresh()
        nudIfSerial.Text = String.Empty
        nudIfSerial.Refresh()
        ' Setting SelectedIndex to 0 needs at least one item in each combo; an empty combo throws.
        comboBoxType.SelectedIndex = 0
        comboBoxColor.SelectedIndex = 0
        comboBoxClass.SelectedIndex = 0
        comboBoxVersion.SelectedIndex = 0
        txbInfoBox.Visible = False
        txbInfoBox.Text = String.Empty
        txbInfoBox.BackColor = Color.FromArgb(0, 192, 0)
    End Sub

#End Region

#Region "Write Funciton"
    Private Function TDNameDBLoad(TDName As String) As Boolean
        ' The LDM flag is tested before the TD flag. MAXIMUM_WriteFunc uses the same order to pick
        ' the table for its UPDATE.
        If SelectedModelInfo.LdmUseYn = "Y" Then
            'LDM
            DBCmd = "SELECT EXISTS (SELECT 1 FROM " + MySqlMoudule.UseLDMCartridgeTbl + " WHERE PV_SN = '" + SqlText(TDName) + "')"
        ElseIf SelectedModelInfo.TDUseYn = "Y" Then
            'Maximum
            DBCmd = "SELECT EXISTS (SELECT 1 FROM " + MySqlMoudule.UseCartridgeTbl + " WHERE PV_SN = '" + SqlText(TDName) + "')"
        Else
            '190710 - 최대 산포관리 대상이 아닌 기기에서 시리얼번호 부여 파트 수정
            '1. 산포관리 대상이 아닌 제품군은 TD 시리얼 번호를 telranorTesterDB.telranorNonTDTbl 에 사전에 등록하고
            '2. 현재 시리얼번호 부여 프로그램은 해당 TD 시리얼번호가 telranorTesterDB.telranorNonTDTbl 에 존재하는지 확인하는 방식으로

            '102-102-XXXX
            DBCmd = "SELECT EXISTS (SELECT 1 FROM " + MySqlMoudule.NonCartridgeTbl + " WHERE PV_SN = '" + SqlText(TDName) + "')"
        End If

        'DB 조회 결과 반환
        Return MySqlMoudule.DBQueryScalar(DBCmd)
    End Function

    Private Function TDNameLoad() As String
        '초기화
        tmpCmdMessage = "settdsn" 'Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol

        '측정량 기기의 경우
        If SelectedModelInfo.LdmUseYn = "Y" Then
            ' LDM devices use a different request command; all others keep settdsn.
            tmpCmdMessage = "setldmsn" 'Based on LDMQ9-IP [Ver 21-9-13] Protocol
        End If

        'Ct에 출력 할 메세지(제조사) 작성
        cmdMessage = "[" + tmpCmdMessage + "]" + vbNewLine

        'TD 시리얼 번호 요청
        If SerialPortMoudule.SendData(cmdMessage) Then
            Return Str(ErrorList.SendError)
        Else
            'TD 시리얼 번호 확인
            Dim ReceivedMsg As String = SerialPortMoudule.PollingReceiveData(1500)
            ' The TD serial must be exactly 10 characters. Any other length, including an empty
            ' reply, is ReceiveError.
            If ReceivedMsg.Length = TDNameSize Then
                Return ReceivedMsg
            Else
                Return Str(ErrorList.ReceiveError)
            End If
        End If
    End Function

    ''' <summary>
    ''' SQL 문자열 값에 들어갈 값을 이스케이프 한다.
    ''' </summary>
    Private Function SqlText(Value As String) As String
        ' Nothing becomes an empty string, so the query compares against '' instead of passing
        ' Nothing to EscapeString.
        If Value Is Nothing Then
            Return String.Empty
        End If
        Return MySqlHelper.EscapeString(Value)
    End Function

#End Region

#Region "Area Read Funciton"

    Private Sub btnArRead_Click(sender As Object, e As EventArgs) Handles btnArRead.Click

        Select Case FormSetting.SelectModeType
            Case ModeList.DUALSONIC
                DUALSONIC_AreaReadFunc()
            Case ModeList.MAXIMUM, ModeList.ALTO,
                 ModeList.EFFECT, ModeList.LOW_PROD,
                 ModeList.LDM
                MAXIMUM_AreaReadFunc()
            Case Else
                MsgBox("잘못된 경로입니다.", MsgBoxStyle.Critical, FormName)
        End Select

    End Sub


    ''' <summary>
    ''' 지역 읽기를 시작한다.
    ''' </summary>
    Private Sub AreaReadStart()
        'Info 입력 상태 초기화 및 준비 시작!
        txbAreaBox.Visible = True
        txbAreaBox.Text = "RUNNING"
        txbAreaBox.BackColor = Color.GreenYellow
        txbAreaBox.Refresh()
    End Sub

    ''' <summary>
    ''' 지역 읽기 ns 램프 출력 모델
    ''' </summary>
    Private Sub DUALSONIC_AreaReadFunc()
        ' The abroad and agency replies are shown as received; only the text "False" counts as
        ' failure.
        Dim LastResult As Short = 0
        Try

            'Info 입력 상태 초기화 및 준비 시작!
            AreaReadStart()

            '====================================== 지역 ====================================================
            Dim ReceivedMsg As String


            'Ct에 입력 할 메세지(제조사) 작성
            tmpCmdMessage = "ctabroad"
            cmdMessage = "[sb" + tmpCmdMessage + "]" 'Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol
            If SerialPortMoudule.SendData(cmdMessage) Then
                LastResult = ErrorList.SendError
                GoTo ERROR_END
            End If

            '입력 결과 확인
            ReceivedMsg = SerialPortMoudule.PollingReceiveData(1500)
            If ReceivedMsg = "False" Then
                LastResult = ErrorList.ReceiveError
                GoTo ERROR_END
            Else
                txbAbroad.Text = ReceivedMsg
            End If

            '============================== Ct의 대리점 입력 ====================================================

            'Ct에 입력 할 메세지(제조사) 작성
            tmpCmdMessage = "ctagency"
            cmdMessage = "[sb" + tmpCmdMessage + "]" 'Based on DualSonicMAX Q9-IP [Ver 21-9-22] Protocol
            If SerialPortMoudule.SendData(cmdMessage) Then
                LastResult = ErrorList.SendError
                GoTo ERROR_END
            End If

            '입력 결과 확인
            ReceivedMsg = SerialPortMoudule.PollingReceiveData(1500)
            If ReceivedMsg = "False" Then
                LastResult = ErrorList.ReceiveError
                GoTo ERROR_END
            Else
                txbAgency.Text = ReceivedMsg
            End If

            '입력 성공
            txbAreaBox.Text = "SUCCESS"
            txbAreaBox.BackColor = Color.Green
        Catch ex As Exception
            MsgBox("출력 진행 도중 에러 발생!" + vbNewLine + ex.Message, MsgBoxStyle.Critical, FormName)
            GoTo ERROR_END
        End Try

        GoTo FUNC_END

ERROR_END:
        txbAreaBox.Text = "ERROR" & Str(LastResult)
        txbAreaBox.BackColor = Color.Red
FUNC_END:
        txbAreaBox.Refresh()
    End Sub

#End Region

End Class
