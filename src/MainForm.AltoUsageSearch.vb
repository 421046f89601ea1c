' Handles the form's device-read buttons, clearing of result boxes and lookup of a typed number in
' the database. Each read handler marks its status box as running, calls a search routine that
' returns comma-separated numbers or an ErrorList code, and splits the numbers into day, hour,
' minute and second text boxes. The lookup path goes from the Enter key or the load button,
' through a length check, to a primary table query with a fallback query. The queries fill the
' form's text boxes from the shared sqlDataQuery array, so the column order in each SELECT must
' match the indexes read afterwards.
Imports MySql.Data.MySqlClient

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "알테 펌웨어파서"
    ''' <summary>
    ''' Reads two values from ALTOFESearch and one from RunTimeSearch and shows each as a duration,
    ''' then sets txbALFuncBox1 to SUCCESS or to an error state. ErrorCode stays 0 unless a search
    ''' returns a send or receive error, so an exception shows "Error 0".
    ''' </summary>
    Private Sub btnALFuncRead1_Click(sender As Object, e As EventArgs) Handles btnALFuncRead1.Click
        Dim ErrorCode As Short = 0

        Try
            ALTO_Func1_ReadStart()

            Dim Func1 As String = ALTOFESearch()

            ' The search returns an ErrorList code in place of data when sending or receiving
            ' fails, so the string is compared with those codes before any parsing.
            If Func1 = ErrorList.SendError Or Func1 = ErrorList.ReceiveError Then
                ErrorCode = Func1
                GoTo ReadError
            End If

            Dim Value_temp As ULong

            Dim day As Integer

            Dim hour As Short

            Dim minute As Short

            Dim second As Short

            ' Takes the text after the last comma, divides it by OneSecond and stores the quotient
            ' in a ULong, which rounds it to a whole number.
            Value_temp = Val(Mid$(Func1, InStrRev(Func1, ",") + 1, Func1.Length)) / OneSecond

            ' Drops the last field so the next read gets the field before it. For "100,200", the
            ' first read takes 200 and leaves "100". InStrRev then returns 0, so Mid starts at 1
            ' and the whole "100" is read.
            Func1 = Mid$(Func1, 1, InStrRev(Func1, ",") - 1)

            ' Splits the total into whole days, then hours within the day, minutes within the hour
            ' and seconds within the minute, using Mod so that each part stays below the next
            ' larger unit.
            day = CInt(Math.Truncate(Value_temp / OneDay))
            hour = CShort(Math.Truncate((Value_temp Mod OneDay) / OneHour))
            minute = CShort(Math.Truncate((Value_temp Mod OneHour) / OneMinute))
            second = CShort(Math.Truncate(Value_temp Mod OneMinute))

            txbALEtDay.Text = day

            ' Pads single digits so 7 shows as "07". Days are not padded.
            If hour < 10 Then txbALEtHour.Text = "0" & hour Else txbALEtHour.Text = hour
            If minute < 10 Then txbALEtMin.Text = "0" & minute Else txbALEtMin.Text = minute
            If second < 10 Then txbALEtSec.Text = "0" & second Else txbALEtSec.Text = second

            Value_temp = Val(Mid$(Func1, InStrRev(Func1, ",") + 1, Func1.Length)) / OneSecond

            day = CInt(Math.Truncate(Value_temp / OneDay))
            hour = CShort(Math.Truncate((Value_temp Mod OneDay) / OneHour))
            minute = CShort(Math.Truncate((Value_temp Mod OneHour) / OneMinute))
            second = CShort(Math.Truncate(Value_temp Mod OneMinute))

            txbALFtDay.Text = day

            If hour < 10 Then txbALFtHour.Text = "0" & hour Else txbALFtHour.Text = hour
            If minute < 10 Then txbALFtMin.Text = "0" & minute Else txbALFtMin.Text = minute
            If second < 10 Then txbALFtSec.Text = "0" & second Else txbALFtSec.Text = second


            Dim Func3 As String

            ' RunTimeSearch is a separate query with its own error check. Its last field fills the
            ' txbALCs boxes.
            Func3 = RunTimeSearch()

            If Func3 = ErrorList.SendError Or Func3 = ErrorList.ReceiveError Then
                ErrorCode = Func3
                GoTo ReadError
            End If

            Value_temp = Val(Mid$(Func3, InStrRev(Func3, ",") + 1, Func3.Length)) / OneSecond

            day = CInt(Math.Truncate(Value_temp / OneDay))
            hour = CShort(Math.Truncate((Value_temp Mod OneDay) / OneHour))
            minute = CShort(Math.Truncate((Value_temp Mod OneHour) / OneMinute))
            second = CShort(Math.Truncate(Value_temp Mod OneMinute))

            txbALCsDay.Text = day

            If hour < 10 Then txbALCsHour.Text = "0" & hour Else txbALCsHour.Text = hour
            If minute < 10 Then txbALCsMin.Text = "0" & minute Else txbALCsMin.Text = minute
            If second < 10 Then txbALCsSec.Text = "0" & second Else txbALCsSec.Text = second

            txbALFuncBox1.Text = "SUCCESS"
            txbALFuncBox1.BackColor = Color.Green
        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)

            ' Jumps out of the Catch to the shared red error display. The message box has already
            ' shown the exception text.
            GoTo ReadError
        End Try

        ' Skips the error labels on success so the green SUCCESS state is not overwritten. Both
        ' paths end at the Refresh.
        GoTo ReadOK
ReadError:
        ' Str puts a leading space before non-negative numbers, so code 0 shows as "Error 0".
        txbALFuncBox1.Text = "Error" & Str(ErrorCode)
        txbALFuncBox1.BackColor = Color.Red

ReadOK:
        ' Repaints now, because the handler runs on the UI thread and the box would otherwise wait
        ' for the next paint cycle.
        txbALFuncBox1.Refresh()

    End Sub
    ''' <summary>
    ''' Shows the running state and repaints before btnALFuncRead2_Click starts its blocking search,
    ''' so the user sees progress while it waits.
    ''' </summary>
    Private Sub ALTO_Func2_ReadStart()
        txbALFuncBox2.Visible = True
        txbALFuncBox2.Text = "RUNNING"
        txbALFuncBox2.BackColor = Color.GreenYellow
        txbALFuncBox2.Refresh()
    End Sub
    ''' <summary>
    ''' Reads two values from ALTOLBSearch and shows them in the txbALLt and txbALBt boxes. Unlike
    ''' the first handler, it takes fields from the front of the string.
    ''' </summary>
    Private Sub btnALFuncRead2_Click(sender As Object, e As EventArgs) Handles btnALFuncRead2.Click
        Dim ErrorCode As Short = 0

        Try
            ALTO_Func2_ReadStart()

            Dim Func2 As String = ALTOLBSearch()

            If Func2 = ErrorList.SendError Or Func2 = ErrorList.ReceiveError Then
                ErrorCode = Func2
                GoTo ReadError
            End If

            Dim Value_temp As ULong

            Dim day As Integer

            Dim hour As Short

            Dim minute As Short

            Dim second As Short

            ' Reads the text before the first comma as the first duration and converts it the same
            ' way as in btnALFuncRead1_Click.
            Value_temp = Val(Mid$(Func2, 1, (InStr(Func2, ",")) - 1)) / OneSecond

            ' Removes the first field and its comma so that the next InStr finds the second field
            ' at the front.
            Func2 = Mid$(Func2, InStr(Func2, ",") + 1, Func2.Length)

            day = CInt(Math.Truncate(Value_temp / OneDay))
            hour = CShort(Math.Truncate((Value_temp Mod OneDay) / OneHour))
            minute = CShort(Math.Truncate((Value_temp Mod OneHour) / OneMinute))
            second = CShort(Math.Truncate(Value_temp Mod OneMinute))

            txbALLtDay.Text = day

            If hour < 10 Then txbALLtHour.Text = "0" & hour Else txbALLtHour.Text = hour
            If minute < 10 Then txbALLtMin.Text = "0" & minute Else txbALLtMin.Text = minute
            If second < 10 Then txbALLtSec.Text = "0" & second Else txbALLtSec.Text = second

            ' Reads the new leading field. It ends at the next comma in the remaining string.
            Value_temp = Val(Mid$(Func2, 1, (InStr(Func2, ",")) - 1)) / OneSecond

            day = CInt(Math.Truncate(Value_temp / OneDay))
            hour = CShort(Math.Truncate((Value_temp Mod OneDay) / OneHour))
            minute = CShort(Math.Truncate((Value_temp Mod OneHour) / OneMinute))
            second = CShort(Math.Truncate(Value_temp Mod OneMinute))

            txbALBtDay.Text = day

            If hour < 10 Then txbALBtHour.Text = "0" & hour Else txbALBtHour.Text = hour
            If minute < 10 Then txbALBtMin.Text = "0" & minute Else txbALBtMin.Text = minute
            If second < 10 Then txbALBtSec.Text = "0" & second Else txbALBtSec.Text = second

            txbALFuncBox2.Text = "SUCCESS"
            txbALFuncBox2.BackColor = Color.Green
        Catch ex As Exception
            MsgBox("입력 진행 도중 에러 발생!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, FormName)

            GoTo ReadError
        End Try

        GoTo ReadOK
ReadError:
        txbALFuncBox2.Text = "Error" & Str(ErrorCode)
        txbALFuncBox2.BackColor = Color.Red

ReadOK:
        txbALFuncBox2.Refresh()
    End Sub

    ''' <summary>
    ''' Clears the text of every result status box, sets it back to the default green and hides it,
    ''' so that stale outcomes from an earlier run are not shown.
    ''' </summary>
    Private Sub ResultReset()
        txbAuthBox.Text = String.Empty
        txbAuthBox.BackColor = Color.FromArgb(0, 192, 0)
        txbAuthBox.Visible = False

        txbInfoBox.Text = String.Empty
        txbInfoBox.BackColor = Color.FromArgb(0, 192, 0)
        txbInfoBox.Visible = False

        txbAreaBox.Text = String.Empty
        txbAreaBox.BackColor = Color.FromArgb(0, 192, 0)
        txbAreaBox.Visible = False

        txbTDBox.Text = String.Empty
        txbTDBox.BackColor = Color.FromArgb(0, 192, 0)
        txbTDBox.Visible = False

        txbFPBox.Text = String.Empty
        txbFPBox.BackColor = Color.FromArgb(0, 192, 0)
        txbFPBox.Visible = False

        txbLDMFPBox.Text = String.Empty
        txbLDMFPBox.BackColor = Color.FromArgb(0, 192, 0)
        txbLDMFPBox.Visible = False

        txbMtBox.Text = String.Empty
        txbMtBox.BackColor = Color.FromArgb(0, 192, 0)
        txbMtBox.Visible = False

        txbShotBox.Text = String.Empty
        txbShotBox.BackColor = Color.FromArgb(0, 192, 0)
        txbShotBox.Visible = False

        txbDvAuthBox.Text = String.Empty
        txbDvAuthBox.BackColor = Color.FromArgb(0, 192, 0)
        txbDvAuthBox.Visible = False

        txbDvInfoBox.Text = String.Empty
        txbDvInfoBox.BackColor = Color.FromArgb(0, 192, 0)
        txbDvInfoBox.Visible = False

        txbALFuncBox1.Text = String.Empty
        txbALFuncBox1.BackColor = Color.FromArgb(0, 192, 0)
        txbALFuncBox1.Visible = False

        txbALFuncBox2.Text = String.Empty
        txbALFuncBox2.BackColor = Color.FromArgb(0, 192, 0)
        txbALFuncBox2.Visible = False

        txbALAllBox.Text = String.Empty
        txbALAllBox.BackColor = Color.FromArgb(0, 192, 0)
        txbALAllBox.Visible = False

        txbMxAllBox.Text = String.Empty
        txbMxAllBox.BackColor = Color.FromArgb(0, 192, 0)
        txbMxAllBox.Visible = False

        txbMxHfBox.Text = String.Empty
        txbMxHfBox.BackColor = Color.FromArgb(0, 192, 0)
        txbMxHfBox.Visible = False

        txbMxEtBox.Text = String.Empty
        txbMxEtBox.BackColor = Color.FromArgb(0, 192, 0)
        txbMxEtBox.Visible = False

        txbFwBox.Text = String.Empty
        txbFwBox.BackColor = Color.FromArgb(0, 192, 0)
        txbFwBox.Visible = False

    End Sub

    ''' <summary>
    ''' Resets only the status box of the newly selected MAX tab (0, 1 or 2). The status boxes of
    ''' the other tabs keep their state.
    ''' </summary>
    Private Sub tcMAXUse_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tcMAXUse.SelectedIndexChanged
        Select Case tcMAXUse.SelectedIndex
            Case 0

                txbMxAllBox.Text = String.Empty
                txbMxAllBox.BackColor = Color.FromArgb(0, 192, 0)
                txbMxAllBox.Visible = False

            Case 1

                txbMxHfBox.Text = String.Empty
                txbMxHfBox.BackColor = Color.FromArgb(0, 192, 0)
                txbMxHfBox.Visible = False

            Case 2

                txbMxEtBox.Text = String.Empty
                txbMxEtBox.BackColor = Color.FromArgb(0, 192, 0)
                txbMxEtBox.Visible = False

        End Select

    End Sub

#End Region

#Region "기본"
    ''' <summary>
    ''' End stops the whole process at once. Form closing events do not run.
    ''' </summary>
    Private Sub btnEnd_Click(sender As Object, e As EventArgs) Handles btnEnd.Click
        End
    End Sub

    ''' <summary>
    ''' Enter in the number box runs the same lookup as clicking the load button.
    ''' </summary>
    Private Sub txbLoadNum_KeyDown(sender As Object, e As KeyEventArgs) Handles txbLoadNum.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnLoadNum_Click(sender, New EventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Sends the number to a search by its length: TDLength goes to the TD search, and
    ''' OldProdLength or NewProdLength goes to the product search. For each kind, the non-cartridge
    ''' table is searched only when the first query finds nothing. DataType records which kind of
    ''' number was entered.
    ''' </summary>
    Private Sub btnLoadNum_Click(sender As Object, e As EventArgs) Handles btnLoadNum.Click
        If String.IsNullOrWhiteSpace(txbLoadNum.Text) Then
            MsgBox("입력된 정보가 존재하지 않습니다. 검색하고자 하는 번호를 입력하여 주십시오.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txbLoadNum.Text.Length = TDLength Then
            Dim TDComplete As Boolean
            DataType = True 'TD SearchValue 

            TDComplete = TD_Search()

            If TDComplete = False Then
                NonTD_Search()
            End If
        ElseIf txbLoadNum.Text.Length = OldProdLength Or txbLoadNum.Text.Length = NewProdLength Then
            Dim ProductComplete As Boolean
            DataType = False

            ProductComplete = Product_Search()
            If ProductComplete = False Then
                NonTDProduct_Search()
            End If
        Else
            MsgBox("TD 및 제품 번호 양식에 맞지 않습니다.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Looks up a cartridge row by PV_SN and fills the product and measurement boxes. It returns
    ''' True only when a row was found. When LdmUseYn is "Y", the LDM table supplies three power and
    ''' three frequency values, and the fields shift down: the shot count moves from index 8 to 10.
    ''' Otherwise, the second and third values are shown as "-".
    ''' </summary>
    Private Function TD_Search() As Boolean
        If SelectedModelInfo.LdmUseYn = "Y" Then
            ' EscapeString escapes quote characters in the typed number before it goes inside the
            ' quoted literal. Limit 1 keeps only the first match, which is what sqlDataQuery holds
            ' afterward.
            Dim SearchQuery As String = "Select Product_SN,Ct_Manufacture_Name,Ct_SN,Ct_Model,Ct_Type,Ct_Abroad,Ct_Agency,Ct_Power,Ct_Power2,Ct_Power3,Ct_Max_ShotCnt,Ct_Motor_Lv,PV_SN,Ct_Frequency,Ct_Frequency2,Ct_Frequency3,IFNULL(Manufacture_Date,'') as Manufacture_Date FROM " & UseLDMCartridgeTbl & " WHERE PV_SN = '" & MySqlHelper.EscapeString(txbLoadNum.Text) & "' Limit 1"
            Dim SearchResult As Integer = DBQueryReader(SearchQuery)

            ' DBQueryReader returns an Integer that is treated as a Boolean here: any nonzero
            ' value means a row was read.
            If SearchResult Then
                txbPDSN.Text = sqlDataQuery(0)
                txbPDCP.Text = sqlDataQuery(1)
                txbPDSerial.Text = sqlDataQuery(2)
                txbPDModel.Text = sqlDataQuery(3)
                txbPDType.Text = sqlDataQuery(4)
                txbPDCC.Text = sqlDataQuery(5)
                txbPDAC.Text = sqlDataQuery(6)
                txbMesPw.Text = sqlDataQuery(7)
                txbMesPw2.Text = sqlDataQuery(8)
                txbMesPw3.Text = sqlDataQuery(9)
                txbPDSC.Text = sqlDataQuery(10)
                txbPDMotor.Text = sqlDataQuery(11)
                txbTDSN.Text = sqlDataQuery(12)
                txbMesFreq.Text = sqlDataQuery(13)
                txbMesFreq2.Text = sqlDataQuery(14)
                txbMesFreq3.Text = sqlDataQuery(15)
                txbMesDate.Text = sqlDataQuery(16)
                Return True
            End If
            Return False
        Else
            ' There are thirteen columns here, so sqlDataQuery is indexed 0 to 12. Adding a column
            ' means shifting every index after it.
            Dim SearchQuery As String = "Select Product_SN,Ct_Manufacture_Name,Ct_SN,Ct_Model,Ct_Type,Ct_Abroad,Ct_Agency,Ct_Power,Ct_Max_ShotCnt,Ct_Motor_Lv,PV_SN,Ct_Frequency,IFNULL(Manufacture_Date,'') as Manufacture_Date FROM " & UseCartridgeTbl & " WHERE PV_SN = '" & MySqlHelper.EscapeString(txbLoadNum.Text) & "' Limit 1"
            Dim SearchResult As Integer = DBQueryReader(SearchQuery)

            If SearchResult Then
                txbPDSN.Text = sqlDataQuery(0)
                txbPDCP.Text = sqlDataQuery(1)
                txbPDSerial.Text = sqlDataQuery(2)
                txbPDModel.Text = sqlDataQuery(3)
                txbPDType.Text = sqlDataQuery(4)
                txbPDCC.Text = sqlDataQuery(5)
                txbPDAC.Text = sqlDataQuery(6)
                txbMesPw.Text = sqlDataQuery(7)
                txbPDSC.Text = sqlDataQuery(8)
                txbPDMotor.Text = sqlDataQuery(9)
                txbTDSN.Text = sqlDataQuery(10)
                txbMesFreq.Text = sqlDataQuery(11)
                txbMesDate.Text = sqlDataQuery(12)
                txbMesFreq2.Text = "-"
                txbMesFreq3.Text = "-"
                txbMesPw2.Text = "-"
                txbMesPw3.Text = "-"

                Return True
            End If
            Return False
        End If

    End Function

    ''' <summary>
    ''' Fallback for TD-length numbers that are not in a cartridge table. This table has no power,
    ''' shot, motor or frequency columns, so those boxes are blanked rather than left from a
    ''' previous search. It informs the user only when this query also finds nothing.
    ''' </summary>
    Private Sub NonTD_Search()
        Dim SearchQuery As String = "SELECT Product_SN, Ct_Manufacture_Name, Ct_SN, Ct_Model ,Ct_Type, Ct_Abroad, Ct_Agency, PV_SN,IFNULL(Manufacture_Date,'') as Manufacture_Date FROM " & NonCartridgeTbl & " WHERE PV_SN = '" & MySqlHelper.EscapeString(txbLoadNum.Text) & "' Limit 1"
        Dim SearchResult As Integer = DBQueryReader(SearchQuery)

        If SearchResult Then
            txbPDSN.Text = sqlDataQuery(0)
            txbPDCP.Text = sqlDataQuery(1)
            txbPDSerial.Text = sqlDataQuery(2)
            txbPDModel.Text = sqlDataQuery(3)
            txbPDType.Text = sqlDataQuery(4)
            txbPDCC.Text = sqlDataQuery(5)
            txbPDAC.Text = sqlDataQuery(6)
            txbMesPw.Text = ""
            txbPDSC.Text = ""
            txbPDMotor.Text = ""
            ' PV_SN is the eighth selected column here, so it is at index 7, unlike in the
            ' cartridge queries.
            txbTDSN.Text = sqlDataQuery(7)
            txbMesFreq.Text = ""
            txbMesFreq2.Text = ""
            txbMesFreq3.Text = ""
            txbMesPw2.Text = ""
            txbMesPw3.Text = ""
            txbMesDate.Text = sqlDataQuery(8)
        Else
            MsgBox("존재하지 않는 데이터입니다.", MsgBoxStyle.Exclamation)
        End If
    End Sub

#End Region

End Class
