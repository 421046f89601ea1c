Partial Class MainForm
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'lbMxFcMin
        '
        Me.lbMxFcMin.AutoSize = True
        Me.lbMxFcMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxFcMin.Location = New System.Drawing.Point(245, 48)
        Me.lbMxFcMin.Name = "lbMxFcMin"
        Me.lbMxFcMin.Size = New System.Drawing.Size(28, 24)
        Me.lbMxFcMin.TabIndex = 6
        Me.lbMxFcMin.Text = "분"
        '
        'txbMxFcMin
        '
        Me.txbMxFcMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxFcMin.Location = New System.Drawing.Point(200, 45)
        Me.txbMxFcMin.Name = "txbMxFcMin"
        Me.txbMxFcMin.Size = New System.Drawing.Size(45, 32)
        Me.txbMxFcMin.TabIndex = 5
        Me.txbMxFcMin.Text = "00"
        Me.txbMxFcMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMxFcHour
        '
        Me.lbMxFcHour.AutoSize = True
        Me.lbMxFcHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxFcHour.Location = New System.Drawing.Point(165, 48)
        Me.lbMxFcHour.Name = "lbMxFcHour"
        Me.lbMxFcHour.Size = New System.Drawing.Size(28, 24)
        Me.lbMxFcHour.TabIndex = 4
        Me.lbMxFcHour.Text = "시"
        '
        'txbMxFcHour
        '
        Me.txbMxFcHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxFcHour.Location = New System.Drawing.Point(120, 45)
        Me.txbMxFcHour.Name = "txbMxFcHour"
        Me.txbMxFcHour.Size = New System.Drawing.Size(45, 32)
        Me.txbMxFcHour.TabIndex = 3
        Me.txbMxFcHour.Text = "00"
        Me.txbMxFcHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMxFcDay
        '
        Me.lbMxFcDay.AutoSize = True
        Me.lbMxFcDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxFcDay.Location = New System.Drawing.Point(85, 48)
        Me.lbMxFcDay.Name = "lbMxFcDay"
        Me.lbMxFcDay.Size = New System.Drawing.Size(28, 24)
        Me.lbMxFcDay.TabIndex = 2
        Me.lbMxFcDay.Text = "일"
        '
        'lbMxFcTime
        '
        Me.lbMxFcTime.AutoSize = True
        Me.lbMxFcTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxFcTime.Location = New System.Drawing.Point(5, 7)
        Me.lbMxFcTime.Name = "lbMxFcTime"
        Me.lbMxFcTime.Size = New System.Drawing.Size(184, 27)
        Me.lbMxFcTime.TabIndex = 0
        Me.lbMxFcTime.Text = "FACE 총 사용 시간"
        '
        'tpMXRF
        '
        Me.tpMXRF.BackColor = System.Drawing.SystemColors.Control
        Me.tpMXRF.Controls.Add(Me.pnMxEtResult)
        Me.tpMXRF.Controls.Add(Me.pnMxCuTime)
        Me.tpMXRF.Controls.Add(Me.pnMxDuTime)
        Me.tpMXRF.Controls.Add(Me.pnMxTuTime)
        Me.tpMXRF.Location = New System.Drawing.Point(4, 30)
        Me.tpMXRF.Name = "tpMXRF"
        Me.tpMXRF.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMXRF.Size = New System.Drawing.Size(372, 421)
        Me.tpMXRF.TabIndex = 2
        Me.tpMXRF.Text = "Etc"
        '
        'pnMxEtResult
        '
        Me.pnMxEtResult.Controls.Add(Me.btnMxEtReset)
        Me.pnMxEtResult.Controls.Add(Me.btnMxEtRead)
        Me.pnMxEtResult.Controls.Add(Me.txbMxEtBox)
        Me.pnMxEtResult.Location = New System.Drawing.Point(6, 320)
        Me.pnMxEtResult.Name = "pnMxEtResult"
        Me.pnMxEtResult.Size = New System.Drawing.Size(360, 93)
        Me.pnMxEtResult.TabIndex = 54
        '
        'btnMxEtReset
        '
        Me.btnMxEtReset.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMxEtReset.ForeColor = System.Drawing.Color.Red
        Me.btnMxEtReset.Location = New System.Drawing.Point(10, 5)
        Me.btnMxEtReset.Name = "btnMxEtReset"
        Me.btnMxEtReset.Size = New System.Drawing.Size(170, 50)
        Me.btnMxEtReset.TabIndex = 48
        Me.btnMxEtReset.Text = "사용 시간 초기화"
        Me.btnMxEtReset.UseVisualStyleBackColor = True
        '
        'btnMxEtRead
        '
        Me.btnMxEtRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMxEtRead.Location = New System.Drawing.Point(180, 5)
        Me.btnMxEtRead.Name = "btnMxEtRead"
        Me.btnMxEtRead.Size = New System.Drawing.Size(170, 50)
        Me.btnMxEtRead.TabIndex = 46
        Me.btnMxEtRead.Text = "읽기"
        Me.btnMxEtRead.UseVisualStyleBackColor = True
        '
        'txbMxEtBox
        '
        Me.txbMxEtBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbMxEtBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxEtBox.ForeColor = System.Drawing.Color.White
        Me.txbMxEtBox.Location = New System.Drawing.Point(10, 60)
        Me.txbMxEtBox.Name = "txbMxEtBox"
        Me.txbMxEtBox.Size = New System.Drawing.Size(340, 29)
        Me.txbMxEtBox.TabIndex = 45
        Me.txbMxEtBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbMxEtBox.Visible = False
        '
        'pnMxCuTime
        '
        Me.pnMxCuTime.Controls.Add(Me.lbMxCuSec)
        Me.pnMxCuTime.Controls.Add(Me.txbMxCuDay)
        Me.pnMxCuTime.Controls.Add(Me.txbMxCuSec)
        Me.pnMxCuTime.Controls.Add(Me.lbMxCuMin)
        Me.pnMxCuTime.Controls.Add(Me.txbMxCuMin)
        Me.pnMxCuTime.Controls.Add(Me.lbMxCuHour)
        Me.pnMxCuTime.Controls.Add(Me.txbMxCuHour)
        Me.pnMxCuTime.Controls.Add(Me.lbMxCuDay)
        Me.pnMxCuTime.Controls.Add(Me.lbMxCuTime)
        Me.pnMxCuTime.Location = New System.Drawing.Point(6, 195)
        Me.pnMxCuTime.Name = "pnMxCuTime"
        Me.pnMxCuTime.Size = New System.Drawing.Size(360, 90)
        Me.pnMxCuTime.TabIndex = 51
        '
        'lbMxCuSec
        '
        Me.lbMxCuSec.AutoSize = True
        Me.lbMxCuSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxCuSec.Location = New System.Drawing.Point(325, 48)
        Me.lbMxCuSec.Name = "lbMxCuSec"
        Me.lbMxCuSec.Size = New System.Drawing.Size(28, 24)
        Me.lbMxCuSec.TabIndex = 8
        Me.lbMxCuSec.Text = "초"
        '
        'txbMxCuDay
        '
        Me.txbMxCuDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxCuDay.Location = New System.Drawing.Point(5, 45)
        Me.txbMxCuDay.Name = "txbMxCuDay"
        Me.txbMxCuDay.Size = New System.Drawing.Size(80, 32)
        Me.txbMxCuDay.TabIndex = 1
        Me.txbMxCuDay.Text = "0000"
        Me.txbMxCuDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbMxCuSec
        '
        Me.txbMxCuSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxCuSec.Location = New System.Drawing.Point(280, 45)
        Me.txbMxCuSec.Name = "txbMxCuSec"
        Me.txbMxCuSec.Size = New System.Drawing.Size(45, 32)
        Me.txbMxCuSec.TabIndex = 7
        Me.txbMxCuSec.Text = "00"
        Me.txbMxCuSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMxCuMin
        '
        Me.lbMxCuMin.AutoSize = True
        Me.lbMxCuMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxCuMin.Location = New System.Drawing.Point(245, 48)
        Me.lbMxCuMin.Name = "lbMxCuMin"
        Me.lbMxCuMin.Size = New System.Drawing.Size(28, 24)
        Me.lbMxCuMin.TabIndex = 6
        Me.lbMxCuMin.Text = "분"
        '
        'txbMxCuMin
        '
        Me.txbMxCuMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxCuMin.Location = New System.Drawing.Point(200, 45)
        Me.txbMxCuMin.Name = "txbMxCuMin"
        Me.txbMxCuMin.Size = New System.Drawing.Size(45, 32)
        Me.txbMxCuMin.TabIndex = 5
        Me.txbMxCuMin.Text = "00"
        Me.txbMxCuMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMxCuHour
        '
        Me.lbMxCuHour.AutoSize = True
        Me.lbMxCuHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxCuHour.Location = New System.Drawing.Point(165, 48)
        Me.lbMxCuHour.Name = "lbMxCuHour"
        Me.lbMxCuHour.Size = New System.Drawing.Size(28, 24)
        Me.lbMxCuHour.TabIndex = 4
        Me.lbMxCuHour.Text = "시"
        '
        'txbMxCuHour
        '
        Me.txbMxCuHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxCuHour.Location = New System.Drawing.Point(120, 45)
        Me.txbMxCuHour.Name = "txbMxCuHour"
        Me.txbMxCuHour.Size = New System.Drawing.Size(45, 32)
        Me.txbMxCuHour.TabIndex = 3
        Me.txbMxCuHour.Text = "00"
        Me.txbMxCuHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMxCuDay
        '
        Me.lbMxCuDay.AutoSize = True
        Me.lbMxCuDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxCuDay.Location = New System.Drawing.Point(85, 48)
        Me.lbMxCuDay.Name = "lbMxCuDay"
        Me.lbMxCuDay.Size = New System.Drawing.Size(28, 24)
        Me.lbMxCuDay.TabIndex = 2
        Me.lbMxCuDay.Text = "일"
        '
        'lbMxCuTime
        '
        Me.lbMxCuTime.AutoSize = True
        Me.lbMxCuTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxCuTime.Location = New System.Drawing.Point(5, 7)
        Me.lbMxCuTime.Name = "lbMxCuTime"
        Me.lbMxCuTime.Size = New System.Drawing.Size(180, 27)
        Me.lbMxCuTime.TabIndex = 0
        Me.lbMxCuTime.Text = "Cos-Up 사용 시간"
        '
        'pnMxDuTime
        '
        Me.pnMxDuTime.Controls.Add(Me.lbMxDuSec)
        Me.pnMxDuTime.Controls.Add(Me.txbMxDuDay)
        Me.pnMxDuTime.Controls.Add(Me.txbMxDuSec)
        Me.pnMxDuTime.Controls.Add(Me.lbMxDuMin)
        Me.pnMxDuTime.Controls.Add(Me.txbMxDuMin)
        Me.pnMxDuTime.Controls.Add(Me.lbMxDuHour)
        Me.pnMxDuTime.Controls.Add(Me.txbMxDuHour)
        Me.pnMxDuTime.Controls.Add(Me.lbMxDuDay)
        Me.pnMxDuTime.Controls.Add(Me.lbMxDuTime)
        Me.pnMxDuTime.Location = New System.Drawing.Point(6, 100)
        Me.pnMxDuTime.Name = "pnMxDuTime"
        Me.pnMxDuTime.Size = New System.Drawing.Size(360, 90)
        Me.pnMxDuTime.TabIndex = 50
        '
        'lbMxDuSec
        '
        Me.lbMxDuSec.AutoSize = True
        Me.lbMxDuSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxDuSec.Location = New System.Drawing.Point(325, 48)
        Me.lbMxDuSec.Name = "lbMxDuSec"
        Me.lbMxDuSec.Size = New System.Drawing.Size(28, 24)
        Me.lbMxDuSec.TabIndex = 8
        Me.lbMxDuSec.Text = "초"
        '
        'txbMxDuDay
        '
        Me.txbMxDuDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxDuDay.Location = New System.Drawing.Point(5, 45)
        Me.txbMxDuDay.Name = "txbMxDuDay"
        Me.txbMxDuDay.Size = New System.Drawing.Size(80, 32)
        Me.txbMxDuDay.TabIndex = 1
        Me.txbMxDuDay.Text = "0000"
        Me.txbMxDuDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbMxDuSec
        '
        Me.txbMxDuSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxDuSec.Location = New System.Drawing.Point(280, 45)
        Me.txbMxDuSec.Name = "txbMxDuSec"
        Me.txbMxDuSec.Size = New System.Drawing.Size(45, 32)
        Me.txbMxDuSec.TabIndex = 7
        Me.txbMxDuSec.Text = "00"
        Me.txbMxDuSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMxDuMin
        '
        Me.lbMxDuMin.AutoSize = True
        Me.lbMxDuMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxDuMin.Location = New System.Drawing.Point(245, 48)
        Me.lbMxDuMin.Name = "lbMxDuMin"
        Me.lbMxDuMin.Size = New System.Drawing.Size(28, 24)
        Me.lbMxDuMin.TabIndex = 6
        Me.lbMxDuMin.Text = "분"
        '
        'txbMxDuMin
        '
        Me.txbMxDuMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxDuMin.Location = New System.Drawing.Point(200, 45)
        Me.txbMxDuMin.Name = "txbMxDuMin"
        Me.txbMxDuMin.Size = New System.Drawing.Size(45, 32)
        Me.txbMxDuMin.TabIndex = 5
        Me.txbMxDuMin.Text = "00"
        Me.txbMxDuMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMxDuHour
        '
        Me.lbMxDuHour.AutoSize = True
        Me.lbMxDuHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxDuHour.Location = New System.Drawing.Point(165, 48)
        Me.lbMxDuHour.Name = "lbMxDuHour"
        Me.lbMxDuHour.Size = New System.Drawing.Size(28, 24)
        Me.lbMxDuHour.TabIndex = 4
        Me.lbMxDuHour.Text = "시"
        '
        'txbMxDuHour
        '
        Me.txbMxDuHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxDuHour.Location = New System.Drawing.Point(120, 45)
        Me.txbMxDuHour.Name = "txbMxDuHour"
        Me.txbMxDuHour.Size = New System.Drawing.Size(45, 32)
        Me.txbMxDuHour.TabIndex = 3
        Me.txbMxDuHour.Text = "00"
        Me.txbMxDuHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMxDuDay
        '
        Me.lbMxDuDay.AutoSize = True
        Me.lbMxDuDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxDuDay.Location = New System.Drawing.Point(85, 48)
        Me.lbMxDuDay.Name = "lbMxDuDay"
        Me.lbMxDuDay.Size = New System.Drawing.Size(28, 24)
        Me.lbMxDuDay.TabIndex = 2
        Me.lbMxDuDay.Text = "일"
        '
        'lbMxDuTime
        '
        Me.lbMxDuTime.AutoSize = True
        Me.lbMxDuTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxDuTime.Location = New System.Drawing.Point(5, 7)
        Me.lbMxDuTime.Name = "lbMxDuTime"
        Me.lbMxDuTime.Size = New System.Drawing.Size(194, 27)
        Me.lbMxDuTime.TabIndex = 0
        Me.lbMxDuTime.Text = "Daily-Up 사용 시간"
        '
        'pnMxTuTime
        '
        Me.pnMxTuTime.Controls.Add(Me.lbMxTuSec)
        Me.pnMxTuTime.Controls.Add(Me.txbMxTuDay)
        Me.pnMxTuTime.Controls.Add(Me.txbMxTuSec)
        Me.pnMxTuTime.Controls.Add(Me.lbMxTuMin)
        Me.pnMxTuTime.Controls.Add(Me.txbMxTuMin)
        Me.pnMxTuTime.Controls.Add(Me.lbMxTuHour)
        Me.pnMxTuTime.Controls.Add(Me.txbMxTuHour)
        Me.pnMxTuTime.Controls.Add(Me.lbMxTuDay)
        Me.pnMxTuTime.Controls.Add(Me.lbMxTuTime)
        Me.pnMxTuTime.Location = New System.Drawing.Point(6, 5)
        Me.pnMxTuTime.Name = "pnMxTuTime"
        Me.pnMxTuTime.Size = New System.Drawing.Size(360, 90)
        Me.pnMxTuTime.TabIndex = 49
        '
        'lbMxTuSec
        '
        Me.lbMxTuSec.AutoSize = True
        Me.lbMxTuSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxTuSec.Location = New System.Drawing.Point(325, 48)
        Me.lbMxTuSec.Name = "lbMxTuSec"
        Me.lbMxTuSec.Size = New System.Drawing.Size(28, 24)
        Me.lbMxTuSec.TabIndex = 8
        Me.lbMxTuSec.Text = "초"
        '
        'txbMxTuDay
        '
        Me.txbMxTuDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxTuDay.Location = New System.Drawing.Point(5, 45)
        Me.txbMxTuDay.Name = "txbMxTuDay"
        Me.txbMxTuDay.Size = New System.Drawing.Size(80, 32)
        Me.txbMxTuDay.TabIndex = 1
        Me.txbMxTuDay.Text = "0000"
        Me.txbMxTuDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbMxTuSec
        '
        Me.txbMxTuSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxTuSec.Location = New System.Drawing.Point(280, 45)
        Me.txbMxTuSec.Name = "txbMxTuSec"
        Me.txbMxTuSec.Size = New System.Drawing.Size(45, 32)
        Me.txbMxTuSec.TabIndex = 7
        Me.txbMxTuSec.Text = "00"
        Me.txbMxTuSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMxTuMin
        '
        Me.lbMxTuMin.AutoSize = True
        Me.lbMxTuMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxTuMin.Location = New System.Drawing.Point(245, 48)
        Me.lbMxTuMin.Name = "lbMxTuMin"
        Me.lbMxTuMin.Size = New System.Drawing.Size(28, 24)
        Me.lbMxTuMin.TabIndex = 6
        Me.lbMxTuMin.Text = "분"
        '
        'txbMxTuMin
        '
        Me.txbMxTuMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxTuMin.Location = New System.Drawing.Point(200, 45)
        Me.txbMxTuMin.Name = "txbMxTuMin"
        Me.txbMxTuMin.Size = New System.Drawing.Size(45, 32)
        Me.txbMxTuMin.TabIndex = 5
        Me.txbMxTuMin.Text = "00"
        Me.txbMxTuMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMxTuHour
        '
        Me.lbMxTuHour.AutoSize = True
        Me.lbMxTuHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxTuHour.Location = New System.Drawing.Point(165, 48)
        Me.lbMxTuHour.Name = "lbMxTuHour"
        Me.lbMxTuHour.Size = New System.Drawing.Size(28, 24)
        Me.lbMxTuHour.TabIndex = 4
        Me.lbMxTuHour.Text = "시"
        '
        'txbMxTuHour
        '
        Me.txbMxTuHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxTuHour.Location = New System.Drawing.Point(120, 45)
        Me.txbMxTuHour.Name = "txbMxTuHour"
        Me.txbMxTuHour.Size = New System.Drawing.Size(45, 32)
        Me.txbMxTuHour.TabIndex = 3
        Me.txbMxTuHour.Text = "00"
        Me.txbMxTuHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMxTuDay
        '
        Me.lbMxTuDay.AutoSize = True
        Me.lbMxTuDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxTuDay.Location = New System.Drawing.Point(85, 48)
        Me.lbMxTuDay.Name = "lbMxTuDay"
        Me.lbMxTuDay.Size = New System.Drawing.Size(28, 24)
        Me.lbMxTuDay.TabIndex = 2
        Me.lbMxTuDay.Text = "일"
        '
        'lbMxTuTime
        '
        Me.lbMxTuTime.AutoSize = True
        Me.lbMxTuTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxTuTime.Location = New System.Drawing.Point(5, 7)
        Me.lbMxTuTime.Name = "lbMxTuTime"
        Me.lbMxTuTime.Size = New System.Drawing.Size(196, 27)
        Me.lbMxTuTime.TabIndex = 0
        Me.lbMxTuTime.Text = "Tight-Up 사용 시간"
        '
        'gbDevice
        '
        Me.gbDevice.Controls.Add(Me.gbDvInfo)
        Me.gbDevice.Controls.Add(Me.gbDvAuth)
        Me.gbDevice.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbDevice.Location = New System.Drawing.Point(810, 5)
        Me.gbDevice.Name = "gbDevice"
        Me.gbDevice.Size = New System.Drawing.Size(400, 505)
        Me.gbDevice.TabIndex = 1
        Me.gbDevice.TabStop = False
        Me.gbDevice.Text = "본체 설정"
        '
        'gbDvInfo
        '
        Me.gbDvInfo.Controls.Add(Me.pnDvAgency)
        Me.gbDvInfo.Controls.Add(Me.pnDvAbroad)
        Me.gbDvInfo.Controls.Add(Me.pnDvResult)
        Me.gbDvInfo.Controls.Add(Me.pnDvSerial)
        Me.gbDvInfo.Controls.Add(Me.pnDvDate)
        Me.gbDvInfo.Controls.Add(Me.pnDvCode)
        Me.gbDvInfo.Controls.Add(Me.pnDvNumber)
        Me.gbDvInfo.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbDvInfo.Location = New System.Drawing.Point(10, 125)
        Me.gbDvInfo.Name = "gbDvInfo"
        Me.gbDvInfo.Size = New System.Drawing.Size(380, 365)
        Me.gbDvInfo.TabIndex = 54
        Me.gbDvInfo.TabStop = False
        Me.gbDvInfo.Text = "제품 정보 설정"
        '
        'pnDvAgency
        '
        Me.pnDvAgency.Controls.Add(Me.txbDvAgency)
        Me.pnDvAgency.Controls.Add(Me.lbDvAgency)
        Me.pnDvAgency.Location = New System.Drawing.Point(10, 230)
        Me.pnDvAgency.Name = "pnDvAgency"
        Me.pnDvAgency.Size = New System.Drawing.Size(360, 40)
        Me.pnDvAgency.TabIndex = 7
        '
        'txbDvAgency
        '
        Me.txbDvAgency.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDvAgency.Location = New System.Drawing.Point(145, 5)
        Me.txbDvAgency.Name = "txbDvAgency"
        Me.txbDvAgency.Size = New System.Drawing.Size(205, 32)
        Me.txbDvAgency.TabIndex = 1
        '
        'lbDvAgency
        '
        Me.lbDvAgency.AutoSize = True
        Me.lbDvAgency.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDvAgency.Location = New System.Drawing.Point(5, 7)
        Me.lbDvAgency.Name = "lbDvAgency"
        Me.lbDvAgency.Size = New System.Drawing.Size(100, 24)
        Me.lbDvAgency.TabIndex = 0
        Me.lbDvAgency.Text = "대리점코드"
        '
        'pnDvAbroad
        '
        Me.pnDvAbroad.Controls.Add(Me.txbDvAbroad)
        Me.pnDvAbroad.Controls.Add(Me.lbDvAbroad)
        Me.pnDvAbroad.Location = New System.Drawing.Point(10, 190)
        Me.pnDvAbroad.Name = "pnDvAbroad"
        Me.pnDvAbroad.Size = New System.Drawing.Size(360, 40)
        Me.pnDvAbroad.TabIndex = 6
        '
        'txbDvAbroad
        '
        Me.txbDvAbroad.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDvAbroad.Location = New System.Drawing.Point(145, 5)
        Me.txbDvAbroad.Name = "txbDvAbroad"
        Me.txbDvAbroad.Size = New System.Drawing.Size(205, 32)
        Me.txbDvAbroad.TabIndex = 1
        '
        'lbDvAbroad
        '
        Me.lbDvAbroad.AutoSize = True
        Me.lbDvAbroad.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDvAbroad.Location = New System.Drawing.Point(23, 7)
        Me.lbDvAbroad.Name = "lbDvAbroad"
        Me.lbDvAbroad.Size = New System.Drawing.Size(82, 24)
        Me.lbDvAbroad.TabIndex = 0
        Me.lbDvAbroad.Text = "국가코드"
        '
        'pnDvResult
        '
        Me.pnDvResult.Controls.Add(Me.btnDvWrite)
        Me.pnDvResult.Controls.Add(Me.btnDvRead)
        Me.pnDvResult.Controls.Add(Me.txbDvInfoBox)
        Me.pnDvResult.Location = New System.Drawing.Point(10, 270)
        Me.pnDvResult.Name = "pnDvResult"
        Me.pnDvResult.Size = New System.Drawing.Size(360, 50)
        Me.pnDvResult.TabIndex = 5
        '
        'btnDvWrite
        '
        Me.btnDvWrite.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnDvWrite.Location = New System.Drawing.Point(250, 5)
        Me.btnDvWrite.Name = "btnDvWrite"
        Me.btnDvWrite.Size = New System.Drawing.Size(105, 40)
        Me.btnDvWrite.TabIndex = 47
        Me.btnDvWrite.Text = "쓰기"
        Me.btnDvWrite.UseVisualStyleBackColor = True
        '
        'btnDvRead
        '
        Me.btnDvRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnDvRead.Location = New System.Drawing.Point(145, 5)
        Me.btnDvRead.Name = "btnDvRead"
        Me.btnDvRead.Size = New System.Drawing.Size(105, 40)
        Me.btnDvRead.TabIndex = 46
        Me.btnDvRead.Text = "읽기"
        Me.btnDvRead.UseVisualStyleBackColor = True
        '
        'txbDvInfoBox
        '
        Me.txbDvInfoBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbDvInfoBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDvInfoBox.ForeColor = System.Drawing.Color.White
        Me.txbDvInfoBox.Location = New System.Drawing.Point(10, 12)
        Me.txbDvInfoBox.Name = "txbDvInfoBox"
        Me.txbDvInfoBox.Size = New System.Drawing.Size(130, 29)
        Me.txbDvInfoBox.TabIndex = 45
        Me.txbDvInfoBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDvInfoBox.Visible = False
        '
        'pnDvSerial
        '
        Me.pnDvSerial.Controls.Add(Me.nudDvSerial)
        Me.pnDvSerial.Controls.Add(Me.lbDvSerial)
        Me.pnDvSerial.Location = New System.Drawing.Point(10, 150)
        Me.pnDvSerial.Name = "pnDvSerial"
        Me.pnDvSerial.Size = New System.Drawing.Size(360, 40)
        Me.pnDvSerial.TabIndex = 4
        '
        'nudDvSerial
        '
        Me.nudDvSerial.Location = New System.Drawing.Point(145, 5)
        Me.nudDvSerial.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.nudDvSerial.Name = "nudDvSerial"
        Me.nudDvSerial.Size = New System.Drawing.Size(205, 32)
        Me.nudDvSerial.TabIndex = 4
        '
        'lbDvSerial
        '
        Me.lbDvSerial.AutoSize = True
        Me.lbDvSerial.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDvSerial.Location = New System.Drawing.Point(5, 7)
        Me.lbDvSerial.Name = "lbDvSerial"
        Me.lbDvSerial.Size = New System.Drawing.Size(100, 24)
        Me.lbDvSerial.TabIndex = 0
        Me.lbDvSerial.Text = "시리얼번호"
        '
        'pnDvDate
        '
        Me.pnDvDate.Controls.Add(Me.nudDvMonth)
        Me.pnDvDate.Controls.Add(Me.nudDvYear)
        Me.pnDvDate.Controls.Add(Me.lbDvMonth)
        Me.pnDvDate.Controls.Add(Me.lbDvYear)
        Me.pnDvDate.Controls.Add(Me.lbDvDate)
        Me.pnDvDate.Location = New System.Drawing.Point(10, 110)
        Me.pnDvDate.Name = "pnDvDate"
        Me.pnDvDate.Size = New System.Drawing.Size(360, 40)
        Me.pnDvDate.TabIndex = 2
        '
        'nudDvMonth
        '
        Me.nudDvMonth.Location = New System.Drawing.Point(285, 5)
        Me.nudDvMonth.Name = "nudDvMonth"
        Me.nudDvMonth.Size = New System.Drawing.Size(65, 32)
        Me.nudDvMonth.TabIndex = 4
        '
        'nudDvYear
        '
        Me.nudDvYear.Location = New System.Drawing.Point(175, 5)
        Me.nudDvYear.Name = "nudDvYear"
        Me.nudDvYear.Size = New System.Drawing.Size(65, 32)
        Me.nudDvYear.TabIndex = 3
        '
        'lbDvMonth
        '
        Me.lbDvMonth.AutoSize = True
        Me.lbDvMonth.Location = New System.Drawing.Point(250, 8)
        Me.lbDvMonth.Name = "lbDvMonth"
        Me.lbDvMonth.Size = New System.Drawing.Size(28, 24)
        Me.lbDvMonth.TabIndex = 2
        Me.lbDvMonth.Text = "월"
        '
        'lbDvYear
        '
        Me.lbDvYear.AutoSize = True
        Me.lbDvYear.Location = New System.Drawing.Point(140, 8)
        Me.lbDvYear.Name = "lbDvYear"
        Me.lbDvYear.Size = New System.Drawing.Size(28, 24)
        Me.lbDvYear.TabIndex = 1
        Me.lbDvYear.Text = "년"
        '
        'lbDvDate
        '
        Me.lbDvDate.AutoSize = True
        Me.lbDvDate.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDvDate.Location = New System.Drawing.Point(23, 7)
        Me.lbDvDate.Name = "lbDvDate"
        Me.lbDvDate.Size = New System.Drawing.Size(82, 24)
        Me.lbDvDate.TabIndex = 0
        Me.lbDvDate.Text = "제조일자"
        '
        'pnDvCode
        '
        Me.pnDvCode.Controls.Add(Me.txbDvCode)
        Me.pnDvCode.Controls.Add(Me.lbDvCode)
        Me.pnDvCode.Location = New System.Drawing.Point(10, 70)
        Me.pnDvCode.Name = "pnDvCode"
        Me.pnDvCode.Size = New System.Drawing.Size(360, 40)
        Me.pnDvCode.TabIndex = 1
        '
        'txbDvCode
        '
        Me.txbDvCode.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDvCode.Location = New System.Drawing.Point(145, 5)
        Me.txbDvCode.Name = "txbDvCode"
        Me.txbDvCode.Size = New System.Drawing.Size(205, 32)
        Me.txbDvCode.TabIndex = 1
        '
        'lbDvCode
        '
        Me.lbDvCode.AutoSize = True
        Me.lbDvCode.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDvCode.Location = New System.Drawing.Point(5, 7)
        Me.lbDvCode.Name = "lbDvCode"
        Me.lbDvCode.Size = New System.Drawing.Size(100, 24)
        Me.lbDvCode.TabIndex = 0
        Me.lbDvCode.Text = "제조사코드"
        '
        'pnDvNumber
        '
        Me.pnDvNumber.Controls.Add(Me.txbDvNumber)
        Me.pnDvNumber.Controls.Add(Me.lbDvNumber)
        Me.pnDvNumber.Location = New System.Drawing.Point(10, 30)
        Me.pnDvNumber.Name = "pnDvNumber"
        Me.pnDvNumber.Size = New System.Drawing.Size(360, 40)
        Me.pnDvNumber.TabIndex = 0
        '
        'txbDvNumber
        '
        Me.txbDvNumber.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDvNumber.Location = New System.Drawing.Point(145, 5)
        Me.txbDvNumber.Name = "txbDvNumber"
        Me.txbDvNumber.Size = New System.Drawing.Size(205, 32)
        Me.txbDvNumber.TabIndex = 1
        '
        'lbDvNumber
        '
        Me.lbDvNumber.AutoSize = True
        Me.lbDvNumber.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDvNumber.Location = New System.Drawing.Point(5, 7)
        Me.lbDvNumber.Name = "lbDvNumber"
        Me.lbDvNumber.Size = New System.Drawing.Size(100, 24)
        Me.lbDvNumber.TabIndex = 0
        Me.lbDvNumber.Text = "바코드넘버"
        '
        'gbDvAuth
        '
        Me.gbDvAuth.Controls.Add(Me.btnDvAuth)
        Me.gbDvAuth.Controls.Add(Me.txbDvAuthBox)
        Me.gbDvAuth.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbDvAuth.Location = New System.Drawing.Point(10, 35)
        Me.gbDvAuth.Name = "gbDvAuth"
        Me.gbDvAuth.Size = New System.Drawing.Size(380, 70)
        Me.gbDvAuth.TabIndex = 53
        Me.gbDvAuth.TabStop = False
        Me.gbDvAuth.Text = "인증코드설정"
        '
        'btnDvAuth
        '
        Me.btnDvAuth.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnDvAuth.Location = New System.Drawing.Point(160, 27)
        Me.btnDvAuth.Name = "btnDvAuth"
        Me.btnDvAuth.Size = New System.Drawing.Size(210, 35)
        Me.btnDvAuth.TabIndex = 45
        Me.btnDvAuth.Text = "카트리지"
        Me.btnDvAuth.UseVisualStyleBackColor = True
        '
        'txbDvAuthBox
        '
        Me.txbDvAuthBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbDvAuthBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDvAuthBox.ForeColor = System.Drawing.Color.White
        Me.txbDvAuthBox.Location = New System.Drawing.Point(20, 30)
        Me.txbDvAuthBox.Name = "txbDvAuthBox"
        Me.txbDvAuthBox.Size = New System.Drawing.Size(130, 29)
        Me.txbDvAuthBox.TabIndex = 44
        Me.txbDvAuthBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDvAuthBox.Visible = False
        '
        'btnEnd
        '
        Me.btnEnd.Font = New System.Drawing.Font("함초롬바탕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnEnd.Location = New System.Drawing.Point(339, 514)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(341, 145)
        Me.btnEnd.TabIndex = 2
        Me.btnEnd.Text = "종     료"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'pnDBLoad
        '
        Me.pnDBLoad.Controls.Add(Me.pnLoadBot)
        Me.pnDBLoad.Controls.Add(Me.pnLoadTop)
        Me.pnDBLoad.Location = New System.Drawing.Point(1220, 0)
        Me.pnDBLoad.Name = "pnDBLoad"
        Me.pnDBLoad.Size = New System.Drawing.Size(683, 757)
        Me.pnDBLoad.TabIndex = 4
        '
        'pnLoadBot
        '
        Me.pnLoadBot.Controls.Add(Me.btnEnd)
        Me.pnLoadBot.Controls.Add(Me.btnReset)
        Me.pnLoadBot.Controls.Add(Me.gbDBLoad)
        Me.pnLoadBot.Location = New System.Drawing.Point(0, 90)
        Me.pnLoadBot.Name = "pnLoadBot"
        Me.pnLoadBot.Size = New System.Drawing.Size(683, 667)
        Me.pnLoadBot.TabIndex = 1
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("함초롬바탕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnReset.Location = New System.Drawing.Point(3, 515)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(330, 145)
        Me.btnReset.TabIndex = 1
        Me.btnReset.Text = "초 기 화"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'gbDBLoad
        '
        Me.gbDBLoad.Controls.Add(Me.gbPDSearch)
        Me.gbDBLoad.Controls.Add(Me.gbTDSearch)
        Me.gbDBLoad.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbDBLoad.Location = New System.Drawing.Point(3, 5)
        Me.gbDBLoad.Name = "gbDBLoad"
        Me.gbDBLoad.Size = New System.Drawing.Size(669, 505)
        Me.gbDBLoad.TabIndex = 0
        Me.gbDBLoad.TabStop = False
        Me.gbDBLoad.Text = "검색 결과"
        '
        'gbPDSearch
        '
        Me.gbPDSearch.Controls.Add(Me.txbPDSN)
        Me.gbPDSearch.Controls.Add(Me.lbPDSN)
        Me.gbPDSearch.Controls.Add(Me.txbPDAC)
        Me.gbPDSearch.Controls.Add(Me.lbPDAC)
        Me.gbPDSearch.Controls.Add(Me.txbPDCP)
        Me.gbPDSearch.Controls.Add(Me.txbPDCC)
        Me.gbPDSearch.Controls.Add(Me.txbPDMotor)
        Me.gbPDSearch.Controls.Add(Me.lbPDCC)
        Me.gbPDSearch.Controls.Add(Me.txbPDModel)
        Me.gbPDSearch.Controls.Add(Me.txbPDSC)
        Me.gbPDSearch.Controls.Add(Me.txbPDSerial)
        Me.gbPDSearch.Controls.Add(Me.lbPDCP)
        Me.gbPDSearch.Controls.Add(Me.lbPDModel)
        Me.gbPDSearch.Controls.Add(Me.txbPDType)
        Me.gbPDSearch.Controls.Add(Me.lbPDSerial)
        Me.gbPDSearch.Controls.Add(Me.lbPDType)
        Me.gbPDSearch.Controls.Add(Me.lbPDSC)
        Me.gbPDSearch.Controls.Add(Me.lbPDMotor)
        Me.gbPDSearch.Location = New System.Drawing.Point(6, 218)
        Me.gbPDSearch.Name = "gbPDSearch"
        Me.gbPDSearch.Size = New System.Drawing.Size(657, 281)
        Me.gbPDSearch.TabIndex = 25
        Me.gbPDSearch.TabStop = False
        Me.gbPDSearch.Text = "Product Data"
        '
        'txbPDSN
        '
        Me.txbPDSN.Location = New System.Drawing.Point(165, 42)
        Me.txbPDSN.Name = "txbPDSN"
        Me.txbPDSN.Size = New System.Drawing.Size(465, 35)
        Me.txbPDSN.TabIndex = 14
        Me.txbPDSN.Text = "-"
        Me.txbPDSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbPDSN
        '
        Me.lbPDSN.AutoSize = True
        Me.lbPDSN.Location = New System.Drawing.Point(41, 45)
        Me.lbPDSN.Name = "lbPDSN"
        Me.lbPDSN.Size = New System.Drawing.Size(123, 27)
        Me.lbPDSN.TabIndex = 13
        Me.lbPDSN.Text = "PD Serial : "
        '
        'txbPDAC
        '
        Me.txbPDAC.Location = New System.Drawing.Point(450, 222)
        Me.txbPDAC.Name = "txbPDAC"
        Me.txbPDAC.Size = New System.Drawing.Size(180, 35)
        Me.txbPDAC.TabIndex = 20
        Me.txbPDAC.Text = "-"
        Me.txbPDAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbPDAC
        '
        Me.lbPDAC.AutoSize = True
        Me.lbPDAC.Location = New System.Drawing.Point(353, 225)
        Me.lbPDAC.Name = "lbPDAC"
        Me.lbPDAC.Size = New System.Drawing.Size(91, 27)
        Me.lbPDAC.TabIndex = 11
        Me.lbPDAC.Text = "대리점 : "
        '
        'txbPDCP
        '
        Me.txbPDCP.Location = New System.Drawing.Point(450, 177)
        Me.txbPDCP.Name = "txbPDCP"
        Me.txbPDCP.Size = New System.Drawing.Size(180, 35)
        Me.txbPDCP.TabIndex = 21
        Me.txbPDCP.Text = "-"
        Me.txbPDCP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbPDCC
        '
        Me.txbPDCC.Location = New System.Drawing.Point(165, 222)
        Me.txbPDCC.Name = "txbPDCC"
        Me.txbPDCC.Size = New System.Drawing.Size(180, 35)
        Me.txbPDCC.TabIndex = 19
        Me.txbPDCC.Text = "-"
        Me.txbPDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbPDMotor
        '
        Me.txbPDMotor.Location = New System.Drawing.Point(450, 132)
        Me.txbPDMotor.Name = "txbPDMotor"
        Me.txbPDMotor.Size = New System.Drawing.Size(180, 35)
        Me.txbPDMotor.TabIndex = 23
        Me.txbPDMotor.Text = "-"
        Me.txbPDMotor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbPDCC
        '
        Me.lbPDCC.AutoSize = True
        Me.lbPDCC.Location = New System.Drawing.Point(54, 225)
        Me.lbPDCC.Name = "lbPDCC"
        Me.lbPDCC.Size = New System.Drawing.Size(111, 27)
        Me.lbPDCC.TabIndex = 10
        Me.lbPDCC.Text = "국가코드 : "
        '
        'txbPDModel
        '
        Me.txbPDModel.Location = New System.Drawing.Point(165, 87)
        Me.txbPDModel.Name = "txbPDModel"
        Me.txbPDModel.Size = New System.Drawing.Size(180, 35)
        Me.txbPDModel.TabIndex = 15
        Me.txbPDModel.Text = "-"
        Me.txbPDModel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbPDSC
        '
        Me.txbPDSC.Location = New System.Drawing.Point(165, 132)
        Me.txbPDSC.Name = "txbPDSC"
        Me.txbPDSC.Size = New System.Drawing.Size(180, 35)
        Me.txbPDSC.TabIndex = 22
        Me.txbPDSC.Text = "-"
        Me.txbPDSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbPDSerial
        '
        Me.txbPDSerial.Location = New System.Drawing.Point(165, 177)
        Me.txbPDSerial.Name = "txbPDSerial"
        Me.txbPDSerial.Size = New System.Drawing.Size(180, 35)
        Me.txbPDSerial.TabIndex = 18
        Me.txbPDSerial.Text = "-"
        Me.txbPDSerial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbPDCP
        '
        Me.lbPDCP.AutoSize = True
        Me.lbPDCP.Location = New System.Drawing.Point(353, 180)
        Me.lbPDCP.Name = "lbPDCP"
        Me.lbPDCP.Size = New System.Drawing.Size(91, 27)
        Me.lbPDCP.TabIndex = 6
        Me.lbPDCP.Text = "제조사 : "
        '
        'lbPDModel
        '
        Me.lbPDModel.AutoSize = True
        Me.lbPDModel.Location = New System.Drawing.Point(73, 90)
        Me.lbPDModel.Name = "lbPDModel"
        Me.lbPDModel.Size = New System.Drawing.Size(91, 27)
        Me.lbPDModel.TabIndex = 7
        Me.lbPDModel.Text = "Model : "
        '
        'txbPDType
        '
        Me.txbPDType.Location = New System.Drawing.Point(450, 87)
        Me.txbPDType.Name = "txbPDType"
        Me.txbPDType.Size = New System.Drawing.Size(180, 35)
        Me.txbPDType.TabIndex = 17
        Me.txbPDType.Text = "-"
        Me.txbPDType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbPDSerial
        '
        Me.lbPDSerial.AutoSize = True
        Me.lbPDSerial.Location = New System.Drawing.Point(75, 180)
        Me.lbPDSerial.Name = "lbPDSerial"
        Me.lbPDSerial.Size = New System.Drawing.Size(89, 27)
        Me.lbPDSerial.TabIndex = 9
        Me.lbPDSerial.Text = "Serial : "
        '
        'lbPDType
        '
        Me.lbPDType.AutoSize = True
        Me.lbPDType.Location = New System.Drawing.Point(365, 90)
        Me.lbPDType.Name = "lbPDType"
        Me.lbPDType.Size = New System.Drawing.Size(79, 27)
        Me.lbPDType.TabIndex = 8
        Me.lbPDType.Text = "Type : "
        '
        'lbPDSC
        '
        Me.lbPDSC.AutoSize = True
        Me.lbPDSC.Location = New System.Drawing.Point(23, 135)
        Me.lbPDSC.Name = "lbPDSC"
        Me.lbPDSC.Size = New System.Drawing.Size(141, 27)
        Me.lbPDSC.TabIndex = 5
        Me.lbPDSC.Text = "Shot Count : "
        '
        'lbPDMotor
        '
        Me.lbPDMotor.AutoSize = True
        Me.lbPDMotor.Location = New System.Drawing.Point(354, 135)
        Me.lbPDMotor.Name = "lbPDMotor"
        Me.lbPDMotor.Size = New System.Drawing.Size(90, 27)
        Me.lbPDMotor.TabIndex = 4
        Me.lbPDMotor.Text = "Motor : "
        '
        'gbTDSearch
        '
        Me.gbTDSearch.Controls.Add(Me.txbTDSN)
        Me.gbTDSearch.Controls.Add(Me.lbTDSN)
        Me.gbTDSearch.Controls.Add(Me.txbMesDate)
        Me.gbTDSearch.Controls.Add(Me.lbMesDate)
        Me.gbTDSearch.Controls.Add(Me.txbMesFreq)
        Me.gbTDSearch.Controls.Add(Me.lbMesFreq)
        Me.gbTDSearch.Controls.Add(Me.txbMesPw)
        Me.gbTDSearch.Controls.Add(Me.lbMesPw)
        Me.gbTDSearch.Controls.Add(Me.txbMesFreq2)
        Me.gbTDSearch.Controls.Add(Me.lbMesFreq2)
        Me.gbTDSearch.Controls.Add(Me.txbMesPw2)
        Me.gbTDSearch.Controls.Add(Me.lbMesPw2)
        Me.gbTDSearch.Controls.Add(Me.txbMesFreq3)
        Me.gbTDSearch.Controls.Add(Me.lbMesFreq3)
        Me.gbTDSearch.Controls.Add(Me.txbMesPw3)
        Me.gbTDSearch.Controls.Add(Me.lbMesPw3)
        Me.gbTDSearch.Location = New System.Drawing.Point(6, 35)
        Me.gbTDSearch.Name = "gbTDSearch"
        Me.gbTDSearch.Size = New System.Drawing.Size(657, 225)
        Me.gbTDSearch.TabIndex = 24
        Me.gbTDSearch.TabStop = False
        Me.gbTDSearch.Text = "TD Data"
        '
        'txbTDSN
        '
        Me.txbTDSN.Location = New System.Drawing.Point(165, 42)
        Me.txbTDSN.Name = "txbTDSN"
        Me.txbTDSN.Size = New System.Drawing.Size(465, 35)
        Me.txbTDSN.TabIndex = 12
        Me.txbTDSN.Text = "-"
        Me.txbTDSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbTDSN
        '
        Me.lbTDSN.AutoSize = True
        Me.lbTDSN.Location = New System.Drawing.Point(40, 45)
        Me.lbTDSN.Name = "lbTDSN"
        Me.lbTDSN.Size = New System.Drawing.Size(124, 27)
        Me.lbTDSN.TabIndex = 0
        Me.lbTDSN.Text = "TD Serial : "
        '
        'txbMesDate
        '
        Me.txbMesDate.Location = New System.Drawing.Point(165, 87)
        Me.txbMesDate.Name = "txbMesDate"
        Me.txbMesDate.Size = New System.Drawing.Size(465, 35)
        Me.txbMesDate.TabIndex = 13
        Me.txbMesDate.Text = "-"
        Me.txbMesDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMesDate
        '
        Me.lbMesDate.AutoSize = True
    End Sub

End Class
