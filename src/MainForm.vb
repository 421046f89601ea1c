' Lets an operator pick a device model from a MySQL model table, then talk to the connected
' hardware over a serial port to read its firmware version, authenticate it or reset its flash
' data, and optionally clear the matching cartridge row in the database. Picking a model starts a
' chain: the model handler loads the model's flags, sets SelectModeType and the visible panels,
' and refills the type list, whose change refills the color list. The button handlers then
' dispatch on SelectModeType. Serial and database work goes through shared helpers and the shared
' fields DBCmd, sqlDataQuery, tmpCmdMessage and cmdMessage, which each call overwrites.
Imports System.Media
Imports MySql.Data.MySqlClient

Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' The shared command strings are set to empty before InitializeComponent, so any
    ''' designer-raised event that reads them never sees Nothing.
    ''' </summary>
    Public Sub New()
        tmpCmdMessage = String.Empty
        cmdMessage = String.Empty
        DBCmd = String.Empty
        DataType = False

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The 800-pixel height matches the layout SetTDSearchLdmRowVisible uses when the model has no
    ''' LDM rows.
    ''' </summary>
    Private Sub StartForm()
        Me.Text = FormName
        Me.Size = New Size(1920, 800)

        Call UseSerialSetting(SerialPort1)

        ckbDBUse.Checked = True
    End Sub

    ''' <summary>
    ''' The default model shows the usage view, and the bottom panel waits for a port to open.
    ''' </summary>
    Private Sub StartTop()
        rdbUseTime.Checked = True
        pnBottom.Enabled = False
    End Sub

    ''' <summary>
    ''' Order matters: the panels and radio state are set before the combo boxes are filled, because
    ''' filling the model list can select a model and run comboBoxModel_SelectedIndexChanged, which
    ''' changes panel visibility again.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call StartForm()
        Call StartTop()
        Call ComboBoxSetting()
    End Sub

    Private Sub ComboBoxSetting()
        Call ModelCboSetting()
        Call ClassCboSetting()
        Call VersionCboSetting()
    End Sub

    ''' <summary>
    ''' Fills the model list from one query. DBQueryReader returns the rows flattened into
    ''' sqlDataQuery as name, code, name, code, and so on. Each name becomes the displayed Key and
    ''' each code the Value.
    ''' </summary>
    Private Sub ModelCboSetting()
        Dim sDataKey As String
        Dim sDataValue As String
        Dim DataCount As Int16
        Dim DataOrderCount As Int32

        comboBoxModel.Items.Clear()
        comboBoxModel.DisplayMember = "Key"
        comboBoxModel.ValueMember = "Value"

        DBCmd = "SELECT ModelName, ModelCode FROM " & ApplyModelInfoDB & " GROUP BY ModelCode"
        If DBQueryReader(DBCmd) Then
            ' Two columns per row, so six entries give 6 / 2 - 1 = 2 and the loop reads rows 0 to
            ' 2. An empty array gives -1, so the loop adds no items.
            DataCount = (sqlDataQuery.Length / 2) - 1
            DataOrderCount = 0
            ' DataOrderCount walks the flat array across both loops: j = 0 takes the even slot as
            ' the key, and j = 1 takes the odd slot as the value.
            For i = 0 To DataCount
                For j = 0 To 1
                    If j = 0 Then
                        sDataKey = sqlDataQuery(DataOrderCount)
                    Else
                        sDataValue = sqlDataQuery(DataOrderCount)
                    End If
                    DataOrderCount += 1
                Next
                comboBoxModel.Items.Add(New DictionaryEntry(sDataKey, sDataValue))
            Next
        End If
        ' When an item's display text equals this string, WinForms selects it, which fires
        ' comboBoxModel_SelectedIndexChanged and fills the type and color lists. When no item
        ' matches, only the text is shown and nothing is selected.
        comboBoxModel.Text = "MAXIMUM"
    End Sub

    ''' <summary>
    ''' The values 1, 2, 3, 5, 6, 7 are not the list positions. Code that needs the class code must
    ''' read the item's Value, not SelectedIndex; FindIndexMachingValue maps a value back to a
    ''' position.
    ''' </summary>
    Private Sub ClassCboSetting()
        comboBoxClass.Items.Clear()
        comboBoxClass.DisplayMember = "Key"
        comboBoxClass.ValueMember = "Value"
        comboBoxClass.Items.Add(New DictionaryEntry("국내-세트", 1))
        comboBoxClass.Items.Add(New DictionaryEntry("국내-A/S", 2))
        comboBoxClass.Items.Add(New DictionaryEntry("국내-샵용", 3))
        comboBoxClass.Items.Add(New DictionaryEntry("해외-세트", 5))         '향후 추가 될 경우 대비
        comboBoxClass.Items.Add(New DictionaryEntry("해외-A/S", 6))
        comboBoxClass.Items.Add(New DictionaryEntry("체험단", 7))
        comboBoxClass.SelectedIndex = 0                                         '0번째로 설정
    End Sub

    ''' <summary>
    ''' Here each Value equals its position, so V1 is 0 and V9 is 8.
    ''' </summary>
    Private Sub VersionCboSetting()
        comboBoxVersion.Items.Clear()
        comboBoxVersion.DisplayMember = "Key"
        comboBoxVersion.ValueMember = "Value"
        comboBoxVersion.Items.Add(New DictionaryEntry("V1", 0))
        comboBoxVersion.Items.Add(New DictionaryEntry("V2", 1))
        comboBoxVersion.Items.Add(New DictionaryEntry("V3", 2))
        comboBoxVersion.Items.Add(New DictionaryEntry("V4", 3))
        comboBoxVersion.Items.Add(New DictionaryEntry("V5", 4))
        comboBoxVersion.Items.Add(New DictionaryEntry("V6", 5))
        comboBoxVersion.Items.Add(New DictionaryEntry("V7", 6))
        comboBoxVersion.Items.Add(New DictionaryEntry("V8", 7))
        comboBoxVersion.Items.Add(New DictionaryEntry("V9", 8))
        comboBoxVersion.SelectedIndex = 0                                       '0번째로 설정
    End Sub

    ''' <summary>
    ''' Lists the cart types of the selected model, using the same flat two-column layout as
    ''' ModelCboSetting. It depends on comboBoxModel already having a selected item.
    ''' </summary>
    Private Sub TypeCboSetting()
        Dim sDataKey As String
        Dim sDataValue As String
        Dim DataCount As Int16
        Dim DataOrderCount As Int32

        comboBoxType.Items.Clear()
        comboBoxType.DisplayMember = "Key"
        comboBoxType.ValueMember = "Value"

        DBCmd = "SELECT CartTypeName, CartTypeCode FROM " & ApplyModelInfoDB & " WHERE ModelCode = '" & MySqlHelper.EscapeString(comboBoxModel.SelectedItem.Value.ToString) & "' GROUP BY CartTypeCode ORDER BY CartTypeCode ASC"
        If DBQueryReader(DBCmd) Then
            DataCount = (sqlDataQuery.Length / 2) - 1
            DataOrderCount = 0
            For i = 0 To DataCount
                For j = 0 To 1
                    If j = 0 Then
                        sDataKey = sqlDataQuery(DataOrderCount)
                    Else
                        sDataValue = sqlDataQuery(DataOrderCount)
                    End If
                    DataOrderCount += 1
                Next
                comboBoxType.Items.Add(New DictionaryEntry(sDataKey, sDataValue))
            Next
        End If
        ' Selecting the first item fires comboBoxType_SelectedIndexChanged, which fills the color
        ' list for that type.
        comboBoxType.SelectedIndex = 0                                       '0번째로 설정
    End Sub

    ''' <summary>
    ''' Lists the colors for the selected model and type pair, so it must run after both combo boxes
    ''' have a selection.
    ''' </summary>
    Private Sub ColorCboSetting()
        Dim sDataKey As String
        Dim sDataValue As String
        Dim DataCount As Int16
        Dim DataOrderCount As Int32

        comboBoxColor.Items.Clear()
        comboBoxColor.DisplayMember = "Key"
        comboBoxColor.ValueMember = "Value"

        DBCmd = "SELECT ColorName, ColorCode FROM " & ApplyModelInfoDB & " WHERE ModelCode = '" & MySqlHelper.EscapeString(comboBoxModel.SelectedItem.Value.ToString) & "' AND CartTypeCode = '" & MySqlHelper.EscapeString(comboBoxType.SelectedItem.Value.ToString) & "' ORDER BY ColorCode ASC"
        If DBQueryReader(DBCmd) Then
            DataCount = (sqlDataQuery.Length / 2) - 1
            DataOrderCount = 0
            For i = 0 To DataCount
                For j = 0 To 1
                    If j = 0 Then
                        sDataKey = sqlDataQuery(DataOrderCount)
                    Else
                        sDataValue = sqlDataQuery(DataOrderCount)
                    End If
                    DataOrderCount += 1
                Next
                comboBoxColor.Items.Add(New DictionaryEntry(sDataKey, sDataValue))
            Next
        End If
        comboBoxColor.SelectedIndex = 0                                       '0번째로 설정
    End Sub

    ''' <summary>
    ''' Linear search over the DictionaryEntry items, read late-bound through .Value and compared as
    ''' text. With duplicate values the first match wins. Example: searching the class list for "5"
    ''' returns 3.
    ''' </summary>
    Private Function FindIndexMachingValue(comboBox As ComboBox, value As String) As Int16
        For i As Int16 = 0 To comboBox.Items.Count - 1
            If comboBox.Items(i).Value.ToString = value Then
                Return i
            End If
        Next
        Return -1 '아무런 값도 ComboBox에 없으면 -1 리턴
    End Function

    ''' <summary>
    ''' Central dispatcher of the form. A change to index -1, such as during Items.Clear, is
    ''' ignored.
    ''' </summary>
    Private Sub comboBoxModel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboBoxModel.SelectedIndexChanged
        If comboBoxModel.SelectedIndex = -1 Then Exit Sub
        With SelectedModelInfo
            .Code = comboBoxModel.SelectedItem.Value.ToString
            .Name = comboBoxModel.SelectedItem.Key.ToString

            ' The use flags are cleared before the query, so a failed read leaves no flag equal to
            ' "Y". DeviceTypeCode is not cleared, so on a failed read it keeps the previous
            ' model's code.
            .TDUseYn = False
            .HifuUseYn = False
            .RfUseYn = False
            .EpUseYn = False
            .LdmUseYn = False
            .LowProdUseYn = False
            DBCmd = "SELECT DeviceTypeCode, TDUseYn, HifuUseYn, RfUseYn, EpUseYn, LdmUseYn, LowPriceUseYn FROM " & ApplyModelInfoDB & " WHERE ModelCode = '" & MySqlHelper.EscapeString(SelectedModelInfo.Code) & "' LIMIT 1"
            If DBQueryReader(DBCmd) Then
                ' Columns arrive in SELECT order, one row only because of LIMIT 1, so index 0 is
                ' DeviceTypeCode and 1 to 6 are the flags.
                .DeviceTypeCode = sqlDataQuery(0)
                .TDUseYn = sqlDataQuery(1)
                .HifuUseYn = sqlDataQuery(2)
                .RfUseYn = sqlDataQuery(3)
                .EpUseYn = sqlDataQuery(4)
                .LdmUseYn = sqlDataQuery(5)
                .LowProdUseYn = sqlDataQuery(6)
            End If
        End With

        ' Earlier results are cleared before the new mode's layout is applied, so nothing shown
        ' belongs to the previous model.
        Call FormSetting.ResetClear()
        Call ResultReset()

        ' For "D" the DUALSONIC panels are set and then Device_UseOn runs last, so the device view
        ' is what stays visible.
        If SelectedModelInfo.DeviceTypeCode = "D" Then      '장비모델 설정 후 사용여부에 따른 경로 설정
            SelectModeType = ModeList.DUALSONIC
            FormSetting.DUALForm_Setting()
            Call DUALSONIC_UseOn()
            Call Device_UseOn()
            btnALFuncReset1.Enabled = True
        ElseIf SelectedModelInfo.DeviceTypeCode = "A" Then
            If SelectedModelInfo.LdmUseYn = "Y" Then
                SelectModeType = ModeList.LDM
                FormSetting.LDMForm_Setting()
                Call LDM_UseOn()
                btnALFuncReset1.Enabled = False
            ElseIf SelectedModelInfo.LowProdUseYn = "Y" Then
                SelectModeType = ModeList.LOW_PROD
                FormSetting.LOW_PRODForm_Setting()
                Call LOW_PROD_UseOn()
                btnALFuncReset1.Enabled = False
            ElseIf SelectedModelInfo.HifuUseYn = "Y" And SelectedModelInfo.RfUseYn = "Y" And SelectedModelInfo.EpUseYn = "Y" Then
                SelectModeType = ModeList.MAXIMUM
                FormSetting.MAXForm_Setting()
                Call MAXIMUM_UseOn()
                btnALFuncReset1.Enabled = True
            ElseIf SelectedModelInfo.HifuUseYn = "Y" And SelectedModelInfo.RfUseYn = "N" And SelectedModelInfo.EpUseYn = "N" Then
                SelectModeType = ModeList.EFFECT
                FormSetting.EFFECTForm_Setting()
                Call EFFECT_UseOn()
                btnALFuncReset1.Enabled = True
            ElseIf SelectedModelInfo.HifuUseYn = "N" And SelectedModelInfo.RfUseYn = "Y" And SelectedModelInfo.EpUseYn = "Y" Then
                SelectModeType = ModeList.ALTO
                FormSetting.ALTOForm_Setting()
                Call ALTO_UseOn()
                btnALFuncReset1.Enabled = False
            End If
        End If
        ' Runs after the mode is set, so the type and color cascade works on the new model's code.
        Call TypeCboSetting()
        SetTDSearchLdmRowVisible()
    End Sub

    ''' <summary>
    ''' Shows or hides the second and third frequency/power rows for LDM models and shifts every
    ''' control below them by 90 pixels. For example, the TD group is 270 or 180 high, and the form
    ''' is 890 or 800 high.
    ''' </summary>
    Private Sub SetTDSearchLdmRowVisible()
        Dim ldmOn As Boolean

        ldmOn = (SelectedModelInfo.LdmUseYn = "Y")
        lbMesFreq2.Visible = ldmOn
        txbMesFreq2.Visible = ldmOn
        lbMesPw2.Visible = ldmOn
        txbMesPw2.Visible = ldmOn
        lbMesFreq3.Visible = ldmOn
        txbMesFreq3.Visible = ldmOn
        lbMesPw3.Visible = ldmOn
        txbMesPw3.Visible = ldmOn

        If ldmOn Then
            gbTDSearch.Height = 270
            gbPDSearch.Top = 308
            gbDBLoad.Height = 595
            btnReset.Top = 605
            btnEnd.Top = 604
            btnwrite.Top = 605
            pnLoadBot.Height = 757
            pnDBLoad.Height = 847
            Me.Height = 890
        Else
            gbTDSearch.Height = 180
            gbPDSearch.Top = 218
            gbDBLoad.Height = 505
            btnReset.Top = 515
            btnEnd.Top = 514
            btnwrite.Top = 515
            pnLoadBot.Height = 667
            pnDBLoad.Height = 757
            Me.Height = 800
        End If
    End Sub

    Private Sub comboBoxType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboBoxType.SelectedIndexChanged
        If comboBoxType.SelectedIndex = -1 Then Exit Sub
        Call ColorCboSetting()
    End Sub

    ''' <summary>
    ''' Shared handler for both radio buttons. The device radio always shows the device panel. The
    ''' usage radio shows the usage panels of the current mode, and an unknown mode only warns.
    ''' </summary>
    Private Sub rdbDev_Click(sender As Object, e As EventArgs) Handles rdbUseTime.Click, rdbDev.Click
        If rdbDev.Checked Then
            Call Device_UseOn()
        ElseIf rdbUseTime.Checked Then
            Select Case SelectModeType
                Case ModeList.DUALSONIC      'DUALSONIC+일 경우
                    DUALSONIC_UseOn()
                Case ModeList.MAXIMUM      'MAXIMUM/f-12 일 경우
                    MAXIMUM_UseOn()
                Case ModeList.ALTO      'ALTO 일 경우
                    ALTO_UseOn()
                Case ModeList.EFFECT      'EFFECT 일 경우
                    EFFECT_UseOn()
                Case ModeList.LOW_PROD      'LOW_PROD 일 경우
                    LOW_PROD_UseOn()
                Case ModeList.LDM      'LDM 일 경우
                    LDM_UseOn()
                Case Else
                    MsgBox("잘못된 경로입니다.", vbCritical, FormName)
                    Exit Sub
            End Select
        Else
            MsgBox("잘못된 경로입니다.", vbCritical, Nothing)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The *_UseOn routines each set all five panels, so whichever runs last fully decides what is
    ''' visible. EFFECT hides all five, and LOW_PROD and LDM show only the MAX tab control.
    ''' </summary>
    Private Sub Device_UseOn()
        gbDevice.Visible = True
        gbRunTime.Visible = False
        tcMAXUse.Visible = False
        gbDUALUse.Visible = False
        tcAltoUse.Visible = False
    End Sub

    Private Sub DUALSONIC_UseOn()
        gbDevice.Visible = False
        gbRunTime.Visible = True
        tcMAXUse.Visible = False
        gbDUALUse.Visible = True
        tcAltoUse.Visible = False
    End Sub

    Private Sub MAXIMUM_UseOn()
        gbDevice.Visible = False
        gbRunTime.Visible = True
        tcMAXUse.Visible = True
        gbDUALUse.Visible = False
        tcAltoUse.Visible = False
    End Sub

    Private Sub ALTO_UseOn()
        gbDevice.Visible = False
        gbRunTime.Visible = True
        tcMAXUse.Visible = False
        gbDUALUse.Visible = False
        tcAltoUse.Visible = True
    End Sub

    Private Sub EFFECT_UseOn()
        gbDevice.Visible = False
        gbRunTime.Visible = False
        tcMAXUse.Visible = False
        gbDUALUse.Visible = False
        tcAltoUse.Visible = False
    End Sub

    Private Sub LOW_PROD_UseOn()
        gbDevice.Visible = False
        gbRunTime.Visible = False
        tcMAXUse.Visible = True
        gbDUALUse.Visible = False
        tcAltoUse.Visible = False
    End Sub

    Private Sub LDM_UseOn()
        gbDevice.Visible = False
        gbRunTime.Visible = False
        tcMAXUse.Visible = True
        gbDUALUse.Visible = False
        tcAltoUse.Visible = False
    End Sub

    ''' <summary>
    ''' A three-state button keyed on its own caption: "검색" (search) lists ports, "연결" (connect)
    ''' opens the chosen port, and any other caption ("닫기", close) closes it and returns to search.
    ''' The bottom panel is enabled only while a port is open.
    ''' </summary>
    Private Sub btnComport_Click(sender As Object, e As EventArgs) Handles btnComport.Click
        If btnComport.Text = "검색" Then
            pnBottom.Enabled = False
            If LoadCompartList() Then
                btnComport.Text = "연결"
            End If
        ElseIf btnComport.Text = "연결" Then
            If cboComport.SelectedIndex = -1 Then
                MsgBox("연결하고자 하는 포트를 선택하여 주십시오.", vbExclamation, FormName)
                Exit Sub
            End If
            ' An open channel is closed before OpenSerial, so reconnecting to another port does
            ' not leave the old one open.
            If UseSerial_Ch1.IsOpen Then UseSerial_Ch1.Close()

            If OpenSerial(cboComport.SelectedItem) Then
                pnBottom.Enabled = True
                btnComport.Text = "닫기"
            End If
        Else
            If UseSerial_Ch1.IsOpen Then UseSerial_Ch1.Close()
            pnBottom.Enabled = False
            cboComport.SelectedIndex = -1
            btnComport.Text = "검색"
        End If
    End Sub

    ''' <summary>
    ''' Returns False only when listing the ports throws. An empty port list still returns True and
    ''' moves the button to the connect state.
    ''' </summary>
    Private Function LoadCompartList() As Boolean
        Dim mPortNames() As String
        Try
            cboComport.Items.Clear()
            mPortNames = IO.Ports.SerialPort.GetPortNames

            For i = 0 To mPortNames.Length - 1
                cboComport.Items.Add(mPortNames(i))
            Next
            ' The placeholder text leaves SelectedIndex at -1, so the connect step catches an
            ' operator who has not picked a port.
            cboComport.Text = "SELECT!"
            Return True
        Catch ex As Exception
            MsgBox("COM 포트 불러오기 실패!" & vbNewLine & ex.Message, vbCritical, FormName)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The same button authenticates DUALSONIC devices and resets flash data on every other known
    ''' mode.
    ''' </summary>
    Private Sub btnAuth_Click(sender As Object, e As EventArgs) Handles btnAuth.Click
        Select Case SelectModeType
            Case ModeList.DUALSONIC      'DUALSONIC+일 경우
                Call DUALSONIC_AuthFunc()
            Case ModeList.MAXIMUM, ModeList.ALTO, ModeList.EFFECT, ModeList.LOW_PROD, ModeList.LDM
                Call FlashDataReset()
            Case Else
                MsgBox("잘못된 경로입니다.", vbCritical, FormName)
        End Select
    End Sub

    Private Sub btnFwRead_Click(sender As Object, e As EventArgs) Handles btnFwRead.Click
        Select Case SelectModeType
            Case ModeList.DUALSONIC, ModeList.MAXIMUM, ModeList.ALTO, ModeList.EFFECT, ModeList.LOW_PROD, ModeList.LDM
                Call FwReadFunc()
            Case Else
                MsgBox("잘못된 경로입니다.", vbCritical, FormName)
        End Select
    End Sub

    Private Sub FwReadReady()
        txbFwBox.Visible = True
        txbFwBox.Text = "RUNNING"
        txbFwBox.BackColor = Color.GreenYellow
        txbFwBox.Refresh()
    End Sub

    ''' <summary>
    ''' Sends the bracketed firmware-version command and shows the reply. SendData returning True is
    ''' treated as a send failure, and PollingReceiveData returns the text "False" when no reply
    ''' arrives; 10000 is passed as its wait argument.
    ''' </summary>
    Private Sub FwReadFunc()
        Dim ErrorNo As Int16
        Dim sReceiveData As String

        ErrorNo = 0
        Try
            Call FwReadReady()

            tmpCmdMessage = "dsfwver"
            cmdMessage = "[" & tmpCmdMessage & "]"
            If SendData(cmdMessage) Then
                ErrorNo = ErrorList.SendError
                GoTo ERRORp
            End If

            sReceiveData = PollingReceiveData(10000)
            If sReceiveData = "False" Then
                ErrorNo = ErrorList.ReceiveError                        '읽기 실패
                GoTo ERRORp
            End If

            txbFwVersion.Text = sReceiveData        '읽기 정보 버전 Box에 표시
            txbFwBox.Text = "SUCCESS"
            txbFwBox.BackColor = Color.Green
        Catch ex As Exception
            MsgBox("펌웨어 읽기 도중 에러 발생!" & vbNewLine & ex.Message, vbCritical, FormName)
            ' After an exception ErrorNo keeps whatever was set before it, so an exception before
            ' any send shows ERROR 0.
            GoTo ERRORp
        End Try
        GoTo ENDp

