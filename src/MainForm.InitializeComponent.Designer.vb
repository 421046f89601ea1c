Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.gbComport = New System.Windows.Forms.GroupBox()
        Me.btnComport = New System.Windows.Forms.Button()
        Me.cboComport = New System.Windows.Forms.ComboBox()
        Me.lbComport = New System.Windows.Forms.Label()
        Me.pnTop = New System.Windows.Forms.Panel()
        Me.gbModelSelect = New System.Windows.Forms.GroupBox()
        Me.comboBoxModel = New System.Windows.Forms.ComboBox()
        Me.gbOpOut = New System.Windows.Forms.GroupBox()
        Me.rdbUseTime = New System.Windows.Forms.RadioButton()
        Me.rdbDev = New System.Windows.Forms.RadioButton()
        Me.gbEtcOp = New System.Windows.Forms.GroupBox()
        Me.ckbDBUse = New System.Windows.Forms.CheckBox()
        Me.pnBottom = New System.Windows.Forms.Panel()
        Me.btnwrite = New System.Windows.Forms.Button()
        Me.gbSetting = New System.Windows.Forms.GroupBox()
        Me.gbMotor = New System.Windows.Forms.GroupBox()
        Me.pnMtResult = New System.Windows.Forms.Panel()
        Me.btnMtWrite = New System.Windows.Forms.Button()
        Me.btnMtRead = New System.Windows.Forms.Button()
        Me.txbMtBox = New System.Windows.Forms.TextBox()
        Me.pnMotor = New System.Windows.Forms.Panel()
        Me.txbMotor = New System.Windows.Forms.TextBox()
        Me.lbMotor = New System.Windows.Forms.Label()
        Me.gbShot = New System.Windows.Forms.GroupBox()
        Me.pnShResult = New System.Windows.Forms.Panel()
        Me.btnShWrite = New System.Windows.Forms.Button()
        Me.btnShRead = New System.Windows.Forms.Button()
        Me.txbShotBox = New System.Windows.Forms.TextBox()
        Me.pnMaxShot = New System.Windows.Forms.Panel()
        Me.txbMaxShot = New System.Windows.Forms.TextBox()
        Me.lbMaxShot = New System.Windows.Forms.Label()
        Me.pnShot = New System.Windows.Forms.Panel()
        Me.txbShot = New System.Windows.Forms.TextBox()
        Me.lbShot = New System.Windows.Forms.Label()
        Me.gbFwVersion = New System.Windows.Forms.GroupBox()
        Me.pnFwResult = New System.Windows.Forms.Panel()
        Me.btnFwWrite = New System.Windows.Forms.Button()
        Me.btnFwRead = New System.Windows.Forms.Button()
        Me.txbFwBox = New System.Windows.Forms.TextBox()
        Me.pnFwVersion = New System.Windows.Forms.Panel()
        Me.txbFwVersion = New System.Windows.Forms.TextBox()
        Me.lbFwVersion = New System.Windows.Forms.Label()
        Me.pnlLDMFreqPwrContainer = New System.Windows.Forms.Panel()
        Me.pnLDMFPResult = New System.Windows.Forms.Panel()
        Me.btnLDMFPWrite = New System.Windows.Forms.Button()
        Me.btnLDMFPRead = New System.Windows.Forms.Button()
        Me.txbLDMFPBox = New System.Windows.Forms.TextBox()
        Me.gbFreqPwr3 = New System.Windows.Forms.GroupBox()
        Me.pnFPResult3 = New System.Windows.Forms.Panel()
        Me.btnFPWrite3 = New System.Windows.Forms.Button()
        Me.btnFPRead3 = New System.Windows.Forms.Button()
        Me.txbFPBox3 = New System.Windows.Forms.TextBox()
        Me.pnPower3 = New System.Windows.Forms.Panel()
        Me.txbPower3 = New System.Windows.Forms.TextBox()
        Me.lbPower3 = New System.Windows.Forms.Label()
        Me.pnFreq3 = New System.Windows.Forms.Panel()
        Me.txbFreq3 = New System.Windows.Forms.TextBox()
        Me.lbFreq3 = New System.Windows.Forms.Label()
        Me.gbFreqPwr2 = New System.Windows.Forms.GroupBox()
        Me.pnFPResult2 = New System.Windows.Forms.Panel()
        Me.btnFPWrite2 = New System.Windows.Forms.Button()
        Me.btnFPRead2 = New System.Windows.Forms.Button()
        Me.txbFPBox2 = New System.Windows.Forms.TextBox()
        Me.pnPower2 = New System.Windows.Forms.Panel()
        Me.txbPower2 = New System.Windows.Forms.TextBox()
        Me.lbPower2 = New System.Windows.Forms.Label()
        Me.pnFreq2 = New System.Windows.Forms.Panel()
        Me.txbFreq2 = New System.Windows.Forms.TextBox()
        Me.lbFreq2 = New System.Windows.Forms.Label()
        Me.gbFreqPwr = New System.Windows.Forms.GroupBox()
        Me.pnFPResult = New System.Windows.Forms.Panel()
        Me.btnFPWrite = New System.Windows.Forms.Button()
        Me.btnFPRead = New System.Windows.Forms.Button()
        Me.txbFPBox = New System.Windows.Forms.TextBox()
        Me.pnPower = New System.Windows.Forms.Panel()
        Me.txbPower = New System.Windows.Forms.TextBox()
        Me.lbPower = New System.Windows.Forms.Label()
        Me.pnFreq = New System.Windows.Forms.Panel()
        Me.txbFreq = New System.Windows.Forms.TextBox()
        Me.lbFreq = New System.Windows.Forms.Label()
        Me.gbTD = New System.Windows.Forms.GroupBox()
        Me.pnTdResult = New System.Windows.Forms.Panel()
        Me.btnTdWrite = New System.Windows.Forms.Button()
        Me.btnTdRead = New System.Windows.Forms.Button()
        Me.txbTDBox = New System.Windows.Forms.TextBox()
        Me.pnTDSerial = New System.Windows.Forms.Panel()
        Me.txbTDSerial = New System.Windows.Forms.TextBox()
        Me.lbTDSerial = New System.Windows.Forms.Label()
        Me.gbArea = New System.Windows.Forms.GroupBox()
        Me.pnArResult = New System.Windows.Forms.Panel()
        Me.btnArWrite = New System.Windows.Forms.Button()
        Me.btnArRead = New System.Windows.Forms.Button()
        Me.txbAreaBox = New System.Windows.Forms.TextBox()
        Me.pnAgency = New System.Windows.Forms.Panel()
        Me.txbAgency = New System.Windows.Forms.TextBox()
        Me.lbAgency = New System.Windows.Forms.Label()
        Me.pnAbroad = New System.Windows.Forms.Panel()
        Me.txbAbroad = New System.Windows.Forms.TextBox()
        Me.lbAbroad = New System.Windows.Forms.Label()
        Me.gbInfo = New System.Windows.Forms.GroupBox()
        Me.pnlIfVersion = New System.Windows.Forms.Panel()
        Me.comboBoxVersion = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnIfType = New System.Windows.Forms.Panel()
        Me.comboBoxType = New System.Windows.Forms.ComboBox()
        Me.lbType = New System.Windows.Forms.Label()
        Me.pnlIfClass = New System.Windows.Forms.Panel()
        Me.comboBoxClass = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnIfColor = New System.Windows.Forms.Panel()
        Me.comboBoxColor = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnIfResult = New System.Windows.Forms.Panel()
        Me.btnIfWrite = New System.Windows.Forms.Button()
        Me.btnIfRead = New System.Windows.Forms.Button()
        Me.txbInfoBox = New System.Windows.Forms.TextBox()
        Me.pnIfSerial = New System.Windows.Forms.Panel()
        Me.nudIfSerial = New System.Windows.Forms.NumericUpDown()
        Me.lbIfSerial = New System.Windows.Forms.Label()
        Me.pnIfDate = New System.Windows.Forms.Panel()
        Me.nudIfMonth = New System.Windows.Forms.NumericUpDown()
        Me.nudIfYear = New System.Windows.Forms.NumericUpDown()
        Me.lbIfMonth = New System.Windows.Forms.Label()
        Me.lbIfYear = New System.Windows.Forms.Label()
        Me.lbIfDate = New System.Windows.Forms.Label()
        Me.pnIfCode = New System.Windows.Forms.Panel()
        Me.txbIfCode = New System.Windows.Forms.TextBox()
        Me.lbIfCode = New System.Windows.Forms.Label()
        Me.pnIfNumber = New System.Windows.Forms.Panel()
        Me.txbIfNumber = New System.Windows.Forms.TextBox()
        Me.lbIfBarcode = New System.Windows.Forms.Label()
        Me.gbAuth = New System.Windows.Forms.GroupBox()
        Me.btnAuth = New System.Windows.Forms.Button()
        Me.txbAuthBox = New System.Windows.Forms.TextBox()
        Me.gbRunTime = New System.Windows.Forms.GroupBox()
        Me.tcAltoUse = New System.Windows.Forms.TabControl()
        Me.tpALFunc1 = New System.Windows.Forms.TabPage()
        Me.pnALCsTime = New System.Windows.Forms.Panel()
        Me.lbALCsSec = New System.Windows.Forms.Label()
        Me.txbALCsDay = New System.Windows.Forms.TextBox()
        Me.txbALCsSec = New System.Windows.Forms.TextBox()
        Me.lbALCsMin = New System.Windows.Forms.Label()
        Me.txbALCsMin = New System.Windows.Forms.TextBox()
        Me.lbALCsHour = New System.Windows.Forms.Label()
        Me.txbALCsHour = New System.Windows.Forms.TextBox()
        Me.lbALCsDay = New System.Windows.Forms.Label()
        Me.lbALCsTime = New System.Windows.Forms.Label()
        Me.pnALEtTime = New System.Windows.Forms.Panel()
        Me.lbALEtSec = New System.Windows.Forms.Label()
        Me.txbALEtDay = New System.Windows.Forms.TextBox()
        Me.txbALEtSec = New System.Windows.Forms.TextBox()
        Me.lbALEtMin = New System.Windows.Forms.Label()
        Me.txbALEtMin = New System.Windows.Forms.TextBox()
        Me.lbALEtHour = New System.Windows.Forms.Label()
        Me.txbALEtHour = New System.Windows.Forms.TextBox()
        Me.lbALEtDay = New System.Windows.Forms.Label()
        Me.lbALEtTime = New System.Windows.Forms.Label()
        Me.pnALFtTime = New System.Windows.Forms.Panel()
        Me.lbALFtSec = New System.Windows.Forms.Label()
        Me.txbALFtDay = New System.Windows.Forms.TextBox()
        Me.txbALFtSec = New System.Windows.Forms.TextBox()
        Me.lbALFtMin = New System.Windows.Forms.Label()
        Me.txbALFtMin = New System.Windows.Forms.TextBox()
        Me.lbALFtHour = New System.Windows.Forms.Label()
        Me.txbALFtHour = New System.Windows.Forms.TextBox()
        Me.lbALFtDay = New System.Windows.Forms.Label()
        Me.lbALFtTime = New System.Windows.Forms.Label()
        Me.pnALFuncBox1 = New System.Windows.Forms.Panel()
        Me.btnALFuncReset1 = New System.Windows.Forms.Button()
        Me.btnALFuncRead1 = New System.Windows.Forms.Button()
        Me.txbALFuncBox1 = New System.Windows.Forms.TextBox()
        Me.tpALFunc2 = New System.Windows.Forms.TabPage()
        Me.pnALLtTime = New System.Windows.Forms.Panel()
        Me.lbALLtSec = New System.Windows.Forms.Label()
        Me.txbALLtDay = New System.Windows.Forms.TextBox()
        Me.txbALLtSec = New System.Windows.Forms.TextBox()
        Me.lbALLtMin = New System.Windows.Forms.Label()
        Me.txbALLtMin = New System.Windows.Forms.TextBox()
        Me.lbALLtHour = New System.Windows.Forms.Label()
        Me.txbALLtHour = New System.Windows.Forms.TextBox()
        Me.lbALLtDay = New System.Windows.Forms.Label()
        Me.lbALLtTime = New System.Windows.Forms.Label()
        Me.pnALFuncBox2 = New System.Windows.Forms.Panel()
        Me.btnALFuncReset2 = New System.Windows.Forms.Button()
        Me.btnALFuncRead2 = New System.Windows.Forms.Button()
        Me.txbALFuncBox2 = New System.Windows.Forms.TextBox()
        Me.pnALBtTime = New System.Windows.Forms.Panel()
        Me.lbALBtSec = New System.Windows.Forms.Label()
        Me.txbALBtDay = New System.Windows.Forms.TextBox()
        Me.txbALBtSec = New System.Windows.Forms.TextBox()
        Me.lbALBtMin = New System.Windows.Forms.Label()
        Me.txbALBtMin = New System.Windows.Forms.TextBox()
        Me.lbALBtHour = New System.Windows.Forms.Label()
        Me.txbALBtHour = New System.Windows.Forms.TextBox()
        Me.lbALBtDay = New System.Windows.Forms.Label()
        Me.lbALBtTime = New System.Windows.Forms.Label()
        Me.tpALTOFull = New System.Windows.Forms.TabPage()
        Me.pnALAllFunc = New System.Windows.Forms.Panel()
        Me.btnALAllReset = New System.Windows.Forms.Button()
        Me.btnALAllRead = New System.Windows.Forms.Button()
        Me.txbALAllBox = New System.Windows.Forms.TextBox()
        Me.pnALAllErr = New System.Windows.Forms.Panel()
        Me.txbALAllErr = New System.Windows.Forms.TextBox()
        Me.lbALAllErr = New System.Windows.Forms.Label()
        Me.pnALAllTime = New System.Windows.Forms.Panel()
        Me.lbALAllSec = New System.Windows.Forms.Label()
        Me.txbALAllDay = New System.Windows.Forms.TextBox()
        Me.txbALAllSec = New System.Windows.Forms.TextBox()
        Me.lbALAllMin = New System.Windows.Forms.Label()
        Me.txbALAllMin = New System.Windows.Forms.TextBox()
        Me.lbALAllHour = New System.Windows.Forms.Label()
        Me.txbALAllHour = New System.Windows.Forms.TextBox()
        Me.lbALAllDay = New System.Windows.Forms.Label()
        Me.lbALAllTime = New System.Windows.Forms.Label()
        Me.gbDUALUse = New System.Windows.Forms.GroupBox()
        Me.pnDuResult = New System.Windows.Forms.Panel()
        Me.btnDuWrite = New System.Windows.Forms.Button()
        Me.btnDuReset = New System.Windows.Forms.Button()
        Me.btnDuReady = New System.Windows.Forms.Button()
        Me.txbDuUseBox = New System.Windows.Forms.TextBox()
        Me.pnDuError = New System.Windows.Forms.Panel()
        Me.txbDuError = New System.Windows.Forms.TextBox()
        Me.lbDuError = New System.Windows.Forms.Label()
        Me.pnDuEye = New System.Windows.Forms.Panel()
        Me.txbDuEye = New System.Windows.Forms.TextBox()
        Me.lbDuEye = New System.Windows.Forms.Label()
        Me.pnDuFace = New System.Windows.Forms.Panel()
        Me.txbDuFace = New System.Windows.Forms.TextBox()
        Me.lbDuFace = New System.Windows.Forms.Label()
        Me.pnDuReady = New System.Windows.Forms.Panel()
        Me.lbDuReadySec = New System.Windows.Forms.Label()
        Me.txbDuReadyDay = New System.Windows.Forms.TextBox()
        Me.txbDuReadySec = New System.Windows.Forms.TextBox()
        Me.lbDuReadyMin = New System.Windows.Forms.Label()
        Me.txbDuReadyMin = New System.Windows.Forms.TextBox()
        Me.lbDuReadyHour = New System.Windows.Forms.Label()
        Me.txbDuReadyHour = New System.Windows.Forms.TextBox()
        Me.lbDuReadyDay = New System.Windows.Forms.Label()
        Me.lbDuReady = New System.Windows.Forms.Label()
        Me.pnDuFull = New System.Windows.Forms.Panel()
        Me.lbDuFullSec = New System.Windows.Forms.Label()
        Me.txbDuFullDay = New System.Windows.Forms.TextBox()
        Me.txbDuFullSec = New System.Windows.Forms.TextBox()
        Me.lbDuFullMin = New System.Windows.Forms.Label()
        Me.txbDuFullMin = New System.Windows.Forms.TextBox()
        Me.lbDuFullHour = New System.Windows.Forms.Label()
        Me.txbDuFullHour = New System.Windows.Forms.TextBox()
        Me.lbDuFullDay = New System.Windows.Forms.Label()
        Me.lbDuFull = New System.Windows.Forms.Label()
        Me.tcMAXUse = New System.Windows.Forms.TabControl()
        Me.tpMAXFULL = New System.Windows.Forms.TabPage()
        Me.pnMxAllFunc = New System.Windows.Forms.Panel()
        Me.btnMxAllReset = New System.Windows.Forms.Button()
        Me.btnMxAllRead = New System.Windows.Forms.Button()
        Me.txbMxAllBox = New System.Windows.Forms.TextBox()
        Me.pnMxAllShot = New System.Windows.Forms.Panel()
        Me.txbMxAllShot = New System.Windows.Forms.TextBox()
        Me.lbMxAllShot = New System.Windows.Forms.Label()
        Me.pnMxAllErr = New System.Windows.Forms.Panel()
        Me.txbMxAllErr = New System.Windows.Forms.TextBox()
        Me.lbMxAllErr = New System.Windows.Forms.Label()
        Me.pnMxAllTime = New System.Windows.Forms.Panel()
        Me.lbMxAllSec = New System.Windows.Forms.Label()
        Me.txbMxAllDay = New System.Windows.Forms.TextBox()
        Me.txbMxAllSec = New System.Windows.Forms.TextBox()
        Me.lbMxAllMin = New System.Windows.Forms.Label()
        Me.txbMxAllMin = New System.Windows.Forms.TextBox()
        Me.lbMxAllHour = New System.Windows.Forms.Label()
        Me.txbMxAllHour = New System.Windows.Forms.TextBox()
        Me.lbMxAllDay = New System.Windows.Forms.Label()
        Me.lbMxAllTime = New System.Windows.Forms.Label()
        Me.tpMXHIFU = New System.Windows.Forms.TabPage()
        Me.pnMxHfResult = New System.Windows.Forms.Panel()
        Me.btnMxHfReset = New System.Windows.Forms.Button()
        Me.btnMxHfRead = New System.Windows.Forms.Button()
        Me.txbMxHfBox = New System.Windows.Forms.TextBox()
        Me.pnMxFcShot = New System.Windows.Forms.Panel()
        Me.txbMxFcShot = New System.Windows.Forms.TextBox()
        Me.lbMxFcShot = New System.Windows.Forms.Label()
        Me.pnMxEyTime = New System.Windows.Forms.Panel()
        Me.lbMxEySec = New System.Windows.Forms.Label()
        Me.txbMxEyDay = New System.Windows.Forms.TextBox()
        Me.txbMxEySec = New System.Windows.Forms.TextBox()
        Me.lbMxEyMin = New System.Windows.Forms.Label()
        Me.txbMxEyMin = New System.Windows.Forms.TextBox()
        Me.lbMxEyHour = New System.Windows.Forms.Label()
        Me.txbMxEyHour = New System.Windows.Forms.TextBox()
        Me.lbMxEyDay = New System.Windows.Forms.Label()
        Me.lbMxEyTime = New System.Windows.Forms.Label()
        Me.pnMxFcTime = New System.Windows.Forms.Panel()
        Me.lbMxFcSec = New System.Windows.Forms.Label()
        Me.txbMxFcDay = New System.Windows.Forms.TextBox()
        Me.txbMxFcSec = New System.Windows.Forms.TextBox()
        Me.lbMxFcMin = New System.Windows.Forms.Label()
        Me.txbMxFcMin = New System.Windows.Forms.TextBox()
        Me.lbMxFcHour = New System.Windows.Forms.Label()
        Me.txbMxFcHour = New System.Windows.Forms.TextBox()
        Me.lbMxFcDay = New System.Windows.Forms.Label()
        Me.lbMxFcTime = New System.Windows.Forms.Label()
        Me.tpMXRF = New System.Windows.Forms.TabPage()
        Me.pnMxEtResult = New System.Windows.Forms.Panel()
        Me.btnMxEtReset = New System.Windows.Forms.Button()
        Me.btnMxEtRead = New System.Windows.Forms.Button()
        Me.txbMxEtBox = New System.Windows.Forms.TextBox()
        Me.pnMxCuTime = New System.Windows.Forms.Panel()
        Me.lbMxCuSec = New System.Windows.Forms.Label()
        Me.txbMxCuDay = New System.Windows.Forms.TextBox()
        Me.txbMxCuSec = New System.Windows.Forms.TextBox()
        Me.lbMxCuMin = New System.Windows.Forms.Label()
        Me.txbMxCuMin = New System.Windows.Forms.TextBox()
        Me.lbMxCuHour = New System.Windows.Forms.Label()
        Me.txbMxCuHour = New System.Windows.Forms.TextBox()
        Me.lbMxCuDay = New System.Windows.Forms.Label()
        Me.lbMxCuTime = New System.Windows.Forms.Label()
        Me.pnMxDuTime = New System.Windows.Forms.Panel()
        Me.lbMxDuSec = New System.Windows.Forms.Label()
        Me.txbMxDuDay = New System.Windows.Forms.TextBox()
        Me.txbMxDuSec = New System.Windows.Forms.TextBox()
        Me.lbMxDuMin = New System.Windows.Forms.Label()
        Me.txbMxDuMin = New System.Windows.Forms.TextBox()
        Me.lbMxDuHour = New System.Windows.Forms.Label()
        Me.txbMxDuHour = New System.Windows.Forms.TextBox()
        Me.lbMxDuDay = New System.Windows.Forms.Label()
        Me.lbMxDuTime = New System.Windows.Forms.Label()
        Me.pnMxTuTime = New System.Windows.Forms.Panel()
        Me.lbMxTuSec = New System.Windows.Forms.Label()
        Me.txbMxTuDay = New System.Windows.Forms.TextBox()
        Me.txbMxTuSec = New System.Windows.Forms.TextBox()
        Me.lbMxTuMin = New System.Windows.Forms.Label()
        Me.txbMxTuMin = New System.Windows.Forms.TextBox()
        Me.lbMxTuHour = New System.Windows.Forms.Label()
        Me.txbMxTuHour = New System.Windows.Forms.TextBox()
        Me.lbMxTuDay = New System.Windows.Forms.Label()
        Me.lbMxTuTime = New System.Windows.Forms.Label()
        Me.gbDevice = New System.Windows.Forms.GroupBox()
        Me.gbDvInfo = New System.Windows.Forms.GroupBox()
        Me.pnDvAgency = New System.Windows.Forms.Panel()
        Me.txbDvAgency = New System.Windows.Forms.TextBox()
        Me.lbDvAgency = New System.Windows.Forms.Label()
        Me.pnDvAbroad = New System.Windows.Forms.Panel()
        Me.txbDvAbroad = New System.Windows.Forms.TextBox()
        Me.lbDvAbroad = New System.Windows.Forms.Label()
        Me.pnDvResult = New System.Windows.Forms.Panel()
        Me.btnDvWrite = New System.Windows.Forms.Button()
        Me.btnDvRead = New System.Windows.Forms.Button()
        Me.txbDvInfoBox = New System.Windows.Forms.TextBox()
        Me.pnDvSerial = New System.Windows.Forms.Panel()
        Me.nudDvSerial = New System.Windows.Forms.NumericUpDown()
        Me.lbDvSerial = New System.Windows.Forms.Label()
        Me.pnDvDate = New System.Windows.Forms.Panel()
        Me.nudDvMonth = New System.Windows.Forms.NumericUpDown()
        Me.nudDvYear = New System.Windows.Forms.NumericUpDown()
        Me.lbDvMonth = New System.Windows.Forms.Label()
        Me.lbDvYear = New System.Windows.Forms.Label()
        Me.lbDvDate = New System.Windows.Forms.Label()
        Me.pnDvCode = New System.Windows.Forms.Panel()
        Me.txbDvCode = New System.Windows.Forms.TextBox()
        Me.lbDvCode = New System.Windows.Forms.Label()
        Me.pnDvNumber = New System.Windows.Forms.Panel()
        Me.txbDvNumber = New System.Windows.Forms.TextBox()
        Me.lbDvNumber = New System.Windows.Forms.Label()
        Me.gbDvAuth = New System.Windows.Forms.GroupBox()
        Me.btnDvAuth = New System.Windows.Forms.Button()
        Me.txbDvAuthBox = New System.Windows.Forms.TextBox()
        Me.btnEnd = New System.Windows.Forms.Button()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.pnDBLoad = New System.Windows.Forms.Panel()
        Me.pnLoadBot = New System.Windows.Forms.Panel()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.gbDBLoad = New System.Windows.Forms.GroupBox()
        Me.gbPDSearch = New System.Windows.Forms.GroupBox()
        Me.txbPDSN = New System.Windows.Forms.TextBox()
        Me.lbPDSN = New System.Windows.Forms.Label()
        Me.txbPDAC = New System.Windows.Forms.TextBox()
        Me.lbPDAC = New System.Windows.Forms.Label()
        Me.txbPDCP = New System.Windows.Forms.TextBox()
        Me.txbPDCC = New System.Windows.Forms.TextBox()
        Me.txbPDMotor = New System.Windows.Forms.TextBox()
        Me.lbPDCC = New System.Windows.Forms.Label()
        Me.txbPDModel = New System.Windows.Forms.TextBox()
        Me.txbPDSC = New System.Windows.Forms.TextBox()
        Me.txbPDSerial = New System.Windows.Forms.TextBox()
        Me.lbPDCP = New System.Windows.Forms.Label()
        Me.lbPDModel = New System.Windows.Forms.Label()
        Me.txbPDType = New System.Windows.Forms.TextBox()
        Me.lbPDSerial = New System.Windows.Forms.Label()
        Me.lbPDType = New System.Windows.Forms.Label()
        Me.lbPDSC = New System.Windows.Forms.Label()
        Me.lbPDMotor = New System.Windows.Forms.Label()
        Me.gbTDSearch = New System.Windows.Forms.GroupBox()
        Me.txbTDSN = New System.Windows.Forms.TextBox()
        Me.lbTDSN = New System.Windows.Forms.Label()
        Me.txbMesDate = New System.Windows.Forms.TextBox()
        Me.lbMesDate = New System.Windows.Forms.Label()
        Me.txbMesFreq = New System.Windows.Forms.TextBox()
        Me.lbMesFreq = New System.Windows.Forms.Label()
        Me.txbMesPw = New System.Windows.Forms.TextBox()
        Me.lbMesPw = New System.Windows.Forms.Label()
        Me.txbMesFreq2 = New System.Windows.Forms.TextBox()
        Me.lbMesFreq2 = New System.Windows.Forms.Label()
        Me.txbMesPw2 = New System.Windows.Forms.TextBox()
        Me.lbMesPw2 = New System.Windows.Forms.Label()
        Me.txbMesFreq3 = New System.Windows.Forms.TextBox()
        Me.lbMesFreq3 = New System.Windows.Forms.Label()
        Me.txbMesPw3 = New System.Windows.Forms.TextBox()
        Me.lbMesPw3 = New System.Windows.Forms.Label()
        Me.pnLoadTop = New System.Windows.Forms.Panel()
        Me.btnLoadNum = New System.Windows.Forms.Button()
        Me.txbLoadNum = New System.Windows.Forms.TextBox()
        Me.lbLoadNum = New System.Windows.Forms.Label()
        Me.gbComport.SuspendLayout()
        Me.pnTop.SuspendLayout()
        Me.gbModelSelect.SuspendLayout()
        Me.gbOpOut.SuspendLayout()
        Me.gbEtcOp.SuspendLayout()
        Me.pnBottom.SuspendLayout()
        Me.gbSetting.SuspendLayout()
        Me.gbMotor.SuspendLayout()
        Me.pnMtResult.SuspendLayout()
        Me.pnMotor.SuspendLayout()
        Me.gbShot.SuspendLayout()
        Me.pnShResult.SuspendLayout()
        Me.pnMaxShot.SuspendLayout()
        Me.pnShot.SuspendLayout()
        Me.gbFwVersion.SuspendLayout()
        Me.pnFwResult.SuspendLayout()
        Me.pnFwVersion.SuspendLayout()
        Me.pnlLDMFreqPwrContainer.SuspendLayout()
        Me.pnLDMFPResult.SuspendLayout()
        Me.gbFreqPwr3.SuspendLayout()
        Me.pnFPResult3.SuspendLayout()
        Me.pnPower3.SuspendLayout()
        Me.pnFreq3.SuspendLayout()
        Me.gbFreqPwr2.SuspendLayout()
        Me.pnFPResult2.SuspendLayout()
        Me.pnPower2.SuspendLayout()
        Me.pnFreq2.SuspendLayout()
        Me.gbFreqPwr.SuspendLayout()
        Me.pnFPResult.SuspendLayout()
        Me.pnPower.SuspendLayout()
        Me.pnFreq.SuspendLayout()
        Me.gbTD.SuspendLayout()
        Me.pnTdResult.SuspendLayout()
        Me.pnTDSerial.SuspendLayout()
        Me.gbArea.SuspendLayout()
        Me.pnArResult.SuspendLayout()
        Me.pnAgency.SuspendLayout()
        Me.pnAbroad.SuspendLayout()
        Me.gbInfo.SuspendLayout()
        Me.pnlIfVersion.SuspendLayout()
        Me.pnIfType.SuspendLayout()
        Me.pnlIfClass.SuspendLayout()
        Me.pnIfColor.SuspendLayout()
        Me.pnIfResult.SuspendLayout()
        Me.pnIfSerial.SuspendLayout()
        CType(Me.nudIfSerial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnIfDate.SuspendLayout()
        CType(Me.nudIfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudIfYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnIfCode.SuspendLayout()
        Me.pnIfNumber.SuspendLayout()
        Me.gbAuth.SuspendLayout()
        Me.gbRunTime.SuspendLayout()
        Me.tcAltoUse.SuspendLayout()
        Me.tpALFunc1.SuspendLayout()
        Me.pnALCsTime.SuspendLayout()
        Me.pnALEtTime.SuspendLayout()
        Me.pnALFtTime.SuspendLayout()
        Me.pnALFuncBox1.SuspendLayout()
        Me.tpALFunc2.SuspendLayout()
        Me.pnALLtTime.SuspendLayout()
        Me.pnALFuncBox2.SuspendLayout()
        Me.pnALBtTime.SuspendLayout()
        Me.tpALTOFull.SuspendLayout()
        Me.pnALAllFunc.SuspendLayout()
        Me.pnALAllErr.SuspendLayout()
        Me.pnALAllTime.SuspendLayout()
        Me.gbDUALUse.SuspendLayout()
        Me.pnDuResult.SuspendLayout()
        Me.pnDuError.SuspendLayout()
        Me.pnDuEye.SuspendLayout()
        Me.pnDuFace.SuspendLayout()
        Me.pnDuReady.SuspendLayout()
        Me.pnDuFull.SuspendLayout()
        Me.tcMAXUse.SuspendLayout()
        Me.tpMAXFULL.SuspendLayout()
        Me.pnMxAllFunc.SuspendLayout()
        Me.pnMxAllShot.SuspendLayout()
        Me.pnMxAllErr.SuspendLayout()
        Me.pnMxAllTime.SuspendLayout()
        Me.tpMXHIFU.SuspendLayout()
        Me.pnMxHfResult.SuspendLayout()
        Me.pnMxFcShot.SuspendLayout()
        Me.pnMxEyTime.SuspendLayout()
        Me.pnMxFcTime.SuspendLayout()
        Me.tpMXRF.SuspendLayout()
        Me.pnMxEtResult.SuspendLayout()
        Me.pnMxCuTime.SuspendLayout()
        Me.pnMxDuTime.SuspendLayout()
        Me.pnMxTuTime.SuspendLayout()
        Me.gbDevice.SuspendLayout()
        Me.gbDvInfo.SuspendLayout()
        Me.pnDvAgency.SuspendLayout()
        Me.pnDvAbroad.SuspendLayout()
        Me.pnDvResult.SuspendLayout()
        Me.pnDvSerial.SuspendLayout()
        CType(Me.nudDvSerial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnDvDate.SuspendLayout()
        CType(Me.nudDvMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDvYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnDvCode.SuspendLayout()
        Me.pnDvNumber.SuspendLayout()
        Me.gbDvAuth.SuspendLayout()
        Me.pnDBLoad.SuspendLayout()
        Me.pnLoadBot.SuspendLayout()
        Me.gbDBLoad.SuspendLayout()
        Me.gbPDSearch.SuspendLayout()
        Me.gbTDSearch.SuspendLayout()
        Me.pnLoadTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbComport
        '
        Me.gbComport.Controls.Add(Me.btnComport)
        Me.gbComport.Controls.Add(Me.cboComport)
        Me.gbComport.Controls.Add(Me.lbComport)
        Me.gbComport.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbComport.Location = New System.Drawing.Point(453, 7)
        Me.gbComport.Name = "gbComport"
        Me.gbComport.Size = New System.Drawing.Size(352, 80)
        Me.gbComport.TabIndex = 1
        Me.gbComport.TabStop = False
        Me.gbComport.Text = "통신설정"
        '
        'btnComport
        '
        Me.btnComport.Location = New System.Drawing.Point(241, 28)
        Me.btnComport.Name = "btnComport"
        Me.btnComport.Size = New System.Drawing.Size(75, 40)
        Me.btnComport.TabIndex = 2
        Me.btnComport.Text = "검색"
        Me.btnComport.UseVisualStyleBackColor = True
        '
        'cboComport
        '
        Me.cboComport.FormattingEnabled = True
        Me.cboComport.Location = New System.Drawing.Point(94, 31)
        Me.cboComport.Name = "cboComport"
        Me.cboComport.Size = New System.Drawing.Size(140, 32)
        Me.cboComport.TabIndex = 1
        '
        'lbComport
        '
        Me.lbComport.AutoSize = True
        Me.lbComport.Location = New System.Drawing.Point(6, 36)
        Me.lbComport.Name = "lbComport"
        Me.lbComport.Size = New System.Drawing.Size(82, 24)
        Me.lbComport.TabIndex = 0
        Me.lbComport.Text = "통신포트"
        '
        'pnTop
        '
        Me.pnTop.Controls.Add(Me.gbModelSelect)
        Me.pnTop.Controls.Add(Me.gbOpOut)
        Me.pnTop.Controls.Add(Me.gbEtcOp)
        Me.pnTop.Controls.Add(Me.gbComport)
        Me.pnTop.Location = New System.Drawing.Point(0, 0)
        Me.pnTop.Name = "pnTop"
        Me.pnTop.Size = New System.Drawing.Size(1223, 90)
        Me.pnTop.TabIndex = 2
        '
        'gbModelSelect
        '
        Me.gbModelSelect.Controls.Add(Me.comboBoxModel)
        Me.gbModelSelect.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbModelSelect.Location = New System.Drawing.Point(10, 8)
        Me.gbModelSelect.Name = "gbModelSelect"
        Me.gbModelSelect.Size = New System.Drawing.Size(437, 76)
        Me.gbModelSelect.TabIndex = 4
        Me.gbModelSelect.TabStop = False
        Me.gbModelSelect.Text = "제품선택"
        '
        'comboBoxModel
        '
        Me.comboBoxModel.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.comboBoxModel.FormattingEnabled = True
        Me.comboBoxModel.Location = New System.Drawing.Point(93, 28)
        Me.comboBoxModel.Name = "comboBoxModel"
        Me.comboBoxModel.Size = New System.Drawing.Size(297, 32)
        Me.comboBoxModel.TabIndex = 94
        Me.comboBoxModel.Text = "Select!"
        '
        'gbOpOut
        '
        Me.gbOpOut.Controls.Add(Me.rdbUseTime)
        Me.gbOpOut.Controls.Add(Me.rdbDev)
        Me.gbOpOut.Font = New System.Drawing.Font("함초롬바탕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbOpOut.Location = New System.Drawing.Point(941, 5)
        Me.gbOpOut.Name = "gbOpOut"
        Me.gbOpOut.Size = New System.Drawing.Size(269, 80)
        Me.gbOpOut.TabIndex = 2
        Me.gbOpOut.TabStop = False
        Me.gbOpOut.Text = "설정 종류"
        '
        'rdbUseTime
        '
        Me.rdbUseTime.AutoSize = True
        Me.rdbUseTime.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.rdbUseTime.Location = New System.Drawing.Point(23, 35)
        Me.rdbUseTime.Name = "rdbUseTime"
        Me.rdbUseTime.Size = New System.Drawing.Size(106, 28)
        Me.rdbUseTime.TabIndex = 1
        Me.rdbUseTime.TabStop = True
        Me.rdbUseTime.Text = "사용 정보"
        Me.rdbUseTime.UseVisualStyleBackColor = True
        '
        'rdbDev
        '
        Me.rdbDev.AutoSize = True
        Me.rdbDev.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.rdbDev.Location = New System.Drawing.Point(143, 36)
        Me.rdbDev.Name = "rdbDev"
        Me.rdbDev.Size = New System.Drawing.Size(106, 28)
        Me.rdbDev.TabIndex = 0
        Me.rdbDev.TabStop = True
        Me.rdbDev.Text = "본체 정보"
        Me.rdbDev.UseVisualStyleBackColor = True
        '
        'gbEtcOp
        '
        Me.gbEtcOp.Controls.Add(Me.ckbDBUse)
        Me.gbEtcOp.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbEtcOp.Location = New System.Drawing.Point(811, 5)
        Me.gbEtcOp.Name = "gbEtcOp"
        Me.gbEtcOp.Size = New System.Drawing.Size(125, 80)
        Me.gbEtcOp.TabIndex = 2
        Me.gbEtcOp.TabStop = False
        Me.gbEtcOp.Text = "기타설정"
        '
        'ckbDBUse
        '
        Me.ckbDBUse.AutoSize = True
        Me.ckbDBUse.Location = New System.Drawing.Point(20, 35)
        Me.ckbDBUse.Name = "ckbDBUse"
        Me.ckbDBUse.Size = New System.Drawing.Size(97, 28)
        Me.ckbDBUse.TabIndex = 0
        Me.ckbDBUse.Text = "DB 사용"
        Me.ckbDBUse.UseVisualStyleBackColor = True
        '
        'pnBottom
        '
        Me.pnBottom.Controls.Add(Me.btnwrite)
        Me.pnBottom.Controls.Add(Me.gbSetting)
        Me.pnBottom.Controls.Add(Me.gbRunTime)
        Me.pnBottom.Controls.Add(Me.gbDevice)
        Me.pnBottom.Location = New System.Drawing.Point(0, 90)
        Me.pnBottom.Name = "pnBottom"
        Me.pnBottom.Size = New System.Drawing.Size(1223, 872)
        Me.pnBottom.TabIndex = 3
        '
        'btnwrite
        '
        Me.btnwrite.Font = New System.Drawing.Font("함초롬바탕", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnwrite.Location = New System.Drawing.Point(816, 516)
        Me.btnwrite.Name = "btnwrite"
        Me.btnwrite.Size = New System.Drawing.Size(394, 145)
        Me.btnwrite.TabIndex = 2
        Me.btnwrite.Text = "전체 읽기"
        Me.btnwrite.UseVisualStyleBackColor = True
        '
        'gbSetting
        '
        Me.gbSetting.Controls.Add(Me.gbMotor)
        Me.gbSetting.Controls.Add(Me.gbShot)
        Me.gbSetting.Controls.Add(Me.gbFwVersion)
        Me.gbSetting.Controls.Add(Me.pnlLDMFreqPwrContainer)
        Me.gbSetting.Controls.Add(Me.gbFreqPwr3)
        Me.gbSetting.Controls.Add(Me.gbFreqPwr2)
        Me.gbSetting.Controls.Add(Me.gbFreqPwr)
        Me.gbSetting.Controls.Add(Me.gbTD)
        Me.gbSetting.Controls.Add(Me.gbArea)
        Me.gbSetting.Controls.Add(Me.gbInfo)
        Me.gbSetting.Controls.Add(Me.gbAuth)
        Me.gbSetting.Font = New System.Drawing.Font("함초롬바탕", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbSetting.Location = New System.Drawing.Point(10, 5)
        Me.gbSetting.Name = "gbSetting"
        Me.gbSetting.Size = New System.Drawing.Size(795, 860)
        Me.gbSetting.TabIndex = 0
        Me.gbSetting.TabStop = False
        Me.gbSetting.Text = "카트리지 설정"
        '
        'gbMotor
        '
        Me.gbMotor.Controls.Add(Me.pnMtResult)
        Me.gbMotor.Controls.Add(Me.pnMotor)
        Me.gbMotor.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbMotor.ForeColor = System.Drawing.Color.Black
        Me.gbMotor.Location = New System.Drawing.Point(400, 340)
        Me.gbMotor.Name = "gbMotor"
        Me.gbMotor.Size = New System.Drawing.Size(380, 130)
        Me.gbMotor.TabIndex = 58
        Me.gbMotor.TabStop = False
        Me.gbMotor.Text = "TD 모터 설정"
        '
        'pnMtResult
        '
        Me.pnMtResult.Controls.Add(Me.btnMtWrite)
        Me.pnMtResult.Controls.Add(Me.btnMtRead)
        Me.pnMtResult.Controls.Add(Me.txbMtBox)
        Me.pnMtResult.Location = New System.Drawing.Point(10, 70)
        Me.pnMtResult.Name = "pnMtResult"
        Me.pnMtResult.Size = New System.Drawing.Size(360, 50)
        Me.pnMtResult.TabIndex = 47
        '
        'btnMtWrite
        '
        Me.btnMtWrite.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMtWrite.Location = New System.Drawing.Point(250, 5)
        Me.btnMtWrite.Name = "btnMtWrite"
        Me.btnMtWrite.Size = New System.Drawing.Size(105, 40)
        Me.btnMtWrite.TabIndex = 47
        Me.btnMtWrite.Text = "쓰기"
        Me.btnMtWrite.UseVisualStyleBackColor = True
        '
        'btnMtRead
        '
        Me.btnMtRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMtRead.Location = New System.Drawing.Point(145, 5)
        Me.btnMtRead.Name = "btnMtRead"
        Me.btnMtRead.Size = New System.Drawing.Size(105, 40)
        Me.btnMtRead.TabIndex = 46
        Me.btnMtRead.Text = "읽기"
        Me.btnMtRead.UseVisualStyleBackColor = True
        '
        'txbMtBox
        '
        Me.txbMtBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbMtBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMtBox.ForeColor = System.Drawing.Color.White
        Me.txbMtBox.Location = New System.Drawing.Point(10, 12)
        Me.txbMtBox.Name = "txbMtBox"
        Me.txbMtBox.Size = New System.Drawing.Size(130, 29)
        Me.txbMtBox.TabIndex = 45
        Me.txbMtBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbMtBox.Visible = False
        '
        'pnMotor
        '
        Me.pnMotor.Controls.Add(Me.txbMotor)
        Me.pnMotor.Controls.Add(Me.lbMotor)
        Me.pnMotor.Location = New System.Drawing.Point(10, 30)
        Me.pnMotor.Name = "pnMotor"
        Me.pnMotor.Size = New System.Drawing.Size(360, 40)
        Me.pnMotor.TabIndex = 45
        '
        'txbMotor
        '
        Me.txbMotor.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMotor.Location = New System.Drawing.Point(145, 5)
        Me.txbMotor.Name = "txbMotor"
        Me.txbMotor.Size = New System.Drawing.Size(205, 32)
        Me.txbMotor.TabIndex = 1
        '
        'lbMotor
        '
        Me.lbMotor.AutoSize = True
        Me.lbMotor.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMotor.Location = New System.Drawing.Point(23, 7)
        Me.lbMotor.Name = "lbMotor"
        Me.lbMotor.Size = New System.Drawing.Size(82, 24)
        Me.lbMotor.TabIndex = 0
        Me.lbMotor.Text = "모터이동"
        '
        'gbShot
        '
        Me.gbShot.Controls.Add(Me.pnShResult)
        Me.gbShot.Controls.Add(Me.pnMaxShot)
        Me.gbShot.Controls.Add(Me.pnShot)
        Me.gbShot.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbShot.ForeColor = System.Drawing.Color.Black
        Me.gbShot.Location = New System.Drawing.Point(400, 475)
        Me.gbShot.Name = "gbShot"
        Me.gbShot.Size = New System.Drawing.Size(380, 170)
        Me.gbShot.TabIndex = 57
        Me.gbShot.TabStop = False
        Me.gbShot.Text = "Shot Count 설정"
        '
        'pnShResult
        '
        Me.pnShResult.Controls.Add(Me.btnShWrite)
        Me.pnShResult.Controls.Add(Me.btnShRead)
        Me.pnShResult.Controls.Add(Me.txbShotBox)
        Me.pnShResult.Location = New System.Drawing.Point(10, 110)
        Me.pnShResult.Name = "pnShResult"
        Me.pnShResult.Size = New System.Drawing.Size(360, 50)
        Me.pnShResult.TabIndex = 47
        '
        'btnShWrite
        '
        Me.btnShWrite.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnShWrite.Location = New System.Drawing.Point(250, 5)
        Me.btnShWrite.Name = "btnShWrite"
        Me.btnShWrite.Size = New System.Drawing.Size(105, 40)
        Me.btnShWrite.TabIndex = 47
        Me.btnShWrite.Text = "쓰기"
        Me.btnShWrite.UseVisualStyleBackColor = True
        '
        'btnShRead
        '
        Me.btnShRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnShRead.Location = New System.Drawing.Point(145, 5)
        Me.btnShRead.Name = "btnShRead"
        Me.btnShRead.Size = New System.Drawing.Size(105, 40)
        Me.btnShRead.TabIndex = 46
        Me.btnShRead.Text = "읽기"
        Me.btnShRead.UseVisualStyleBackColor = True
        '
        'txbShotBox
        '
        Me.txbShotBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbShotBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbShotBox.ForeColor = System.Drawing.Color.White
        Me.txbShotBox.Location = New System.Drawing.Point(10, 12)
        Me.txbShotBox.Name = "txbShotBox"
        Me.txbShotBox.Size = New System.Drawing.Size(130, 29)
        Me.txbShotBox.TabIndex = 45
        Me.txbShotBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbShotBox.Visible = False
        '
        'pnMaxShot
        '
        Me.pnMaxShot.Controls.Add(Me.txbMaxShot)
        Me.pnMaxShot.Controls.Add(Me.lbMaxShot)
        Me.pnMaxShot.Location = New System.Drawing.Point(10, 70)
        Me.pnMaxShot.Name = "pnMaxShot"
        Me.pnMaxShot.Size = New System.Drawing.Size(360, 40)
        Me.pnMaxShot.TabIndex = 46
        '
        'txbMaxShot
        '
        Me.txbMaxShot.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbMaxShot.Location = New System.Drawing.Point(145, 5)
        Me.txbMaxShot.Name = "txbMaxShot"
        Me.txbMaxShot.Size = New System.Drawing.Size(205, 32)
        Me.txbMaxShot.TabIndex = 1
        '
        'lbMaxShot
        '
        Me.lbMaxShot.AutoSize = True
        Me.lbMaxShot.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMaxShot.Location = New System.Drawing.Point(23, 7)
        Me.lbMaxShot.Name = "lbMaxShot"
        Me.lbMaxShot.Size = New System.Drawing.Size(82, 24)
        Me.lbMaxShot.TabIndex = 0
        Me.lbMaxShot.Text = "전체샷수"
        '
        'pnShot
        '
        Me.pnShot.Controls.Add(Me.txbShot)
        Me.pnShot.Controls.Add(Me.lbShot)
        Me.pnShot.Location = New System.Drawing.Point(10, 30)
        Me.pnShot.Name = "pnShot"
        Me.pnShot.Size = New System.Drawing.Size(360, 40)
        Me.pnShot.TabIndex = 45
        '
        'txbShot
        '
        Me.txbShot.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbShot.Location = New System.Drawing.Point(145, 5)
        Me.txbShot.Name = "txbShot"
        Me.txbShot.Size = New System.Drawing.Size(205, 32)
        Me.txbShot.TabIndex = 1
        '
        'lbShot
        '
        Me.lbShot.AutoSize = True
        Me.lbShot.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbShot.Location = New System.Drawing.Point(23, 7)
        Me.lbShot.Name = "lbShot"
        Me.lbShot.Size = New System.Drawing.Size(82, 24)
        Me.lbShot.TabIndex = 0
        Me.lbShot.Text = "남은샷수"
        '
        'gbFwVersion
        '
        Me.gbFwVersion.Controls.Add(Me.pnFwResult)
        Me.gbFwVersion.Controls.Add(Me.pnFwVersion)
        Me.gbFwVersion.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbFwVersion.ForeColor = System.Drawing.Color.Black
        Me.gbFwVersion.Location = New System.Drawing.Point(400, 650)
        Me.gbFwVersion.Name = "gbFwVersion"
        Me.gbFwVersion.Size = New System.Drawing.Size(380, 130)
        Me.gbFwVersion.TabIndex = 58
        Me.gbFwVersion.TabStop = False
        Me.gbFwVersion.Text = "펌웨어 버전 설정"
        Me.gbFwVersion.Visible = False
        '
        'pnFwResult
        '
        Me.pnFwResult.Controls.Add(Me.btnFwWrite)
        Me.pnFwResult.Controls.Add(Me.btnFwRead)
        Me.pnFwResult.Controls.Add(Me.txbFwBox)
        Me.pnFwResult.Location = New System.Drawing.Point(10, 70)
        Me.pnFwResult.Name = "pnFwResult"
        Me.pnFwResult.Size = New System.Drawing.Size(360, 50)
        Me.pnFwResult.TabIndex = 47
        '
        'btnFwWrite
        '
        Me.btnFwWrite.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnFwWrite.Location = New System.Drawing.Point(250, 5)
        Me.btnFwWrite.Name = "btnFwWrite"
        Me.btnFwWrite.Size = New System.Drawing.Size(105, 40)
        Me.btnFwWrite.TabIndex = 47
        Me.btnFwWrite.Text = "쓰기"
        Me.btnFwWrite.UseVisualStyleBackColor = True
        '
        'btnFwRead
        '
        Me.btnFwRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnFwRead.Location = New System.Drawing.Point(145, 5)
        Me.btnFwRead.Name = "btnFwRead"
        Me.btnFwRead.Size = New System.Drawing.Size(105, 40)
        Me.btnFwRead.TabIndex = 46
        Me.btnFwRead.Text = "읽기"
        Me.btnFwRead.UseVisualStyleBackColor = True
        '
        'txbFwBox
        '
        Me.txbFwBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbFwBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbFwBox.ForeColor = System.Drawing.Color.White
        Me.txbFwBox.Location = New System.Drawing.Point(10, 12)
        Me.txbFwBox.Name = "txbFwBox"
        Me.txbFwBox.Size = New System.Drawing.Size(130, 29)
        Me.txbFwBox.TabIndex = 45
        Me.txbFwBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbFwBox.Visible = False
        '
        'pnFwVersion
        '
        Me.pnFwVersion.Controls.Add(Me.txbFwVersion)
        Me.pnFwVersion.Controls.Add(Me.lbFwVersion)
        Me.pnFwVersion.Location = New System.Drawing.Point(10, 30)
        Me.pnFwVersion.Name = "pnFwVersion"
        Me.pnFwVersion.Size = New System.Drawing.Size(360, 40)
        Me.pnFwVersion.TabIndex = 45
        '
        'txbFwVersion
        '
        Me.txbFwVersion.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbFwVersion.Location = New System.Drawing.Point(145, 5)
        Me.txbFwVersion.Name = "txbFwVersion"
        Me.txbFwVersion.Size = New System.Drawing.Size(205, 32)
        Me.txbFwVersion.TabIndex = 1
        Me.txbFwVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbFwVersion
        '
        Me.lbFwVersion.AutoSize = True
        Me.lbFwVersion.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbFwVersion.Location = New System.Drawing.Point(23, 7)
        Me.lbFwVersion.Name = "lbFwVersion"
        Me.lbFwVersion.Size = New System.Drawing.Size(113, 24)
        Me.lbFwVersion.TabIndex = 0
        Me.lbFwVersion.Text = "펌웨어 버전"
        '
        'pnlLDMFreqPwrContainer
        '
        Me.pnlLDMFreqPwrContainer.Controls.Add(Me.pnLDMFPResult)
        Me.pnlLDMFreqPwrContainer.Location = New System.Drawing.Point(400, 170)
        Me.pnlLDMFreqPwrContainer.Name = "pnlLDMFreqPwrContainer"
        Me.pnlLDMFreqPwrContainer.Size = New System.Drawing.Size(380, 560)
        Me.pnlLDMFreqPwrContainer.TabIndex = 61
        Me.pnlLDMFreqPwrContainer.Visible = False
        '
        'pnLDMFPResult
        '
        Me.pnLDMFPResult.Controls.Add(Me.btnLDMFPWrite)
        Me.pnLDMFPResult.Controls.Add(Me.btnLDMFPRead)
        Me.pnLDMFPResult.Controls.Add(Me.txbLDMFPBox)
        Me.pnLDMFPResult.Location = New System.Drawing.Point(10, 525)
        Me.pnLDMFPResult.Name = "pnLDMFPResult"
        Me.pnLDMFPResult.Size = New System.Drawing.Size(360, 50)
        Me.pnLDMFPResult.TabIndex = 0
        '
        'btnLDMFPWrite
        '
        Me.btnLDMFPWrite.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnLDMFPWrite.Location = New System.Drawing.Point(250, 5)
        Me.btnLDMFPWrite.Name = "btnLDMFPWrite"
        Me.btnLDMFPWrite.Size = New System.Drawing.Size(105, 40)
        Me.btnLDMFPWrite.TabIndex = 47
        Me.btnLDMFPWrite.Text = "쓰기"
        Me.btnLDMFPWrite.UseVisualStyleBackColor = True
        '
        'btnLDMFPRead
        '
        Me.btnLDMFPRead.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnLDMFPRead.Location = New System.Drawing.Point(145, 5)
        Me.btnLDMFPRead.Name = "btnLDMFPRead"
        Me.btnLDMFPRead.Size = New System.Drawing.Size(105, 40)
        Me.btnLDMFPRead.TabIndex = 46
        Me.btnLDMFPRead.Text = "읽기"
        Me.btnLDMFPRead.UseVisualStyleBackColor = True
        '
        'txbLDMFPBox
        '
        Me.txbLDMFPBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbLDMFPBox.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbLDMFPBox.ForeColor = System.Drawing.Color.White
        Me.txbLDMFPBox.Location = New System.Drawing.Point(10, 12)
        Me.txbLDMFPBox.Name = "txbLDMFPBox"
        Me.txbLDMFPBox.Size = New System.Drawing.Size(130, 29)
        Me.txbLDMFPBox.TabIndex = 45
        Me.txbLDMFPBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbLDMFPBox.Visible = False
        '
        'gbFreqPwr3
        '
        Me.gbFreqPwr3.Controls.Add(Me.pnFPResult3)
        Me.gbFreqPwr3.Controls.Add(Me.pnPower3)
        Me.gbFreqPwr3.Controls.Add(Me.pnFreq3)
        Me.gbFreqPwr3.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbFreqPwr3.ForeColor = System.Drawing.Color.Black
        Me.gbFreqPwr3.Location = New System.Drawing.Point(400, 385)
        Me.gbFreqPwr3.Name = "gbFreqPwr3"
        Me.gbFreqPwr3.Size = New System.Drawing.Size(380, 170)
        Me.gbFreqPwr3.TabIndex = 60
        Me.gbFreqPwr3.TabStop = False
        Me.gbFreqPwr3.Text = "주파수 및 파워 설정 3"
        Me.gbFreqPwr3.Visible = False
        '
        'pnFPResult3
        '
        Me.pnFPResult3.Controls.Add(Me.btnFPWrite3)
        Me.pnFPResult3.Controls.Add(Me.btnFPRead3)
        Me.pnFPResult3.Controls.Add(Me.txbFPBox3)
        Me.pnFPResult3.Location = New System.Drawing.Point(10, 110)
        Me.pnFPResult3.Name = "pnFPResult3"
        Me.pnFPResult3.Size = New System.Drawing.Size(360, 50)
        Me.pnFPResult3.TabIndex = 47
        '
        'btnFPWrite3
        '
        Me.btnFPWrite3.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnFPWrite3.Location = New System.Drawing.Point(250, 5)
        Me.btnFPWrite3.Name = "btnFPWrite3"
        Me.btnFPWrite3.Size = New System.Drawing.Size(105, 40)
        Me.btnFPWrite3.TabIndex = 47
        Me.btnFPWrite3.Text = "쓰기"
        Me.btnFPWrite3.UseVisualStyleBackColor = True
        '
        'btnFPRead3
        '
        Me.btnFPRead3.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnFPRead3.Location = New System.Drawing.Point(145, 5)
        Me.btnFPRead3.Name = "btnFPRead3"
        Me.btnFPRead3.Size = New System.Drawing.Size(105, 40)
        Me.btnFPRead3.TabIndex = 46
        Me.btnFPRead3.Text = "읽기"
        Me.btnFPRead3.UseVisualStyleBackColor = True
        '
        'txbFPBox3
        '
        Me.txbFPBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txbFPBox3.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbFPBox3.ForeColor = System.Drawing.Color.White
        Me.txbFPBox3.Location = New System.Drawing.Point(10, 12)
        Me.txbFPBox3.Name = "txbFPBox3"
        Me.txbFPBox3.Size = New System.Drawing.Size(130, 29)
        Me.txbFPBox3.TabIndex = 45
        Me.txbFPBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbFPBox3.Visible = False
        '
        'pnPower3
        '
        Me.pnPower3.Controls.Add(Me.txbPower3)
        Me.pnPower3.Controls.Add(Me.lbPower3)
        Me.pnPower3.Location = New System.Drawing.Point(10, 70)
        Me.pnPower3.Name = "pnPower3"
        Me.pnPower3.Size = New System.Drawing.Size(360, 40)
        Me.pnPower3.TabIndex = 46
        '
        'txbPower3
        '
        Me.txbPower3.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbPower3.Location = New System.Drawing.Point(145, 5)
        Me.txbPower3.Name = "txbPower3"
        Me.txbPower3.Size = New System.Drawing.Size(205, 32)
        Me.txbPower3.TabIndex = 1
        Me.txbPower3.Text = CStr(0)
        Me.txbPower3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbPower3
        '
        Me.lbPower3.AutoSize = True
        Me.lbPower3.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbPower3.Location = New System.Drawing.Point(59, 7)
        Me.lbPower3.Name = "lbPower3"
        Me.lbPower3.Size = New System.Drawing.Size(46, 24)
        Me.lbPower3.TabIndex = 0
        Me.lbPower3.Text = "파워"
        '
        'pnFreq3
        '
        Me.pnFreq3.Controls.Add(Me.txbFreq3)
        Me.pnFreq3.Controls.Add(Me.lbFreq3)
        Me.pnFreq3.Location = New System.Drawing.Point(10, 30)
        Me.pnFreq3.Name = "pnFreq3"
        Me.pnFreq3.Size = New System.Drawing.Size(360, 40)
        Me.pnFreq3.TabIndex = 45
        '
        'pnPower3
        '
        Me.pnPower3.Controls.Add(Me.txbPower3)
        Me.pnPower3.Controls.Add(Me.lbPower3)
        Me.pnPower3.Location = New System.Drawing.Point(10, 70)
        Me.pnPower3.Name = "pnPower3"
        Me.pnPower3.Size = New System.Drawing.Size(360, 40)
        Me.pnPower3.TabIndex = 46
        '
        'txbPower3
        '
        Me.txbPower3.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbPower3.Location = New System.Drawing.Point(145, 5)
        Me.txbPower3.Name = "txbPower3"
        Me.txbPower3.Size = New System.Drawing.Size(205, 32)
        Me.txbPower3.TabIndex = 1
        Me.txbPower3.Text = CStr(0)
        Me.txbPower3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbPower3
        '
        Me.lbPower3.AutoSize = True
        Me.lbPower3.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbPower3.Location = New System.Drawing.Point(59, 7)
        Me.lbPower3.Name = "lbPower3"
        Me.lbPower3.Size = New System.Drawing.Size(46, 24)
        Me.lbPower3.TabIndex = 0
        Me.lbPower3.Text = "파워"
        '
        'pnFreq3
        '
        Me.pnFreq3.Controls.Add(Me.txbFreq3)
        Me.pnFreq3.Controls.Add(Me.lbFreq3)
        Me.pnFreq3.Location = New System.Drawing.Point(10, 30)
        Me.pnFreq3.Name = "pnFreq3"
        Me.pnFreq3.Size = New System.Drawing.Size(360, 40)
        Me.pnFreq3.TabIndex = 45
        '
        'txbFreq3
        '
        Me.txbFreq3.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbFreq3.Location = New System.Drawing.Point(145, 5)
        Me.txbFreq3.Name = "txbFreq3"
        Me.txbFreq3.Size = New System.Drawing.Size(205, 32)
        Me.txbFreq3.TabIndex = 1
        Me.txbFreq3.Text = CStr(7000)
        Me.txbFreq3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbFreq3
        '
        Me.lbFreq3.AutoSize = True
        Me.lbFreq3.Font = New System.Drawing.Font("함초롬바탕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbFreq3.Location = New System.Drawing.Point(41, 7)
        Me.lbFreq3.Name = "lbFreq3"
        Me.lbFreq3.Size = New System.Drawing.Size(64, 24)
        Me.lbFreq3.TabIndex = 0
        Me.lbFreq3.Text = "주파수"
        '
        'gbFreqPwr2
        '
        Me.gbFreqPwr2.Controls.Add(Me.pnFPResult2)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()

    End Sub
End Class
