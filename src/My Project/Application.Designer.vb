Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The program starts on the default instance of MainForm, the one FormSetting and
        ''' SerialPortMoudule reach by name.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Product_Manager.MainForm
        End Sub

    End Class

End Namespace