' ERRORp falls through into ENDp. Str puts a leading space before non-negative numbers, so code 0
' shows as "ERROR 0" and -1 as "ERROR-1".
ERRORp:
        txbFwBox.Text = "ERROR" & Str(ErrorNo)
        txbFwBox.BackColor = Color.Red
        txbFwBox.Refresh()
ENDp:
        txbFwBox.Refresh()
    End Sub

    Private Sub AuthReady()
        txbAuthBox.Visible = True
        txbAuthBox.Text = "RUNNING"
        txbAuthBox.BackColor = Color.GreenYellow
        txbAuthBox.Refresh()
    End Sub

    ''' <summary>
    ''' The reply must be exactly "success". Any other text is reported as ResultError.
    ''' </summary>
    Private Sub DUALSONIC_AuthFunc()
        Dim ErrorNo As Int16
        Dim sReceiveData As String

        ErrorNo = 0
        Try
            Call AuthReady()

            tmpCmdMessage = "cartauth"
            cmdMessage = "[sb" & tmpCmdMessage & "]"
            If SendData(cmdMessage) Then
                ErrorNo = ErrorList.SendError
                GoTo ERRORp
            End If

            sReceiveData = PollingReceiveData(10000)
            If sReceiveData = "False" Then
                ErrorNo = ErrorList.ReceiveError
                GoTo ERRORp
            End If

            If sReceiveData = "success" Then
                txbAuthBox.Text = "SUCCESS"
                txbAuthBox.BackColor = Color.Green
                GoTo ENDp
            Else
                ErrorNo = ErrorList.ResultError
                GoTo ERRORp
            End If
        Catch ex As Exception
            MsgBox("인증 진행 도중 에러 발생!" & vbNewLine & ex.Message, vbCritical, FormName)
        End Try

ERRORp:
        txbAuthBox.Text = "ERROR" & Str(ErrorNo)
        txbAuthBox.BackColor = Color.Red
ENDp:
        txbAuthBox.Refresh()
    End Sub

    ''' <summary>
    ''' Order is serial lookup, then device reset, then database update. The database row is cleared
    ''' only after the device confirms its reset, and the serial is read first because the reset may
    ''' affect what can be read.
    ''' </summary>
    Private Sub FlashDataReset()
        Dim ErrorNo As Int16
        Dim ResetResult As Int16
        Dim tSerialNo As String

        ErrorNo = 0
        tSerialNo = String.Empty

        Try
            Call AuthReady()

            ' Cancelling skips the reset and the database work entirely and shows ERROR 0.
            If MsgBox("Flash Data 를 초기화 하시겠습니까?", MsgBoxStyle.Question + vbOKCancel + vbCritical, FormName) = vbOK Then
                If ckbDBUse.Checked Then                            'DB 사용일 경우 시리얼 번호 조회
                    tSerialNo = TDNameLoad()
                    ' TDNameLoad reports failure by returning the Str text of an error code
                    ' instead of a serial. That text is then converted back into the numeric
                    ' ErrorNo.
                    If tSerialNo = Str(ErrorList.SendError) Or tSerialNo = Str(ErrorList.ReceiveError) Then
                        MsgBox("TD 시리얼 번호를 확인할 수 없습니다. 저장하고자 하는 Serial 번호를 먼저 입력하여 주십시오.", vbCritical, FormName)
                        ErrorNo = tSerialNo
                        GoTo ERRORp
                    End If
                End If

                ' DataResetFunc returns a Boolean. Stored in an Int16, True becomes -1 and False
                ' becomes 0, so a failed reset shows "ERROR-1".
                ResetResult = DataResetFunc()
                If ResetResult = -1 Or ResetResult = -2 Then
                    ErrorNo = ResetResult
                    GoTo ERRORp
                End If

                If ckbDBUse.Checked Then
                    If Not ResetDBUpdate(tSerialNo) Then    'DB 사용일 경우 DB 테이블 업데이트
                        ErrorNo = ErrorList.DBError
                        GoTo ERRORp
                    End If
                End If
            Else
                GoTo ERRORp
            End If
            txbAuthBox.Text = "SUCCESS"
            txbAuthBox.BackColor = Color.Green
        Catch ex As Exception
            MsgBox("초기화 진행 도중 에러 발생!" & vbNewLine & ex.Message, vbCritical, FormName)
            GoTo ERRORp
        End Try
        GoTo ENDp

