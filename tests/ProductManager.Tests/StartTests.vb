''' <summary>
''' Checks the form's state right after start, then how the model and type choices reshape it.
''' Order(0) runs StartTests first, so its checks see the form as Load left it, before other
''' fixtures change the model or open a port. ModelSelectionTests picks models through ChooseModel
''' and checks the mode and the frequency/power layout.
''' </summary>
<TestFixture, Order(0)>
Public Class StartTests

    <Test>
    Public Sub StartShowsTheDatabaseModelsWithMaximumSelected()
        Assert.That(Window.Visible)
        ' Combo items are DictionaryEntry pairs whose keys are the shown names. EquivalentTo
        ' ignores their order.
        Dim models = Window.comboBoxModel.Items.Cast(Of DictionaryEntry).Select(Function(item) CStr(item.Key))
        Assert.That(models, [Is].EquivalentTo({"DUALSONIC", "MAXIMUM", "MAXIMUM PRO", "ALTO", "EFFECT", "LOW PROD", "LDM"}))
        Assert.AreEqual("MAXIMUM", Window.comboBoxModel.Text)
        Assert.AreEqual(ModeList.MAXIMUM, CType(SelectModeType, ModeList))
        Assert.That(Window.comboBoxType.Items.Cast(Of DictionaryEntry).Select(Function(item) CStr(item.Key)), [Is].EqualTo({"1.5mm", "3.0mm"}))
        Assert.That(Window.comboBoxColor.Items.Cast(Of DictionaryEntry).Select(Function(item) CStr(item.Key)), [Is].EqualTo({"White", "Black"}))
        Assert.That(Window.rdbUseTime.Checked)
        Assert.That(Window.tcMAXUse.Visible)
        Assert.That(Window.pnBottom.Enabled, [Is].False)
    End Sub

End Class

<TestFixture>
Public Class ModelSelectionTests

    <Test>
    Public Sub EachModelSetsItsModeAndLayout()
        For Each model In {"DUALSONIC", "MAXIMUM", "ALTO", "EFFECT", "LOW PROD", "LDM", "MAXIMUM PRO"}
            ChooseModel(model)
            ' The mode name is the model name with underscores for spaces, so LOW PROD gives
            ' LOW_PROD. MAXIMUM PRO is expected to share the MAXIMUM mode.
            Dim expected = If(model = "MAXIMUM PRO", ModeList.MAXIMUM, [Enum].Parse(GetType(ModeList), model.Replace(" ", "_")))
            Assert.AreEqual(expected, CType(SelectModeType, ModeList), model)
            ' Only LDM moves gbFreqPwr into the LDM container at (0,0) and shows the second and
            ' third groups. Every other model keeps it in gbSetting at (400,170).
            Dim ldm = (model = "LDM")
            With Window
                Assert.AreEqual(ldm, .pnlLDMFreqPwrContainer.Visible, model)
                Assert.AreEqual(If(ldm, CType(.pnlLDMFreqPwrContainer, Control), .gbSetting), .gbFreqPwr.Parent, model)
                Assert.AreEqual(ldm, .gbFreqPwr2.Visible AndAlso .gbFreqPwr3.Visible AndAlso .gbFreqPwr2.Parent Is .pnlLDMFreqPwrContainer, model)
                Assert.AreEqual(ldm, .btnLDMFPWrite.Visible, model)
                Assert.AreEqual(Not ldm, .pnFPResult.Visible, model)
                Assert.AreEqual(Not ldm, .gbMotor.Visible AndAlso .gbShot.Visible, model)
                Assert.AreEqual(If(ldm, New Point(0, 0), New Point(400, 170)), .gbFreqPwr.Location, model)
            End With
        Next
    End Sub

    <Test>
    Public Sub TypeChangeReloadsTheColours()
        ChooseModel("MAXIMUM")
        ' Selecting the second type is expected to leave only White. Going back to the first type
        ' restores White and Black.
        Window.comboBoxType.SelectedIndex = 1
        Assert.That(Window.comboBoxColor.Items.Cast(Of DictionaryEntry).Select(Function(item) CStr(item.Key)), [Is].EqualTo({"White"}))
        Window.comboBoxType.SelectedIndex = 0
        Assert.That(Window.comboBoxColor.Items.Cast(Of DictionaryEntry).Select(Function(item) CStr(item.Key)), [Is].EqualTo({"White", "Black"}))
    End Sub

End Class
