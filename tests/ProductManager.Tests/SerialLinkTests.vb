''' <summary>
''' Walks the COM port button through its states 검색, 연결 and 닫기, and checks that the bottom panel is
''' enabled only while the line is open. It also reads firmware over the opened line for the models
''' that the read-all test leaves out.
''' </summary>
<TestFixture>
Public Class SerialLinkTests

    <Test>
    Public Sub ComPortSearchConnectAndClose()
        OpenPort()
        ' With the line open the button reads 닫기. Clicking it closes the port and returns the
        ' button to 검색.
        Click(Window.btnComport)
        Assert.AreEqual("검색", Window.btnComport.Text)
        Assert.IsFalse(UseSerial_Ch1.IsOpen)
        Assert.IsFalse(Window.pnBottom.Enabled)

        Click(Window.btnComport)
        Assert.AreEqual("연결", Window.btnComport.Text)
        CollectionAssert.Contains(Window.cboComport.Items, "/dev/ttyUSB0")
        Assert.IsFalse(Window.pnBottom.Enabled)

        ' Connecting with no port selected shows only a prompt.
        Click(Window.btnComport)
        CollectionAssert.AreEqual({"연결하고자 하는 포트를 선택하여 주십시오."}, Messages)

        Window.cboComport.SelectedItem = "/dev/ttyUSB0"
        Click(Window.btnComport)
        Assert.AreEqual("닫기", Window.btnComport.Text)
        Assert.That(UseSerial_Ch1.IsOpen)
        Assert.That(Window.pnBottom.Enabled)
    End Sub

    <Test>
    Public Sub FirmwareReadShowsTheDeviceVersion()
        ' MAXIMUM and LDM are read the same way in the read-all test.
        OpenPort()
        ' For each of these models, the read is expected to fill the firmware box and report
        ' SUCCESS.
        For Each model In {"DUALSONIC", "EFFECT", "LOW PROD"}
            ChooseModel(model)
            Click(Window.btnwrite)
            Assert.AreEqual("1.0.3", Window.txbFwVersion.Text, model)
            Assert.AreEqual("SUCCESS", Window.txbFwBox.Text, model)
        Next
    End Sub

End Class
