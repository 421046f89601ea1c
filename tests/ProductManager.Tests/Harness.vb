Imports MySql.Data.MySqlClient

<Assembly: Apartment(ApartmentState.STA)>
<Assembly: NonParallelizable>

''' <summary>
''' Starts MainForm as the program does (its default instance, shown, its Load run), answers the
''' message boxes it opens with Answer and records their text in Messages.
''' </summary>
Public Module Harness

    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private WithEvents Watcher As System.Windows.Forms.Timer

    Public ReadOnly Property Window As MainForm
        Get
            If Watcher Is Nothing Then
                Watcher = New System.Windows.Forms.Timer With {.Interval = 50}
                Watcher.Start()
                Product_Manager.My.MyProject.Forms.MainForm.Show()
                Application.DoEvents()
            End If
            Return Product_Manager.My.MyProject.Forms.MainForm
        End Get
    End Property

    Private Sub Watcher_Tick(sender As Object, e As EventArgs) Handles Watcher.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If box.GetType().Name = "MessageBoxForm" AndAlso box.DialogResult = DialogResult.None Then
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.DialogResult = Answer
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clicks the button as a user does (it must be shown and enabled), with the messages of this
    ''' click alone in Messages.
    ''' </summary>
    Public Sub Click(button As Object)
        Messages.Clear()
        Assert.That(button.CanSelect, button.Name & " cannot be clicked")
        button.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The texts of the day, hour, minute and second boxes named prefix &amp; "Day" and so on.
    ''' </summary>
    Public Function Times(prefix As String) As String()
        Return {"Day", "Hour", "Min", "Sec"}.Select(Function(part) Window.Controls.Find(prefix & part, True)(0).Text).ToArray()
    End Function

    Public Sub ChooseModel(name As String)
        With Window.comboBoxModel
            .SelectedIndex = .Items.Cast(Of DictionaryEntry).ToList().FindIndex(Function(item) CStr(item.Key) = name)
        End With
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Opens the serial line to the device stand-in through the COM port job, once.
    ''' </summary>
    Public Sub OpenPort()
        If UseSerial_Ch1 IsNot Nothing AndAlso UseSerial_Ch1.IsOpen Then Return
        If Window.btnComport.Text = "검색" Then Click(Window.btnComport)
        Window.cboComport.SelectedItem = "/dev/ttyUSB0"
        Click(Window.btnComport)
        Assert.That(UseSerial_Ch1.IsOpen)
    End Sub

    ''' <summary>
    ''' One value from the local database, with the values as parameters @0, @1, ...
    ''' </summary>
    Public Function DbValue(sql As String, ParamArray values As Object()) As String
        Using connection As New MySqlConnection("Server=" & Configuration.ConfigurationManager.AppSettings("DBServer") & ";user=root;password=YOUR_DB_PASSWORD;")
            connection.Open()
            Using command As New MySqlCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@" & i, values(i))
                Next
                Return Convert.ToString(command.ExecuteScalar())
            End Using
        End Using
    End Function

End Module
