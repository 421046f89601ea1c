''' <summary>
''' Holds the selected device mode and lays out the cartridge group for it. The controls are
''' reached through the default instance MainForm, the one the program starts on.
''' </summary>
Module FormSetting

    ''' <summary>
    ''' The mode that the model selection sets and every button handler reads.
    ''' </summary>
    Public SelectModeType As Short

    ''' <summary>
    ''' As Short, so that SelectModeType.Equals(ModeList.ALTO) compares two Int16 values.
    ''' </summary>
    Public Enum ModeList As Short
        DUALSONIC = 0
        MAXIMUM = 1
        ALTO = 2
        EFFECT = 3
        LOW_PROD = 4
        LDM = 5
    End Enum

    ''' <summary>
    ''' Clears the values that read-all fills again. The layout, the combos and the usage, device
    ''' and DB search fields are left alone.
    ''' </summary>
    Public Sub ResetClear()
        With MainForm
            .txbIfNumber.Text = String.Empty
            .txbIfCode.Text = String.Empty
            .nudIfYear.Text = Format(Now, "yy")
            .nudIfMonth.Text = Format(Now, "MM")
            .nudIfSerial.Text = String.Empty
            .txbAbroad.Text = String.Empty
            .txbAgency.Text = String.Empty
            .txbTDSerial.Text = String.Empty
            .txbFreq.Text = String.Empty
            .txbPower.Text = String.Empty
            ' Channels 2 and 3 go back to the designer values, which the LDM write converts.
            .txbFreq2.Text = "7000"
            .txbFreq3.Text = "7000"
            .txbPower2.Text = "0"
            .txbPower3.Text = "0"
            .txbMotor.Text = String.Empty
            .txbShot.Text = String.Empty
            .txbMaxShot.Text = String.Empty
            .txbFwVersion.Text = String.Empty
        End With
    End Sub

    Public Sub DUALForm_Setting()
        SingleChannelSetting()
    End Sub

    Public Sub MAXForm_Setting()
        SingleChannelSetting()
    End Sub

    Public Sub ALTOForm_Setting()
        SingleChannelSetting()
    End Sub

    Public Sub EFFECTForm_Setting()
        SingleChannelSetting()
    End Sub

    Public Sub LOW_PRODForm_Setting()
        SingleChannelSetting()
    End Sub

    ''' <summary>
    ''' Stacks the three frequency/power groups in the LDM container, over the motor and shot
    ''' groups, with the shared read/write row below them.
    ''' </summary>
    Public Sub LDMForm_Setting()
        With MainForm
            .pnlLDMFreqPwrContainer.Controls.Add(.gbFreqPwr)
            .pnlLDMFreqPwrContainer.Controls.Add(.gbFreqPwr2)
            .pnlLDMFreqPwrContainer.Controls.Add(.gbFreqPwr3)
            .gbFreqPwr.Location = New Point(0, 0)
            .gbFreqPwr2.Location = New Point(0, 170)
            .gbFreqPwr3.Location = New Point(0, 340)
            .pnLDMFPResult.Location = New Point(10, 510)
            .gbFreqPwr.Visible = True
            .gbFreqPwr2.Visible = True
            .gbFreqPwr3.Visible = True
            .pnFPResult.Visible = False
            .pnFPResult2.Visible = False
            .pnFPResult3.Visible = False
            .gbMotor.Visible = False
            .gbShot.Visible = False
            .pnlLDMFreqPwrContainer.Visible = True
        End With
    End Sub

    ''' <summary>
    ''' The designer layout: one frequency/power group with its own result row, motor and shot.
    ''' </summary>
    Private Sub SingleChannelSetting()
        With MainForm
            .pnlLDMFreqPwrContainer.Visible = False
            .gbSetting.Controls.Add(.gbFreqPwr)
            .gbFreqPwr.Location = New Point(400, 170)
            .gbFreqPwr.Visible = True
            .pnFPResult.Visible = True
            .gbFreqPwr2.Visible = False
            .gbFreqPwr3.Visible = False
            .gbMotor.Visible = True
            .gbShot.Visible = True
        End With
    End Sub

End Module
