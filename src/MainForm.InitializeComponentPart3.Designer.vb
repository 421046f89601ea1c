Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.lbALLtHour.TabIndex = 4
        Me.lbALLtHour.Text = "시"
        Me.txbALLtHour.BackColor = System.Drawing.Color.White
        Me.txbALLtHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALLtHour.Location = New System.Drawing.Point(120, 45)
        Me.txbALLtHour.Name = "txbALLtHour"
        Me.txbALLtHour.ReadOnly = True
        Me.txbALLtHour.Size = New System.Drawing.Size(45, 32)
        Me.txbALLtHour.TabIndex = 3
        Me.txbALLtHour.Text = "00"
        Me.txbALLtHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbALLtDay.AutoSize = True
        Me.lbALLtDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALLtDay.Location = New System.Drawing.Point(85, 48)
        Me.lbALLtDay.Name = "lbALLtDay"
        Me.lbALLtDay.Size = New System.Drawing.Size(28, 24)
        Me.lbALLtDay.TabIndex = 2
        Me.lbALLtDay.Text = "일"
        Me.lbALLtTime.AutoSize = True
        Me.lbALLtTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALLtTime.Location = New System.Drawing.Point(5, 7)
        Me.lbALLtTime.Name = "lbALLtTime"
        Me.lbALLtTime.Size = New System.Drawing.Size(272, 27)
        Me.lbALLtTime.TabIndex = 0
        Me.lbALLtTime.Text = "Lip - Tight Up 총 사용 시간"
        Me.pnALFuncBox2.Controls.Add(Me.btnALFuncReset2)
        Me.pnALFuncBox2.Controls.Add(Me.btnALFuncRead2)
        Me.pnALFuncBox2.Controls.Add(Me.txbALFuncBox2)
        Me.pnALFuncBox2.Location = New System.Drawing.Point(6, 320)
        Me.pnALFuncBox2.Name = "pnALFuncBox2"
        Me.pnALFuncBox2.Size = New System.Drawing.Size(360, 93)
        Me.pnALFuncBox2.TabIndex = 54
        Me.btnALFuncReset2.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnALFuncReset2.ForeColor = System.Drawing.Color.Red
        Me.btnALFuncReset2.Location = New System.Drawing.Point(10, 5)
        Me.btnALFuncReset2.Name = "btnALFuncReset2"
        Me.btnALFuncReset2.Size = New System.Drawing.Size(170, 50)
        Me.btnALFuncReset2.TabIndex = 48
        Me.btnALFuncReset2.Text = "사용 시간 초기화"
        Me.btnALFuncReset2.UseVisualStyleBackColor = True
        Me.btnALFuncRead2.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnALFuncRead2.Location = New System.Drawing.Point(180, 5)
        Me.btnALFuncRead2.Name = "btnALFuncRead2"
        Me.btnALFuncRead2.Size = New System.Drawing.Size(170, 50)
        Me.btnALFuncRead2.TabIndex = 46
        Me.btnALFuncRead2.Text = "읽기"
        Me.btnALFuncRead2.UseVisualStyleBackColor = True
        Me.txbALFuncBox2.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.txbALFuncBox2.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALFuncBox2.ForeColor = System.Drawing.Color.White
        Me.txbALFuncBox2.Location = New System.Drawing.Point(10, 60)
        Me.txbALFuncBox2.Name = "txbALFuncBox2"
        Me.txbALFuncBox2.Size = New System.Drawing.Size(340, 29)
        Me.txbALFuncBox2.TabIndex = 45
        Me.txbALFuncBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbALFuncBox2.Visible = False
        Me.pnALBtTime.Controls.Add(Me.lbALBtSec)
        Me.pnALBtTime.Controls.Add(Me.txbALBtDay)
        Me.pnALBtTime.Controls.Add(Me.txbALBtSec)
        Me.pnALBtTime.Controls.Add(Me.lbALBtMin)
        Me.pnALBtTime.Controls.Add(Me.txbALBtMin)
        Me.pnALBtTime.Controls.Add(Me.lbALBtHour)
        Me.pnALBtTime.Controls.Add(Me.txbALBtHour)
        Me.pnALBtTime.Controls.Add(Me.lbALBtDay)
        Me.pnALBtTime.Controls.Add(Me.lbALBtTime)
        Me.pnALBtTime.Location = New System.Drawing.Point(6, 95)
        Me.pnALBtTime.Name = "pnALBtTime"
        Me.pnALBtTime.Size = New System.Drawing.Size(360, 90)
        Me.pnALBtTime.TabIndex = 49
        Me.lbALBtSec.AutoSize = True
        Me.lbALBtSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALBtSec.Location = New System.Drawing.Point(325, 48)
        Me.lbALBtSec.Name = "lbALBtSec"
        Me.lbALBtSec.Size = New System.Drawing.Size(28, 24)
        Me.lbALBtSec.TabIndex = 8
        Me.lbALBtSec.Text = "초"
        Me.txbALBtDay.BackColor = System.Drawing.Color.White
        Me.txbALBtDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALBtDay.Location = New System.Drawing.Point(5, 45)
        Me.txbALBtDay.Name = "txbALBtDay"
        Me.txbALBtDay.ReadOnly = True
        Me.txbALBtDay.Size = New System.Drawing.Size(80, 32)
        Me.txbALBtDay.TabIndex = 1
        Me.txbALBtDay.Text = "0000"
        Me.txbALBtDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbALBtSec.BackColor = System.Drawing.Color.White
        Me.txbALBtSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALBtSec.Location = New System.Drawing.Point(280, 45)
        Me.txbALBtSec.Name = "txbALBtSec"
        Me.txbALBtSec.ReadOnly = True
        Me.txbALBtSec.Size = New System.Drawing.Size(45, 32)
        Me.txbALBtSec.TabIndex = 7
        Me.txbALBtSec.Text = "00"
        Me.txbALBtSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbALBtMin.AutoSize = True
        Me.lbALBtMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALBtMin.Location = New System.Drawing.Point(245, 48)
        Me.lbALBtMin.Name = "lbALBtMin"
        Me.lbALBtMin.Size = New System.Drawing.Size(28, 24)
        Me.lbALBtMin.TabIndex = 6
        Me.lbALBtMin.Text = "분"
        Me.txbALBtMin.BackColor = System.Drawing.Color.White
        Me.txbALBtMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALBtMin.Location = New System.Drawing.Point(200, 45)
        Me.txbALBtMin.Name = "txbALBtMin"
        Me.txbALBtMin.ReadOnly = True
        Me.txbALBtMin.Size = New System.Drawing.Size(45, 32)
        Me.txbALBtMin.TabIndex = 5
        Me.txbALBtMin.Text = "00"
        Me.txbALBtMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbALBtHour.AutoSize = True
        Me.lbALBtHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALBtHour.Location = New System.Drawing.Point(165, 48)
        Me.lbALBtHour.Name = "lbALBtHour"
        Me.lbALBtHour.Size = New System.Drawing.Size(28, 24)
        Me.lbALBtHour.TabIndex = 4
        Me.lbALBtHour.Text = "시"
        Me.txbALBtHour.BackColor = System.Drawing.Color.White
        Me.txbALBtHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALBtHour.Location = New System.Drawing.Point(120, 45)
        Me.txbALBtHour.Name = "txbALBtHour"
        Me.txbALBtHour.ReadOnly = True
        Me.txbALBtHour.Size = New System.Drawing.Size(45, 32)
        Me.txbALBtHour.TabIndex = 3
        Me.txbALBtHour.Text = "00"
        Me.txbALBtHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbALBtDay.AutoSize = True
        Me.lbALBtDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALBtDay.Location = New System.Drawing.Point(85, 48)
        Me.lbALBtDay.Name = "lbALBtDay"
        Me.lbALBtDay.Size = New System.Drawing.Size(28, 24)
        Me.lbALBtDay.TabIndex = 2
        Me.lbALBtDay.Text = "일"
        Me.lbALBtTime.AutoSize = True
        Me.lbALBtTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALBtTime.Location = New System.Drawing.Point(5, 7)
        Me.lbALBtTime.Name = "lbALBtTime"
        Me.lbALBtTime.Size = New System.Drawing.Size(269, 27)
        Me.lbALBtTime.TabIndex = 0
        Me.lbALBtTime.Text = "Body - Tight-Up 사용 시간"
        Me.tpALTOFull.BackColor = System.Drawing.SystemColors.Control
        Me.tpALTOFull.Controls.Add(Me.pnALAllFunc)
        Me.tpALTOFull.Controls.Add(Me.pnALAllErr)
        Me.tpALTOFull.Controls.Add(Me.pnALAllTime)
        Me.tpALTOFull.Location = New System.Drawing.Point(4, 30)
        Me.tpALTOFull.Name = "tpALTOFull"
        Me.tpALTOFull.Padding = New System.Windows.Forms.Padding(3)
        Me.tpALTOFull.Size = New System.Drawing.Size(372, 421)
        Me.tpALTOFull.TabIndex = 0
        Me.tpALTOFull.Text = "전체"
        Me.pnALAllFunc.Controls.Add(Me.btnALAllReset)
        Me.pnALAllFunc.Controls.Add(Me.btnALAllRead)
        Me.pnALAllFunc.Controls.Add(Me.txbALAllBox)
        Me.pnALAllFunc.Location = New System.Drawing.Point(6, 320)
        Me.pnALAllFunc.Name = "pnALAllFunc"
        Me.pnALAllFunc.Size = New System.Drawing.Size(360, 93)
        Me.pnALAllFunc.TabIndex = 53
        Me.btnALAllReset.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnALAllReset.ForeColor = System.Drawing.Color.Red
        Me.btnALAllReset.Location = New System.Drawing.Point(10, 5)
        Me.btnALAllReset.Name = "btnALAllReset"
        Me.btnALAllReset.Size = New System.Drawing.Size(170, 50)
        Me.btnALAllReset.TabIndex = 48
        Me.btnALAllReset.Text = "사용 시간 초기화"
        Me.btnALAllReset.UseVisualStyleBackColor = True
        Me.btnALAllRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnALAllRead.Location = New System.Drawing.Point(180, 5)
        Me.btnALAllRead.Name = "btnALAllRead"
        Me.btnALAllRead.Size = New System.Drawing.Size(170, 50)
        Me.btnALAllRead.TabIndex = 46
        Me.btnALAllRead.Text = "읽기"
        Me.btnALAllRead.UseVisualStyleBackColor = True
        Me.txbALAllBox.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.txbALAllBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALAllBox.ForeColor = System.Drawing.Color.White
        Me.txbALAllBox.Location = New System.Drawing.Point(10, 60)
        Me.txbALAllBox.Name = "txbALAllBox"
        Me.txbALAllBox.Size = New System.Drawing.Size(340, 29)
        Me.txbALAllBox.TabIndex = 45
        Me.txbALAllBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbALAllBox.Visible = False
        Me.pnALAllErr.Controls.Add(Me.txbALAllErr)
        Me.pnALAllErr.Controls.Add(Me.lbALAllErr)
        Me.pnALAllErr.Location = New System.Drawing.Point(5, 100)
        Me.pnALAllErr.Name = "pnALAllErr"
        Me.pnALAllErr.Size = New System.Drawing.Size(360, 40)
        Me.pnALAllErr.TabIndex = 51
        Me.txbALAllErr.BackColor = System.Drawing.Color.White
        Me.txbALAllErr.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALAllErr.Location = New System.Drawing.Point(145, 5)
        Me.txbALAllErr.Name = "txbALAllErr"
        Me.txbALAllErr.ReadOnly = True
        Me.txbALAllErr.Size = New System.Drawing.Size(205, 32)
        Me.txbALAllErr.TabIndex = 1
        Me.txbALAllErr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbALAllErr.AutoSize = True
        Me.lbALAllErr.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALAllErr.Location = New System.Drawing.Point(12, 8)
        Me.lbALAllErr.Name = "lbALAllErr"
        Me.lbALAllErr.Size = New System.Drawing.Size(121, 24)
        Me.lbALAllErr.TabIndex = 0
        Me.lbALAllErr.Text = "Error Count"
        Me.pnALAllTime.Controls.Add(Me.lbALAllSec)
        Me.pnALAllTime.Controls.Add(Me.txbALAllDay)
        Me.pnALAllTime.Controls.Add(Me.txbALAllSec)
        Me.pnALAllTime.Controls.Add(Me.lbALAllMin)
        Me.pnALAllTime.Controls.Add(Me.txbALAllMin)
        Me.pnALAllTime.Controls.Add(Me.lbALAllHour)
        Me.pnALAllTime.Controls.Add(Me.txbALAllHour)
        Me.pnALAllTime.Controls.Add(Me.lbALAllDay)
        Me.pnALAllTime.Controls.Add(Me.lbALAllTime)
        Me.pnALAllTime.Location = New System.Drawing.Point(5, 5)
        Me.pnALAllTime.Name = "pnALAllTime"
        Me.pnALAllTime.Size = New System.Drawing.Size(360, 90)
        Me.pnALAllTime.TabIndex = 49
        Me.lbALAllSec.AutoSize = True
        Me.lbALAllSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALAllSec.Location = New System.Drawing.Point(325, 48)
        Me.lbALAllSec.Name = "lbALAllSec"
        Me.lbALAllSec.Size = New System.Drawing.Size(28, 24)
        Me.lbALAllSec.TabIndex = 8
        Me.lbALAllSec.Text = "초"
        Me.txbALAllDay.BackColor = System.Drawing.Color.White
        Me.txbALAllDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALAllDay.Location = New System.Drawing.Point(5, 45)
        Me.txbALAllDay.Name = "txbALAllDay"
        Me.txbALAllDay.ReadOnly = True
        Me.txbALAllDay.Size = New System.Drawing.Size(80, 32)
        Me.txbALAllDay.TabIndex = 1
        Me.txbALAllDay.Text = "0000"
        Me.txbALAllDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbALAllSec.BackColor = System.Drawing.Color.White
        Me.txbALAllSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALAllSec.Location = New System.Drawing.Point(280, 45)
        Me.txbALAllSec.Name = "txbALAllSec"
        Me.txbALAllSec.ReadOnly = True
        Me.txbALAllSec.Size = New System.Drawing.Size(45, 32)
        Me.txbALAllSec.TabIndex = 7
        Me.txbALAllSec.Text = "00"
        Me.txbALAllSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbALAllMin.AutoSize = True
        Me.lbALAllMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALAllMin.Location = New System.Drawing.Point(245, 48)
        Me.lbALAllMin.Name = "lbALAllMin"
        Me.lbALAllMin.Size = New System.Drawing.Size(28, 24)
        Me.lbALAllMin.TabIndex = 6
        Me.lbALAllMin.Text = "분"
        Me.txbALAllMin.BackColor = System.Drawing.Color.White
        Me.txbALAllMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALAllMin.Location = New System.Drawing.Point(200, 45)
        Me.txbALAllMin.Name = "txbALAllMin"
        Me.txbALAllMin.ReadOnly = True
        Me.txbALAllMin.Size = New System.Drawing.Size(45, 32)
        Me.txbALAllMin.TabIndex = 5
        Me.txbALAllMin.Text = "00"
        Me.txbALAllMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbALAllHour.AutoSize = True
        Me.lbALAllHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALAllHour.Location = New System.Drawing.Point(165, 48)
        Me.lbALAllHour.Name = "lbALAllHour"
        Me.lbALAllHour.Size = New System.Drawing.Size(28, 24)
        Me.lbALAllHour.TabIndex = 4
        Me.lbALAllHour.Text = "시"
        Me.txbALAllHour.BackColor = System.Drawing.Color.White
        Me.txbALAllHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbALAllHour.Location = New System.Drawing.Point(120, 45)
        Me.txbALAllHour.Name = "txbALAllHour"
        Me.txbALAllHour.ReadOnly = True
        Me.txbALAllHour.Size = New System.Drawing.Size(45, 32)
        Me.txbALAllHour.TabIndex = 3
        Me.txbALAllHour.Text = "00"
        Me.txbALAllHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbALAllDay.AutoSize = True
        Me.lbALAllDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALAllDay.Location = New System.Drawing.Point(85, 48)
        Me.lbALAllDay.Name = "lbALAllDay"
        Me.lbALAllDay.Size = New System.Drawing.Size(28, 24)
        Me.lbALAllDay.TabIndex = 2
        Me.lbALAllDay.Text = "일"
        Me.lbALAllTime.AutoSize = True
        Me.lbALAllTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbALAllTime.Location = New System.Drawing.Point(5, 7)
        Me.lbALAllTime.Name = "lbALAllTime"
        Me.lbALAllTime.Size = New System.Drawing.Size(144, 27)
        Me.lbALAllTime.TabIndex = 0
        Me.lbALAllTime.Text = "전체 사용 시간"
        Me.gbDUALUse.Controls.Add(Me.pnDuResult)
        Me.gbDUALUse.Controls.Add(Me.pnDuError)
        Me.gbDUALUse.Controls.Add(Me.pnDuEye)
        Me.gbDUALUse.Controls.Add(Me.pnDuFace)
        Me.gbDUALUse.Controls.Add(Me.pnDuReady)
        Me.gbDUALUse.Controls.Add(Me.pnDuFull)
        Me.gbDUALUse.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbDUALUse.ForeColor = System.Drawing.Color.Black
        Me.gbDUALUse.Location = New System.Drawing.Point(6, 36)
        Me.gbDUALUse.Name = "gbDUALUse"
        Me.gbDUALUse.Size = New System.Drawing.Size(380, 455)
        Me.gbDUALUse.TabIndex = 55
        Me.gbDUALUse.TabStop = False
        Me.gbDUALUse.Text = "DUALSONIC 사용 내역"
        Me.pnDuResult.Controls.Add(Me.btnDuWrite)
        Me.pnDuResult.Controls.Add(Me.btnDuReset)
        Me.pnDuResult.Controls.Add(Me.btnDuReady)
        Me.pnDuResult.Controls.Add(Me.txbDuUseBox)
        Me.pnDuResult.Location = New System.Drawing.Point(10, 355)
        Me.pnDuResult.Name = "pnDuResult"
        Me.pnDuResult.Size = New System.Drawing.Size(360, 93)
        Me.pnDuResult.TabIndex = 51
        Me.btnDuWrite.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnDuWrite.Location = New System.Drawing.Point(237, 8)
        Me.btnDuWrite.Name = "btnDuWrite"
        Me.btnDuWrite.Size = New System.Drawing.Size(113, 50)
        Me.btnDuWrite.TabIndex = 49
        Me.btnDuWrite.Text = "쓰기"
        Me.btnDuWrite.UseVisualStyleBackColor = True
        Me.btnDuReset.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnDuReset.ForeColor = System.Drawing.Color.Red
        Me.btnDuReset.Location = New System.Drawing.Point(12, 8)
        Me.btnDuReset.Name = "btnDuReset"
        Me.btnDuReset.Size = New System.Drawing.Size(104, 50)
        Me.btnDuReset.TabIndex = 48
        Me.btnDuReset.Text = "초기화"
        Me.btnDuReset.UseVisualStyleBackColor = True
        Me.btnDuReady.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnDuReady.Location = New System.Drawing.Point(120, 8)
        Me.btnDuReady.Name = "btnDuReady"
        Me.btnDuReady.Size = New System.Drawing.Size(113, 50)
        Me.btnDuReady.TabIndex = 46
        Me.btnDuReady.Text = "읽기"
        Me.btnDuReady.UseVisualStyleBackColor = True
        Me.txbDuUseBox.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.txbDuUseBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDuUseBox.ForeColor = System.Drawing.Color.White
        Me.txbDuUseBox.Location = New System.Drawing.Point(10, 60)
        Me.txbDuUseBox.Name = "txbDuUseBox"
        Me.txbDuUseBox.Size = New System.Drawing.Size(340, 29)
        Me.txbDuUseBox.TabIndex = 45
        Me.txbDuUseBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDuUseBox.Visible = False
        Me.pnDuError.Controls.Add(Me.txbDuError)
        Me.pnDuError.Controls.Add(Me.lbDuError)
        Me.pnDuError.Location = New System.Drawing.Point(10, 310)
        Me.pnDuError.Name = "pnDuError"
        Me.pnDuError.Size = New System.Drawing.Size(360, 40)
        Me.pnDuError.TabIndex = 50
        Me.txbDuError.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDuError.Location = New System.Drawing.Point(145, 5)
        Me.txbDuError.Name = "txbDuError"
        Me.txbDuError.Size = New System.Drawing.Size(205, 32)
        Me.txbDuError.TabIndex = 1
        Me.txbDuError.Text = "0"
        Me.txbDuError.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbDuError.AutoSize = True
        Me.lbDuError.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuError.Location = New System.Drawing.Point(5, 8)
        Me.lbDuError.Name = "lbDuError"
        Me.lbDuError.Size = New System.Drawing.Size(121, 24)
        Me.lbDuError.TabIndex = 0
        Me.lbDuError.Text = "Error Count"
        Me.pnDuEye.Controls.Add(Me.txbDuEye)
        Me.pnDuEye.Controls.Add(Me.lbDuEye)
        Me.pnDuEye.Location = New System.Drawing.Point(10, 265)
        Me.pnDuEye.Name = "pnDuEye"
        Me.pnDuEye.Size = New System.Drawing.Size(360, 40)
        Me.pnDuEye.TabIndex = 49
        Me.txbDuEye.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDuEye.Location = New System.Drawing.Point(145, 5)
        Me.txbDuEye.Name = "txbDuEye"
        Me.txbDuEye.Size = New System.Drawing.Size(205, 32)
        Me.txbDuEye.TabIndex = 1
        Me.txbDuEye.Text = "0"
        Me.txbDuEye.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbDuEye.AutoSize = True
        Me.lbDuEye.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuEye.Location = New System.Drawing.Point(31, 8)
        Me.lbDuEye.Name = "lbDuEye"
        Me.lbDuEye.Size = New System.Drawing.Size(95, 24)
        Me.lbDuEye.TabIndex = 0
        Me.lbDuEye.Text = "EYE Shot"
        Me.pnDuFace.Controls.Add(Me.txbDuFace)
        Me.pnDuFace.Controls.Add(Me.lbDuFace)
        Me.pnDuFace.Location = New System.Drawing.Point(10, 220)
        Me.pnDuFace.Name = "pnDuFace"
        Me.pnDuFace.Size = New System.Drawing.Size(360, 40)
        Me.pnDuFace.TabIndex = 48
        Me.txbDuFace.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDuFace.Location = New System.Drawing.Point(145, 5)
        Me.txbDuFace.Name = "txbDuFace"
        Me.txbDuFace.Size = New System.Drawing.Size(205, 32)
        Me.txbDuFace.TabIndex = 1
        Me.txbDuFace.Text = "0"
        Me.txbDuFace.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbDuFace.AutoSize = True
        Me.lbDuFace.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuFace.Location = New System.Drawing.Point(19, 8)
        Me.lbDuFace.Name = "lbDuFace"
        Me.lbDuFace.Size = New System.Drawing.Size(107, 24)
        Me.lbDuFace.TabIndex = 0
        Me.lbDuFace.Text = "FACE Shot"
        Me.pnDuReady.Controls.Add(Me.lbDuReadySec)
        Me.pnDuReady.Controls.Add(Me.txbDuReadyDay)
        Me.pnDuReady.Controls.Add(Me.txbDuReadySec)
        Me.pnDuReady.Controls.Add(Me.lbDuReadyMin)
        Me.pnDuReady.Controls.Add(Me.txbDuReadyMin)
        Me.pnDuReady.Controls.Add(Me.lbDuReadyHour)
        Me.pnDuReady.Controls.Add(Me.txbDuReadyHour)
        Me.pnDuReady.Controls.Add(Me.lbDuReadyDay)
        Me.pnDuReady.Controls.Add(Me.lbDuReady)
        Me.pnDuReady.Location = New System.Drawing.Point(10, 125)
        Me.pnDuReady.Name = "pnDuReady"
        Me.pnDuReady.Size = New System.Drawing.Size(360, 90)
        Me.pnDuReady.TabIndex = 47
        Me.lbDuReadySec.AutoSize = True
        Me.lbDuReadySec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuReadySec.Location = New System.Drawing.Point(325, 48)
        Me.lbDuReadySec.Name = "lbDuReadySec"
        Me.lbDuReadySec.Size = New System.Drawing.Size(28, 24)
        Me.lbDuReadySec.TabIndex = 8
        Me.lbDuReadySec.Text = "초"
        Me.txbDuReadyDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDuReadyDay.Location = New System.Drawing.Point(5, 45)
        Me.txbDuReadyDay.Name = "txbDuReadyDay"
        Me.txbDuReadyDay.Size = New System.Drawing.Size(80, 32)
        Me.txbDuReadyDay.TabIndex = 1
        Me.txbDuReadyDay.Text = "0000"
        Me.txbDuReadyDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDuReadySec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDuReadySec.Location = New System.Drawing.Point(280, 45)
        Me.txbDuReadySec.Name = "txbDuReadySec"
        Me.txbDuReadySec.Size = New System.Drawing.Size(45, 32)
        Me.txbDuReadySec.TabIndex = 7
        Me.txbDuReadySec.Text = "00"
        Me.txbDuReadySec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbDuReadyMin.AutoSize = True
        Me.lbDuReadyMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuReadyMin.Location = New System.Drawing.Point(245, 48)
        Me.lbDuReadyMin.Name = "lbDuReadyMin"
        Me.lbDuReadyMin.Size = New System.Drawing.Size(28, 24)
        Me.lbDuReadyMin.TabIndex = 6
        Me.lbDuReadyMin.Text = "분"
        Me.txbDuReadyMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDuReadyMin.Location = New System.Drawing.Point(200, 45)
        Me.txbDuReadyMin.Name = "txbDuReadyMin"
        Me.txbDuReadyMin.Size = New System.Drawing.Size(45, 32)
        Me.txbDuReadyMin.TabIndex = 5
        Me.txbDuReadyMin.Text = "00"
        Me.txbDuReadyMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbDuReadyHour.AutoSize = True
        Me.lbDuReadyHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuReadyHour.Location = New System.Drawing.Point(165, 48)
        Me.lbDuReadyHour.Name = "lbDuReadyHour"
        Me.lbDuReadyHour.Size = New System.Drawing.Size(28, 24)
        Me.lbDuReadyHour.TabIndex = 4
        Me.lbDuReadyHour.Text = "시"
        Me.txbDuReadyHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDuReadyHour.Location = New System.Drawing.Point(120, 45)
        Me.txbDuReadyHour.Name = "txbDuReadyHour"
        Me.txbDuReadyHour.Size = New System.Drawing.Size(45, 32)
        Me.txbDuReadyHour.TabIndex = 3
        Me.txbDuReadyHour.Text = "00"
        Me.txbDuReadyHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbDuReadyDay.AutoSize = True
        Me.lbDuReadyDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuReadyDay.Location = New System.Drawing.Point(85, 48)
        Me.lbDuReadyDay.Name = "lbDuReadyDay"
        Me.lbDuReadyDay.Size = New System.Drawing.Size(28, 24)
        Me.lbDuReadyDay.TabIndex = 2
        Me.lbDuReadyDay.Text = "일"
        Me.lbDuReady.AutoSize = True
        Me.lbDuReady.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuReady.Location = New System.Drawing.Point(5, 7)
        Me.lbDuReady.Name = "lbDuReady"
        Me.lbDuReady.Size = New System.Drawing.Size(165, 27)
        Me.lbDuReady.TabIndex = 0
        Me.lbDuReady.Text = "Ready 사용 시간"
        Me.pnDuFull.Controls.Add(Me.lbDuFullSec)
        Me.pnDuFull.Controls.Add(Me.txbDuFullDay)
        Me.pnDuFull.Controls.Add(Me.txbDuFullSec)
        Me.pnDuFull.Controls.Add(Me.lbDuFullMin)
        Me.pnDuFull.Controls.Add(Me.txbDuFullMin)
        Me.pnDuFull.Controls.Add(Me.lbDuFullHour)
        Me.pnDuFull.Controls.Add(Me.txbDuFullHour)
        Me.pnDuFull.Controls.Add(Me.lbDuFullDay)
        Me.pnDuFull.Controls.Add(Me.lbDuFull)
        Me.pnDuFull.Location = New System.Drawing.Point(10, 30)
        Me.pnDuFull.Name = "pnDuFull"
        Me.pnDuFull.Size = New System.Drawing.Size(360, 90)
        Me.pnDuFull.TabIndex = 46
        Me.lbDuFullSec.AutoSize = True
        Me.lbDuFullSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuFullSec.Location = New System.Drawing.Point(325, 48)
        Me.lbDuFullSec.Name = "lbDuFullSec"
        Me.lbDuFullSec.Size = New System.Drawing.Size(28, 24)
        Me.lbDuFullSec.TabIndex = 8
        Me.lbDuFullSec.Text = "초"
        Me.txbDuFullDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDuFullDay.Location = New System.Drawing.Point(5, 45)
        Me.txbDuFullDay.Name = "txbDuFullDay"
        Me.txbDuFullDay.Size = New System.Drawing.Size(80, 32)
        Me.txbDuFullDay.TabIndex = 1
        Me.txbDuFullDay.Text = "0000"
        Me.txbDuFullDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDuFullSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDuFullSec.Location = New System.Drawing.Point(280, 45)
        Me.txbDuFullSec.Name = "txbDuFullSec"
        Me.txbDuFullSec.Size = New System.Drawing.Size(45, 32)
        Me.txbDuFullSec.TabIndex = 7
        Me.txbDuFullSec.Text = "00"
        Me.txbDuFullSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbDuFullMin.AutoSize = True
        Me.lbDuFullMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuFullMin.Location = New System.Drawing.Point(245, 48)
        Me.lbDuFullMin.Name = "lbDuFullMin"
        Me.lbDuFullMin.Size = New System.Drawing.Size(28, 24)
        Me.lbDuFullMin.TabIndex = 6
        Me.lbDuFullMin.Text = "분"
        Me.txbDuFullMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDuFullMin.Location = New System.Drawing.Point(200, 45)
        Me.txbDuFullMin.Name = "txbDuFullMin"
        Me.txbDuFullMin.Size = New System.Drawing.Size(45, 32)
        Me.txbDuFullMin.TabIndex = 5
        Me.txbDuFullMin.Text = "00"
        Me.txbDuFullMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbDuFullHour.AutoSize = True
        Me.lbDuFullHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuFullHour.Location = New System.Drawing.Point(165, 48)
        Me.lbDuFullHour.Name = "lbDuFullHour"
        Me.lbDuFullHour.Size = New System.Drawing.Size(28, 24)
        Me.lbDuFullHour.TabIndex = 4
        Me.lbDuFullHour.Text = "시"
        Me.txbDuFullHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbDuFullHour.Location = New System.Drawing.Point(120, 45)
        Me.txbDuFullHour.Name = "txbDuFullHour"
        Me.txbDuFullHour.Size = New System.Drawing.Size(45, 32)
        Me.txbDuFullHour.TabIndex = 3
        Me.txbDuFullHour.Text = "00"
        Me.txbDuFullHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbDuFullDay.AutoSize = True
        Me.lbDuFullDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuFullDay.Location = New System.Drawing.Point(85, 48)
        Me.lbDuFullDay.Name = "lbDuFullDay"
        Me.lbDuFullDay.Size = New System.Drawing.Size(28, 24)
        Me.lbDuFullDay.TabIndex = 2
        Me.lbDuFullDay.Text = "일"
        Me.lbDuFull.AutoSize = True
        Me.lbDuFull.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDuFull.Location = New System.Drawing.Point(5, 7)
        Me.lbDuFull.Name = "lbDuFull"
        Me.lbDuFull.Size = New System.Drawing.Size(124, 27)
        Me.lbDuFull.TabIndex = 0
        Me.lbDuFull.Text = "총 사용 시간"
        Me.tcMAXUse.Controls.Add(Me.tpMAXFULL)
        Me.tcMAXUse.Controls.Add(Me.tpMXHIFU)
        Me.tcMAXUse.Controls.Add(Me.tpMXRF)
        Me.tcMAXUse.Font = New System.Drawing.Font("함초롬바탕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tcMAXUse.Location = New System.Drawing.Point(10, 43)
        Me.tcMAXUse.Name = "tcMAXUse"
        Me.tcMAXUse.SelectedIndex = 0
        Me.tcMAXUse.Size = New System.Drawing.Size(380, 455)
        Me.tcMAXUse.TabIndex = 56
        Me.tpMAXFULL.BackColor = System.Drawing.SystemColors.Control
        Me.tpMAXFULL.Controls.Add(Me.pnMxAllFunc)
        Me.tpMAXFULL.Controls.Add(Me.pnMxAllShot)
        Me.tpMAXFULL.Controls.Add(Me.pnMxAllErr)
        Me.tpMAXFULL.Controls.Add(Me.pnMxAllTime)
        Me.tpMAXFULL.Location = New System.Drawing.Point(4, 30)
        Me.tpMAXFULL.Name = "tpMAXFULL"
        Me.tpMAXFULL.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMAXFULL.Size = New System.Drawing.Size(372, 421)
        Me.tpMAXFULL.TabIndex = 0
        Me.tpMAXFULL.Text = "전체"
        Me.pnMxAllFunc.Controls.Add(Me.btnMxAllReset)
        Me.pnMxAllFunc.Controls.Add(Me.btnMxAllRead)
        Me.pnMxAllFunc.Controls.Add(Me.txbMxAllBox)
        Me.pnMxAllFunc.Location = New System.Drawing.Point(6, 320)
        Me.pnMxAllFunc.Name = "pnMxAllFunc"
        Me.pnMxAllFunc.Size = New System.Drawing.Size(360, 93)
        Me.pnMxAllFunc.TabIndex = 53
        Me.btnMxAllReset.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMxAllReset.ForeColor = System.Drawing.Color.Red
        Me.btnMxAllReset.Location = New System.Drawing.Point(10, 5)
        Me.btnMxAllReset.Name = "btnMxAllReset"
        Me.btnMxAllReset.Size = New System.Drawing.Size(170, 50)
        Me.btnMxAllReset.TabIndex = 48
        Me.btnMxAllReset.Text = "사용 시간 초기화"
        Me.btnMxAllReset.UseVisualStyleBackColor = True
        Me.btnMxAllRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMxAllRead.Location = New System.Drawing.Point(180, 5)
        Me.btnMxAllRead.Name = "btnMxAllRead"
        Me.btnMxAllRead.Size = New System.Drawing.Size(170, 50)
        Me.btnMxAllRead.TabIndex = 46
        Me.btnMxAllRead.Text = "읽기"
        Me.btnMxAllRead.UseVisualStyleBackColor = True
        Me.txbMxAllBox.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.txbMxAllBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxAllBox.ForeColor = System.Drawing.Color.White
        Me.txbMxAllBox.Location = New System.Drawing.Point(10, 60)
        Me.txbMxAllBox.Name = "txbMxAllBox"
        Me.txbMxAllBox.Size = New System.Drawing.Size(340, 29)
        Me.txbMxAllBox.TabIndex = 45
        Me.txbMxAllBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbMxAllBox.Visible = False
        Me.pnMxAllShot.Controls.Add(Me.txbMxAllShot)
        Me.pnMxAllShot.Controls.Add(Me.lbMxAllShot)
        Me.pnMxAllShot.Location = New System.Drawing.Point(6, 100)
        Me.pnMxAllShot.Name = "pnMxAllShot"
        Me.pnMxAllShot.Size = New System.Drawing.Size(360, 40)
        Me.pnMxAllShot.TabIndex = 52
        Me.txbMxAllShot.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxAllShot.Location = New System.Drawing.Point(145, 5)
        Me.txbMxAllShot.Name = "txbMxAllShot"
        Me.txbMxAllShot.Size = New System.Drawing.Size(205, 32)
        Me.txbMxAllShot.TabIndex = 1
        Me.txbMxAllShot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbMxAllShot.AutoSize = True
        Me.lbMxAllShot.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxAllShot.Location = New System.Drawing.Point(19, 8)
        Me.lbMxAllShot.Name = "lbMxAllShot"
        Me.lbMxAllShot.Size = New System.Drawing.Size(113, 24)
        Me.lbMxAllShot.TabIndex = 0
        Me.lbMxAllShot.Text = "Shot Count"
        Me.pnMxAllErr.Controls.Add(Me.txbMxAllErr)
        Me.pnMxAllErr.Controls.Add(Me.lbMxAllErr)
        Me.pnMxAllErr.Location = New System.Drawing.Point(6, 145)
        Me.pnMxAllErr.Name = "pnMxAllErr"
        Me.pnMxAllErr.Size = New System.Drawing.Size(360, 40)
        Me.pnMxAllErr.TabIndex = 51
        Me.txbMxAllErr.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxAllErr.Location = New System.Drawing.Point(145, 5)
        Me.txbMxAllErr.Name = "txbMxAllErr"
        Me.txbMxAllErr.Size = New System.Drawing.Size(205, 32)
        Me.txbMxAllErr.TabIndex = 1
        Me.txbMxAllErr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbMxAllErr.AutoSize = True
        Me.lbMxAllErr.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxAllErr.Location = New System.Drawing.Point(12, 8)
        Me.lbMxAllErr.Name = "lbMxAllErr"
        Me.lbMxAllErr.Size = New System.Drawing.Size(121, 24)
        Me.lbMxAllErr.TabIndex = 0
        Me.lbMxAllErr.Text = "Error Count"
        Me.pnMxAllTime.Controls.Add(Me.lbMxAllSec)
        Me.pnMxAllTime.Controls.Add(Me.txbMxAllDay)
        Me.pnMxAllTime.Controls.Add(Me.txbMxAllSec)
        Me.pnMxAllTime.Controls.Add(Me.lbMxAllMin)
        Me.pnMxAllTime.Controls.Add(Me.txbMxAllMin)
        Me.pnMxAllTime.Controls.Add(Me.lbMxAllHour)
        Me.pnMxAllTime.Controls.Add(Me.txbMxAllHour)
        Me.pnMxAllTime.Controls.Add(Me.lbMxAllDay)
        Me.pnMxAllTime.Controls.Add(Me.lbMxAllTime)
        Me.pnMxAllTime.Location = New System.Drawing.Point(6, 5)
        Me.pnMxAllTime.Name = "pnMxAllTime"
        Me.pnMxAllTime.Size = New System.Drawing.Size(360, 90)
        Me.pnMxAllTime.TabIndex = 49
        Me.lbMxAllSec.AutoSize = True
        Me.lbMxAllSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxAllSec.Location = New System.Drawing.Point(325, 48)
        Me.lbMxAllSec.Name = "lbMxAllSec"
        Me.lbMxAllSec.Size = New System.Drawing.Size(28, 24)
        Me.lbMxAllSec.TabIndex = 8
        Me.lbMxAllSec.Text = "초"
        Me.txbMxAllDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxAllDay.Location = New System.Drawing.Point(5, 45)
        Me.txbMxAllDay.Name = "txbMxAllDay"
        Me.txbMxAllDay.Size = New System.Drawing.Size(80, 32)
        Me.txbMxAllDay.TabIndex = 1
        Me.txbMxAllDay.Text = "0000"
        Me.txbMxAllDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbMxAllSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxAllSec.Location = New System.Drawing.Point(280, 45)
        Me.txbMxAllSec.Name = "txbMxAllSec"
        Me.txbMxAllSec.Size = New System.Drawing.Size(45, 32)
        Me.txbMxAllSec.TabIndex = 7
        Me.txbMxAllSec.Text = "00"
        Me.txbMxAllSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbMxAllMin.AutoSize = True
        Me.lbMxAllMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxAllMin.Location = New System.Drawing.Point(245, 48)
        Me.lbMxAllMin.Name = "lbMxAllMin"
        Me.lbMxAllMin.Size = New System.Drawing.Size(28, 24)
        Me.lbMxAllMin.TabIndex = 6
        Me.lbMxAllMin.Text = "분"
        Me.txbMxAllMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxAllMin.Location = New System.Drawing.Point(200, 45)
        Me.txbMxAllMin.Name = "txbMxAllMin"
        Me.txbMxAllMin.Size = New System.Drawing.Size(45, 32)
        Me.txbMxAllMin.TabIndex = 5
        Me.txbMxAllMin.Text = "00"
        Me.txbMxAllMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbMxAllHour.AutoSize = True
        Me.lbMxAllHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxAllHour.Location = New System.Drawing.Point(165, 48)
        Me.lbMxAllHour.Name = "lbMxAllHour"
        Me.lbMxAllHour.Size = New System.Drawing.Size(28, 24)
        Me.lbMxAllHour.TabIndex = 4
        Me.lbMxAllHour.Text = "시"
        Me.txbMxAllHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxAllHour.Location = New System.Drawing.Point(120, 45)
        Me.txbMxAllHour.Name = "txbMxAllHour"
        Me.txbMxAllHour.Size = New System.Drawing.Size(45, 32)
        Me.txbMxAllHour.TabIndex = 3
        Me.txbMxAllHour.Text = "00"
        Me.txbMxAllHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbMxAllDay.AutoSize = True
        Me.lbMxAllDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxAllDay.Location = New System.Drawing.Point(85, 48)
        Me.lbMxAllDay.Name = "lbMxAllDay"
        Me.lbMxAllDay.Size = New System.Drawing.Size(28, 24)
        Me.lbMxAllDay.TabIndex = 2
        Me.lbMxAllDay.Text = "일"
        Me.lbMxAllTime.AutoSize = True
        Me.lbMxAllTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxAllTime.Location = New System.Drawing.Point(5, 7)
        Me.lbMxAllTime.Name = "lbMxAllTime"
        Me.lbMxAllTime.Size = New System.Drawing.Size(144, 27)
        Me.lbMxAllTime.TabIndex = 0
        Me.lbMxAllTime.Text = "전체 사용 시간"
        Me.tpMXHIFU.BackColor = System.Drawing.SystemColors.Control
        Me.tpMXHIFU.Controls.Add(Me.pnMxHfResult)
        Me.tpMXHIFU.Controls.Add(Me.pnMxFcShot)
        Me.tpMXHIFU.Controls.Add(Me.pnMxEyTime)
        Me.tpMXHIFU.Controls.Add(Me.pnMxFcTime)
        Me.tpMXHIFU.Location = New System.Drawing.Point(4, 30)
        Me.tpMXHIFU.Name = "tpMXHIFU"
        Me.tpMXHIFU.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMXHIFU.Size = New System.Drawing.Size(372, 421)
        Me.tpMXHIFU.TabIndex = 1
        Me.tpMXHIFU.Text = "HIFU"
        Me.pnMxHfResult.Controls.Add(Me.btnMxHfReset)
        Me.pnMxHfResult.Controls.Add(Me.btnMxHfRead)
        Me.pnMxHfResult.Controls.Add(Me.txbMxHfBox)
        Me.pnMxHfResult.Location = New System.Drawing.Point(6, 320)
        Me.pnMxHfResult.Name = "pnMxHfResult"
        Me.pnMxHfResult.Size = New System.Drawing.Size(360, 93)
        Me.pnMxHfResult.TabIndex = 54
        Me.btnMxHfReset.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMxHfReset.ForeColor = System.Drawing.Color.Red
        Me.btnMxHfReset.Location = New System.Drawing.Point(10, 5)
        Me.btnMxHfReset.Name = "btnMxHfReset"
        Me.btnMxHfReset.Size = New System.Drawing.Size(170, 50)
        Me.btnMxHfReset.TabIndex = 48
        Me.btnMxHfReset.Text = "사용 시간 초기화"
        Me.btnMxHfReset.UseVisualStyleBackColor = True
        Me.btnMxHfRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMxHfRead.Location = New System.Drawing.Point(180, 5)
        Me.btnMxHfRead.Name = "btnMxHfRead"
        Me.btnMxHfRead.Size = New System.Drawing.Size(170, 50)
        Me.btnMxHfRead.TabIndex = 46
        Me.btnMxHfRead.Text = "읽기"
        Me.btnMxHfRead.UseVisualStyleBackColor = True
        Me.txbMxHfBox.BackColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.txbMxHfBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxHfBox.ForeColor = System.Drawing.Color.White
        Me.txbMxHfBox.Location = New System.Drawing.Point(10, 60)
        Me.txbMxHfBox.Name = "txbMxHfBox"
        Me.txbMxHfBox.Size = New System.Drawing.Size(340, 29)
        Me.txbMxHfBox.TabIndex = 45
        Me.txbMxHfBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbMxHfBox.Visible = False
        Me.pnMxFcShot.Controls.Add(Me.txbMxFcShot)
        Me.pnMxFcShot.Controls.Add(Me.lbMxFcShot)
        Me.pnMxFcShot.Location = New System.Drawing.Point(6, 190)
        Me.pnMxFcShot.Name = "pnMxFcShot"
        Me.pnMxFcShot.Size = New System.Drawing.Size(360, 40)
        Me.pnMxFcShot.TabIndex = 50
        Me.txbMxFcShot.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxFcShot.Location = New System.Drawing.Point(145, 5)
        Me.txbMxFcShot.Name = "txbMxFcShot"
        Me.txbMxFcShot.Size = New System.Drawing.Size(205, 32)
        Me.txbMxFcShot.TabIndex = 1
        Me.txbMxFcShot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbMxFcShot.AutoSize = True
        Me.lbMxFcShot.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxFcShot.Location = New System.Drawing.Point(12, 8)
        Me.lbMxFcShot.Name = "lbMxFcShot"
        Me.lbMxFcShot.Size = New System.Drawing.Size(107, 24)
        Me.lbMxFcShot.TabIndex = 0
        Me.lbMxFcShot.Text = "ShotCount"
        Me.pnMxEyTime.Controls.Add(Me.lbMxEySec)
        Me.pnMxEyTime.Controls.Add(Me.txbMxEyDay)
        Me.pnMxEyTime.Controls.Add(Me.txbMxEySec)
        Me.pnMxEyTime.Controls.Add(Me.lbMxEyMin)
        Me.pnMxEyTime.Controls.Add(Me.txbMxEyMin)
        Me.pnMxEyTime.Controls.Add(Me.lbMxEyHour)
        Me.pnMxEyTime.Controls.Add(Me.txbMxEyHour)
        Me.pnMxEyTime.Controls.Add(Me.lbMxEyDay)
        Me.pnMxEyTime.Controls.Add(Me.lbMxEyTime)
        Me.pnMxEyTime.Location = New System.Drawing.Point(6, 95)
        Me.pnMxEyTime.Name = "pnMxEyTime"
        Me.pnMxEyTime.Size = New System.Drawing.Size(360, 90)
        Me.pnMxEyTime.TabIndex = 49
        Me.lbMxEySec.AutoSize = True
        Me.lbMxEySec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxEySec.Location = New System.Drawing.Point(325, 48)
        Me.lbMxEySec.Name = "lbMxEySec"
        Me.lbMxEySec.Size = New System.Drawing.Size(28, 24)
        Me.lbMxEySec.TabIndex = 8
        Me.lbMxEySec.Text = "초"
        Me.txbMxEyDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxEyDay.Location = New System.Drawing.Point(5, 45)
        Me.txbMxEyDay.Name = "txbMxEyDay"
        Me.txbMxEyDay.Size = New System.Drawing.Size(80, 32)
        Me.txbMxEyDay.TabIndex = 1
        Me.txbMxEyDay.Text = "0000"
        Me.txbMxEyDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbMxEySec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxEySec.Location = New System.Drawing.Point(280, 45)
        Me.txbMxEySec.Name = "txbMxEySec"
        Me.txbMxEySec.Size = New System.Drawing.Size(45, 32)
        Me.txbMxEySec.TabIndex = 7
        Me.txbMxEySec.Text = "00"
        Me.txbMxEySec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbMxEyMin.AutoSize = True
        Me.lbMxEyMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxEyMin.Location = New System.Drawing.Point(245, 48)
        Me.lbMxEyMin.Name = "lbMxEyMin"
        Me.lbMxEyMin.Size = New System.Drawing.Size(28, 24)
        Me.lbMxEyMin.TabIndex = 6
        Me.lbMxEyMin.Text = "분"
        Me.txbMxEyMin.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxEyMin.Location = New System.Drawing.Point(200, 45)
        Me.txbMxEyMin.Name = "txbMxEyMin"
        Me.txbMxEyMin.Size = New System.Drawing.Size(45, 32)
        Me.txbMxEyMin.TabIndex = 5
        Me.txbMxEyMin.Text = "00"
        Me.txbMxEyMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbMxEyHour.AutoSize = True
        Me.lbMxEyHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxEyHour.Location = New System.Drawing.Point(165, 48)
        Me.lbMxEyHour.Name = "lbMxEyHour"
        Me.lbMxEyHour.Size = New System.Drawing.Size(28, 24)
        Me.lbMxEyHour.TabIndex = 4
        Me.lbMxEyHour.Text = "시"
        Me.txbMxEyHour.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxEyHour.Location = New System.Drawing.Point(120, 45)
        Me.txbMxEyHour.Name = "txbMxEyHour"
        Me.txbMxEyHour.Size = New System.Drawing.Size(45, 32)
        Me.txbMxEyHour.TabIndex = 3
        Me.txbMxEyHour.Text = "00"
        Me.txbMxEyHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbMxEyDay.AutoSize = True
        Me.lbMxEyDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxEyDay.Location = New System.Drawing.Point(85, 48)
        Me.lbMxEyDay.Name = "lbMxEyDay"
        Me.lbMxEyDay.Size = New System.Drawing.Size(28, 24)
        Me.lbMxEyDay.TabIndex = 2
        Me.lbMxEyDay.Text = "일"
        Me.lbMxEyTime.AutoSize = True
        Me.lbMxEyTime.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxEyTime.Location = New System.Drawing.Point(5, 7)
        Me.lbMxEyTime.Name = "lbMxEyTime"
        Me.lbMxEyTime.Size = New System.Drawing.Size(171, 27)
        Me.lbMxEyTime.TabIndex = 0
        Me.lbMxEyTime.Text = "EYE 총 사용 시간"
        Me.pnMxFcTime.Controls.Add(Me.lbMxFcSec)
        Me.pnMxFcTime.Controls.Add(Me.txbMxFcDay)
        Me.pnMxFcTime.Controls.Add(Me.txbMxFcSec)
        Me.pnMxFcTime.Controls.Add(Me.lbMxFcMin)
        Me.pnMxFcTime.Controls.Add(Me.txbMxFcMin)
        Me.pnMxFcTime.Controls.Add(Me.lbMxFcHour)
        Me.pnMxFcTime.Controls.Add(Me.txbMxFcHour)
        Me.pnMxFcTime.Controls.Add(Me.lbMxFcDay)
        Me.pnMxFcTime.Controls.Add(Me.lbMxFcTime)
        Me.pnMxFcTime.Location = New System.Drawing.Point(6, 5)
        Me.pnMxFcTime.Name = "pnMxFcTime"
        Me.pnMxFcTime.Size = New System.Drawing.Size(360, 90)
        Me.pnMxFcTime.TabIndex = 48
        Me.lbMxFcSec.AutoSize = True
        Me.lbMxFcSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMxFcSec.Location = New System.Drawing.Point(325, 48)
        Me.lbMxFcSec.Name = "lbMxFcSec"
        Me.lbMxFcSec.Size = New System.Drawing.Size(28, 24)
        Me.lbMxFcSec.TabIndex = 8
        Me.lbMxFcSec.Text = "초"
        Me.txbMxFcDay.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxFcDay.Location = New System.Drawing.Point(5, 45)
        Me.txbMxFcDay.Name = "txbMxFcDay"
        Me.txbMxFcDay.Size = New System.Drawing.Size(80, 32)
        Me.txbMxFcDay.TabIndex = 1
        Me.txbMxFcDay.Text = "0000"
        Me.txbMxFcDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbMxFcSec.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMxFcSec.Location = New System.Drawing.Point(280, 45)
        Me.txbMxFcSec.Name = "txbMxFcSec"
        Me.txbMxFcSec.Size = New System.Drawing.Size(45, 32)
        Me.txbMxFcSec.TabIndex = 7
        Me.txbMxFcSec.Text = "00"
        Me.txbMxFcSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub
End Class