ERRORp:
        txbAuthBox.Text = "ERROR" & Str(ErrorNo)
        txbAuthBox.BackColor = Color.Red
ENDp:
        txbAuthBox.Refresh()
    End Sub

    ''' <summary>
    ''' Returns the cartridge row whose PV_SN equals the serial to step '11', nulls its product and
    ''' manufacturing fields, and zeroes power and shot counts. A Nothing serial is matched as an
    ''' empty string. Returns DBCommand's result.
    ''' </summary>
    Private Function ResetDBUpdate(TDSerial As String) As Boolean
        DBCmd = "UPDATE " & UseCartridgeTbl & " SET " _
            & "TestStep = '11', " _
            & "Product_SN = NULL, " _
            & "Ct_Manufacture_Name = NULL, " _
            & "Ct_Manufacture_Year = NULL, " _
            & "Ct_Manufacture_Month = NULL, " _
            & "Ct_SN = NULL, " _
            & "Ct_Model = '', " _
            & "Ct_Type = '', " _
            & "Ct_Abroad = NULL, " _
            & "Ct_Agency = NULL , " _
            & "Ct_Frequency = NULL, " _
            & "Ct_Power = '0', " _
            & "Ct_Max_ShotCnt = '0', " _
            & "Ct_Remain_ShotCnt = '0' " _
            & "WHERE PV_SN = '" & MySqlHelper.EscapeString(If(TDSerial, String.Empty)) & "'"
        If DBCommand(DBCmd) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns True on failure: either the send fails or the reply is anything but "ok". The device
    ''' gets a shorter wait argument (1500) here than the firmware and auth reads use, and a newline
    ''' follows the bracketed command.
    ''' </summary>
    Private Function DataResetFunc() As Boolean
        tmpCmdMessage = "resetinf"
        cmdMessage = "[" & tmpCmdMessage & "]" & vbNewLine
        If SendData(cmdMessage) Then
            Return True
        Else
            Dim ReceiveData As String = PollingReceiveData(1500)
            If ReceiveData <> "ok" Then
                Return True
            Else
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' DUALSONIC has its own write routine. All other known modes share MAXIMUM_WriteFunc.
    ''' </summary>
    Private Sub btnIfWrite_Click(sender As Object, e As EventArgs) Handles btnIfWrite.Click
        Select Case SelectModeType
            Case ModeList.DUALSONIC      'DUALSONIC+일 경우
                Call DUALSONIC_WriteFunc()
            Case ModeList.MAXIMUM, ModeList.ALTO, ModeList.EFFECT, ModeList.LOW_PROD, ModeList.LDM
                Call MAXIMUM_WriteFunc()
            Case Else
                MsgBox("잘못된 경로입니다.", vbCritical, FormName)
        End Select
    End Sub

    ''' <summary>
    ''' Validates the write form and returns True when the write must stop, after warning the
    ''' operator. Fields holding only spaces count as empty. A blank code is filled with "jomt"
    ''' rather than rejected, and each combo box must have a selection.
    ''' </summary>
    Private Function InfoWriteStart() As Boolean
        Call InfoReadReady()
        If nudIfYear.Text.Replace(" ", "") = String.Empty Or nudIfMonth.Text.Replace(" ", "") = String.Empty Or nudIfSerial.Text.Replace(" ", "") = String.Empty Then
            MsgBox("빈 칸이 존재합니다.", vbExclamation, FormName)
            Return True
        End If
        If txbIfCode.Text = String.Empty Then
            txbIfCode.Text = "jomt"
        End If
        If comboBoxType.SelectedIndex < 0 Then
            MsgBox("타입을 선택하여 주십시오.", vbExclamation, FormName)
            Return True
        End If
        If comboBoxColor.SelectedIndex < 0 Then
            MsgBox("색상을 선택하여 주십시오.", vbExclamation, FormName)
            Return True
        End If
        If comboBoxClass.SelectedIndex < 0 Then
            MsgBox("유통구분을 선택하여 주십시오.", vbExclamation, FormName)
            Return True
        End If
        If comboBoxVersion.SelectedIndex < 0 Then
            MsgBox("버전을 선택하여 주십시오.", vbExclamation, FormName)
            Return True
        End If
        Return False
    End Function
End Class
