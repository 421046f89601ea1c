<TestFixture, Order(0)>
Public Class StartTests

    <Test>
    Public Sub StartShowsTheDatabaseModelsWithMaximumSelected()
        Assert.That(Window.Visible)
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
