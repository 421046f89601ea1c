<TestFixture>
Public Class CartridgeTests

    Private Const CartridgeRow = "FROM telranorTesterDB.telranorCartridgeTbl WHERE PV_SN = 'GF24112001'"
    Private Const LdmRow = "FROM telranorTesterDB.telranorLDMTbl WHERE PV_SN = 'LD24112001'"

    ''' <summary>
    ''' Runs before every test, so each test starts with the port open and Answer back at OK,
    ''' whatever the previous test left.
    ''' </summary>
    <SetUp>
    Public Sub OpenThePort()
        OpenPort()
        Answer = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Fills the info fields and writes them with 쓰기, as a user does.
    ''' </summary>
    Private Sub WriteInfo(serial As Integer)
        ' Year 25 and month 3 are the values InfoWriteAndReadInModeZero expects to read back,
        ' while the caller chooses the serial.
        With Window
            .txbIfCode.Text = "jomt"
            .nudIfYear.Text = "25"
            .nudIfMonth.Text = "3"
            .nudIfSerial.Text = serial.ToString
            Click(.btnIfWrite)
            ' The assertion message joins Messages, so a failed write shows what the window
            ' reported.
            Assert.AreEqual("SUCCESS", .txbInfoBox.Text, String.Join("|", Messages))
        End With
    End Sub

    <Test>
    Public Sub AuthInModeZeroAndFlashResetInTheOthers()
        ChooseModel("DUALSONIC")
        Click(Window.btnAuth)
        Assert.AreEqual("SUCCESS", Window.txbAuthBox.Text)

        For Each model In {"MAXIMUM", "LDM"}
            ChooseModel(model)
            ' Before each auth, both serials' rows are set to TestStep '10' with a nonempty
            ' Product_SN. The checks below then show that auth moved the model's own row to step
            ' 11 and cleared Product_SN. That row is LD24112001 for LDM and GF24112001 otherwise.
            DbValue("UPDATE telranorTesterDB.telranorCartridgeTbl SET TestStep = '10', Product_SN = 'X' WHERE PV_SN IN ('GF24112001', 'LD24112001')")
            Click(Window.btnAuth)
            Assert.AreEqual("SUCCESS", Window.txbAuthBox.Text, model)
            Dim serial = If(model = "LDM", "LD24112001", "GF24112001")
            Assert.AreEqual("11", DbValue("SELECT TestStep FROM telranorTesterDB.telranorCartridgeTbl WHERE PV_SN = @0", serial), model)
            Assert.AreEqual("", DbValue("SELECT Product_SN FROM telranorTesterDB.telranorCartridgeTbl WHERE PV_SN = @0", serial), model)
        Next
    End Sub

    <Test>
    Public Sub InfoWriteAndReadInModeZero()
        ChooseModel("DUALSONIC")
        WriteInfo(1110)
        ' Only the code box is emptied, so the read has to refill it from the device.
        Window.txbIfCode.Text = String.Empty
        Click(Window.btnIfRead)
        Assert.AreEqual("SUCCESS", Window.txbInfoBox.Text, String.Join("|", Messages))
        Assert.AreEqual("jomt", Window.txbIfCode.Text)
        Assert.AreEqual("25", Window.nudIfYear.Text)
        ' Val compares the month as a number, so a read-back of "3" or "03" passes either way.
        Assert.AreEqual(3, Val(Window.nudIfMonth.Text))
    End Sub

    <Test>
    Public Sub InfoWriteUpdatesTheRowAndReadFillsTheFieldsInBothLayouts()
        For Each model In {"MAXIMUM", "MAXIMUM PRO"}
            ChooseModel(model)
            WriteInfo(110042)
            ' The number shown after the write is kept. It must equal Product_SN in the row and
            ' come back unchanged from the read, in both layouts.
            Dim number = Window.txbIfNumber.Text
            Assert.AreEqual(number, DbValue("SELECT Product_SN " & CartridgeRow), model)
            Assert.AreEqual("110042", DbValue("SELECT Ct_SN " & CartridgeRow), model)
            Assert.AreEqual(model, DbValue("SELECT Ct_Model " & CartridgeRow))
            ' Clearing the number and serial boxes leaves the read as the only source of the
            ' values asserted next.
            Window.txbIfNumber.Text = String.Empty
            Window.nudIfSerial.Text = String.Empty
            Click(Window.btnIfRead)
            Assert.AreEqual("SUCCESS", Window.txbInfoBox.Text, model & String.Join("|", Messages))
            Assert.AreEqual(number, Window.txbIfNumber.Text, model)
            Assert.AreEqual("110042", Window.nudIfSerial.Text, model)
        Next
    End Sub

    <Test>
    Public Sub InfoWriteWithAnEmptiedYearIsRefused()
        ChooseModel("MAXIMUM")
        ' Only the year is emptied, yet the plain empty-field message is expected, with ERROR-5,
        ' the value of DataError.
        Window.nudIfYear.Text = String.Empty
        Click(Window.btnIfWrite)
        CollectionAssert.AreEqual({"빈 칸이 존재합니다."}, Messages)
        Assert.AreEqual("ERROR-5", Window.txbInfoBox.Text)
    End Sub

    <Test>
    Public Sub AreaWriteAndRead()
        For Each model In {"DUALSONIC", "MAXIMUM"}
            ChooseModel(model)
            ' Only the MAXIMUM pass writes the info first. The row is checked once, after both
            ' passes, when Ct_Abroad and Ct_Agency must hold 1 and 7.
            If model = "MAXIMUM" Then WriteInfo(110042)
            Window.txbAbroad.Text = "1"
            Window.txbAgency.Text = "7"
            Click(Window.btnArWrite)
            Assert.AreEqual("SUCCESS", Window.txbAreaBox.Text, model & String.Join("|", Messages))
            Window.txbAbroad.Text = String.Empty
            Window.txbAgency.Text = String.Empty
            Click(Window.btnArRead)
            Assert.AreEqual("SUCCESS", Window.txbAreaBox.Text, model)
            Assert.AreEqual({"1", "7"}, {Window.txbAbroad.Text, Window.txbAgency.Text}, model)
        Next
        Assert.AreEqual("1", DbValue("SELECT Ct_Abroad " & CartridgeRow))
        Assert.AreEqual("7", DbValue("SELECT Ct_Agency " & CartridgeRow))
    End Sub

    <Test>
    Public Sub AreaWriteWithAnEmptyCountryCodeIsRefused()
        ChooseModel("MAXIMUM")
        Window.txbAbroad.Text = String.Empty
        Window.txbAgency.Text = "0"
        Click(Window.btnArWrite)
        ' Exactly one message, the empty-field one, is expected, together with the DataError code
        ' in the area status box.
        CollectionAssert.AreEqual({"빈 칸이 존재합니다."}, Messages)
        Assert.AreEqual("ERROR-5", Window.txbAreaBox.Text)
    End Sub

    <Test>
    Public Sub TdSerialWriteAndRead()
        For Each serial In {"GF24112001", "LD24112001"}
            ' LD serials go with the LDM model and GF serials with MAXIMUM.
            ChooseModel(If(serial.StartsWith("LD"), "LDM", "MAXIMUM"))
            ' The foreign serial ZZ00000001 is written and read first, then the model's own
            ' serial. This leaves the device holding GF24112001 or LD24112001 again, which other
            ' tests rely on.
            For Each written In {"ZZ00000001", serial}
                Window.txbTDSerial.Text = written
                Click(Window.btnTdWrite)
                Assert.AreEqual("SUCCESS", Window.txbTDBox.Text)
                Window.txbTDSerial.Text = String.Empty
                Click(Window.btnTdRead)
                Assert.AreEqual("SUCCESS", Window.txbTDBox.Text)
                Assert.AreEqual(written, Window.txbTDSerial.Text)
            Next
        Next
    End Sub

    <Test>
    Public Sub TdSerialWriteOfNineCharactersIsRefused()
        ChooseModel("MAXIMUM")
        ' Nine characters, one short of the ten the message asks for, is refused with DataError.
        Window.txbTDSerial.Text = "GF2411200"
        Click(Window.btnTdWrite)
        CollectionAssert.AreEqual({"TD 규격에 맞지 않는 데이터 입니다.(10자)"}, Messages)
        Assert.AreEqual("ERROR-5", Window.txbTDBox.Text)
    End Sub

    <Test>
    Public Sub FrequencyAndPowerWriteAndRead()
        For Each model In {"DUALSONIC", "MAXIMUM", "EFFECT", "LOW PROD"}
            ChooseModel(model)
            Window.txbFreq.Text = "6800"
            ' 6800 lies inside the 6700 to 7200 range quoted by the refusal test, and -0.2 must
            ' read back exactly as typed.
            Window.txbPower.Text = "-0.2"
            Click(Window.btnFPWrite)
            Assert.AreEqual("SUCCESS", Window.txbFPBox.Text, model & String.Join("|", Messages))
            Window.txbFreq.Text = String.Empty
            Window.txbPower.Text = String.Empty
            Click(Window.btnFPRead)
            Assert.AreEqual("SUCCESS", Window.txbFPBox.Text, model)
            Assert.AreEqual({"6800", "-0.2"}, {Window.txbFreq.Text, Window.txbPower.Text}, model)
        Next
        Assert.AreEqual("6800", DbValue("SELECT Ct_Frequency " & CartridgeRow))
        ' The table keeps power with two decimals, so -0.2 is stored as -0.20.
        Assert.AreEqual("-0.20", DbValue("SELECT Ct_Power " & CartridgeRow))
    End Sub

    <Test>
    Public Sub LdmFrequencyAndPowerWriteAndReadThreeChannels()
        ChooseModel("LDM")
        With Window
            .txbFreq.Text = "6800" : .txbFreq2.Text = "6900" : .txbFreq3.Text = "7100"
            .txbPower.Text = "0.1" : .txbPower2.Text = "-0.3" : .txbPower3.Text = "0.4"
            Click(.btnLDMFPWrite)
            Assert.AreEqual("SUCCESS", .txbLDMFPBox.Text, String.Join("|", Messages))
            ' The read results are compared with all six written values in box order: three
            ' frequencies, then three powers.
            ResetClear()
            Click(.btnLDMFPRead)
            Assert.AreEqual("SUCCESS", .txbLDMFPBox.Text)
            Assert.AreEqual({"6800", "6900", "7100", "0.1", "-0.3", "0.4"}, {.txbFreq.Text, .txbFreq2.Text, .txbFreq3.Text, .txbPower.Text, .txbPower2.Text, .txbPower3.Text})
        End With
        Assert.AreEqual("6900", DbValue("SELECT Ct_Frequency2 " & LdmRow))
        ' Ct_Frequency2 and Ct_Power3 pick the second and third channels. The power again has two
        ' decimals, so 0.4 is stored as 0.40.
        Assert.AreEqual("0.40", DbValue("SELECT Ct_Power3 " & LdmRow))
    End Sub

    <Test>
    Public Sub FrequencyOutOfRangeIsRefusedBeforeAnythingIsSent()
        For Each model In {"DUALSONIC", "MAXIMUM", "LDM"}
            ChooseModel(model)
            ' A valid 6950 is written first, so the device holds a known frequency before the bad
            ' value is tried.
            Window.txbFreq.Text = "6950"
            Window.txbPower.Text = "0"
            ' LDM has its own write, read and status controls, while the other models share the FP
            ' ones.
            Click(If(model = "LDM", Window.btnLDMFPWrite, Window.btnFPWrite))
            Window.txbFreq.Text = "6000"
            Click(If(model = "LDM", Window.btnLDMFPWrite, Window.btnFPWrite))
            ' 6000 is below 6700. Only the range message may appear, with ERROR-6
            ' (LimitCheckError). The read still showing 6950 shows the refused value never
            ' replaced the stored one.
            CollectionAssert.AreEqual({"주파수 범위에 어긋나는 값입니다.(6700 ~ 7200)"}, Messages, model)
            Assert.AreEqual("ERROR-6", If(model = "LDM", Window.txbLDMFPBox, Window.txbFPBox).Text, model)
            Click(If(model = "LDM", Window.btnLDMFPRead, Window.btnFPRead))
            Assert.AreEqual("6950", Window.txbFreq.Text, model)
        Next
    End Sub

    <Test>
    Public Sub MotorWriteAndRead()
        For Each model In {"DUALSONIC", "MAXIMUM", "EFFECT"}
            ChooseModel(model)
            ' 3 must be accepted in all three models and must also end up in Ct_Motor_Lv.
            Window.txbMotor.Text = "3"
            Click(Window.btnMtWrite)
            Assert.AreEqual("SUCCESS", Window.txbMtBox.Text, model & String.Join("|", Messages))
            Window.txbMotor.Text = String.Empty
            Click(Window.btnMtRead)
            Assert.AreEqual("SUCCESS", Window.txbMtBox.Text, model)
            Assert.AreEqual("3", Window.txbMotor.Text, model)
        Next
        Assert.AreEqual("3", DbValue("SELECT Ct_Motor_Lv " & CartridgeRow))
    End Sub

    <Test>
    Public Sub MotorOutOfRangeIsRefused()
        ChooseModel("MAXIMUM")
        ' 9 is refused with ERROR-6, the limit code, rather than the DataError code used for empty
        ' or malformed boxes.
        Window.txbMotor.Text = "9"
        Click(Window.btnMtWrite)
        CollectionAssert.AreEqual({"모터 범위값을 벗어났습니다."}, Messages)
        Assert.AreEqual("ERROR-6", Window.txbMtBox.Text)
    End Sub

    <Test>
    Public Sub ShotWriteAndRead()
        For Each model In {"DUALSONIC", "MAXIMUM", "EFFECT", "LOW PROD"}
            ChooseModel(model)
            ' The remaining count of 1200 stays below the total of 15000. Only the remaining box
            ' is cleared and read back.
            Window.txbShot.Text = "1200"
            Window.txbMaxShot.Text = "15000"
            Click(Window.btnShWrite)
            Assert.AreEqual("SUCCESS", Window.txbShotBox.Text, model & String.Join("|", Messages))
            Window.txbShot.Text = String.Empty
            Click(Window.btnShRead)
            Assert.AreEqual("SUCCESS", Window.txbShotBox.Text, model)
            Assert.AreEqual("1200", Window.txbShot.Text, model)
        Next
        Assert.AreEqual("1200", DbValue("SELECT Ct_Remain_ShotCnt " & CartridgeRow))

        ' The LDM layout lays the frequency/power groups over the shot group, so there the
        ' buttons' Click is raised without a mouse, as read-all runs the read.
        ChooseModel("LDM")
        ' OnClick is Protected on Button, so GetMethod needs NonPublic and Instance. Invoke passes
        ' EventArgs.Empty as the single argument and raises Click on the given button.
        Dim raiseClick = Sub(button As Button) GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
        Window.txbShot.Text = "1300"
        raiseClick(Window.btnShWrite)
        Assert.AreEqual("SUCCESS", Window.txbShotBox.Text)
        Window.txbShot.Text = String.Empty
        raiseClick(Window.btnShRead)
        Assert.AreEqual("1300", Window.txbShot.Text)
        ' For LDM the shot count lands in the LDM table's row, not in the cartridge row.
        Assert.AreEqual("1300", DbValue("SELECT Ct_Remain_ShotCnt " & LdmRow))
    End Sub

    <Test>
    Public Sub ShotWriteInModeZeroRefusesRemainingAboveTotalAndEmptyBoxes()
        ChooseModel("DUALSONIC")
        ' A remaining count of 20000 above the total of 15000 is refused with DataError, not with
        ' the limit code.
        Window.txbShot.Text = "20000"
        Window.txbMaxShot.Text = "15000"
        Click(Window.btnShWrite)
        CollectionAssert.AreEqual({"현재 샷 수가 전체 샷 수보다 큽니다."}, Messages)
        Assert.AreEqual("ERROR-5", Window.txbShotBox.Text)

        ' With the remaining box empty, the empty-field message comes instead. Only one message is
        ' expected, so the earlier refusal's message must not be counted.
        Window.txbShot.Text = String.Empty
        Click(Window.btnShWrite)
        CollectionAssert.AreEqual({"빈 칸이 존재합니다."}, Messages)
        Assert.AreEqual("ERROR-5", Window.txbShotBox.Text)
    End Sub

End Class
