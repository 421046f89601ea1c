Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.lbMesDate.Font = New System.Drawing.Font("함초롬바탕", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbMesDate.Location = New System.Drawing.Point(15, 91)
        Me.lbMesDate.Name = "lbMesDate"
        Me.lbMesDate.Size = New System.Drawing.Size(148, 24)
        Me.lbMesDate.TabIndex = 1
        Me.lbMesDate.Text = "실제 제조 일자 : "
        '
        'txbMesFreq
        '
        Me.txbMesFreq.Location = New System.Drawing.Point(165, 132)
        Me.txbMesFreq.Name = "txbMesFreq"
        Me.txbMesFreq.Size = New System.Drawing.Size(180, 35)
        Me.txbMesFreq.TabIndex = 14
        Me.txbMesFreq.Text = "-"
        Me.txbMesFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMesFreq
        '
        Me.lbMesFreq.AutoSize = True
        Me.lbMesFreq.Location = New System.Drawing.Point(26, 135)
        Me.lbMesFreq.Name = "lbMesFreq"
        Me.lbMesFreq.Size = New System.Drawing.Size(138, 27)
        Me.lbMesFreq.TabIndex = 2
        Me.lbMesFreq.Text = "Frequency : "
        '
        'txbMesPw
        '
        Me.txbMesPw.Location = New System.Drawing.Point(450, 132)
        Me.txbMesPw.Name = "txbMesPw"
        Me.txbMesPw.Size = New System.Drawing.Size(180, 35)
        Me.txbMesPw.TabIndex = 16
        Me.txbMesPw.Text = "-"
        Me.txbMesPw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMesPw
        '
        Me.lbMesPw.AutoSize = True
        Me.lbMesPw.Location = New System.Drawing.Point(352, 135)
        Me.lbMesPw.Name = "lbMesPw"
        Me.lbMesPw.Size = New System.Drawing.Size(92, 27)
        Me.lbMesPw.TabIndex = 3
        Me.lbMesPw.Text = "Power : "
        '
        'txbMesFreq2
        '
        Me.txbMesFreq2.Location = New System.Drawing.Point(165, 172)
        Me.txbMesFreq2.Name = "txbMesFreq2"
        Me.txbMesFreq2.Size = New System.Drawing.Size(180, 35)
        Me.txbMesFreq2.TabIndex = 15
        Me.txbMesFreq2.Text = "-"
        Me.txbMesFreq2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbMesFreq2.Visible = False
        '
        'lbMesFreq2
        '
        Me.lbMesFreq2.AutoSize = True
        Me.lbMesFreq2.Location = New System.Drawing.Point(26, 175)
        Me.lbMesFreq2.Name = "lbMesFreq2"
        Me.lbMesFreq2.Size = New System.Drawing.Size(138, 27)
        Me.lbMesFreq2.TabIndex = 4
        Me.lbMesFreq2.Text = "Frequency2 : "
        Me.lbMesFreq2.Visible = False
        '
        'txbMesPw2
        '
        Me.txbMesPw2.Location = New System.Drawing.Point(450, 172)
        Me.txbMesPw2.Name = "txbMesPw2"
        Me.txbMesPw2.Size = New System.Drawing.Size(180, 35)
        Me.txbMesPw2.TabIndex = 17
        Me.txbMesPw2.Text = "-"
        Me.txbMesPw2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbMesPw2.Visible = False
        '
        'lbMesPw2
        '
        Me.lbMesPw2.AutoSize = True
        Me.lbMesPw2.Location = New System.Drawing.Point(352, 175)
        Me.lbMesPw2.Name = "lbMesPw2"
        Me.lbMesPw2.Size = New System.Drawing.Size(92, 27)
        Me.lbMesPw2.TabIndex = 5
        Me.lbMesPw2.Text = "Power2 : "
        Me.lbMesPw2.Visible = False
        '
        'txbMesFreq3
        '
        Me.txbMesFreq3.Location = New System.Drawing.Point(165, 212)
        Me.txbMesFreq3.Name = "txbMesFreq3"
        Me.txbMesFreq3.Size = New System.Drawing.Size(180, 35)
        Me.txbMesFreq3.TabIndex = 16
        Me.txbMesFreq3.Text = "-"
        Me.txbMesFreq3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbMesFreq3.Visible = False
        '
        'lbMesFreq3
        '
        Me.lbMesFreq3.AutoSize = True
        Me.lbMesFreq3.Location = New System.Drawing.Point(26, 215)
        Me.lbMesFreq3.Name = "lbMesFreq3"
        Me.lbMesFreq3.Size = New System.Drawing.Size(138, 27)
        Me.lbMesFreq3.TabIndex = 6
        Me.lbMesFreq3.Text = "Frequency3 : "
        Me.lbMesFreq3.Visible = False
        '
        'txbMesPw3
        '
        Me.txbMesPw3.Location = New System.Drawing.Point(450, 212)
        Me.txbMesPw3.Name = "txbMesPw3"
        Me.txbMesPw3.Size = New System.Drawing.Size(180, 35)
        Me.txbMesPw3.TabIndex = 17
        Me.txbMesPw3.Text = "-"
        Me.txbMesPw3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbMesPw3.Visible = False
        '
        'lbMesPw3
        '
        Me.lbMesPw3.AutoSize = True
        Me.lbMesPw3.Location = New System.Drawing.Point(352, 215)
        Me.lbMesPw3.Name = "lbMesPw3"
        Me.lbMesPw3.Size = New System.Drawing.Size(92, 27)
        Me.lbMesPw3.TabIndex = 7
        Me.lbMesPw3.Text = "Power3 : "
        Me.lbMesPw3.Visible = False
        '
        'pnLoadTop
        '
        Me.pnLoadTop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnLoadTop.Controls.Add(Me.btnLoadNum)
        Me.pnLoadTop.Controls.Add(Me.txbLoadNum)
        Me.pnLoadTop.Controls.Add(Me.lbLoadNum)
        Me.pnLoadTop.Location = New System.Drawing.Point(0, 0)
        Me.pnLoadTop.Name = "pnLoadTop"
        Me.pnLoadTop.Size = New System.Drawing.Size(680, 90)
        Me.pnLoadTop.TabIndex = 0
        '
        'btnLoadNum
        '
        Me.btnLoadNum.Font = New System.Drawing.Font("함초롬바탕", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnLoadNum.Location = New System.Drawing.Point(540, 19)
        Me.btnLoadNum.Name = "btnLoadNum"
        Me.btnLoadNum.Size = New System.Drawing.Size(130, 56)
        Me.btnLoadNum.TabIndex = 1
        Me.btnLoadNum.Text = "검   색"
        Me.btnLoadNum.UseVisualStyleBackColor = True
        '
        'txbLoadNum
        '
        Me.txbLoadNum.Font = New System.Drawing.Font("함초롬바탕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbLoadNum.Location = New System.Drawing.Point(173, 19)
        Me.txbLoadNum.MaxLength = 16
        Me.txbLoadNum.Name = "txbLoadNum"
        Me.txbLoadNum.Size = New System.Drawing.Size(364, 56)
        Me.txbLoadNum.TabIndex = 1
        '
        'lbLoadNum
        '
        Me.lbLoadNum.AutoSize = True
        Me.lbLoadNum.Font = New System.Drawing.Font("함초롬바탕", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbLoadNum.Location = New System.Drawing.Point(15, 27)
        Me.lbLoadNum.Name = "lbLoadNum"
        Me.lbLoadNum.Size = New System.Drawing.Size(152, 41)
        Me.lbLoadNum.TabIndex = 0
        Me.lbLoadNum.Text = "번호 검색"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1904, 761)
        Me.Controls.Add(Me.pnDBLoad)
        Me.Controls.Add(Me.pnTop)
        Me.Controls.Add(Me.pnBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.Text = "Form1"
        Me.gbComport.ResumeLayout(False)
        Me.gbComport.PerformLayout()
        Me.pnTop.ResumeLayout(False)
        Me.gbModelSelect.ResumeLayout(False)
        Me.gbOpOut.ResumeLayout(False)
        Me.gbOpOut.PerformLayout()
        Me.gbEtcOp.ResumeLayout(False)
        Me.gbEtcOp.PerformLayout()
        Me.pnBottom.ResumeLayout(False)
        Me.gbSetting.ResumeLayout(False)
        Me.gbMotor.ResumeLayout(False)
        Me.pnMtResult.ResumeLayout(False)
        Me.pnMtResult.PerformLayout()
        Me.pnMotor.ResumeLayout(False)
        Me.pnMotor.PerformLayout()
        Me.gbShot.ResumeLayout(False)
        Me.pnShResult.ResumeLayout(False)
        Me.pnShResult.PerformLayout()
        Me.pnMaxShot.ResumeLayout(False)
        Me.pnMaxShot.PerformLayout()
        Me.pnShot.ResumeLayout(False)
        Me.pnShot.PerformLayout()
        Me.gbFwVersion.ResumeLayout(False)
        Me.pnFwResult.ResumeLayout(False)
        Me.pnFwResult.PerformLayout()
        Me.pnFwVersion.ResumeLayout(False)
        Me.pnFwVersion.PerformLayout()
        Me.pnlLDMFreqPwrContainer.ResumeLayout(False)
        Me.pnLDMFPResult.ResumeLayout(False)
        Me.pnLDMFPResult.PerformLayout()
        Me.gbFreqPwr3.ResumeLayout(False)
        Me.pnFPResult3.ResumeLayout(False)
        Me.pnFPResult3.PerformLayout()
        Me.pnPower3.ResumeLayout(False)
        Me.pnPower3.PerformLayout()
        Me.pnFreq3.ResumeLayout(False)
        Me.pnFreq3.PerformLayout()
        Me.gbFreqPwr2.ResumeLayout(False)
        Me.pnFPResult2.ResumeLayout(False)
        Me.pnFPResult2.PerformLayout()
        Me.pnPower2.ResumeLayout(False)
        Me.pnPower2.PerformLayout()
        Me.pnFreq2.ResumeLayout(False)
        Me.pnFreq2.PerformLayout()
        Me.gbFreqPwr.ResumeLayout(False)
        Me.pnFPResult.ResumeLayout(False)
        Me.pnFPResult.PerformLayout()
        Me.pnPower.ResumeLayout(False)
        Me.pnPower.PerformLayout()
        Me.pnFreq.ResumeLayout(False)
        Me.pnFreq.PerformLayout()
        Me.gbTD.ResumeLayout(False)
        Me.pnTdResult.ResumeLayout(False)
        Me.pnTdResult.PerformLayout()
        Me.pnTDSerial.ResumeLayout(False)
        Me.pnTDSerial.PerformLayout()
        Me.gbArea.ResumeLayout(False)
        Me.pnArResult.ResumeLayout(False)
        Me.pnArResult.PerformLayout()
        Me.pnAgency.ResumeLayout(False)
        Me.pnAgency.PerformLayout()
        Me.pnAbroad.ResumeLayout(False)
        Me.pnAbroad.PerformLayout()
        Me.gbInfo.ResumeLayout(False)
        Me.pnlIfVersion.ResumeLayout(False)
        Me.pnlIfVersion.PerformLayout()
        Me.pnIfType.ResumeLayout(False)
        Me.pnIfType.PerformLayout()
        Me.pnlIfClass.ResumeLayout(False)
        Me.pnlIfClass.PerformLayout()
        Me.pnIfColor.ResumeLayout(False)
        Me.pnIfColor.PerformLayout()
        Me.pnIfResult.ResumeLayout(False)
        Me.pnIfResult.PerformLayout()
        Me.pnIfSerial.ResumeLayout(False)
        Me.pnIfSerial.PerformLayout()
        CType(Me.nudIfSerial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnIfDate.ResumeLayout(False)
        Me.pnIfDate.PerformLayout()
        CType(Me.nudIfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudIfYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnIfCode.ResumeLayout(False)
        Me.pnIfCode.PerformLayout()
        Me.pnIfNumber.ResumeLayout(False)
        Me.pnIfNumber.PerformLayout()
        Me.gbAuth.ResumeLayout(False)
        Me.gbAuth.PerformLayout()
        Me.gbRunTime.ResumeLayout(False)
        Me.tcAltoUse.ResumeLayout(False)
        Me.tpALFunc1.ResumeLayout(False)
        Me.pnALCsTime.ResumeLayout(False)
        Me.pnALCsTime.PerformLayout()
        Me.pnALEtTime.ResumeLayout(False)
        Me.pnALEtTime.PerformLayout()
        Me.pnALFtTime.ResumeLayout(False)
        Me.pnALFtTime.PerformLayout()
        Me.pnALFuncBox1.ResumeLayout(False)
        Me.pnALFuncBox1.PerformLayout()
        Me.tpALFunc2.ResumeLayout(False)
        Me.pnALLtTime.ResumeLayout(False)
        Me.pnALLtTime.PerformLayout()
        Me.pnALFuncBox2.ResumeLayout(False)
        Me.pnALFuncBox2.PerformLayout()
        Me.pnALBtTime.ResumeLayout(False)
        Me.pnALBtTime.PerformLayout()
        Me.tpALTOFull.ResumeLayout(False)
        Me.pnALAllFunc.ResumeLayout(False)
        Me.pnALAllFunc.PerformLayout()
        Me.pnALAllErr.ResumeLayout(False)
        Me.pnALAllErr.PerformLayout()
        Me.pnALAllTime.ResumeLayout(False)
        Me.pnALAllTime.PerformLayout()
        Me.gbDUALUse.ResumeLayout(False)
        Me.pnDuResult.ResumeLayout(False)
        Me.pnDuResult.PerformLayout()
        Me.pnDuError.ResumeLayout(False)
        Me.pnDuError.PerformLayout()
        Me.pnDuEye.ResumeLayout(False)
        Me.pnDuEye.PerformLayout()
        Me.pnDuFace.ResumeLayout(False)
        Me.pnDuFace.PerformLayout()
        Me.pnDuReady.ResumeLayout(False)
        Me.pnDuReady.PerformLayout()
        Me.pnDuFull.ResumeLayout(False)
        Me.pnDuFull.PerformLayout()
        Me.tcMAXUse.ResumeLayout(False)
        Me.tpMAXFULL.ResumeLayout(False)
        Me.pnMxAllFunc.ResumeLayout(False)
        Me.pnMxAllFunc.PerformLayout()
        Me.pnMxAllShot.ResumeLayout(False)
        Me.pnMxAllShot.PerformLayout()
        Me.pnMxAllErr.ResumeLayout(False)
        Me.pnMxAllErr.PerformLayout()
        Me.pnMxAllTime.ResumeLayout(False)
        Me.pnMxAllTime.PerformLayout()
        Me.tpMXHIFU.ResumeLayout(False)
        Me.pnMxHfResult.ResumeLayout(False)
        Me.pnMxHfResult.PerformLayout()
        Me.pnMxFcShot.ResumeLayout(False)
        Me.pnMxFcShot.PerformLayout()
        Me.pnMxEyTime.ResumeLayout(False)
        Me.pnMxEyTime.PerformLayout()
        Me.pnMxFcTime.ResumeLayout(False)
        Me.pnMxFcTime.PerformLayout()
        Me.tpMXRF.ResumeLayout(False)
        Me.pnMxEtResult.ResumeLayout(False)
        Me.pnMxEtResult.PerformLayout()
        Me.pnMxCuTime.ResumeLayout(False)
        Me.pnMxCuTime.PerformLayout()
        Me.pnMxDuTime.ResumeLayout(False)
        Me.pnMxDuTime.PerformLayout()
        Me.pnMxTuTime.ResumeLayout(False)
        Me.pnMxTuTime.PerformLayout()
        Me.gbDevice.ResumeLayout(False)
        Me.gbDvInfo.ResumeLayout(False)
        Me.pnDvAgency.ResumeLayout(False)
        Me.pnDvAgency.PerformLayout()
        Me.pnDvAbroad.ResumeLayout(False)
        Me.pnDvAbroad.PerformLayout()
        Me.pnDvResult.ResumeLayout(False)
        Me.pnDvResult.PerformLayout()
        Me.pnDvSerial.ResumeLayout(False)
        Me.pnDvSerial.PerformLayout()
        CType(Me.nudDvSerial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnDvDate.ResumeLayout(False)
        Me.pnDvDate.PerformLayout()
        CType(Me.nudDvMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDvYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnDvCode.ResumeLayout(False)
        Me.pnDvCode.PerformLayout()
        Me.pnDvNumber.ResumeLayout(False)
        Me.pnDvNumber.PerformLayout()
        Me.gbDvAuth.ResumeLayout(False)
        Me.gbDvAuth.PerformLayout()
        Me.pnDBLoad.ResumeLayout(False)
        Me.pnLoadBot.ResumeLayout(False)
        Me.gbDBLoad.ResumeLayout(False)
        Me.gbPDSearch.ResumeLayout(False)
        Me.gbPDSearch.PerformLayout()
        Me.gbTDSearch.ResumeLayout(False)
        Me.gbTDSearch.PerformLayout()
        Me.pnLoadTop.ResumeLayout(False)
        Me.pnLoadTop.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
