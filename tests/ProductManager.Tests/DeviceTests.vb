<TestFixture>
Public Class DeviceTests

    ''' <summary>
    ''' Runs before each test. The port is opened and Answer is set to OK, so dialogs answer OK
    ''' unless a test sets Cancel itself, as the Dualsonic reset does.
    ''' </summary>
    <SetUp>
    Public Sub OpenThePort()
        OpenPort()
        Answer = DialogResult.OK
    End Sub

    <Test>
    Public Sub ViewSwitchShowsTheDeviceOrTheUsageViewOfTheMode()
        For Each model In {"DUALSONIC", "MAXIMUM", "ALTO"}
            ChooseModel(model)
            Click(Window.rdbDev)
            Assert.That(Window.gbDevice.Visible, model)
            Click(Window.rdbUseTime)
            Assert.IsFalse(Window.gbDevice.Visible, model)
            Assert.That(Window.gbRunTime.Visible, model)
            ' Each entry is true only for its own model, so exactly one of the three usage views
            ' may be visible for each model.
            Assert.AreEqual({model = "DUALSONIC", model = "MAXIMUM", model = "ALTO"},
                            {Window.gbDUALUse.Visible, Window.tcMAXUse.Visible, Window.tcAltoUse.Visible}, model)
        Next
    End Sub

    <Test>
    Public Sub MainDeviceAuthWriteAndRead()
        ChooseModel("DUALSONIC")
        Click(Window.rdbDev)
        With Window
            Click(.btnDvAuth)
            Assert.AreEqual("SUCCESS", .txbDvAuthBox.Text, String.Join("|", Messages))
            ' Year and month are set through Value but later compared as Text.
            .txbDvCode.Text = "abcd" : .nudDvYear.Value = 24 : .nudDvMonth.Value = 11
            .nudDvSerial.Value = 120034 : .txbDvAbroad.Text = "1" : .txbDvAgency.Text = "5"
            Click(.btnDvWrite)
            Assert.AreEqual("SUCCESS", .txbDvInfoBox.Text, String.Join("|", Messages))
            ' Only the code, serial, country and agency boxes are emptied before the read, so
            ' those four are the values the read must restore.
            .txbDvCode.Text = "" : .nudDvSerial.Text = "" : .txbDvAbroad.Text = "" : .txbDvAgency.Text = ""
            Click(.btnDvRead)
            Assert.AreEqual("SUCCESS", .txbDvInfoBox.Text, String.Join("|", Messages))
            Assert.AreEqual({"abcd", "24", "11", "120034", "1", "5"}, {.txbDvCode.Text, .nudDvYear.Text, .nudDvMonth.Text, .nudDvSerial.Text, .txbDvAbroad.Text, .txbDvAgency.Text})
            ' The read also fills the composed number, which is checked whole against 302411034120
            ' for these inputs.
            Assert.AreEqual("302411034120", .txbDvNumber.Text)
        End With
    End Sub

    <Test>
    Public Sub MainDeviceWriteWithAnEmptyAgencyIsRefused()
        ChooseModel("DUALSONIC")
        Click(Window.rdbDev)
        ' Only the agency is empty. The write is refused with the empty-field message and the
        ' DataError code.
        Window.txbDvAgency.Text = String.Empty
        Click(Window.btnDvWrite)
        CollectionAssert.AreEqual({"빈 칸이 존재합니다."}, Messages)
        Assert.AreEqual("ERROR-5", Window.txbDvInfoBox.Text)
    End Sub

    <Test>
    Public Sub DualsonicUsageWriteReadAndReset()
        ChooseModel("DUALSONIC")
        Click(Window.rdbUseTime)
        With Window
            ' Hours, minutes and seconds are written zero-padded and read back the same way, while
            ' the day has one digit.
            .txbDuFullDay.Text = "2" : .txbDuFullHour.Text = "03" : .txbDuFullMin.Text = "04" : .txbDuFullSec.Text = "05"
            .txbDuReadyDay.Text = "0" : .txbDuReadyHour.Text = "01" : .txbDuReadyMin.Text = "00" : .txbDuReadySec.Text = "30"
            .txbDuFace.Text = "12" : .txbDuEye.Text = "3" : .txbDuError.Text = "1"
            Click(.btnDuWrite)
            Assert.AreEqual("SUCCESS", .txbDuUseBox.Text)
            .txbDuFullDay.Text = "" : .txbDuFace.Text = ""
            ' btnDuReady does the read here, refilling the emptied day and face boxes.
            Click(.btnDuReady)
            Assert.AreEqual("SUCCESS", .txbDuUseBox.Text)
            Assert.AreEqual({"2", "03", "04", "05"}, Times("txbDuFull"))
            Assert.AreEqual({"0", "01", "00", "30"}, Times("txbDuReady"))
            Assert.AreEqual({"12", "3", "1"}, {.txbDuFace.Text, .txbDuEye.Text, .txbDuError.Text})

            ' With Answer at Cancel the reset stops and the box shows ERROR 0. With OK the reset
            ' succeeds, and the next read shows every time and count at zero.
            Answer = DialogResult.Cancel
            Click(.btnDuReset)
            Assert.AreEqual("ERROR 0", .txbDuUseBox.Text)
            Answer = DialogResult.OK
            Click(.btnDuReset)
            Assert.AreEqual("SUCCESS", .txbDuUseBox.Text)
            Click(.btnDuReady)
            Assert.AreEqual({"0", "00", "00", "00"}, Times("txbDuFull"))
            Assert.AreEqual({"0", "0", "0"}, {.txbDuFace.Text, .txbDuEye.Text, .txbDuError.Text})
        End With
    End Sub

    <Test, Order(1)>
    Public Sub AltoUsageTabsRead()
        ChooseModel("ALTO")
        Click(Window.rdbUseTime)
        With Window
            .tcAltoUse.SelectedTab = .tpALTOFull
            Click(.btnALAllRead)
            Assert.AreEqual("SUCCESS", .txbALAllBox.Text)
            Assert.AreEqual({"1", "01", "01", "01"}, Times("txbALAll"))
            Assert.AreEqual("2", .txbALAllErr.Text)
            .tcAltoUse.SelectedTab = .tpALFunc1
            Click(.btnALFuncRead1)
            Assert.AreEqual("SUCCESS", .txbALFuncBox1.Text)
            Assert.AreEqual({"0", "02", "00", "00"}, Times("txbALFt"))
            Assert.AreEqual({"0", "01", "00", "00"}, Times("txbALEt"))
            Assert.AreEqual({"0", "01", "02", "03"}, Times("txbALCs"))
            .tcAltoUse.SelectedTab = .tpALFunc2
            Click(.btnALFuncRead2)
            Assert.AreEqual("SUCCESS", .txbALFuncBox2.Text)
            Assert.AreEqual({"0", "01", "30", "00"}, Times("txbALLt"))
            Assert.AreEqual({"0", "00", "30", "00"}, Times("txbALBt"))
        End With
    End Sub

    <Test, Order(2)>
    Public Sub MaximumUsageTabsReadAndReset()
        ChooseModel("MAXIMUM")
        Click(Window.rdbUseTime)
        With Window
            .tcMAXUse.SelectedTab = .tpMAXFULL
            Click(.btnMxAllRead)
            Assert.AreEqual("SUCCESS", .txbMxAllBox.Text)
            Assert.AreEqual({"1", "01", "01", "01"}, Times("txbMxAll"))
            Assert.AreEqual({"1234", "2"}, {.txbMxAllShot.Text, .txbMxAllErr.Text})
            .tcMAXUse.SelectedTab = .tpMXHIFU
            Click(.btnMxHfRead)
            Assert.AreEqual("SUCCESS", .txbMxHfBox.Text)
            Assert.AreEqual({"0", "01", "00", "00"}, Times("txbMxFc"))
            Assert.AreEqual({"0", "00", "30", "00"}, Times("txbMxEy"))
            Assert.AreEqual("1234", .txbMxFcShot.Text)
            .tcMAXUse.SelectedTab = .tpMXRF
            Click(.btnMxEtRead)
            Assert.AreEqual("SUCCESS", .txbMxEtBox.Text)
            Assert.AreEqual({"0", "02", "00", "00"}, Times("txbMxTu"))
            Assert.AreEqual({"0", "01", "30", "00"}, Times("txbMxDu"))
            Assert.AreEqual({"0", "01", "02", "03"}, Times("txbMxCu"))

            ' The reset's result appears in the full-usage status box, not in the Et box. The Et
            ' read after it shows the Cu time zeroed.
            Click(.btnMxEtReset)
            Assert.AreEqual("SUCCESS", .txbMxAllBox.Text)
            Click(.btnMxEtRead)
            Assert.AreEqual({"0", "00", "00", "00"}, Times("txbMxCu"))
        End With
    End Sub

End Class
