''' <summary>
''' Drives the form's product lookup through the shared Harness: each search types a number into
''' txbLoadNum, clicks btnLoadNum and compares the thirteen result boxes with known database rows.
''' Every test works on the same form instance, so a search's results stay on screen until btnReset
''' or the next search. Messages holds only the message box texts of the last Click. Further tests
''' cover the database reader helpers, the reset button, the device read button, and whether 종료 ends
''' a separate process with exit code 0.
''' </summary>
<TestFixture>
Public Class SearchTests

    ''' <summary>
    ''' The order matches the expected arrays below: five product boxes, the TD serial, three
    ''' frequencies, three powers, then the date.
    ''' </summary>
    Private Function Found() As String()
        With Window
            Return {.txbPDSN.Text, .txbPDModel.Text, .txbPDType.Text, .txbPDSC.Text, .txbPDMotor.Text, .txbTDSN.Text,
                    .txbMesFreq.Text, .txbMesFreq2.Text, .txbMesFreq3.Text, .txbMesPw.Text, .txbMesPw2.Text, .txbMesPw3.Text, .txbMesDate.Text}
        End With
    End Function

    ''' <summary>
    ''' Goes through Click, so afterwards Messages holds only this search's message boxes.
    ''' </summary>
    Private Sub Search(number As String)
        Window.txbLoadNum.Text = number
        Click(Window.btnLoadNum)
    End Sub

    <Test>
    Public Sub SearchFindsTheRowByTdOrProductNumber()
        ChooseModel("MAXIMUM")
        ' This row is expected for the TD number. Searching by the product number is expected to
        ' give the same row, apart from the fourth box.
        Dim cartridge = {"M22501001110", "MAXIMUM", "3.0mm", "15000", "2", "GF24112002", "7000", "-", "-", "-0.10", "-", "-", "2025-01-16"}
        Search("GF24112002")
        Assert.AreEqual(cartridge, Found())
        Click(Window.btnReset)
        ' Found by product number, the fourth box shows 900 rather than 15000. The rest of the row
        ' is reused as is.
        cartridge(3) = "900"
        Search("M22501001110")
        Assert.AreEqual(cartridge, Found())

        ' A product with no TD measurements is expected to show empty measurement boxes, not
        ' dashes.
        Dim nonTd = {"MQ12501001101110", "MAXIMUM PRO", "1.5mm", "", "", "NT24112001", "", "", "", "", "", "", "2025-03-04"}
        Search("NT24112001")
        Assert.AreEqual(nonTd, Found())
        Click(Window.btnReset)
        Search("MQ12501001101110")
        Assert.AreEqual(nonTd, Found())

        ChooseModel("LDM")
        Dim ldm = {"D22501001110", "LDM", "LDM", "12000", "1", "LD24112002", "6950", "7050", "7150", "0.30", "0.00", "-0.20", "2025-02-04"}
        Search("LD24112002")
        Assert.AreEqual(ldm, Found())
        Click(Window.btnReset)
        Window.txbLoadNum.Text = "D22501001110"
        ' Presses Enter in the box by calling its protected OnKeyDown through reflection, checking
        ' that Enter searches just as the button does.
        Window.txbLoadNum.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Window.txbLoadNum, {New KeyEventArgs(Keys.Enter)})
        Assert.AreEqual(ldm, Found())
        ' Messages was last cleared by the reset click, so this covers that reset and the Enter
        ' search.
        CollectionAssert.IsEmpty(Messages)
    End Sub

    <Test>
    Public Sub SearchRefusesAnEmptyOrMisshapenNumberAndReportsAMiss()
        Search("")
        CollectionAssert.AreEqual({"입력된 정보가 존재하지 않습니다. 검색하고자 하는 번호를 입력하여 주십시오."}, Messages)
        ' Eleven characters, one more than a TD number such as GF24112002, so this gets the format
        ' message instead of a lookup result.
        Search("GF241120011")
        CollectionAssert.AreEqual({"TD 및 제품 번호 양식에 맞지 않습니다."}, Messages)
        Search("XX00000000")
        CollectionAssert.AreEqual({"존재하지 않는 데이터입니다."}, Messages)
    End Sub

    <Test>
    Public Sub DatabaseNullsAreReadAsEmptyText()
        ' Reading Window creates and shows the form if no earlier test has done so.
        Window.Refresh()
        Messages.Clear()
        ' DBQueryReader is expected to return the column count and leave the row in sqlDataQuery,
        ' with the NULL date read as empty text.
        Assert.AreEqual(2, DBQueryReader("SELECT PV_SN, CAST(NULL AS DATE) FROM telranorTesterDB.telranorNonTDTbl LIMIT 1"))
        Assert.AreEqual({"NT24112001", ""}, sqlDataQuery)
        Assert.AreEqual("", DBQueryScalar("SELECT NULL"))
        CollectionAssert.IsEmpty(Messages)
    End Sub

    <Test>
    Public Sub ResetSetsEveryResultFieldToADash()
        ChooseModel("LDM")
        Search("LD24112002")
        Click(Window.btnReset)
        ' After reset, the thirteen result boxes and four more product boxes are all expected to
        ' show a dash.
        Assert.That(Found().Concat({Window.txbPDCP.Text, Window.txbPDSerial.Text, Window.txbPDCC.Text, Window.txbPDAC.Text}), [Is].All.EqualTo("-"))
    End Sub

    <Test>
    Public Sub ReadAllFillsTheFieldsFromTheDeviceAndStopsAfterTheTdReadForAlto()
        OpenPort()
        ' OK closes any message box that the write or read opens.
        Answer = DialogResult.OK
        For Each model In {"MAXIMUM", "LDM", "ALTO"}
            ChooseModel(model)
            With Window
                ' Writes a code and serial first. Then it clears the boxes that the read must fill
                ' and puts X in the shot box, so a box the read never touches can be told apart.
                .txbIfCode.Text = "jomt" : .nudIfSerial.Text = "110042"
                Click(.btnIfWrite)
                .txbIfNumber.Text = "" : .txbAbroad.Text = "" : .txbTDSerial.Text = "" : .txbShot.Text = "X"
                Click(.btnwrite)
                Assert.AreEqual("SUCCESS", .txbInfoBox.Text, model)
                Assert.AreNotEqual("", .txbIfNumber.Text, model)
                Assert.AreEqual("82", .txbAbroad.Text, model)
                Assert.AreEqual(If(model = "LDM", "LD24112001", "GF24112001"), .txbTDSerial.Text, model)
                ' For ALTO the read stops after the TD serial, so firmware, shot and frequency
                ' stay empty. The X turning into empty text shows that the shot box was cleared.
                Dim alto = (model = "ALTO")
                Assert.AreEqual(If(alto, "", "1.0.3"), .txbFwVersion.Text, model)
                Assert.AreEqual(alto, .txbShot.Text = "", model)
                Assert.AreEqual(alto, .txbFreq.Text = "", model)
            End With
        Next
    End Sub

    <Test>
    Public Sub EndStopsTheProgram()
        ' Runs the test assembly under mono as a child process that clicks 종료. Exit code 0 means
        ' the click ended it before Environment.Exit(3) was reached.
        Using child = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", "ProductManager.Tests.exe") With {.UseShellExecute = False})
            Assert.That(child.WaitForExit(60000))
            Assert.AreEqual(0, child.ExitCode)
        End Using
    End Sub

End Class
