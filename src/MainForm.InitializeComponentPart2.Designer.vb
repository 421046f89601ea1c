Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        Me.gbFreqPwr2.Controls.Add(Me.pnPower2)
        Me.gbFreqPwr2.Controls.Add(Me.pnFreq2)
        Me.gbFreqPwr2.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbFreqPwr2.ForeColor = System.Drawing.Color.Black
        Me.gbFreqPwr2.Location = New System.Drawing.Point(400, 210)
        Me.gbFreqPwr2.Name = "gbFreqPwr2"
        Me.gbFreqPwr2.Size = New System.Drawing.Size(380, 170)
        Me.gbFreqPwr2.TabIndex = 59
        Me.gbFreqPwr2.TabStop = False
        Me.gbFreqPwr2.Text = "주파수 및 파워 설정 2"
        Me.gbFreqPwr2.Visible = False
        '
        'pnFPResult2
        '
        Me.pnFPResult2.Controls.Add(Me.btnFPWrite2)
        Me.pnFPResult2.Controls.Add(Me.btnFPRead2)
        Me.pnFPResult2.Controls.Add(Me.txbFPBox2)
        Me.pnFPResult2.Location = New System.Drawing.Point(10, 110)
        Me.pnFPResult2.Name = "pnFPResult2"
        Me.pnFPResult2.Size = New System.Drawing.Size(360, 50)
        Me.pnFPResult2.TabIndex = 47
        '
        'btnFPWrite2
        '
        Me.btnFPWrite2.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnFPWrite2.Location = New System.Drawing.Point(250, 5)
        Me.btnFPWrite2.Name = "btnFPWrite2"
        Me.btnFPWrite2.Size = New System.Drawing.Size(105, 40)
        Me.btnFPWrite2.TabIndex = 47
        Me.btnFPWrite2.Text = "쓰기"
        Me.btnFPWrite2.UseVisualStyleBackColor = True
        '
        'btnFPRead2
        '
        Me.btnFPRead2.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnFPRead2.Location = New System.Drawing.Point(145, 5)
        Me.btnFPRead2.Name = "btnFPRead2"
        Me.btnFPRead2.Size = New System.Drawing.Size(105, 40)
        Me.btnFPRead2.TabIndex = 46
        Me.btnFPRead2.Text = "읽기"
        Me.btnFPRead2.UseVisualStyleBackColor = True
        '
        'txbFPBox2
        '
        Me.txbFPBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbFPBox2.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbFPBox2.ForeColor = System.Drawing.Color.White
        Me.txbFPBox2.Location = New System.Drawing.Point(10, 12)
        Me.txbFPBox2.Name = "txbFPBox2"
        Me.txbFPBox2.Size = New System.Drawing.Size(130, 29)
        Me.txbFPBox2.TabIndex = 45
        Me.txbFPBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbFPBox2.Visible = False
        '
        'pnPower2
        '
        Me.pnPower2.Controls.Add(Me.txbPower2)
        Me.pnPower2.Controls.Add(Me.lbPower2)
        Me.pnPower2.Location = New System.Drawing.Point(10, 70)
        Me.pnPower2.Name = "pnPower2"
        Me.pnPower2.Size = New System.Drawing.Size(360, 40)
        Me.pnPower2.TabIndex = 46
        '
        'txbPower2
        '
        Me.txbPower2.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbPower2.Location = New System.Drawing.Point(145, 5)
        Me.txbPower2.Name = "txbPower2"
        Me.txbPower2.Size = New System.Drawing.Size(205, 32)
        Me.txbPower2.TabIndex = 1
        Me.txbPower2.Text = CType(0, String)
        Me.txbPower2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbPower2
        '
        Me.lbPower2.AutoSize = True
        Me.lbPower2.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbPower2.Location = New System.Drawing.Point(59, 7)
        Me.lbPower2.Name = "lbPower2"
        Me.lbPower2.Size = New System.Drawing.Size(46, 24)
        Me.lbPower2.TabIndex = 0
        Me.lbPower2.Text = "파워"
        '
        'pnFreq2
        '
        Me.pnFreq2.Controls.Add(Me.txbFreq2)
        Me.pnFreq2.Controls.Add(Me.lbFreq2)
        Me.pnFreq2.Location = New System.Drawing.Point(10, 30)
        Me.pnFreq2.Name = "pnFreq2"
        Me.pnFreq2.Size = New System.Drawing.Size(360, 40)
        Me.pnFreq2.TabIndex = 45
        '
        'txbFreq2
        '
        Me.txbFreq2.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbFreq2.Location = New System.Drawing.Point(145, 5)
        Me.txbFreq2.Name = "txbFreq2"
        Me.txbFreq2.Size = New System.Drawing.Size(205, 32)
        Me.txbFreq2.TabIndex = 1
        Me.txbFreq2.Text = CType(7000, String)
        Me.txbFreq2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbFreq2
        '
        Me.lbFreq2.AutoSize = True
        Me.lbFreq2.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbFreq2.Location = New System.Drawing.Point(41, 7)
        Me.lbFreq2.Name = "lbFreq2"
        Me.lbFreq2.Size = New System.Drawing.Size(64, 24)
        Me.lbFreq2.TabIndex = 0
        Me.lbFreq2.Text = "주파수"
        '
        'gbFreqPwr
        '
        Me.gbFreqPwr.Controls.Add(Me.pnFPResult)
        Me.gbFreqPwr.Controls.Add(Me.pnPower)
        Me.gbFreqPwr.Controls.Add(Me.pnFreq)
        Me.gbFreqPwr.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbFreqPwr.ForeColor = System.Drawing.Color.Black
        Me.gbFreqPwr.Location = New System.Drawing.Point(400, 170)
        Me.gbFreqPwr.Name = "gbFreqPwr"
        Me.gbFreqPwr.Size = New System.Drawing.Size(380, 170)
        Me.gbFreqPwr.TabIndex = 56
        Me.gbFreqPwr.TabStop = False
        Me.gbFreqPwr.Text = "주파수 및 파워 설정"
        '
        'pnFPResult
        '
        Me.pnFPResult.Controls.Add(Me.btnFPWrite)
        Me.pnFPResult.Controls.Add(Me.btnFPRead)
        Me.pnFPResult.Controls.Add(Me.txbFPBox)
        Me.pnFPResult.Location = New System.Drawing.Point(10, 110)
        Me.pnFPResult.Name = "pnFPResult"
        Me.pnFPResult.Size = New System.Drawing.Size(360, 50)
        Me.pnFPResult.TabIndex = 47
        '
        'btnFPWrite
        '
        Me.btnFPWrite.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnFPWrite.Location = New System.Drawing.Point(250, 5)
        Me.btnFPWrite.Name = "btnFPWrite"
        Me.btnFPWrite.Size = New System.Drawing.Size(105, 40)
        Me.btnFPWrite.TabIndex = 47
        Me.btnFPWrite.Text = "쓰기"
        Me.btnFPWrite.UseVisualStyleBackColor = True
        '
        'btnFPRead
        '
        Me.btnFPRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnFPRead.Location = New System.Drawing.Point(145, 5)
        Me.btnFPRead.Name = "btnFPRead"
        Me.btnFPRead.Size = New System.Drawing.Size(105, 40)
        Me.btnFPRead.TabIndex = 46
        Me.btnFPRead.Text = "읽기"
        Me.btnFPRead.UseVisualStyleBackColor = True
        '
        'txbFPBox
        '
        Me.txbFPBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbFPBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbFPBox.ForeColor = System.Drawing.Color.White
        Me.txbFPBox.Location = New System.Drawing.Point(10, 12)
        Me.txbFPBox.Name = "txbFPBox"
        Me.txbFPBox.Size = New System.Drawing.Size(130, 29)
        Me.txbFPBox.TabIndex = 45
        Me.txbFPBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbFPBox.Visible = False
        '
        'pnPower
        '
        Me.pnPower.Controls.Add(Me.txbPower)
        Me.pnPower.Controls.Add(Me.lbPower)
        Me.pnPower.Location = New System.Drawing.Point(10, 70)
        Me.pnPower.Name = "pnPower"
        Me.pnPower.Size = New System.Drawing.Size(360, 40)
        Me.pnPower.TabIndex = 46
        '
        'txbPower
        '
        Me.txbPower.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbPower.Location = New System.Drawing.Point(145, 5)
        Me.txbPower.Name = "txbPower"
        Me.txbPower.Size = New System.Drawing.Size(205, 32)
        Me.txbPower.TabIndex = 1
        '
        'lbPower
        '
        Me.lbPower.AutoSize = True
        Me.lbPower.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbPower.Location = New System.Drawing.Point(59, 7)
        Me.lbPower.Name = "lbPower"
        Me.lbPower.Size = New System.Drawing.Size(46, 24)
        Me.lbPower.TabIndex = 0
        Me.lbPower.Text = "파워"
        '
        'pnFreq
        '
        Me.pnFreq.Controls.Add(Me.txbFreq)
        Me.pnFreq.Controls.Add(Me.lbFreq)
        Me.pnFreq.Location = New System.Drawing.Point(10, 30)
        Me.pnFreq.Name = "pnFreq"
        Me.pnFreq.Size = New System.Drawing.Size(360, 40)
        Me.pnFreq.TabIndex = 45
        '
        'txbFreq
        '
        Me.txbFreq.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbFreq.Location = New System.Drawing.Point(145, 5)
        Me.txbFreq.Name = "txbFreq"
        Me.txbFreq.Size = New System.Drawing.Size(205, 32)
        Me.txbFreq.TabIndex = 1
        '
        'lbFreq
        '
        Me.lbFreq.AutoSize = True
        Me.lbFreq.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbFreq.Location = New System.Drawing.Point(41, 7)
        Me.lbFreq.Name = "lbFreq"
        Me.lbFreq.Size = New System.Drawing.Size(64, 24)
        Me.lbFreq.TabIndex = 0
        Me.lbFreq.Text = "주파수"
        '
        'gbTD
        '
        Me.gbTD.Controls.Add(Me.pnTdResult)
        Me.gbTD.Controls.Add(Me.pnTDSerial)
        Me.gbTD.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbTD.ForeColor = System.Drawing.Color.Black
        Me.gbTD.Location = New System.Drawing.Point(400, 35)
        Me.gbTD.Name = "gbTD"
        Me.gbTD.Size = New System.Drawing.Size(380, 130)
        Me.gbTD.TabIndex = 55
        Me.gbTD.TabStop = False
        Me.gbTD.Text = "TD 번호 설정"
        '
        'pnTdResult
        '
        Me.pnTdResult.Controls.Add(Me.btnTdWrite)
        Me.pnTdResult.Controls.Add(Me.btnTdRead)
        Me.pnTdResult.Controls.Add(Me.txbTDBox)
        Me.pnTdResult.Location = New System.Drawing.Point(10, 70)
        Me.pnTdResult.Name = "pnTdResult"
        Me.pnTdResult.Size = New System.Drawing.Size(360, 50)
        Me.pnTdResult.TabIndex = 47
        '
        'btnTdWrite
        '
        Me.btnTdWrite.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnTdWrite.Location = New System.Drawing.Point(250, 5)
        Me.btnTdWrite.Name = "btnTdWrite"
        Me.btnTdWrite.Size = New System.Drawing.Size(105, 40)
        Me.btnTdWrite.TabIndex = 47
        Me.btnTdWrite.Text = "쓰기"
        Me.btnTdWrite.UseVisualStyleBackColor = True
        '
        'btnTdRead
        '
        Me.btnTdRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnTdRead.Location = New System.Drawing.Point(145, 5)
        Me.btnTdRead.Name = "btnTdRead"
        Me.btnTdRead.Size = New System.Drawing.Size(105, 40)
        Me.btnTdRead.TabIndex = 46
        Me.btnTdRead.Text = "읽기"
        Me.btnTdRead.UseVisualStyleBackColor = True
        '
        'txbTDBox
        '
        Me.txbTDBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbTDBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbTDBox.ForeColor = System.Drawing.Color.White
        Me.txbTDBox.Location = New System.Drawing.Point(10, 12)
        Me.txbTDBox.Name = "txbTDBox"
        Me.txbTDBox.Size = New System.Drawing.Size(130, 29)
        Me.txbTDBox.TabIndex = 45
        Me.txbTDBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbTDBox.Visible = False
        '
        'pnTDSerial
        '
        Me.pnTDSerial.Controls.Add(Me.txbTDSerial)
        Me.pnTDSerial.Controls.Add(Me.lbTDSerial)
        Me.pnTDSerial.Location = New System.Drawing.Point(10, 30)
        Me.pnTDSerial.Name = "pnTDSerial"
        Me.pnTDSerial.Size = New System.Drawing.Size(360, 40)
        Me.pnTDSerial.TabIndex = 45
        '
        'txbTDSerial
        '
        Me.txbTDSerial.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbTDSerial.Location = New System.Drawing.Point(145, 5)
        Me.txbTDSerial.Name = "txbTDSerial"
        Me.txbTDSerial.Size = New System.Drawing.Size(205, 32)
        Me.txbTDSerial.TabIndex = 1
        '
        'lbTDSerial
        '
        Me.lbTDSerial.AutoSize = True
        Me.lbTDSerial.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbTDSerial.Location = New System.Drawing.Point(5, 7)
        Me.lbTDSerial.Name = "lbTDSerial"
        Me.lbTDSerial.Size = New System.Drawing.Size(100, 24)
        Me.lbTDSerial.TabIndex = 0
        Me.lbTDSerial.Text = "시리얼번호"
        '
        'gbArea
        '
        Me.gbArea.Controls.Add(Me.pnArResult)
        Me.gbArea.Controls.Add(Me.pnAgency)
        Me.gbArea.Controls.Add(Me.pnAbroad)
        Me.gbArea.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbArea.ForeColor = System.Drawing.Color.Black
        Me.gbArea.Location = New System.Drawing.Point(9, 498)
        Me.gbArea.Name = "gbArea"
        Me.gbArea.Size = New System.Drawing.Size(380, 155)
        Me.gbArea.TabIndex = 54
        Me.gbArea.TabStop = False
        Me.gbArea.Text = "지역 코드 설정"
        '
        'pnArResult
        '
        Me.pnArResult.Controls.Add(Me.btnArWrite)
        Me.pnArResult.Controls.Add(Me.btnArRead)
        Me.pnArResult.Controls.Add(Me.txbAreaBox)
        Me.pnArResult.Location = New System.Drawing.Point(10, 106)
        Me.pnArResult.Name = "pnArResult"
        Me.pnArResult.Size = New System.Drawing.Size(360, 50)
        Me.pnArResult.TabIndex = 47
        '
        'btnArWrite
        '
        Me.btnArWrite.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnArWrite.Location = New System.Drawing.Point(250, 5)
        Me.btnArWrite.Name = "btnArWrite"
        Me.btnArWrite.Size = New System.Drawing.Size(105, 40)
        Me.btnArWrite.TabIndex = 47
        Me.btnArWrite.Text = "쓰기"
        Me.btnArWrite.UseVisualStyleBackColor = True
        '
        'btnArRead
        '
        Me.btnArRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnArRead.Location = New System.Drawing.Point(145, 5)
        Me.btnArRead.Name = "btnArRead"
        Me.btnArRead.Size = New System.Drawing.Size(105, 40)
        Me.btnArRead.TabIndex = 46
        Me.btnArRead.Text = "읽기"
        Me.btnArRead.UseVisualStyleBackColor = True
        '
        'txbAreaBox
        '
        Me.txbAreaBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbAreaBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbAreaBox.ForeColor = System.Drawing.Color.White
        Me.txbAreaBox.Location = New System.Drawing.Point(10, 12)
        Me.txbAreaBox.Name = "txbAreaBox"
        Me.txbAreaBox.Size = New System.Drawing.Size(130, 29)
        Me.txbAreaBox.TabIndex = 45
        Me.txbAreaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAreaBox.Visible = False
        '
        'pnAgency
        '
        Me.pnAgency.Controls.Add(Me.txbAgency)
        Me.pnAgency.Controls.Add(Me.lbAgency)
        Me.pnAgency.Location = New System.Drawing.Point(9, 66)
        Me.pnAgency.Name = "pnAgency"
        Me.pnAgency.Size = New System.Drawing.Size(360, 40)
        Me.pnAgency.TabIndex = 46
        '
        'txbAgency
        '
        Me.txbAgency.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbAgency.Location = New System.Drawing.Point(145, 5)
        Me.txbAgency.Name = "txbAgency"
        Me.txbAgency.Size = New System.Drawing.Size(205, 32)
        Me.txbAgency.TabIndex = 1
        '
        'lbAgency
        '
        Me.lbAgency.AutoSize = True
        Me.lbAgency.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbAgency.Location = New System.Drawing.Point(5, 7)
        Me.lbAgency.Name = "lbAgency"
        Me.lbAgency.Size = New System.Drawing.Size(100, 24)
        Me.lbAgency.TabIndex = 0
        Me.lbAgency.Text = "대리점코드"
        '
        'pnAbroad
        '
        Me.pnAbroad.Controls.Add(Me.txbAbroad)
        Me.pnAbroad.Controls.Add(Me.lbAbroad)
        Me.pnAbroad.Location = New System.Drawing.Point(10, 27)
        Me.pnAbroad.Name = "pnAbroad"
        Me.pnAbroad.Size = New System.Drawing.Size(360, 40)
        Me.pnAbroad.TabIndex = 45
        '
        'txbAbroad
        '
        Me.txbAbroad.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbAbroad.Location = New System.Drawing.Point(145, 5)
        Me.txbAbroad.Name = "txbAbroad"
        Me.txbAbroad.Size = New System.Drawing.Size(205, 32)
        Me.txbAbroad.TabIndex = 1
        '
        'lbAbroad
        '
        Me.lbAbroad.AutoSize = True
        Me.lbAbroad.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbAbroad.Location = New System.Drawing.Point(23, 7)
        Me.lbAbroad.Name = "lbAbroad"
        Me.lbAbroad.Size = New System.Drawing.Size(82, 24)
        Me.lbAbroad.TabIndex = 0
        Me.lbAbroad.Text = "국가코드"
        '
        'gbInfo
        '
        Me.gbInfo.Controls.Add(Me.pnlIfVersion)
        Me.gbInfo.Controls.Add(Me.pnIfType)
        Me.gbInfo.Controls.Add(Me.pnlIfClass)
        Me.gbInfo.Controls.Add(Me.pnIfColor)
        Me.gbInfo.Controls.Add(Me.pnIfResult)
        Me.gbInfo.Controls.Add(Me.pnIfSerial)
        Me.gbInfo.Controls.Add(Me.pnIfDate)
        Me.gbInfo.Controls.Add(Me.pnIfCode)
        Me.gbInfo.Controls.Add(Me.pnIfNumber)
        Me.gbInfo.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbInfo.Location = New System.Drawing.Point(9, 96)
        Me.gbInfo.Name = "gbInfo"
        Me.gbInfo.Size = New System.Drawing.Size(380, 396)
        Me.gbInfo.TabIndex = 52
        Me.gbInfo.TabStop = False
        Me.gbInfo.Text = "제품 정보 설정"
        '
        'pnlIfVersion
        '
        Me.pnlIfVersion.Controls.Add(Me.comboBoxVersion)
        Me.pnlIfVersion.Controls.Add(Me.Label4)
        Me.pnlIfVersion.Location = New System.Drawing.Point(10, 261)
        Me.pnlIfVersion.Name = "pnlIfVersion"
        Me.pnlIfVersion.Size = New System.Drawing.Size(360, 40)
        Me.pnlIfVersion.TabIndex = 9
        '
        'comboBoxVersion
        '
        Me.comboBoxVersion.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.comboBoxVersion.FormattingEnabled = True
        Me.comboBoxVersion.Location = New System.Drawing.Point(144, 4)
        Me.comboBoxVersion.Name = "comboBoxVersion"
        Me.comboBoxVersion.Size = New System.Drawing.Size(206, 32)
        Me.comboBoxVersion.TabIndex = 98
        Me.comboBoxVersion.Text = "Select!"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "버전"
        '
        'pnIfType
        '
        Me.pnIfType.Controls.Add(Me.comboBoxType)
        Me.pnIfType.Controls.Add(Me.lbType)
        Me.pnIfType.Location = New System.Drawing.Point(10, 144)
        Me.pnIfType.Name = "pnIfType"
        Me.pnIfType.Size = New System.Drawing.Size(360, 40)
        Me.pnIfType.TabIndex = 8
        '
        'comboBoxType
        '
        Me.comboBoxType.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.comboBoxType.FormattingEnabled = True
        Me.comboBoxType.Location = New System.Drawing.Point(144, 4)
        Me.comboBoxType.Name = "comboBoxType"
        Me.comboBoxType.Size = New System.Drawing.Size(206, 32)
        Me.comboBoxType.TabIndex = 97
        Me.comboBoxType.Text = "Select!"
        '
        'lbType
        '
        Me.lbType.AutoSize = True
        Me.lbType.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbType.Location = New System.Drawing.Point(5, 7)
        Me.lbType.Name = "lbType"
        Me.lbType.Size = New System.Drawing.Size(82, 24)
        Me.lbType.TabIndex = 0
        Me.lbType.Text = "타입종류"
        '
        'pnlIfClass
        '
        Me.pnlIfClass.Controls.Add(Me.comboBoxClass)
        Me.pnlIfClass.Controls.Add(Me.Label2)
        Me.pnlIfClass.Location = New System.Drawing.Point(10, 221)
        Me.pnlIfClass.Name = "pnlIfClass"
        Me.pnlIfClass.Size = New System.Drawing.Size(360, 40)
        Me.pnlIfClass.TabIndex = 7
        '
        'comboBoxClass
        '
        Me.comboBoxClass.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.comboBoxClass.FormattingEnabled = True
        Me.comboBoxClass.Location = New System.Drawing.Point(144, 5)
        Me.comboBoxClass.Name = "comboBoxClass"
        Me.comboBoxClass.Size = New System.Drawing.Size(206, 32)
        Me.comboBoxClass.TabIndex = 96
        Me.comboBoxClass.Text = "Select!"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "유통구분"
        '
        'pnIfColor
        '
        Me.pnIfColor.Controls.Add(Me.comboBoxColor)
        Me.pnIfColor.Controls.Add(Me.Label1)
        Me.pnIfColor.Location = New System.Drawing.Point(10, 184)
        Me.pnIfColor.Name = "pnIfColor"
        Me.pnIfColor.Size = New System.Drawing.Size(360, 40)
        Me.pnIfColor.TabIndex = 6
        '
        'comboBoxColor
        '
        Me.comboBoxColor.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.comboBoxColor.FormattingEnabled = True
        Me.comboBoxColor.Location = New System.Drawing.Point(144, 5)
        Me.comboBoxColor.Name = "comboBoxColor"
        Me.comboBoxColor.Size = New System.Drawing.Size(206, 32)
        Me.comboBoxColor.TabIndex = 95
        Me.comboBoxColor.Text = "Select!"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "색상"
        '
        'pnIfResult
        '
        Me.pnIfResult.Controls.Add(Me.btnIfWrite)
        Me.pnIfResult.Controls.Add(Me.btnIfRead)
        Me.pnIfResult.Controls.Add(Me.txbInfoBox)
        Me.pnIfResult.Location = New System.Drawing.Point(10, 338)
        Me.pnIfResult.Name = "pnIfResult"
        Me.pnIfResult.Size = New System.Drawing.Size(360, 50)
        Me.pnIfResult.TabIndex = 5
        '
        'btnIfWrite
        '
        Me.btnIfWrite.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnIfWrite.Location = New System.Drawing.Point(250, 5)
        Me.btnIfWrite.Name = "btnIfWrite"
        Me.btnIfWrite.Size = New System.Drawing.Size(105, 40)
        Me.btnIfWrite.TabIndex = 47
        Me.btnIfWrite.Text = "쓰기"
        Me.btnIfWrite.UseVisualStyleBackColor = True
        '
        'btnIfRead
        '
        Me.btnIfRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnIfRead.Location = New System.Drawing.Point(145, 5)
        Me.btnIfRead.Name = "btnIfRead"
        Me.btnIfRead.Size = New System.Drawing.Size(105, 40)
        Me.btnIfRead.TabIndex = 46
        Me.btnIfRead.Text = "읽기"
        Me.btnIfRead.UseVisualStyleBackColor = True
        '
        'txbInfoBox
        '
        Me.txbInfoBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbInfoBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbInfoBox.ForeColor = System.Drawing.Color.White
        Me.txbInfoBox.Location = New System.Drawing.Point(10, 12)
        Me.txbInfoBox.Name = "txbInfoBox"
        Me.txbInfoBox.Size = New System.Drawing.Size(130, 29)
        Me.txbInfoBox.TabIndex = 45
        Me.txbInfoBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbInfoBox.Visible = False
        '
        'pnIfSerial
        '
        Me.pnIfSerial.Controls.Add(Me.nudIfSerial)
        Me.pnIfSerial.Controls.Add(Me.lbIfSerial)
        Me.pnIfSerial.Location = New System.Drawing.Point(10, 298)
        Me.pnIfSerial.Name = "pnIfSerial"
        Me.pnIfSerial.Size = New System.Drawing.Size(360, 40)
        Me.pnIfSerial.TabIndex = 4
        '
        'nudIfSerial
        '
        Me.nudIfSerial.Location = New System.Drawing.Point(145, 5)
        Me.nudIfSerial.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudIfSerial.Name = "nudIfSerial"
        Me.nudIfSerial.Size = New System.Drawing.Size(205, 32)
        Me.nudIfSerial.TabIndex = 10
        '
        'lbIfSerial
        '
        Me.lbIfSerial.AutoSize = True
        Me.lbIfSerial.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbIfSerial.Location = New System.Drawing.Point(5, 7)
        Me.lbIfSerial.Name = "lbIfSerial"
        Me.lbIfSerial.Size = New System.Drawing.Size(100, 24)
        Me.lbIfSerial.TabIndex = 0
        Me.lbIfSerial.Text = "시리얼번호"
        '
        'pnIfDate
        '
        Me.pnIfDate.Controls.Add(Me.nudIfMonth)
        Me.pnIfDate.Controls.Add(Me.nudIfYear)
        Me.pnIfDate.Controls.Add(Me.lbIfMonth)
        Me.pnIfDate.Controls.Add(Me.lbIfYear)
        Me.pnIfDate.Controls.Add(Me.lbIfDate)
        Me.pnIfDate.Location = New System.Drawing.Point(10, 104)
        Me.pnIfDate.Name = "pnIfDate"
        Me.pnIfDate.Size = New System.Drawing.Size(360, 40)
        Me.pnIfDate.TabIndex = 2
        '
        'nudIfMonth
        '
        Me.nudIfMonth.Location = New System.Drawing.Point(285, 5)
        Me.nudIfMonth.Name = "nudIfMonth"
        Me.nudIfMonth.Size = New System.Drawing.Size(65, 32)
        Me.nudIfMonth.TabIndex = 3
        '
        'nudIfYear
        '
        Me.nudIfYear.Location = New System.Drawing.Point(175, 5)
        Me.nudIfYear.Name = "nudIfYear"
        Me.nudIfYear.Size = New System.Drawing.Size(65, 32)
        Me.nudIfYear.TabIndex = 2
        '
        'lbIfMonth
        '
        Me.lbIfMonth.AutoSize = True
        Me.lbIfMonth.Location = New System.Drawing.Point(250, 8)
        Me.lbIfMonth.Name = "lbIfMonth"
        Me.lbIfMonth.Size = New System.Drawing.Size(28, 24)
        Me.lbIfMonth.TabIndex = 2
        Me.lbIfMonth.Text = "월"
        '
        'lbIfYear
        '
        Me.lbIfYear.AutoSize = True
        Me.lbIfYear.Location = New System.Drawing.Point(140, 8)
        Me.lbIfYear.Name = "lbIfYear"
        Me.lbIfYear.Size = New System.Drawing.Size(28, 24)
        Me.lbIfYear.TabIndex = 1
        Me.lbIfYear.Text = "년"
        '
        'lbIfDate
        '
        Me.lbIfDate.AutoSize = True
        Me.lbIfDate.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbIfDate.Location = New System.Drawing.Point(6, 7)
        Me.lbIfDate.Name = "lbIfDate"
        Me.lbIfDate.Size = New System.Drawing.Size(82, 24)
        Me.lbIfDate.TabIndex = 0
        Me.lbIfDate.Text = "제조일자"
        '
        'pnIfCode
        '
        Me.pnIfCode.Controls.Add(Me.txbIfCode)
        Me.pnIfCode.Controls.Add(Me.lbIfCode)
        Me.pnIfCode.Location = New System.Drawing.Point(10, 64)
        Me.pnIfCode.Name = "pnIfCode"
        Me.pnIfCode.Size = New System.Drawing.Size(360, 40)
        Me.pnIfCode.TabIndex = 1
        '
        'txbIfCode
        '
        Me.txbIfCode.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbIfCode.Location = New System.Drawing.Point(145, 5)
        Me.txbIfCode.Name = "txbIfCode"
        Me.txbIfCode.Size = New System.Drawing.Size(205, 32)
        Me.txbIfCode.TabIndex = 1
        '
        'lbIfCode
        '
        Me.lbIfCode.AutoSize = True
        Me.lbIfCode.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbIfCode.Location = New System.Drawing.Point(5, 7)
        Me.lbIfCode.Name = "lbIfCode"
        Me.lbIfCode.Size = New System.Drawing.Size(100, 24)
        Me.lbIfCode.TabIndex = 0
        Me.lbIfCode.Text = "제조사코드"
        '
        'pnIfNumber
        '
        Me.pnIfNumber.Controls.Add(Me.txbIfNumber)
        Me.pnIfNumber.Controls.Add(Me.lbIfBarcode)
        Me.pnIfNumber.Location = New System.Drawing.Point(10, 24)
        Me.pnIfNumber.Name = "pnIfNumber"
        Me.pnIfNumber.Size = New System.Drawing.Size(360, 40)
        Me.pnIfNumber.TabIndex = 0
        '
        'txbIfNumber
        '
        Me.txbIfNumber.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbIfNumber.Location = New System.Drawing.Point(145, 5)
        Me.txbIfNumber.Name = "txbIfNumber"
        Me.txbIfNumber.ReadOnly = True
        Me.txbIfNumber.Size = New System.Drawing.Size(205, 32)
        Me.txbIfNumber.TabIndex = 1
        '
        'lbIfBarcode
        '
        Me.lbIfBarcode.AutoSize = True
        Me.lbIfBarcode.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbIfBarcode.Location = New System.Drawing.Point(5, 7)
        Me.lbIfBarcode.Name = "lbIfBarcode"
        Me.lbIfBarcode.Size = New System.Drawing.Size(100, 24)
        Me.lbIfBarcode.TabIndex = 0
        Me.lbIfBarcode.Text = "바코드넘버"
        '
        'gbAuth
        '
        Me.gbAuth.Controls.Add(Me.btnAuth)
        Me.gbAuth.Controls.Add(Me.txbAuthBox)
        Me.gbAuth.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbAuth.Location = New System.Drawing.Point(9, 26)
        Me.gbAuth.Name = "gbAuth"
        Me.gbAuth.Size = New System.Drawing.Size(380, 70)
        Me.gbAuth.TabIndex = 0
        Me.gbAuth.TabStop = False
        Me.gbAuth.Text = "인증코드설정"
        '
        'btnAuth
        '
        Me.btnAuth.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnAuth.Location = New System.Drawing.Point(160, 27)
        Me.btnAuth.Name = "btnAuth"
        Me.btnAuth.Size = New System.Drawing.Size(210, 35)
        Me.btnAuth.TabIndex = 45
        Me.btnAuth.Text = "카트리지"
        Me.btnAuth.UseVisualStyleBackColor = True
        '
        'txbAuthBox
        '
        Me.txbAuthBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbAuthBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbAuthBox.ForeColor = System.Drawing.Color.White
        Me.txbAuthBox.Location = New System.Drawing.Point(20, 30)
        Me.txbAuthBox.Name = "txbAuthBox"
        Me.txbAuthBox.Size = New System.Drawing.Size(130, 29)
        Me.txbAuthBox.TabIndex = 44
        Me.txbAuthBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAuthBox.Visible = False
        '
        'gbRunTime
        '
        Me.gbRunTime.Controls.Add(Me.tcAltoUse)
        Me.gbRunTime.Controls.Add(Me.gbDUALUse)
        Me.gbRunTime.Controls.Add(Me.tcMAXUse)
        Me.gbRunTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbRunTime.Location = New System.Drawing.Point(810, 6)
        Me.gbRunTime.Name = "gbRunTime"
        Me.gbRunTime.Size = New System.Drawing.Size(400, 505)
        Me.gbRunTime.TabIndex = 3
        Me.gbRunTime.TabStop = False
        Me.gbRunTime.Text = "사용 정보"
        '
        'tcAltoUse
        '
        Me.tcAltoUse.Controls.Add(Me.tpALFunc1)
        Me.tcAltoUse.Controls.Add(Me.tpALFunc2)
        Me.tcAltoUse.Controls.Add(Me.tpALTOFull)
        Me.tcAltoUse.Font = New System.Drawing.Font("함초롬바탕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tcAltoUse.Location = New System.Drawing.Point(6, 34)
        Me.tcAltoUse.Name = "tcAltoUse"
        Me.tcAltoUse.SelectedIndex = 0
        Me.tcAltoUse.Size = New System.Drawing.Size(380, 455)
        Me.tcAltoUse.TabIndex = 57
        '
        'tpALFunc1
        '
        Me.tpALFunc1.BackColor = System.Drawing.SystemColors.Control
        Me.tpALFunc1.Controls.Add(Me.pnALCsTime)
        Me.tpALFunc1.Controls.Add(Me.pnALEtTime)
        Me.tpALFunc1.Controls.Add(Me.pnALFtTime)
        Me.tpALFunc1.Controls.Add(Me.pnALFuncBox1)
        Me.tpALFunc1.Location = New System.Drawing.Point(4, 30)
        Me.tpALFunc1.Name = "tpALFunc1"
        Me.tpALFunc1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpALFunc1.Size = New System.Drawing.Size(372, 421)
        Me.tpALFunc1.TabIndex = 1
        Me.tpALFunc1.Text = "Func-1"
        '
        'pnALCsTime
        '
        Me.pnALCsTime.Controls.Add(Me.lbALCsSec)
        Me.pnALCsTime.Controls.Add(Me.txbALCsDay)
        Me.pnALCsTime.Controls.Add(Me.txbALCsSec)
        Me.pnALCsTime.Controls.Add(Me.lbALCsMin)
        Me.pnALCsTime.Controls.Add(Me.txbALCsMin)
        Me.pnALCsTime.Controls.Add(Me.lbALCsHour)
        Me.pnALCsTime.Controls.Add(Me.txbALCsHour)
        Me.pnALCsTime.Controls.Add(Me.lbALCsDay)
        Me.pnALCsTime.Controls.Add(Me.lbALCsTime)
        Me.pnALCsTime.Location = New System.Drawing.Point(6, 185)
        Me.pnALCsTime.Name = "pnALCsTime"
        Me.pnALCsTime.Size = New System.Drawing.Size(360, 90)
        Me.pnALCsTime.TabIndex = 55
        '
        'lbALCsSec
        '
        Me.lbALCsSec.AutoSize = True
        Me.lbALCsSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALCsSec.Location = New System.Drawing.Point(325, 48)
        Me.lbALCsSec.Name = "lbALCsSec"
        Me.lbALCsSec.Size = New System.Drawing.Size(28, 24)
        Me.lbALCsSec.TabIndex = 8
        Me.lbALCsSec.Text = "초"
        '
        'txbALCsDay
        '
        Me.txbALCsDay.BackColor = System.Drawing.Color.White
        Me.txbALCsDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALCsDay.Location = New System.Drawing.Point(5, 45)
        Me.txbALCsDay.Name = "txbALCsDay"
        Me.txbALCsDay.ReadOnly = True
        Me.txbALCsDay.Size = New System.Drawing.Size(80, 32)
        Me.txbALCsDay.TabIndex = 1
        Me.txbALCsDay.Text = "0000"
        Me.txbALCsDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbALCsSec
        '
        Me.txbALCsSec.BackColor = System.Drawing.Color.White
        Me.txbALCsSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALCsSec.Location = New System.Drawing.Point(280, 45)
        Me.txbALCsSec.Name = "txbALCsSec"
        Me.txbALCsSec.ReadOnly = True
        Me.txbALCsSec.Size = New System.Drawing.Size(45, 32)
        Me.txbALCsSec.TabIndex = 7
        Me.txbALCsSec.Text = "00"
        Me.txbALCsSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbALCsMin
        '
        Me.lbALCsMin.AutoSize = True
        Me.lbALCsMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALCsMin.Location = New System.Drawing.Point(245, 48)
        Me.lbALCsMin.Name = "lbALCsMin"
        Me.lbALCsMin.Size = New System.Drawing.Size(28, 24)
        Me.lbALCsMin.TabIndex = 6
        Me.lbALCsMin.Text = "분"
        '
        'txbALCsMin
        '
        Me.txbALCsMin.BackColor = System.Drawing.Color.White
        Me.txbALCsMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALCsMin.Location = New System.Drawing.Point(200, 45)
        Me.txbALCsMin.Name = "txbALCsMin"
        Me.txbALCsMin.ReadOnly = True
        Me.txbALCsMin.Size = New System.Drawing.Size(45, 32)
        Me.txbALCsMin.TabIndex = 5
        Me.txbALCsMin.Text = "00"
        Me.txbALCsMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbALCsHour
        '
        Me.lbALCsHour.AutoSize = True
        Me.lbALCsHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALCsHour.Location = New System.Drawing.Point(165, 48)
        Me.lbALCsHour.Name = "lbALCsHour"
        Me.lbALCsHour.Size = New System.Drawing.Size(28, 24)
        Me.lbALCsHour.TabIndex = 4
        Me.lbALCsHour.Text = "시"
        '
        'txbALCsHour
        '
        Me.txbALCsHour.BackColor = System.Drawing.Color.White
        Me.txbALCsHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALCsHour.Location = New System.Drawing.Point(120, 45)
        Me.txbALCsHour.Name = "txbALCsHour"
        Me.txbALCsHour.ReadOnly = True
        Me.txbALCsHour.Size = New System.Drawing.Size(45, 32)
        Me.txbALCsHour.TabIndex = 3
        Me.txbALCsHour.Text = "00"
        Me.txbALCsHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbALCsDay
        '
        Me.lbALCsDay.AutoSize = True
        Me.lbALCsDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALCsDay.Location = New System.Drawing.Point(85, 48)
        Me.lbALCsDay.Name = "lbALCsDay"
        Me.lbALCsDay.Size = New System.Drawing.Size(28, 24)
        Me.lbALCsDay.TabIndex = 2
        Me.lbALCsDay.Text = "일"
        '
        'lbALCsTime
        '
        Me.lbALCsTime.AutoSize = True
        Me.lbALCsTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALCsTime.Location = New System.Drawing.Point(5, 7)
        Me.lbALCsTime.Name = "lbALCsTime"
        Me.lbALCsTime.Size = New System.Drawing.Size(180, 27)
        Me.lbALCsTime.TabIndex = 0
        Me.lbALCsTime.Text = "Cos-Up 사용 시간"
        '
        'pnALEtTime
        '
        Me.pnALEtTime.Controls.Add(Me.lbALEtSec)
        Me.pnALEtTime.Controls.Add(Me.txbALEtDay)
        Me.pnALEtTime.Controls.Add(Me.txbALEtSec)
        Me.pnALEtTime.Controls.Add(Me.lbALEtMin)
        Me.pnALEtTime.Controls.Add(Me.txbALEtMin)
        Me.pnALEtTime.Controls.Add(Me.lbALEtHour)
        Me.pnALEtTime.Controls.Add(Me.txbALEtHour)
        Me.pnALEtTime.Controls.Add(Me.lbALEtDay)
        Me.pnALEtTime.Controls.Add(Me.lbALEtTime)
        Me.pnALEtTime.Location = New System.Drawing.Point(6, 95)
        Me.pnALEtTime.Name = "pnALEtTime"
        Me.pnALEtTime.Size = New System.Drawing.Size(360, 90)
        Me.pnALEtTime.TabIndex = 49
        '
        'lbALEtSec
        '
        Me.lbALEtSec.AutoSize = True
        Me.lbALEtSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALEtSec.Location = New System.Drawing.Point(325, 48)
        Me.lbALEtSec.Name = "lbALEtSec"
        Me.lbALEtSec.Size = New System.Drawing.Size(28, 24)
        Me.lbALEtSec.TabIndex = 8
        Me.lbALEtSec.Text = "초"
        '
        'txbALEtDay
        '
        Me.txbALEtDay.BackColor = System.Drawing.Color.White
        Me.txbALEtDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALEtDay.Location = New System.Drawing.Point(5, 45)
        Me.txbALEtDay.Name = "txbALEtDay"
        Me.txbALEtDay.ReadOnly = True
        Me.txbALEtDay.Size = New System.Drawing.Size(80, 32)
        Me.txbALEtDay.TabIndex = 1
        Me.txbALEtDay.Text = "0000"
        Me.txbALEtDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbALEtSec
        '
        Me.txbALEtSec.BackColor = System.Drawing.Color.White
        Me.txbALEtSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALEtSec.Location = New System.Drawing.Point(280, 45)
        Me.txbALEtSec.Name = "txbALEtSec"
        Me.txbALEtSec.ReadOnly = True
        Me.txbALEtSec.Size = New System.Drawing.Size(45, 32)
        Me.txbALEtSec.TabIndex = 7
        Me.txbALEtSec.Text = "00"
        Me.txbALEtSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbALEtMin
        '
        Me.lbALEtMin.AutoSize = True
        Me.lbALEtMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALEtMin.Location = New System.Drawing.Point(245, 48)
        Me.lbALEtMin.Name = "lbALEtMin"
        Me.lbALEtMin.Size = New System.Drawing.Size(28, 24)
        Me.lbALEtMin.TabIndex = 6
        Me.lbALEtMin.Text = "분"
        '
        'txbALEtMin
        '
        Me.txbALEtMin.BackColor = System.Drawing.Color.White
        Me.txbALEtMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALEtMin.Location = New System.Drawing.Point(200, 45)
        Me.txbALEtMin.Name = "txbALEtMin"
        Me.txbALEtMin.ReadOnly = True
        Me.txbALEtMin.Size = New System.Drawing.Size(45, 32)
        Me.txbALEtMin.TabIndex = 5
        Me.txbALEtMin.Text = "00"
        Me.txbALEtMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbALEtHour
        '
        Me.lbALEtHour.AutoSize = True
        Me.lbALEtHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALEtHour.Location = New System.Drawing.Point(165, 48)
        Me.lbALEtHour.Name = "lbALEtHour"
        Me.lbALEtHour.Size = New System.Drawing.Size(28, 24)
        Me.lbALEtHour.TabIndex = 4
        Me.lbALEtHour.Text = "시"
        '
        'txbALEtHour
        '
        Me.txbALEtHour.BackColor = System.Drawing.Color.White
        Me.txbALEtHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALEtHour.Location = New System.Drawing.Point(120, 45)
        Me.txbALEtHour.Name = "txbALEtHour"
        Me.txbALEtHour.ReadOnly = True
        Me.txbALEtHour.Size = New System.Drawing.Size(45, 32)
        Me.txbALEtHour.TabIndex = 3
        Me.txbALEtHour.Text = "00"
        Me.txbALEtHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbALEtDay
        '
        Me.lbALEtDay.AutoSize = True
        Me.lbALEtDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALEtDay.Location = New System.Drawing.Point(85, 48)
        Me.lbALEtDay.Name = "lbALEtDay"
        Me.lbALEtDay.Size = New System.Drawing.Size(28, 24)
        Me.lbALEtDay.TabIndex = 2
        Me.lbALEtDay.Text = "일"
        '
        'lbALEtTime
        '
        Me.lbALEtTime.AutoSize = True
        Me.lbALEtTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALEtTime.Location = New System.Drawing.Point(5, 7)
        Me.lbALEtTime.Name = "lbALEtTime"
        Me.lbALEtTime.Size = New System.Drawing.Size(281, 27)
        Me.lbALEtTime.TabIndex = 0
        Me.lbALEtTime.Text = "EYE - Tight Up 총 사용 시간"
        '
        'pnALFtTime
        '
        Me.pnALFtTime.Controls.Add(Me.lbALFtSec)
        Me.pnALFtTime.Controls.Add(Me.txbALFtDay)
        Me.pnALFtTime.Controls.Add(Me.txbALFtSec)
        Me.pnALFtTime.Controls.Add(Me.lbALFtMin)
        Me.pnALFtTime.Controls.Add(Me.txbALFtMin)
        Me.pnALFtTime.Controls.Add(Me.lbALFtHour)
        Me.pnALFtTime.Controls.Add(Me.txbALFtHour)
        Me.pnALFtTime.Controls.Add(Me.lbALFtDay)
        Me.pnALFtTime.Controls.Add(Me.lbALFtTime)
        Me.pnALFtTime.Location = New System.Drawing.Point(6, 5)
        Me.pnALFtTime.Name = "pnALFtTime"
        Me.pnALFtTime.Size = New System.Drawing.Size(360, 90)
        Me.pnALFtTime.TabIndex = 48
        '
        'lbALFtSec
        '
        Me.lbALFtSec.AutoSize = True
        Me.lbALFtSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALFtSec.Location = New System.Drawing.Point(325, 48)
        Me.lbALFtSec.Name = "lbALFtSec"
        Me.lbALFtSec.Size = New System.Drawing.Size(28, 24)
        Me.lbALFtSec.TabIndex = 8
        Me.lbALFtSec.Text = "초"
        '
        'txbALFtDay
        '
        Me.txbALFtDay.BackColor = System.Drawing.Color.White
        Me.txbALFtDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALFtDay.Location = New System.Drawing.Point(5, 45)
        Me.txbALFtDay.Name = "txbALFtDay"
        Me.txbALFtDay.ReadOnly = True
        Me.txbALFtDay.Size = New System.Drawing.Size(80, 32)
        Me.txbALFtDay.TabIndex = 1
        Me.txbALFtDay.Text = "0000"
        Me.txbALFtDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbALFtSec
        '
        Me.txbALFtSec.BackColor = System.Drawing.Color.White
        Me.txbALFtSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALFtSec.Location = New System.Drawing.Point(280, 45)
        Me.txbALFtSec.Name = "txbALFtSec"
        Me.txbALFtSec.ReadOnly = True
        Me.txbALFtSec.Size = New System.Drawing.Size(45, 32)
        Me.txbALFtSec.TabIndex = 7
        Me.txbALFtSec.Text = "00"
        Me.txbALFtSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbALFtMin
        '
        Me.lbALFtMin.AutoSize = True
        Me.lbALFtMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALFtMin.Location = New System.Drawing.Point(245, 48)
        Me.lbALFtMin.Name = "lbALFtMin"
        Me.lbALFtMin.Size = New System.Drawing.Size(28, 24)
        Me.lbALFtMin.TabIndex = 6
        Me.lbALFtMin.Text = "분"
        '
        'txbALFtMin
        '
        Me.txbALFtMin.BackColor = System.Drawing.Color.White
        Me.txbALFtMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALFtMin.Location = New System.Drawing.Point(200, 45)
        Me.txbALFtMin.Name = "txbALFtMin"
        Me.txbALFtMin.ReadOnly = True
        Me.txbALFtMin.Size = New System.Drawing.Size(45, 32)
        Me.txbALFtMin.TabIndex = 5
        Me.txbALFtMin.Text = "00"
        Me.txbALFtMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbALFtHour
        '
        Me.lbALFtHour.AutoSize = True
        Me.lbALFtHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALFtHour.Location = New System.Drawing.Point(165, 48)
        Me.lbALFtHour.Name = "lbALFtHour"
        Me.lbALFtHour.Size = New System.Drawing.Size(28, 24)
        Me.lbALFtHour.TabIndex = 4
        Me.lbALFtHour.Text = "시"
        '
        'txbALFtHour
        '
        Me.txbALFtHour.BackColor = System.Drawing.Color.White
        Me.txbALFtHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALFtHour.Location = New System.Drawing.Point(120, 45)
        Me.txbALFtHour.Name = "txbALFtHour"
        Me.txbALFtHour.ReadOnly = True
        Me.txbALFtHour.Size = New System.Drawing.Size(45, 32)
        Me.txbALFtHour.TabIndex = 3
        Me.txbALFtHour.Text = "00"
        Me.txbALFtHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbALFtDay
        '
        Me.lbALFtDay.AutoSize = True
        Me.lbALFtDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALFtDay.Location = New System.Drawing.Point(85, 48)
        Me.lbALFtDay.Name = "lbALFtDay"
        Me.lbALFtDay.Size = New System.Drawing.Size(28, 24)
        Me.lbALFtDay.TabIndex = 2
        Me.lbALFtDay.Text = "일"
        '
        'lbALFtTime
        '
        Me.lbALFtTime.AutoSize = True
        Me.lbALFtTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALFtTime.Location = New System.Drawing.Point(5, 7)
        Me.lbALFtTime.Name = "lbALFtTime"
        Me.lbALFtTime.Size = New System.Drawing.Size(294, 27)
        Me.lbALFtTime.TabIndex = 0
        Me.lbALFtTime.Text = "FACE - Tight Up 총 사용 시간"
        '
        'pnALFuncBox1
        '
        Me.pnALFuncBox1.Controls.Add(Me.btnALFuncReset1)
        Me.pnALFuncBox1.Controls.Add(Me.btnALFuncRead1)
        Me.pnALFuncBox1.Controls.Add(Me.txbALFuncBox1)
        Me.pnALFuncBox1.Location = New System.Drawing.Point(6, 320)
        Me.pnALFuncBox1.Name = "pnALFuncBox1"
        Me.pnALFuncBox1.Size = New System.Drawing.Size(360, 93)
        Me.pnALFuncBox1.TabIndex = 54
        '
        'btnALFuncReset1
        '
        Me.btnALFuncReset1.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnALFuncReset1.ForeColor = System.Drawing.Color.Red
        Me.btnALFuncReset1.Location = New System.Drawing.Point(10, 5)
        Me.btnALFuncReset1.Name = "btnALFuncReset1"
        Me.btnALFuncReset1.Size = New System.Drawing.Size(170, 50)
        Me.btnALFuncReset1.TabIndex = 48
        Me.btnALFuncReset1.Text = "사용 시간 초기화"
        Me.btnALFuncReset1.UseVisualStyleBackColor = True
        '
        'btnALFuncRead1
        '
        Me.btnALFuncRead1.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnALFuncRead1.Location = New System.Drawing.Point(180, 5)
        Me.btnALFuncRead1.Name = "btnALFuncRead1"
        Me.btnALFuncRead1.Size = New System.Drawing.Size(170, 50)
        Me.btnALFuncRead1.TabIndex = 46
        Me.btnALFuncRead1.Text = "읽기"
        Me.btnALFuncRead1.UseVisualStyleBackColor = True
        '
        'txbALFuncBox1
        '
        Me.txbALFuncBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbALFuncBox1.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALFuncBox1.ForeColor = System.Drawing.Color.White
        Me.txbALFuncBox1.Location = New System.Drawing.Point(10, 60)
        Me.txbALFuncBox1.Name = "txbALFuncBox1"
        Me.txbALFuncBox1.Size = New System.Drawing.Size(340, 29)
        Me.txbALFuncBox1.TabIndex = 45
        Me.txbALFuncBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbALFuncBox1.Visible = False
        '
        'tpALFunc2
        '
        Me.tpALFunc2.BackColor = System.Drawing.SystemColors.Control
        Me.tpALFunc2.Controls.Add(Me.pnALLtTime)
        Me.tpALFunc2.Controls.Add(Me.pnALFuncBox2)
        Me.tpALFunc2.Controls.Add(Me.pnALBtTime)
        Me.tpALFunc2.Location = New System.Drawing.Point(4, 30)
        Me.tpALFunc2.Name = "tpALFunc2"
        Me.tpALFunc2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpALFunc2.Size = New System.Drawing.Size(372, 421)
        Me.tpALFunc2.TabIndex = 2
        Me.tpALFunc2.Text = "Func-2"
        '
        'pnALLtTime
        '
        Me.pnALLtTime.Controls.Add(Me.lbALLtSec)
        Me.pnALLtTime.Controls.Add(Me.txbALLtDay)
        Me.pnALLtTime.Controls.Add(Me.txbALLtSec)
        Me.pnALLtTime.Controls.Add(Me.lbALLtMin)
        Me.pnALLtTime.Controls.Add(Me.txbALLtMin)
        Me.pnALLtTime.Controls.Add(Me.lbALLtHour)
        Me.pnALLtTime.Controls.Add(Me.txbALLtHour)
        Me.pnALLtTime.Controls.Add(Me.lbALLtDay)
        Me.pnALLtTime.Controls.Add(Me.lbALLtTime)
        Me.pnALLtTime.Location = New System.Drawing.Point(6, 5)
        Me.pnALLtTime.Name = "pnALLtTime"
        Me.pnALLtTime.Size = New System.Drawing.Size(360, 90)
        Me.pnALLtTime.TabIndex = 56
        '
        'lbALLtSec
        '
        Me.lbALLtSec.AutoSize = True
        Me.lbALLtSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALLtSec.Location = New System.Drawing.Point(325, 48)
        Me.lbALLtSec.Name = "lbALLtSec"
        Me.lbALLtSec.Size = New System.Drawing.Size(28, 24)
        Me.lbALLtSec.TabIndex = 8
        Me.lbALLtSec.Text = "초"
        '
        'txbALLtDay
        '
        Me.txbALLtDay.BackColor = System.Drawing.Color.White
        Me.txbALLtDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALLtDay.Location = New System.Drawing.Point(5, 45)
        Me.txbALLtDay.Name = "txbALLtDay"
        Me.txbALLtDay.ReadOnly = True
        Me.txbALLtDay.Size = New System.Drawing.Size(80, 32)
        Me.txbALLtDay.TabIndex = 1
        Me.txbALLtDay.Text = "0000"
        Me.txbALLtDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbALLtSec
        '
        Me.txbALLtSec.BackColor = System.Drawing.Color.White
        Me.txbALLtSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALLtSec.Location = New System.Drawing.Point(280, 45)
        Me.txbALLtSec.Name = "txbALLtSec"
        Me.txbALLtSec.ReadOnly = True
        Me.txbALLtSec.Size = New System.Drawing.Size(45, 32)
        Me.txbALLtSec.TabIndex = 7
        Me.txbALLtSec.Text = "00"
        Me.txbALLtSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbALLtMin
        '
        Me.lbALLtMin.AutoSize = True
        Me.lbALLtMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALLtMin.Location = New System.Drawing.Point(245, 48)
        Me.lbALLtMin.Name = "lbALLtMin"
        Me.lbALLtMin.Size = New System.Drawing.Size(28, 24)
        Me.lbALLtMin.TabIndex = 6
        Me.lbALLtMin.Text = "분"
        '
        'txbALLtMin
        '
        Me.txbALLtMin.BackColor = System.Drawing.Color.White
        Me.txbALLtMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALLtMin.Location = New System.Drawing.Point(200, 45)
        Me.txbALLtMin.Name = "txbALLtMin"
        Me.txbALLtMin.ReadOnly = True
        Me.txbALLtMin.Size = New System.Drawing.Size(45, 32)
        Me.txbALLtMin.TabIndex = 5
        Me.txbALLtMin.Text = "00"
        Me.txbALLtMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbALLtHour
        '
        Me.lbALLtHour.AutoSize = True
        Me.lbALLtHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALLtHour.Location = New System.Drawing.Point(165, 48)
        Me.lbALLtHour.Name = "lbALLtHour"
        Me.lbALLtHour.Size = New System.Drawing.Size(28, 24)
    End Sub

End Class
