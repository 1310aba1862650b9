Partial Class frmTEMPerHUM16
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"B00", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"B01", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"B02", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"B03", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"B04", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"B05", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"B06", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"B07", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"A00", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"A01", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"A02", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"A03", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"A04", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"A05", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"A06", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"A07", "--", "--", "--", "--", "--", "--", "--", "--", ""}, -1)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTEMPerHUM16))
        Me.SP = New System.IO.Ports.SerialPort(Me.components)
        Me.TimerReadTemperatrue = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabRealData = New System.Windows.Forms.TabPage
        Me.plMain = New System.Windows.Forms.Panel
        Me.plMLeft = New System.Windows.Forms.Panel
        Me.gboxReadControl = New System.Windows.Forms.GroupBox
        Me.rabStopRead = New System.Windows.Forms.RadioButton
        Me.rabRead = New System.Windows.Forms.RadioButton
        Me.labInfo = New System.Windows.Forms.Label
        Me.gboxCOMport = New System.Windows.Forms.GroupBox
        Me.cboCOMPort = New System.Windows.Forms.ComboBox
        Me.plMDown = New System.Windows.Forms.Panel
        Me.gboxB = New System.Windows.Forms.GroupBox
        Me.labBHUMavg = New System.Windows.Forms.Label
        Me.labBHUMmin = New System.Windows.Forms.Label
        Me.labBHUMmax = New System.Windows.Forms.Label
        Me.labBHUMhum = New System.Windows.Forms.Label
        Me.txtBNickname = New System.Windows.Forms.TextBox
        Me.txtBAvg = New System.Windows.Forms.TextBox
        Me.txtBMin = New System.Windows.Forms.TextBox
        Me.labBNickname = New System.Windows.Forms.Label
        Me.txtBMax = New System.Windows.Forms.TextBox
        Me.labBAvg = New System.Windows.Forms.Label
        Me.txtBTemp = New System.Windows.Forms.TextBox
        Me.labBMin = New System.Windows.Forms.Label
        Me.txtBHUMavg = New System.Windows.Forms.TextBox
        Me.txtBHUMmin = New System.Windows.Forms.TextBox
        Me.txtBHUMmax = New System.Windows.Forms.TextBox
        Me.txtBHUMhum = New System.Windows.Forms.TextBox
        Me.txtBNO = New System.Windows.Forms.TextBox
        Me.labBMax = New System.Windows.Forms.Label
        Me.labBTemp = New System.Windows.Forms.Label
        Me.labBNO = New System.Windows.Forms.Label
        Me.lvwB = New System.Windows.Forms.ListView
        Me.BNO = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.BTemperatrue = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.BMax = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.BMin = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.BAvg = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.BCustomAddress = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.BHUMhum = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.BHUMmax = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.BHUMmin = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.plMUp = New System.Windows.Forms.Panel
        Me.gboxA = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.labHUMmin = New System.Windows.Forms.Label
        Me.labAHUMmax = New System.Windows.Forms.Label
        Me.labAHUMhum = New System.Windows.Forms.Label
        Me.txtANickname = New System.Windows.Forms.TextBox
        Me.txtAAvg = New System.Windows.Forms.TextBox
        Me.txtAMin = New System.Windows.Forms.TextBox
        Me.labANickname = New System.Windows.Forms.Label
        Me.txtAMax = New System.Windows.Forms.TextBox
        Me.labAAvg = New System.Windows.Forms.Label
        Me.txtATemp = New System.Windows.Forms.TextBox
        Me.labAMin = New System.Windows.Forms.Label
        Me.txtAHUMmin = New System.Windows.Forms.TextBox
        Me.txtAHUMavg = New System.Windows.Forms.TextBox
        Me.txtAHUMmax = New System.Windows.Forms.TextBox
        Me.txtAHUMhum = New System.Windows.Forms.TextBox
        Me.txtANO = New System.Windows.Forms.TextBox
        Me.labAMax = New System.Windows.Forms.Label
        Me.labATemp = New System.Windows.Forms.Label
        Me.labANO = New System.Windows.Forms.Label
        Me.lvwA = New System.Windows.Forms.ListView
        Me.ANO = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ATemp = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.AMax = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.AMin = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.AAvg = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.AHUMhum = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.AHUMmax = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.AHUMmin = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.AHUMavg = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ACustomAddress = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.tabCurve = New System.Windows.Forms.TabPage
        Me.plCMain = New System.Windows.Forms.Panel
        Me.plCMDown = New System.Windows.Forms.Panel
        Me.plCMDRight = New System.Windows.Forms.Panel
        Me.AxTChartB = New AxTeeChart.AxTChart
        Me.AxTCCmdB = New AxTeeChart.AxTeeCommander
        Me.plCMDLeft = New System.Windows.Forms.Panel
        Me.labBCurveHUM = New System.Windows.Forms.Label
        Me.labBCurveTEMP = New System.Windows.Forms.Label
        Me.btnBClear = New System.Windows.Forms.Button
        Me.chbB08Hum = New System.Windows.Forms.CheckBox
        Me.chbB08 = New System.Windows.Forms.CheckBox
        Me.chbB07Hum = New System.Windows.Forms.CheckBox
        Me.chbB07 = New System.Windows.Forms.CheckBox
        Me.chbB01Hum = New System.Windows.Forms.CheckBox
        Me.chbB06Hum = New System.Windows.Forms.CheckBox
        Me.chbB01 = New System.Windows.Forms.CheckBox
        Me.chbB02Hum = New System.Windows.Forms.CheckBox
        Me.chbB06 = New System.Windows.Forms.CheckBox
        Me.chbB05Hum = New System.Windows.Forms.CheckBox
        Me.chbB02 = New System.Windows.Forms.CheckBox
        Me.chbB03Hum = New System.Windows.Forms.CheckBox
        Me.chbB05 = New System.Windows.Forms.CheckBox
        Me.chbB04Hum = New System.Windows.Forms.CheckBox
        Me.chbB03 = New System.Windows.Forms.CheckBox
        Me.chbB04 = New System.Windows.Forms.CheckBox
        Me.plCMUp = New System.Windows.Forms.Panel
        Me.plCMURight = New System.Windows.Forms.Panel
        Me.AxTChartA = New AxTeeChart.AxTChart
        Me.AxTCmdA = New AxTeeChart.AxTeeCommander
        Me.plCMULeft = New System.Windows.Forms.Panel
        Me.labACurveHUM = New System.Windows.Forms.Label
        Me.labACurveTEMP = New System.Windows.Forms.Label
        Me.btnAclear = New System.Windows.Forms.Button
        Me.chbA08Hum = New System.Windows.Forms.CheckBox
        Me.chbA08 = New System.Windows.Forms.CheckBox
        Me.chbA07Hum = New System.Windows.Forms.CheckBox
        Me.chbA07 = New System.Windows.Forms.CheckBox
        Me.chbA06Hum = New System.Windows.Forms.CheckBox
        Me.chbA06 = New System.Windows.Forms.CheckBox
        Me.chbA05Hum = New System.Windows.Forms.CheckBox
        Me.chbA05 = New System.Windows.Forms.CheckBox
        Me.chbA04Hum = New System.Windows.Forms.CheckBox
        Me.chbA04 = New System.Windows.Forms.CheckBox
        Me.chbA03Hum = New System.Windows.Forms.CheckBox
        Me.chbA03 = New System.Windows.Forms.CheckBox
        Me.chbA02Hum = New System.Windows.Forms.CheckBox
        Me.chbA02 = New System.Windows.Forms.CheckBox
        Me.chbA01Hum = New System.Windows.Forms.CheckBox
        Me.chbA01 = New System.Windows.Forms.CheckBox
        Me.tabSetting = New System.Windows.Forms.TabPage
        Me.plSMain = New System.Windows.Forms.Panel
        Me.plSDown = New System.Windows.Forms.Panel
        Me.gboxErrorCompensation = New System.Windows.Forms.GroupBox
        Me.gboxBCompensation = New System.Windows.Forms.GroupBox
        Me.btnBErrorSave = New System.Windows.Forms.Button
        Me.txtBErroCA08 = New System.Windows.Forms.TextBox
        Me.txtBErroCA04 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtBErroCA01 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtBErroCA07 = New System.Windows.Forms.TextBox
        Me.txtBErroCA05 = New System.Windows.Forms.TextBox
        Me.txtBErroCA03 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtBErroCA02 = New System.Windows.Forms.TextBox
        Me.txtBErroCA06 = New System.Windows.Forms.TextBox
        Me.gboxACompensation = New System.Windows.Forms.GroupBox
        Me.btnAErrorCSave = New System.Windows.Forms.Button
        Me.txtAErroCA08 = New System.Windows.Forms.TextBox
        Me.txtAErroCA04 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtAErroCA07 = New System.Windows.Forms.TextBox
        Me.txtAErroCA03 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtAErroCA06 = New System.Windows.Forms.TextBox
        Me.txtAErroCA02 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtAErroCA05 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtAErroCA01 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.plSUp = New System.Windows.Forms.Panel
        Me.gboxLanguageSetting = New System.Windows.Forms.GroupBox
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.gboxUnit = New System.Windows.Forms.GroupBox
        Me.rabUnitF = New System.Windows.Forms.RadioButton
        Me.rabUnitC = New System.Windows.Forms.RadioButton
        Me.gboxRecord = New System.Windows.Forms.GroupBox
        Me.gboxSaveInterval = New System.Windows.Forms.GroupBox
        Me.numRecordInterval = New System.Windows.Forms.NumericUpDown
        Me.labRecordInterval = New System.Windows.Forms.Label
        Me.gboxRecordPath = New System.Windows.Forms.GroupBox
        Me.txtSaveDirectory = New System.Windows.Forms.TextBox
        Me.btnRecorBrowse = New System.Windows.Forms.Button
        Me.labDirectry = New System.Windows.Forms.Label
        Me.tabAlarm = New System.Windows.Forms.TabPage
        Me.gboxEmailConfig = New System.Windows.Forms.GroupBox
        Me.btnSaveMailConfig = New System.Windows.Forms.Button
        Me.btnEmailTest = New System.Windows.Forms.Button
        Me.gobSendConfig = New System.Windows.Forms.GroupBox
        Me.labSendEmailCount = New System.Windows.Forms.Label
        Me.gboxSendCondition = New System.Windows.Forms.GroupBox
        Me.rabOverLimiteSending = New System.Windows.Forms.RadioButton
        Me.rabSeriateSending = New System.Windows.Forms.RadioButton
        Me.labSendMailUnit = New System.Windows.Forms.Label
        Me.numSendMailInterval = New System.Windows.Forms.NumericUpDown
        Me.labSendInterval = New System.Windows.Forms.Label
        Me.gboxReciveEmailConfig = New System.Windows.Forms.GroupBox
        Me.labSubjectPerfix = New System.Windows.Forms.Label
        Me.txtMailPerfix = New System.Windows.Forms.TextBox
        Me.txtMailReciveMail = New System.Windows.Forms.TextBox
        Me.labReciveEmail = New System.Windows.Forms.Label
        Me.gboxSendEmailConfig = New System.Windows.Forms.GroupBox
        Me.txtMailPassword = New System.Windows.Forms.TextBox
        Me.txtMailUsername = New System.Windows.Forms.TextBox
        Me.txtMailEmail = New System.Windows.Forms.TextBox
        Me.txtMailSMTP = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.gboxAlarmSetting = New System.Windows.Forms.GroupBox
        Me.gboxAlamExeFile = New System.Windows.Forms.GroupBox
        Me.btnBExeFileBrowse = New System.Windows.Forms.Button
        Me.btnAExeFileBrowse = New System.Windows.Forms.Button
        Me.txtBExeFile = New System.Windows.Forms.TextBox
        Me.labAexeFilePath = New System.Windows.Forms.Label
        Me.txtAExeFile = New System.Windows.Forms.TextBox
        Me.labBexeFilePath = New System.Windows.Forms.Label
        Me.chbAlarmSendEmail = New System.Windows.Forms.CheckBox
        Me.chbAlarmExecuteApp = New System.Windows.Forms.CheckBox
        Me.chbAlarmSound = New System.Windows.Forms.CheckBox
        Me.gboxAlarmSound = New System.Windows.Forms.GroupBox
        Me.btnBWaveFileBrowse = New System.Windows.Forms.Button
        Me.txtBWaveFile = New System.Windows.Forms.TextBox
        Me.btnAWaveFileBrowse = New System.Windows.Forms.Button
        Me.labBWavePath = New System.Windows.Forms.Label
        Me.txtAWaveFile = New System.Windows.Forms.TextBox
        Me.labAwaveFilePath = New System.Windows.Forms.Label
        Me.gboxAlarmLimit = New System.Windows.Forms.GroupBox
        Me.gboxBLowerLimit = New System.Windows.Forms.GroupBox
        Me.numBLowerB04 = New System.Windows.Forms.NumericUpDown
        Me.numBLowerB06 = New System.Windows.Forms.NumericUpDown
        Me.numBLowerB08 = New System.Windows.Forms.NumericUpDown
        Me.labBlowerB05 = New System.Windows.Forms.Label
        Me.labBlowerB04 = New System.Windows.Forms.Label
        Me.numBLowerB05 = New System.Windows.Forms.NumericUpDown
        Me.labBlowerB08 = New System.Windows.Forms.Label
        Me.labBlowerB01 = New System.Windows.Forms.Label
        Me.numBLowerB03 = New System.Windows.Forms.NumericUpDown
        Me.labBlowerB06 = New System.Windows.Forms.Label
        Me.labBlowerB03 = New System.Windows.Forms.Label
        Me.numBLowerB01 = New System.Windows.Forms.NumericUpDown
        Me.numBLowerB07 = New System.Windows.Forms.NumericUpDown
        Me.labBlowerB02 = New System.Windows.Forms.Label
        Me.numBLowerB02 = New System.Windows.Forms.NumericUpDown
        Me.labBlowerB07 = New System.Windows.Forms.Label
        Me.gboxBUperLimit = New System.Windows.Forms.GroupBox
        Me.numBUperB04 = New System.Windows.Forms.NumericUpDown
        Me.numBUperB08 = New System.Windows.Forms.NumericUpDown
        Me.labBUperB04 = New System.Windows.Forms.Label
        Me.labBUperB08 = New System.Windows.Forms.Label
        Me.numBUperB03 = New System.Windows.Forms.NumericUpDown
        Me.labBUperB03 = New System.Windows.Forms.Label
        Me.numBUperB07 = New System.Windows.Forms.NumericUpDown
        Me.numBUperB02 = New System.Windows.Forms.NumericUpDown
        Me.labBUperB07 = New System.Windows.Forms.Label
        Me.labBUperB02 = New System.Windows.Forms.Label
        Me.numBUperB06 = New System.Windows.Forms.NumericUpDown
        Me.numBUperB01 = New System.Windows.Forms.NumericUpDown
        Me.labBUperB06 = New System.Windows.Forms.Label
        Me.labBUperB01 = New System.Windows.Forms.Label
        Me.numBUperB05 = New System.Windows.Forms.NumericUpDown
        Me.labBUperB05 = New System.Windows.Forms.Label
        Me.gboxALimitSetting = New System.Windows.Forms.GroupBox
        Me.gboxALowerLimit = New System.Windows.Forms.GroupBox
        Me.numALowerA04 = New System.Windows.Forms.NumericUpDown
        Me.labALowerA07 = New System.Windows.Forms.Label
        Me.numALowerA08 = New System.Windows.Forms.NumericUpDown
        Me.labALowerA05 = New System.Windows.Forms.Label
        Me.labALowerA04 = New System.Windows.Forms.Label
        Me.numALowerA05 = New System.Windows.Forms.NumericUpDown
        Me.labALowerA08 = New System.Windows.Forms.Label
        Me.labALowerA01 = New System.Windows.Forms.Label
        Me.numALowerA03 = New System.Windows.Forms.NumericUpDown
        Me.labALowerA06 = New System.Windows.Forms.Label
        Me.labALowerA03 = New System.Windows.Forms.Label
        Me.numALowerA01 = New System.Windows.Forms.NumericUpDown
        Me.numALowerA07 = New System.Windows.Forms.NumericUpDown
        Me.numALowerA06 = New System.Windows.Forms.NumericUpDown
        Me.numALowerA02 = New System.Windows.Forms.NumericUpDown
        Me.labALowerA02 = New System.Windows.Forms.Label
        Me.gboxAUperLimit = New System.Windows.Forms.GroupBox
        Me.numUperA04 = New System.Windows.Forms.NumericUpDown
        Me.numUperA08 = New System.Windows.Forms.NumericUpDown
        Me.labUperA04 = New System.Windows.Forms.Label
        Me.labUperA08 = New System.Windows.Forms.Label
        Me.numUperA03 = New System.Windows.Forms.NumericUpDown
        Me.labUperA03 = New System.Windows.Forms.Label
        Me.numUperA07 = New System.Windows.Forms.NumericUpDown
        Me.numUperA02 = New System.Windows.Forms.NumericUpDown
        Me.labUperA07 = New System.Windows.Forms.Label
        Me.labUperA02 = New System.Windows.Forms.Label
        Me.numUperA06 = New System.Windows.Forms.NumericUpDown
        Me.numUperA01 = New System.Windows.Forms.NumericUpDown
        Me.labUperA06 = New System.Windows.Forms.Label
        Me.labUperA01 = New System.Windows.Forms.Label
        Me.numUperA05 = New System.Windows.Forms.NumericUpDown
        Me.labUperA05 = New System.Windows.Forms.Label
        Me.tabHelp = New System.Windows.Forms.TabPage
        Me.plHelpMain = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tabAbout = New System.Windows.Forms.TabPage
        Me.plAboutMain = New System.Windows.Forms.Panel
        Me.labVision = New System.Windows.Forms.Label
        Me.timSaveFileAndAlarm = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.tabRealData.SuspendLayout()
        Me.plMain.SuspendLayout()
        Me.plMLeft.SuspendLayout()
        Me.gboxReadControl.SuspendLayout()
        Me.gboxCOMport.SuspendLayout()
        Me.plMDown.SuspendLayout()
        Me.gboxB.SuspendLayout()
        Me.plMUp.SuspendLayout()
        Me.gboxA.SuspendLayout()
        Me.tabCurve.SuspendLayout()
        Me.plCMain.SuspendLayout()
        Me.plCMDown.SuspendLayout()
        Me.plCMDRight.SuspendLayout()
        CType(Me.AxTChartB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxTCCmdB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plCMDLeft.SuspendLayout()
        Me.plCMUp.SuspendLayout()
        Me.plCMURight.SuspendLayout()
        CType(Me.AxTChartA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxTCmdA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plCMULeft.SuspendLayout()
        Me.tabSetting.SuspendLayout()
        Me.plSMain.SuspendLayout()
        Me.plSDown.SuspendLayout()
        Me.gboxErrorCompensation.SuspendLayout()
        Me.gboxBCompensation.SuspendLayout()
        Me.gboxACompensation.SuspendLayout()
        Me.plSUp.SuspendLayout()
        Me.gboxLanguageSetting.SuspendLayout()
        Me.gboxUnit.SuspendLayout()
        Me.gboxRecord.SuspendLayout()
        Me.gboxSaveInterval.SuspendLayout()
        CType(Me.numRecordInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxRecordPath.SuspendLayout()
        Me.tabAlarm.SuspendLayout()
        Me.gboxEmailConfig.SuspendLayout()
        Me.gobSendConfig.SuspendLayout()
        Me.gboxSendCondition.SuspendLayout()
        CType(Me.numSendMailInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxReciveEmailConfig.SuspendLayout()
        Me.gboxSendEmailConfig.SuspendLayout()
        Me.gboxAlarmSetting.SuspendLayout()
        Me.gboxAlamExeFile.SuspendLayout()
        Me.gboxAlarmSound.SuspendLayout()
        Me.gboxAlarmLimit.SuspendLayout()
        Me.gboxBLowerLimit.SuspendLayout()
        CType(Me.numBLowerB04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBLowerB06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBLowerB08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBLowerB05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBLowerB03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBLowerB01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBLowerB07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBLowerB02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxBUperLimit.SuspendLayout()
        CType(Me.numBUperB04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBUperB08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBUperB03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBUperB07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBUperB02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBUperB06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBUperB01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBUperB05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxALimitSetting.SuspendLayout()
        Me.gboxALowerLimit.SuspendLayout()
        CType(Me.numALowerA04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numALowerA08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numALowerA05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numALowerA03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numALowerA01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numALowerA07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numALowerA06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numALowerA02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxAUperLimit.SuspendLayout()
        CType(Me.numUperA04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUperA08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUperA03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUperA07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUperA02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUperA06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUperA01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUperA05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabHelp.SuspendLayout()
        Me.plHelpMain.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAbout.SuspendLayout()
        Me.plAboutMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'SP
        '
        '
        'TimerReadTemperatrue
        '
        Me.TimerReadTemperatrue.Enabled = True
        Me.TimerReadTemperatrue.Interval = 500
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabRealData)
        Me.TabControl1.Controls.Add(Me.tabCurve)
        Me.TabControl1.Controls.Add(Me.tabSetting)
        Me.TabControl1.Controls.Add(Me.tabAlarm)
        Me.TabControl1.Controls.Add(Me.tabHelp)
        Me.TabControl1.Controls.Add(Me.tabAbout)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(972, 566)
        Me.TabControl1.TabIndex = 1
        '
        'tabRealData
        '
        Me.tabRealData.Controls.Add(Me.plMain)
        Me.tabRealData.Location = New System.Drawing.Point(4, 21)
        Me.tabRealData.Name = "tabRealData"
        Me.tabRealData.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRealData.Size = New System.Drawing.Size(964, 541)
        Me.tabRealData.TabIndex = 0
        Me.tabRealData.Text = "Real data"
        Me.tabRealData.UseVisualStyleBackColor = True
        '
        'plMain
        '
        Me.plMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.plMain.Controls.Add(Me.plMLeft)
        Me.plMain.Controls.Add(Me.plMDown)
        Me.plMain.Controls.Add(Me.plMUp)
        Me.plMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plMain.Location = New System.Drawing.Point(3, 3)
        Me.plMain.Name = "plMain"
        Me.plMain.Size = New System.Drawing.Size(958, 535)
        Me.plMain.TabIndex = 0
        '
        'plMLeft
        '
        Me.plMLeft.Controls.Add(Me.gboxReadControl)
        Me.plMLeft.Controls.Add(Me.labInfo)
        Me.plMLeft.Controls.Add(Me.gboxCOMport)
        Me.plMLeft.Location = New System.Drawing.Point(5, 3)
        Me.plMLeft.Name = "plMLeft"
        Me.plMLeft.Size = New System.Drawing.Size(222, 527)
        Me.plMLeft.TabIndex = 2
        '
        'gboxReadControl
        '
        Me.gboxReadControl.Controls.Add(Me.rabStopRead)
        Me.gboxReadControl.Controls.Add(Me.rabRead)
        Me.gboxReadControl.Location = New System.Drawing.Point(5, 63)
        Me.gboxReadControl.Name = "gboxReadControl"
        Me.gboxReadControl.Size = New System.Drawing.Size(213, 95)
        Me.gboxReadControl.TabIndex = 2
        Me.gboxReadControl.TabStop = False
        '
        'rabStopRead
        '
        Me.rabStopRead.AutoSize = True
        Me.rabStopRead.Location = New System.Drawing.Point(133, 39)
        Me.rabStopRead.Name = "rabStopRead"
        Me.rabStopRead.Size = New System.Drawing.Size(47, 16)
        Me.rabStopRead.TabIndex = 0
        Me.rabStopRead.TabStop = True
        Me.rabStopRead.Text = "Stop"
        Me.rabStopRead.UseVisualStyleBackColor = True
        '
        'rabRead
        '
        Me.rabRead.AutoSize = True
        Me.rabRead.Location = New System.Drawing.Point(32, 39)
        Me.rabRead.Name = "rabRead"
        Me.rabRead.Size = New System.Drawing.Size(65, 16)
        Me.rabRead.TabIndex = 0
        Me.rabRead.TabStop = True
        Me.rabRead.Text = "Reading"
        Me.rabRead.UseVisualStyleBackColor = True
        '
        'labInfo
        '
        Me.labInfo.AutoSize = True
        Me.labInfo.Location = New System.Drawing.Point(36, 301)
        Me.labInfo.Name = "labInfo"
        Me.labInfo.Size = New System.Drawing.Size(41, 12)
        Me.labInfo.TabIndex = 1
        Me.labInfo.Text = "Label1"
        Me.labInfo.Visible = False
        '
        'gboxCOMport
        '
        Me.gboxCOMport.Controls.Add(Me.cboCOMPort)
        Me.gboxCOMport.Location = New System.Drawing.Point(3, 3)
        Me.gboxCOMport.Name = "gboxCOMport"
        Me.gboxCOMport.Size = New System.Drawing.Size(216, 52)
        Me.gboxCOMport.TabIndex = 0
        Me.gboxCOMport.TabStop = False
        Me.gboxCOMport.Text = "COM port"
        '
        'cboCOMPort
        '
        Me.cboCOMPort.FormattingEnabled = True
        Me.cboCOMPort.Location = New System.Drawing.Point(54, 19)
        Me.cboCOMPort.Name = "cboCOMPort"
        Me.cboCOMPort.Size = New System.Drawing.Size(100, 20)
        Me.cboCOMPort.TabIndex = 0
        '
        'plMDown
        '
        Me.plMDown.Controls.Add(Me.gboxB)
        Me.plMDown.Location = New System.Drawing.Point(233, 264)
        Me.plMDown.Name = "plMDown"
        Me.plMDown.Size = New System.Drawing.Size(720, 268)
        Me.plMDown.TabIndex = 1
        '
        'gboxB
        '
        Me.gboxB.Controls.Add(Me.labBHUMavg)
        Me.gboxB.Controls.Add(Me.labBHUMmin)
        Me.gboxB.Controls.Add(Me.labBHUMmax)
        Me.gboxB.Controls.Add(Me.labBHUMhum)
        Me.gboxB.Controls.Add(Me.txtBNickname)
        Me.gboxB.Controls.Add(Me.txtBAvg)
        Me.gboxB.Controls.Add(Me.txtBMin)
        Me.gboxB.Controls.Add(Me.labBNickname)
        Me.gboxB.Controls.Add(Me.txtBMax)
        Me.gboxB.Controls.Add(Me.labBAvg)
        Me.gboxB.Controls.Add(Me.txtBTemp)
        Me.gboxB.Controls.Add(Me.labBMin)
        Me.gboxB.Controls.Add(Me.txtBHUMavg)
        Me.gboxB.Controls.Add(Me.txtBHUMmin)
        Me.gboxB.Controls.Add(Me.txtBHUMmax)
        Me.gboxB.Controls.Add(Me.txtBHUMhum)
        Me.gboxB.Controls.Add(Me.txtBNO)
        Me.gboxB.Controls.Add(Me.labBMax)
        Me.gboxB.Controls.Add(Me.labBTemp)
        Me.gboxB.Controls.Add(Me.labBNO)
        Me.gboxB.Controls.Add(Me.lvwB)
        Me.gboxB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gboxB.Location = New System.Drawing.Point(0, 0)
        Me.gboxB.Name = "gboxB"
        Me.gboxB.Size = New System.Drawing.Size(720, 268)
        Me.gboxB.TabIndex = 0
        Me.gboxB.TabStop = False
        Me.gboxB.Text = "B"
        '
        'labBHUMavg
        '
        Me.labBHUMavg.AutoSize = True
        Me.labBHUMavg.Location = New System.Drawing.Point(416, 247)
        Me.labBHUMavg.Name = "labBHUMavg"
        Me.labBHUMavg.Size = New System.Drawing.Size(65, 12)
        Me.labBHUMavg.TabIndex = 18
        Me.labBHUMavg.Text = "labHUMavg:"
        '
        'labBHUMmin
        '
        Me.labBHUMmin.AutoSize = True
        Me.labBHUMmin.Location = New System.Drawing.Point(288, 247)
        Me.labBHUMmin.Name = "labBHUMmin"
        Me.labBHUMmin.Size = New System.Drawing.Size(47, 12)
        Me.labBHUMmin.TabIndex = 17
        Me.labBHUMmin.Text = "HUMmin:"
        '
        'labBHUMmax
        '
        Me.labBHUMmax.AutoSize = True
        Me.labBHUMmax.Location = New System.Drawing.Point(149, 247)
        Me.labBHUMmax.Name = "labBHUMmax"
        Me.labBHUMmax.Size = New System.Drawing.Size(47, 12)
        Me.labBHUMmax.TabIndex = 16
        Me.labBHUMmax.Text = "HUMmax:"
        '
        'labBHUMhum
        '
        Me.labBHUMhum.AutoSize = True
        Me.labBHUMhum.Location = New System.Drawing.Point(8, 247)
        Me.labBHUMhum.Name = "labBHUMhum"
        Me.labBHUMhum.Size = New System.Drawing.Size(29, 12)
        Me.labBHUMhum.TabIndex = 15
        Me.labBHUMhum.Text = "HUM:"
        '
        'txtBNickname
        '
        Me.txtBNickname.Location = New System.Drawing.Point(632, 242)
        Me.txtBNickname.Name = "txtBNickname"
        Me.txtBNickname.Size = New System.Drawing.Size(79, 21)
        Me.txtBNickname.TabIndex = 10
        '
        'txtBAvg
        '
        Me.txtBAvg.Location = New System.Drawing.Point(632, 212)
        Me.txtBAvg.Name = "txtBAvg"
        Me.txtBAvg.ReadOnly = True
        Me.txtBAvg.Size = New System.Drawing.Size(79, 21)
        Me.txtBAvg.TabIndex = 9
        '
        'txtBMin
        '
        Me.txtBMin.Location = New System.Drawing.Point(488, 212)
        Me.txtBMin.Name = "txtBMin"
        Me.txtBMin.ReadOnly = True
        Me.txtBMin.Size = New System.Drawing.Size(79, 21)
        Me.txtBMin.TabIndex = 14
        '
        'labBNickname
        '
        Me.labBNickname.AutoSize = True
        Me.labBNickname.Location = New System.Drawing.Point(573, 247)
        Me.labBNickname.Name = "labBNickname"
        Me.labBNickname.Size = New System.Drawing.Size(59, 12)
        Me.labBNickname.TabIndex = 8
        Me.labBNickname.Text = "Nickname:"
        '
        'txtBMax
        '
        Me.txtBMax.Location = New System.Drawing.Point(335, 212)
        Me.txtBMax.Name = "txtBMax"
        Me.txtBMax.ReadOnly = True
        Me.txtBMax.Size = New System.Drawing.Size(79, 21)
        Me.txtBMax.TabIndex = 12
        '
        'labBAvg
        '
        Me.labBAvg.AutoSize = True
        Me.labBAvg.Location = New System.Drawing.Point(597, 212)
        Me.labBAvg.Name = "labBAvg"
        Me.labBAvg.Size = New System.Drawing.Size(29, 12)
        Me.labBAvg.TabIndex = 7
        Me.labBAvg.Text = "Avg:"
        '
        'txtBTemp
        '
        Me.txtBTemp.Location = New System.Drawing.Point(201, 212)
        Me.txtBTemp.Name = "txtBTemp"
        Me.txtBTemp.ReadOnly = True
        Me.txtBTemp.Size = New System.Drawing.Size(79, 21)
        Me.txtBTemp.TabIndex = 13
        '
        'labBMin
        '
        Me.labBMin.AutoSize = True
        Me.labBMin.Location = New System.Drawing.Point(428, 214)
        Me.labBMin.Name = "labBMin"
        Me.labBMin.Size = New System.Drawing.Size(29, 12)
        Me.labBMin.TabIndex = 3
        Me.labBMin.Text = "Min:"
        '
        'txtBHUMavg
        '
        Me.txtBHUMavg.Location = New System.Drawing.Point(488, 242)
        Me.txtBHUMavg.Name = "txtBHUMavg"
        Me.txtBHUMavg.ReadOnly = True
        Me.txtBHUMavg.Size = New System.Drawing.Size(79, 21)
        Me.txtBHUMavg.TabIndex = 11
        '
        'txtBHUMmin
        '
        Me.txtBHUMmin.Location = New System.Drawing.Point(335, 242)
        Me.txtBHUMmin.Name = "txtBHUMmin"
        Me.txtBHUMmin.ReadOnly = True
        Me.txtBHUMmin.Size = New System.Drawing.Size(79, 21)
        Me.txtBHUMmin.TabIndex = 11
        '
        'txtBHUMmax
        '
        Me.txtBHUMmax.Location = New System.Drawing.Point(201, 242)
        Me.txtBHUMmax.Name = "txtBHUMmax"
        Me.txtBHUMmax.ReadOnly = True
        Me.txtBHUMmax.Size = New System.Drawing.Size(79, 21)
        Me.txtBHUMmax.TabIndex = 11
        '
        'txtBHUMhum
        '
        Me.txtBHUMhum.Location = New System.Drawing.Point(41, 242)
        Me.txtBHUMhum.Name = "txtBHUMhum"
        Me.txtBHUMhum.ReadOnly = True
        Me.txtBHUMhum.Size = New System.Drawing.Size(79, 21)
        Me.txtBHUMhum.TabIndex = 11
        '
        'txtBNO
        '
        Me.txtBNO.Location = New System.Drawing.Point(41, 212)
        Me.txtBNO.Name = "txtBNO"
        Me.txtBNO.ReadOnly = True
        Me.txtBNO.Size = New System.Drawing.Size(79, 21)
        Me.txtBNO.TabIndex = 11
        '
        'labBMax
        '
        Me.labBMax.AutoSize = True
        Me.labBMax.Location = New System.Drawing.Point(300, 215)
        Me.labBMax.Name = "labBMax"
        Me.labBMax.Size = New System.Drawing.Size(29, 12)
        Me.labBMax.TabIndex = 6
        Me.labBMax.Text = "Max:"
        '
        'labBTemp
        '
        Me.labBTemp.AutoSize = True
        Me.labBTemp.Location = New System.Drawing.Point(124, 212)
        Me.labBTemp.Name = "labBTemp"
        Me.labBTemp.Size = New System.Drawing.Size(77, 12)
        Me.labBTemp.TabIndex = 5
        Me.labBTemp.Text = "Temperatrue:"
        '
        'labBNO
        '
        Me.labBNO.AutoSize = True
        Me.labBNO.Location = New System.Drawing.Point(14, 212)
        Me.labBNO.Name = "labBNO"
        Me.labBNO.Size = New System.Drawing.Size(23, 12)
        Me.labBNO.TabIndex = 4
        Me.labBNO.Text = "NO:"
        '
        'lvwB
        '
        Me.lvwB.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.BNO, Me.BTemperatrue, Me.BMax, Me.BMin, Me.BAvg, Me.BCustomAddress, Me.BHUMhum, Me.BHUMmax, Me.BHUMmin})
        Me.lvwB.FullRowSelect = True
        Me.lvwB.GridLines = True
        Me.lvwB.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8})
        Me.lvwB.Location = New System.Drawing.Point(6, 20)
        Me.lvwB.Name = "lvwB"
        Me.lvwB.Size = New System.Drawing.Size(711, 172)
        Me.lvwB.TabIndex = 0
        Me.lvwB.UseCompatibleStateImageBehavior = False
        Me.lvwB.View = System.Windows.Forms.View.Details
        '
        'BNO
        '
        Me.BNO.Text = "NO"
        Me.BNO.Width = 63
        '
        'BTemperatrue
        '
        Me.BTemperatrue.Text = "Tempreatrue"
        Me.BTemperatrue.Width = 101
        '
        'BMax
        '
        Me.BMax.Text = "Max"
        Me.BMax.Width = 80
        '
        'BMin
        '
        Me.BMin.Text = "Min"
        Me.BMin.Width = 75
        '
        'BAvg
        '
        Me.BAvg.Text = "Avg"
        Me.BAvg.Width = 73
        '
        'BCustomAddress
        '
        Me.BCustomAddress.DisplayIndex = 8
        Me.BCustomAddress.Text = "Nickname"
        Me.BCustomAddress.Width = 109
        '
        'BHUMhum
        '
        Me.BHUMhum.DisplayIndex = 5
        Me.BHUMhum.Text = "HUM"
        '
        'BHUMmax
        '
        Me.BHUMmax.DisplayIndex = 6
        Me.BHUMmax.Text = "HUMmax"
        '
        'BHUMmin
        '
        Me.BHUMmin.DisplayIndex = 7
        Me.BHUMmin.Text = "HUMmin"
        '
        'plMUp
        '
        Me.plMUp.Controls.Add(Me.gboxA)
        Me.plMUp.Location = New System.Drawing.Point(233, 5)
        Me.plMUp.Name = "plMUp"
        Me.plMUp.Size = New System.Drawing.Size(720, 253)
        Me.plMUp.TabIndex = 0
        '
        'gboxA
        '
        Me.gboxA.Controls.Add(Me.Label1)
        Me.gboxA.Controls.Add(Me.labHUMmin)
        Me.gboxA.Controls.Add(Me.labAHUMmax)
        Me.gboxA.Controls.Add(Me.labAHUMhum)
        Me.gboxA.Controls.Add(Me.txtANickname)
        Me.gboxA.Controls.Add(Me.txtAAvg)
        Me.gboxA.Controls.Add(Me.txtAMin)
        Me.gboxA.Controls.Add(Me.labANickname)
        Me.gboxA.Controls.Add(Me.txtAMax)
        Me.gboxA.Controls.Add(Me.labAAvg)
        Me.gboxA.Controls.Add(Me.txtATemp)
        Me.gboxA.Controls.Add(Me.labAMin)
        Me.gboxA.Controls.Add(Me.txtAHUMmin)
        Me.gboxA.Controls.Add(Me.txtAHUMavg)
        Me.gboxA.Controls.Add(Me.txtAHUMmax)
        Me.gboxA.Controls.Add(Me.txtAHUMhum)
        Me.gboxA.Controls.Add(Me.txtANO)
        Me.gboxA.Controls.Add(Me.labAMax)
        Me.gboxA.Controls.Add(Me.labATemp)
        Me.gboxA.Controls.Add(Me.labANO)
        Me.gboxA.Controls.Add(Me.lvwA)
        Me.gboxA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gboxA.Location = New System.Drawing.Point(0, 0)
        Me.gboxA.Name = "gboxA"
        Me.gboxA.Size = New System.Drawing.Size(720, 253)
        Me.gboxA.TabIndex = 0
        Me.gboxA.TabStop = False
        Me.gboxA.Text = "A"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(418, 230)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "labHUMavg:"
        '
        'labHUMmin
        '
        Me.labHUMmin.AutoSize = True
        Me.labHUMmin.Location = New System.Drawing.Point(288, 230)
        Me.labHUMmin.Name = "labHUMmin"
        Me.labHUMmin.Size = New System.Drawing.Size(47, 12)
        Me.labHUMmin.TabIndex = 5
        Me.labHUMmin.Text = "HUMmin:"
        '
        'labAHUMmax
        '
        Me.labAHUMmax.AutoSize = True
        Me.labAHUMmax.Location = New System.Drawing.Point(143, 230)
        Me.labAHUMmax.Name = "labAHUMmax"
        Me.labAHUMmax.Size = New System.Drawing.Size(47, 12)
        Me.labAHUMmax.TabIndex = 4
        Me.labAHUMmax.Text = "HUMmax:"
        '
        'labAHUMhum
        '
        Me.labAHUMhum.AutoSize = True
        Me.labAHUMhum.Location = New System.Drawing.Point(6, 230)
        Me.labAHUMhum.Name = "labAHUMhum"
        Me.labAHUMhum.Size = New System.Drawing.Size(29, 12)
        Me.labAHUMhum.TabIndex = 3
        Me.labAHUMhum.Text = "HUM:"
        '
        'txtANickname
        '
        Me.txtANickname.Location = New System.Drawing.Point(632, 226)
        Me.txtANickname.Name = "txtANickname"
        Me.txtANickname.Size = New System.Drawing.Size(79, 21)
        Me.txtANickname.TabIndex = 2
        '
        'txtAAvg
        '
        Me.txtAAvg.Location = New System.Drawing.Point(632, 197)
        Me.txtAAvg.Name = "txtAAvg"
        Me.txtAAvg.ReadOnly = True
        Me.txtAAvg.Size = New System.Drawing.Size(79, 21)
        Me.txtAAvg.TabIndex = 2
        '
        'txtAMin
        '
        Me.txtAMin.Location = New System.Drawing.Point(488, 197)
        Me.txtAMin.Name = "txtAMin"
        Me.txtAMin.ReadOnly = True
        Me.txtAMin.Size = New System.Drawing.Size(79, 21)
        Me.txtAMin.TabIndex = 2
        '
        'labANickname
        '
        Me.labANickname.AutoSize = True
        Me.labANickname.Location = New System.Drawing.Point(575, 230)
        Me.labANickname.Name = "labANickname"
        Me.labANickname.Size = New System.Drawing.Size(59, 12)
        Me.labANickname.TabIndex = 1
        Me.labANickname.Text = "Nickname:"
        '
        'txtAMax
        '
        Me.txtAMax.Location = New System.Drawing.Point(335, 197)
        Me.txtAMax.Name = "txtAMax"
        Me.txtAMax.ReadOnly = True
        Me.txtAMax.Size = New System.Drawing.Size(79, 21)
        Me.txtAMax.TabIndex = 2
        '
        'labAAvg
        '
        Me.labAAvg.AutoSize = True
        Me.labAAvg.Location = New System.Drawing.Point(595, 201)
        Me.labAAvg.Name = "labAAvg"
        Me.labAAvg.Size = New System.Drawing.Size(29, 12)
        Me.labAAvg.TabIndex = 1
        Me.labAAvg.Text = "Avg:"
        '
        'txtATemp
        '
        Me.txtATemp.Location = New System.Drawing.Point(201, 197)
        Me.txtATemp.Name = "txtATemp"
        Me.txtATemp.ReadOnly = True
        Me.txtATemp.Size = New System.Drawing.Size(79, 21)
        Me.txtATemp.TabIndex = 2
        '
        'labAMin
        '
        Me.labAMin.AutoSize = True
        Me.labAMin.Location = New System.Drawing.Point(435, 201)
        Me.labAMin.Name = "labAMin"
        Me.labAMin.Size = New System.Drawing.Size(29, 12)
        Me.labAMin.TabIndex = 1
        Me.labAMin.Text = "Min:"
        '
        'txtAHUMmin
        '
        Me.txtAHUMmin.Location = New System.Drawing.Point(335, 226)
        Me.txtAHUMmin.Name = "txtAHUMmin"
        Me.txtAHUMmin.ReadOnly = True
        Me.txtAHUMmin.Size = New System.Drawing.Size(79, 21)
        Me.txtAHUMmin.TabIndex = 2
        '
        'txtAHUMavg
        '
        Me.txtAHUMavg.Location = New System.Drawing.Point(488, 226)
        Me.txtAHUMavg.Name = "txtAHUMavg"
        Me.txtAHUMavg.ReadOnly = True
        Me.txtAHUMavg.Size = New System.Drawing.Size(79, 21)
        Me.txtAHUMavg.TabIndex = 2
        '
        'txtAHUMmax
        '
        Me.txtAHUMmax.Location = New System.Drawing.Point(201, 226)
        Me.txtAHUMmax.Name = "txtAHUMmax"
        Me.txtAHUMmax.ReadOnly = True
        Me.txtAHUMmax.Size = New System.Drawing.Size(79, 21)
        Me.txtAHUMmax.TabIndex = 2
        '
        'txtAHUMhum
        '
        Me.txtAHUMhum.Location = New System.Drawing.Point(41, 226)
        Me.txtAHUMhum.Name = "txtAHUMhum"
        Me.txtAHUMhum.ReadOnly = True
        Me.txtAHUMhum.Size = New System.Drawing.Size(79, 21)
        Me.txtAHUMhum.TabIndex = 2
        '
        'txtANO
        '
        Me.txtANO.Location = New System.Drawing.Point(41, 197)
        Me.txtANO.Name = "txtANO"
        Me.txtANO.ReadOnly = True
        Me.txtANO.Size = New System.Drawing.Size(79, 21)
        Me.txtANO.TabIndex = 2
        '
        'labAMax
        '
        Me.labAMax.AutoSize = True
        Me.labAMax.Location = New System.Drawing.Point(300, 201)
        Me.labAMax.Name = "labAMax"
        Me.labAMax.Size = New System.Drawing.Size(29, 12)
        Me.labAMax.TabIndex = 1
        Me.labAMax.Text = "Max:"
        '
        'labATemp
        '
        Me.labATemp.AutoSize = True
        Me.labATemp.Location = New System.Drawing.Point(124, 201)
        Me.labATemp.Name = "labATemp"
        Me.labATemp.Size = New System.Drawing.Size(77, 12)
        Me.labATemp.TabIndex = 1
        Me.labATemp.Text = "Temperatrue:"
        '
        'labANO
        '
        Me.labANO.AutoSize = True
        Me.labANO.Location = New System.Drawing.Point(14, 201)
        Me.labANO.Name = "labANO"
        Me.labANO.Size = New System.Drawing.Size(23, 12)
        Me.labANO.TabIndex = 1
        Me.labANO.Text = "NO:"
        '
        'lvwA
        '
        Me.lvwA.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ANO, Me.ATemp, Me.AMax, Me.AMin, Me.AAvg, Me.AHUMhum, Me.AHUMmax, Me.AHUMmin, Me.AHUMavg, Me.ACustomAddress})
        Me.lvwA.FullRowSelect = True
        Me.lvwA.GridLines = True
        ListViewItem14.Tag = ""
        Me.lvwA.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16})
        Me.lvwA.Location = New System.Drawing.Point(6, 20)
        Me.lvwA.Name = "lvwA"
        Me.lvwA.Size = New System.Drawing.Size(708, 157)
        Me.lvwA.TabIndex = 0
        Me.lvwA.UseCompatibleStateImageBehavior = False
        Me.lvwA.View = System.Windows.Forms.View.Details
        '
        'ANO
        '
        Me.ANO.Text = "NO"
        '
        'ATemp
        '
        Me.ATemp.Text = "Temperature"
        Me.ATemp.Width = 90
        '
        'AMax
        '
        Me.AMax.Text = "Max"
        '
        'AMin
        '
        Me.AMin.Text = "Min"
        '
        'AAvg
        '
        Me.AAvg.Text = "Avg"
        '
        'AHUMhum
        '
        Me.AHUMhum.Text = "HUM"
        Me.AHUMhum.Width = 90
        '
        'AHUMmax
        '
        Me.AHUMmax.Text = "HUMMax"
        '
        'AHUMmin
        '
        Me.AHUMmin.Text = "HUMMin"
        '
        'AHUMavg
        '
        Me.AHUMavg.Text = "HUMAvg"
        '
        'ACustomAddress
        '
        Me.ACustomAddress.Text = "Nickname"
        Me.ACustomAddress.Width = 72
        '
        'tabCurve
        '
        Me.tabCurve.Controls.Add(Me.plCMain)
        Me.tabCurve.Location = New System.Drawing.Point(4, 21)
        Me.tabCurve.Name = "tabCurve"
        Me.tabCurve.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCurve.Size = New System.Drawing.Size(964, 541)
        Me.tabCurve.TabIndex = 1
        Me.tabCurve.Text = "Curve view"
        Me.tabCurve.UseVisualStyleBackColor = True
        '
        'plCMain
        '
        Me.plCMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.plCMain.Controls.Add(Me.plCMDown)
        Me.plCMain.Controls.Add(Me.plCMUp)
        Me.plCMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plCMain.Location = New System.Drawing.Point(3, 3)
        Me.plCMain.Name = "plCMain"
        Me.plCMain.Size = New System.Drawing.Size(958, 535)
        Me.plCMain.TabIndex = 0
        '
        'plCMDown
        '
        Me.plCMDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.plCMDown.Controls.Add(Me.plCMDRight)
        Me.plCMDown.Controls.Add(Me.plCMDLeft)
        Me.plCMDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plCMDown.Location = New System.Drawing.Point(0, 257)
        Me.plCMDown.Name = "plCMDown"
        Me.plCMDown.Size = New System.Drawing.Size(958, 278)
        Me.plCMDown.TabIndex = 1
        '
        'plCMDRight
        '
        Me.plCMDRight.Controls.Add(Me.AxTChartB)
        Me.plCMDRight.Controls.Add(Me.AxTCCmdB)
        Me.plCMDRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plCMDRight.Location = New System.Drawing.Point(137, 0)
        Me.plCMDRight.Name = "plCMDRight"
        Me.plCMDRight.Size = New System.Drawing.Size(819, 276)
        Me.plCMDRight.TabIndex = 1
        '
        'AxTChartB
        '
        Me.AxTChartB.Enabled = True
        Me.AxTChartB.Location = New System.Drawing.Point(0, 31)
        Me.AxTChartB.Name = "AxTChartB"
        Me.AxTChartB.OcxState = CType(resources.GetObject("AxTChartB.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxTChartB.Size = New System.Drawing.Size(819, 245)
        Me.AxTChartB.TabIndex = 1
        '
        'AxTCCmdB
        '
        Me.AxTCCmdB.Location = New System.Drawing.Point(0, 0)
        Me.AxTCCmdB.Name = "AxTCCmdB"
        Me.AxTCCmdB.OcxState = CType(resources.GetObject("AxTCCmdB.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxTCCmdB.Size = New System.Drawing.Size(819, 31)
        Me.AxTCCmdB.TabIndex = 0
        '
        'plCMDLeft
        '
        Me.plCMDLeft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.plCMDLeft.Controls.Add(Me.labBCurveHUM)
        Me.plCMDLeft.Controls.Add(Me.labBCurveTEMP)
        Me.plCMDLeft.Controls.Add(Me.btnBClear)
        Me.plCMDLeft.Controls.Add(Me.chbB08Hum)
        Me.plCMDLeft.Controls.Add(Me.chbB08)
        Me.plCMDLeft.Controls.Add(Me.chbB07Hum)
        Me.plCMDLeft.Controls.Add(Me.chbB07)
        Me.plCMDLeft.Controls.Add(Me.chbB01Hum)
        Me.plCMDLeft.Controls.Add(Me.chbB06Hum)
        Me.plCMDLeft.Controls.Add(Me.chbB01)
        Me.plCMDLeft.Controls.Add(Me.chbB02Hum)
        Me.plCMDLeft.Controls.Add(Me.chbB06)
        Me.plCMDLeft.Controls.Add(Me.chbB05Hum)
        Me.plCMDLeft.Controls.Add(Me.chbB02)
        Me.plCMDLeft.Controls.Add(Me.chbB03Hum)
        Me.plCMDLeft.Controls.Add(Me.chbB05)
        Me.plCMDLeft.Controls.Add(Me.chbB04Hum)
        Me.plCMDLeft.Controls.Add(Me.chbB03)
        Me.plCMDLeft.Controls.Add(Me.chbB04)
        Me.plCMDLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.plCMDLeft.Location = New System.Drawing.Point(0, 0)
        Me.plCMDLeft.Name = "plCMDLeft"
        Me.plCMDLeft.Size = New System.Drawing.Size(137, 276)
        Me.plCMDLeft.TabIndex = 0
        '
        'labBCurveHUM
        '
        Me.labBCurveHUM.AutoSize = True
        Me.labBCurveHUM.Location = New System.Drawing.Point(73, 19)
        Me.labBCurveHUM.Name = "labBCurveHUM"
        Me.labBCurveHUM.Size = New System.Drawing.Size(23, 12)
        Me.labBCurveHUM.TabIndex = 2
        Me.labBCurveHUM.Text = "HUM"
        '
        'labBCurveTEMP
        '
        Me.labBCurveTEMP.AutoSize = True
        Me.labBCurveTEMP.Location = New System.Drawing.Point(13, 19)
        Me.labBCurveTEMP.Name = "labBCurveTEMP"
        Me.labBCurveTEMP.Size = New System.Drawing.Size(29, 12)
        Me.labBCurveTEMP.TabIndex = 2
        Me.labBCurveTEMP.Text = "TEMP"
        '
        'btnBClear
        '
        Me.btnBClear.Location = New System.Drawing.Point(28, 237)
        Me.btnBClear.Name = "btnBClear"
        Me.btnBClear.Size = New System.Drawing.Size(70, 22)
        Me.btnBClear.TabIndex = 1
        Me.btnBClear.Text = "Clear"
        Me.btnBClear.UseVisualStyleBackColor = True
        '
        'chbB08Hum
        '
        Me.chbB08Hum.AutoSize = True
        Me.chbB08Hum.Checked = True
        Me.chbB08Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB08Hum.Location = New System.Drawing.Point(72, 204)
        Me.chbB08Hum.Name = "chbB08Hum"
        Me.chbB08Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbB08Hum.TabIndex = 0
        Me.chbB08Hum.Text = "B07"
        Me.chbB08Hum.UseVisualStyleBackColor = True
        '
        'chbB08
        '
        Me.chbB08.AutoSize = True
        Me.chbB08.Checked = True
        Me.chbB08.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB08.Location = New System.Drawing.Point(15, 204)
        Me.chbB08.Name = "chbB08"
        Me.chbB08.Size = New System.Drawing.Size(42, 16)
        Me.chbB08.TabIndex = 0
        Me.chbB08.Text = "B07"
        Me.chbB08.UseVisualStyleBackColor = True
        '
        'chbB07Hum
        '
        Me.chbB07Hum.AutoSize = True
        Me.chbB07Hum.Checked = True
        Me.chbB07Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB07Hum.Location = New System.Drawing.Point(72, 182)
        Me.chbB07Hum.Name = "chbB07Hum"
        Me.chbB07Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbB07Hum.TabIndex = 0
        Me.chbB07Hum.Text = "B06"
        Me.chbB07Hum.UseVisualStyleBackColor = True
        '
        'chbB07
        '
        Me.chbB07.AutoSize = True
        Me.chbB07.Checked = True
        Me.chbB07.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB07.Location = New System.Drawing.Point(15, 182)
        Me.chbB07.Name = "chbB07"
        Me.chbB07.Size = New System.Drawing.Size(42, 16)
        Me.chbB07.TabIndex = 0
        Me.chbB07.Text = "B06"
        Me.chbB07.UseVisualStyleBackColor = True
        '
        'chbB01Hum
        '
        Me.chbB01Hum.AutoSize = True
        Me.chbB01Hum.Checked = True
        Me.chbB01Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB01Hum.Location = New System.Drawing.Point(72, 57)
        Me.chbB01Hum.Name = "chbB01Hum"
        Me.chbB01Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbB01Hum.TabIndex = 0
        Me.chbB01Hum.Text = "B00"
        Me.chbB01Hum.UseVisualStyleBackColor = True
        '
        'chbB06Hum
        '
        Me.chbB06Hum.AutoSize = True
        Me.chbB06Hum.Checked = True
        Me.chbB06Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB06Hum.Location = New System.Drawing.Point(72, 164)
        Me.chbB06Hum.Name = "chbB06Hum"
        Me.chbB06Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbB06Hum.TabIndex = 0
        Me.chbB06Hum.Text = "B05"
        Me.chbB06Hum.UseVisualStyleBackColor = True
        '
        'chbB01
        '
        Me.chbB01.AutoSize = True
        Me.chbB01.Checked = True
        Me.chbB01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB01.Location = New System.Drawing.Point(15, 57)
        Me.chbB01.Name = "chbB01"
        Me.chbB01.Size = New System.Drawing.Size(42, 16)
        Me.chbB01.TabIndex = 0
        Me.chbB01.Text = "B00"
        Me.chbB01.UseVisualStyleBackColor = True
        '
        'chbB02Hum
        '
        Me.chbB02Hum.AutoSize = True
        Me.chbB02Hum.Checked = True
        Me.chbB02Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB02Hum.Location = New System.Drawing.Point(72, 79)
        Me.chbB02Hum.Name = "chbB02Hum"
        Me.chbB02Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbB02Hum.TabIndex = 0
        Me.chbB02Hum.Text = "B01"
        Me.chbB02Hum.UseVisualStyleBackColor = True
        '
        'chbB06
        '
        Me.chbB06.AutoSize = True
        Me.chbB06.Checked = True
        Me.chbB06.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB06.Location = New System.Drawing.Point(15, 164)
        Me.chbB06.Name = "chbB06"
        Me.chbB06.Size = New System.Drawing.Size(42, 16)
        Me.chbB06.TabIndex = 0
        Me.chbB06.Text = "B05"
        Me.chbB06.UseVisualStyleBackColor = True
        '
        'chbB05Hum
        '
        Me.chbB05Hum.AutoSize = True
        Me.chbB05Hum.Checked = True
        Me.chbB05Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB05Hum.Location = New System.Drawing.Point(72, 142)
        Me.chbB05Hum.Name = "chbB05Hum"
        Me.chbB05Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbB05Hum.TabIndex = 0
        Me.chbB05Hum.Text = "B04"
        Me.chbB05Hum.UseVisualStyleBackColor = True
        '
        'chbB02
        '
        Me.chbB02.AutoSize = True
        Me.chbB02.Checked = True
        Me.chbB02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB02.Location = New System.Drawing.Point(15, 79)
        Me.chbB02.Name = "chbB02"
        Me.chbB02.Size = New System.Drawing.Size(42, 16)
        Me.chbB02.TabIndex = 0
        Me.chbB02.Text = "B01"
        Me.chbB02.UseVisualStyleBackColor = True
        '
        'chbB03Hum
        '
        Me.chbB03Hum.AutoSize = True
        Me.chbB03Hum.Checked = True
        Me.chbB03Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB03Hum.Location = New System.Drawing.Point(72, 101)
        Me.chbB03Hum.Name = "chbB03Hum"
        Me.chbB03Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbB03Hum.TabIndex = 0
        Me.chbB03Hum.Text = "B02"
        Me.chbB03Hum.UseVisualStyleBackColor = True
        '
        'chbB05
        '
        Me.chbB05.AutoSize = True
        Me.chbB05.Checked = True
        Me.chbB05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB05.Location = New System.Drawing.Point(15, 142)
        Me.chbB05.Name = "chbB05"
        Me.chbB05.Size = New System.Drawing.Size(42, 16)
        Me.chbB05.TabIndex = 0
        Me.chbB05.Text = "B04"
        Me.chbB05.UseVisualStyleBackColor = True
        '
        'chbB04Hum
        '
        Me.chbB04Hum.AutoSize = True
        Me.chbB04Hum.Checked = True
        Me.chbB04Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB04Hum.Location = New System.Drawing.Point(72, 123)
        Me.chbB04Hum.Name = "chbB04Hum"
        Me.chbB04Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbB04Hum.TabIndex = 0
        Me.chbB04Hum.Text = "B03"
        Me.chbB04Hum.UseVisualStyleBackColor = True
        '
        'chbB03
        '
        Me.chbB03.AutoSize = True
        Me.chbB03.Checked = True
        Me.chbB03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB03.Location = New System.Drawing.Point(15, 101)
        Me.chbB03.Name = "chbB03"
        Me.chbB03.Size = New System.Drawing.Size(42, 16)
        Me.chbB03.TabIndex = 0
        Me.chbB03.Text = "B02"
        Me.chbB03.UseVisualStyleBackColor = True
        '
        'chbB04
        '
        Me.chbB04.AutoSize = True
        Me.chbB04.Checked = True
        Me.chbB04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbB04.Location = New System.Drawing.Point(15, 123)
        Me.chbB04.Name = "chbB04"
        Me.chbB04.Size = New System.Drawing.Size(42, 16)
        Me.chbB04.TabIndex = 0
        Me.chbB04.Text = "B03"
        Me.chbB04.UseVisualStyleBackColor = True
        '
        'plCMUp
        '
        Me.plCMUp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.plCMUp.Controls.Add(Me.plCMURight)
        Me.plCMUp.Controls.Add(Me.plCMULeft)
        Me.plCMUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.plCMUp.Location = New System.Drawing.Point(0, 0)
        Me.plCMUp.Name = "plCMUp"
        Me.plCMUp.Size = New System.Drawing.Size(958, 257)
        Me.plCMUp.TabIndex = 0
        '
        'plCMURight
        '
        Me.plCMURight.Controls.Add(Me.AxTChartA)
        Me.plCMURight.Controls.Add(Me.AxTCmdA)
        Me.plCMURight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plCMURight.Location = New System.Drawing.Point(137, 0)
        Me.plCMURight.Name = "plCMURight"
        Me.plCMURight.Size = New System.Drawing.Size(819, 255)
        Me.plCMURight.TabIndex = 1
        '
        'AxTChartA
        '
        Me.AxTChartA.Enabled = True
        Me.AxTChartA.Location = New System.Drawing.Point(0, 28)
        Me.AxTChartA.Name = "AxTChartA"
        Me.AxTChartA.OcxState = CType(resources.GetObject("AxTChartA.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxTChartA.Size = New System.Drawing.Size(819, 227)
        Me.AxTChartA.TabIndex = 1
        '
        'AxTCmdA
        '
        Me.AxTCmdA.Location = New System.Drawing.Point(0, 0)
        Me.AxTCmdA.Name = "AxTCmdA"
        Me.AxTCmdA.OcxState = CType(resources.GetObject("AxTCmdA.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxTCmdA.Size = New System.Drawing.Size(819, 28)
        Me.AxTCmdA.TabIndex = 0
        '
        'plCMULeft
        '
        Me.plCMULeft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.plCMULeft.Controls.Add(Me.labACurveHUM)
        Me.plCMULeft.Controls.Add(Me.labACurveTEMP)
        Me.plCMULeft.Controls.Add(Me.btnAclear)
        Me.plCMULeft.Controls.Add(Me.chbA08Hum)
        Me.plCMULeft.Controls.Add(Me.chbA08)
        Me.plCMULeft.Controls.Add(Me.chbA07Hum)
        Me.plCMULeft.Controls.Add(Me.chbA07)
        Me.plCMULeft.Controls.Add(Me.chbA06Hum)
        Me.plCMULeft.Controls.Add(Me.chbA06)
        Me.plCMULeft.Controls.Add(Me.chbA05Hum)
        Me.plCMULeft.Controls.Add(Me.chbA05)
        Me.plCMULeft.Controls.Add(Me.chbA04Hum)
        Me.plCMULeft.Controls.Add(Me.chbA04)
        Me.plCMULeft.Controls.Add(Me.chbA03Hum)
        Me.plCMULeft.Controls.Add(Me.chbA03)
        Me.plCMULeft.Controls.Add(Me.chbA02Hum)
        Me.plCMULeft.Controls.Add(Me.chbA02)
        Me.plCMULeft.Controls.Add(Me.chbA01Hum)
        Me.plCMULeft.Controls.Add(Me.chbA01)
        Me.plCMULeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.plCMULeft.Location = New System.Drawing.Point(0, 0)
        Me.plCMULeft.Name = "plCMULeft"
        Me.plCMULeft.Size = New System.Drawing.Size(137, 255)
        Me.plCMULeft.TabIndex = 0
        '
        'labACurveHUM
        '
        Me.labACurveHUM.AutoSize = True
        Me.labACurveHUM.Location = New System.Drawing.Point(66, 15)
        Me.labACurveHUM.Name = "labACurveHUM"
        Me.labACurveHUM.Size = New System.Drawing.Size(23, 12)
        Me.labACurveHUM.TabIndex = 2
        Me.labACurveHUM.Text = "HUM"
        '
        'labACurveTEMP
        '
        Me.labACurveTEMP.AutoSize = True
        Me.labACurveTEMP.Location = New System.Drawing.Point(10, 15)
        Me.labACurveTEMP.Name = "labACurveTEMP"
        Me.labACurveTEMP.Size = New System.Drawing.Size(29, 12)
        Me.labACurveTEMP.TabIndex = 2
        Me.labACurveTEMP.Text = "TEMP"
        '
        'btnAclear
        '
        Me.btnAclear.Location = New System.Drawing.Point(26, 221)
        Me.btnAclear.Name = "btnAclear"
        Me.btnAclear.Size = New System.Drawing.Size(70, 22)
        Me.btnAclear.TabIndex = 1
        Me.btnAclear.Text = "Clear"
        Me.btnAclear.UseVisualStyleBackColor = True
        '
        'chbA08Hum
        '
        Me.chbA08Hum.AutoSize = True
        Me.chbA08Hum.Checked = True
        Me.chbA08Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA08Hum.Location = New System.Drawing.Point(72, 190)
        Me.chbA08Hum.Name = "chbA08Hum"
        Me.chbA08Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbA08Hum.TabIndex = 0
        Me.chbA08Hum.Text = "A07"
        Me.chbA08Hum.UseVisualStyleBackColor = True
        '
        'chbA08
        '
        Me.chbA08.AutoSize = True
        Me.chbA08.Checked = True
        Me.chbA08.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA08.Location = New System.Drawing.Point(15, 190)
        Me.chbA08.Name = "chbA08"
        Me.chbA08.Size = New System.Drawing.Size(42, 16)
        Me.chbA08.TabIndex = 0
        Me.chbA08.Text = "A07"
        Me.chbA08.UseVisualStyleBackColor = True
        '
        'chbA07Hum
        '
        Me.chbA07Hum.AutoSize = True
        Me.chbA07Hum.Checked = True
        Me.chbA07Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA07Hum.Location = New System.Drawing.Point(72, 168)
        Me.chbA07Hum.Name = "chbA07Hum"
        Me.chbA07Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbA07Hum.TabIndex = 0
        Me.chbA07Hum.Text = "A06"
        Me.chbA07Hum.UseVisualStyleBackColor = True
        '
        'chbA07
        '
        Me.chbA07.AutoSize = True
        Me.chbA07.Checked = True
        Me.chbA07.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA07.Location = New System.Drawing.Point(15, 168)
        Me.chbA07.Name = "chbA07"
        Me.chbA07.Size = New System.Drawing.Size(42, 16)
        Me.chbA07.TabIndex = 0
        Me.chbA07.Text = "A06"
        Me.chbA07.UseVisualStyleBackColor = True
        '
        'chbA06Hum
        '
        Me.chbA06Hum.AutoSize = True
        Me.chbA06Hum.Checked = True
        Me.chbA06Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA06Hum.Location = New System.Drawing.Point(72, 150)
        Me.chbA06Hum.Name = "chbA06Hum"
        Me.chbA06Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbA06Hum.TabIndex = 0
        Me.chbA06Hum.Text = "A05"
        Me.chbA06Hum.UseVisualStyleBackColor = True
        '
        'chbA06
        '
        Me.chbA06.AutoSize = True
        Me.chbA06.Checked = True
        Me.chbA06.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA06.Location = New System.Drawing.Point(15, 150)
        Me.chbA06.Name = "chbA06"
        Me.chbA06.Size = New System.Drawing.Size(42, 16)
        Me.chbA06.TabIndex = 0
        Me.chbA06.Text = "A05"
        Me.chbA06.UseVisualStyleBackColor = True
        '
        'chbA05Hum
        '
        Me.chbA05Hum.AutoSize = True
        Me.chbA05Hum.Checked = True
        Me.chbA05Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA05Hum.Location = New System.Drawing.Point(72, 128)
        Me.chbA05Hum.Name = "chbA05Hum"
        Me.chbA05Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbA05Hum.TabIndex = 0
        Me.chbA05Hum.Text = "A04"
        Me.chbA05Hum.UseVisualStyleBackColor = True
        '
        'chbA05
        '
        Me.chbA05.AutoSize = True
        Me.chbA05.Checked = True
        Me.chbA05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA05.Location = New System.Drawing.Point(15, 128)
        Me.chbA05.Name = "chbA05"
        Me.chbA05.Size = New System.Drawing.Size(42, 16)
        Me.chbA05.TabIndex = 0
        Me.chbA05.Text = "A04"
        Me.chbA05.UseVisualStyleBackColor = True
        '
        'chbA04Hum
        '
        Me.chbA04Hum.AutoSize = True
        Me.chbA04Hum.Checked = True
        Me.chbA04Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA04Hum.Location = New System.Drawing.Point(72, 109)
        Me.chbA04Hum.Name = "chbA04Hum"
        Me.chbA04Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbA04Hum.TabIndex = 0
        Me.chbA04Hum.Text = "A03"
        Me.chbA04Hum.UseVisualStyleBackColor = True
        '
        'chbA04
        '
        Me.chbA04.AutoSize = True
        Me.chbA04.Checked = True
        Me.chbA04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA04.Location = New System.Drawing.Point(15, 109)
        Me.chbA04.Name = "chbA04"
        Me.chbA04.Size = New System.Drawing.Size(42, 16)
        Me.chbA04.TabIndex = 0
        Me.chbA04.Text = "A03"
        Me.chbA04.UseVisualStyleBackColor = True
        '
        'chbA03Hum
        '
        Me.chbA03Hum.AutoSize = True
        Me.chbA03Hum.Checked = True
        Me.chbA03Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA03Hum.Location = New System.Drawing.Point(72, 87)
        Me.chbA03Hum.Name = "chbA03Hum"
        Me.chbA03Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbA03Hum.TabIndex = 0
        Me.chbA03Hum.Text = "A02"
        Me.chbA03Hum.UseVisualStyleBackColor = True
        '
        'chbA03
        '
        Me.chbA03.AutoSize = True
        Me.chbA03.Checked = True
        Me.chbA03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA03.Location = New System.Drawing.Point(15, 87)
        Me.chbA03.Name = "chbA03"
        Me.chbA03.Size = New System.Drawing.Size(42, 16)
        Me.chbA03.TabIndex = 0
        Me.chbA03.Text = "A02"
        Me.chbA03.UseVisualStyleBackColor = True
        '
        'chbA02Hum
        '
        Me.chbA02Hum.AutoSize = True
        Me.chbA02Hum.Checked = True
        Me.chbA02Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA02Hum.Location = New System.Drawing.Point(72, 65)
        Me.chbA02Hum.Name = "chbA02Hum"
        Me.chbA02Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbA02Hum.TabIndex = 0
        Me.chbA02Hum.Text = "A01"
        Me.chbA02Hum.UseVisualStyleBackColor = True
        '
        'chbA02
        '
        Me.chbA02.AutoSize = True
        Me.chbA02.Checked = True
        Me.chbA02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA02.Location = New System.Drawing.Point(15, 65)
        Me.chbA02.Name = "chbA02"
        Me.chbA02.Size = New System.Drawing.Size(42, 16)
        Me.chbA02.TabIndex = 0
        Me.chbA02.Text = "A01"
        Me.chbA02.UseVisualStyleBackColor = True
        '
        'chbA01Hum
        '
        Me.chbA01Hum.AutoSize = True
        Me.chbA01Hum.Checked = True
        Me.chbA01Hum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA01Hum.Location = New System.Drawing.Point(72, 43)
        Me.chbA01Hum.Name = "chbA01Hum"
        Me.chbA01Hum.Size = New System.Drawing.Size(42, 16)
        Me.chbA01Hum.TabIndex = 0
        Me.chbA01Hum.Text = "A00"
        Me.chbA01Hum.UseVisualStyleBackColor = True
        '
        'chbA01
        '
        Me.chbA01.AutoSize = True
        Me.chbA01.Checked = True
        Me.chbA01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbA01.Location = New System.Drawing.Point(15, 43)
        Me.chbA01.Name = "chbA01"
        Me.chbA01.Size = New System.Drawing.Size(42, 16)
        Me.chbA01.TabIndex = 0
        Me.chbA01.Text = "A00"
        Me.chbA01.UseVisualStyleBackColor = True
        '
        'tabSetting
        '
        Me.tabSetting.Controls.Add(Me.plSMain)
        Me.tabSetting.Location = New System.Drawing.Point(4, 21)
        Me.tabSetting.Name = "tabSetting"
        Me.tabSetting.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSetting.Size = New System.Drawing.Size(964, 541)
        Me.tabSetting.TabIndex = 2
        Me.tabSetting.Text = "Setting"
        Me.tabSetting.UseVisualStyleBackColor = True
        '
        'plSMain
        '
        Me.plSMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.plSMain.Controls.Add(Me.plSDown)
        Me.plSMain.Controls.Add(Me.plSUp)
        Me.plSMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plSMain.Location = New System.Drawing.Point(3, 3)
        Me.plSMain.Name = "plSMain"
        Me.plSMain.Size = New System.Drawing.Size(958, 535)
        Me.plSMain.TabIndex = 0
        '
        'plSDown
        '
        Me.plSDown.Controls.Add(Me.gboxErrorCompensation)
        Me.plSDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plSDown.Location = New System.Drawing.Point(0, 340)
        Me.plSDown.Name = "plSDown"
        Me.plSDown.Size = New System.Drawing.Size(958, 195)
        Me.plSDown.TabIndex = 1
        '
        'gboxErrorCompensation
        '
        Me.gboxErrorCompensation.Controls.Add(Me.gboxBCompensation)
        Me.gboxErrorCompensation.Controls.Add(Me.gboxACompensation)
        Me.gboxErrorCompensation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gboxErrorCompensation.Location = New System.Drawing.Point(0, 0)
        Me.gboxErrorCompensation.Name = "gboxErrorCompensation"
        Me.gboxErrorCompensation.Size = New System.Drawing.Size(958, 195)
        Me.gboxErrorCompensation.TabIndex = 0
        Me.gboxErrorCompensation.TabStop = False
        Me.gboxErrorCompensation.Text = "Error compensation"
        '
        'gboxBCompensation
        '
        Me.gboxBCompensation.Controls.Add(Me.btnBErrorSave)
        Me.gboxBCompensation.Controls.Add(Me.txtBErroCA08)
        Me.gboxBCompensation.Controls.Add(Me.txtBErroCA04)
        Me.gboxBCompensation.Controls.Add(Me.Label15)
        Me.gboxBCompensation.Controls.Add(Me.Label22)
        Me.gboxBCompensation.Controls.Add(Me.txtBErroCA01)
        Me.gboxBCompensation.Controls.Add(Me.Label21)
        Me.gboxBCompensation.Controls.Add(Me.Label16)
        Me.gboxBCompensation.Controls.Add(Me.txtBErroCA07)
        Me.gboxBCompensation.Controls.Add(Me.txtBErroCA05)
        Me.gboxBCompensation.Controls.Add(Me.txtBErroCA03)
        Me.gboxBCompensation.Controls.Add(Me.Label17)
        Me.gboxBCompensation.Controls.Add(Me.Label20)
        Me.gboxBCompensation.Controls.Add(Me.Label18)
        Me.gboxBCompensation.Controls.Add(Me.Label19)
        Me.gboxBCompensation.Controls.Add(Me.txtBErroCA02)
        Me.gboxBCompensation.Controls.Add(Me.txtBErroCA06)
        Me.gboxBCompensation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gboxBCompensation.Location = New System.Drawing.Point(388, 17)
        Me.gboxBCompensation.Name = "gboxBCompensation"
        Me.gboxBCompensation.Size = New System.Drawing.Size(567, 175)
        Me.gboxBCompensation.TabIndex = 0
        Me.gboxBCompensation.TabStop = False
        Me.gboxBCompensation.Text = "B compensation"
        '
        'btnBErrorSave
        '
        Me.btnBErrorSave.Location = New System.Drawing.Point(161, 125)
        Me.btnBErrorSave.Name = "btnBErrorSave"
        Me.btnBErrorSave.Size = New System.Drawing.Size(77, 31)
        Me.btnBErrorSave.TabIndex = 2
        Me.btnBErrorSave.Text = "Save"
        Me.btnBErrorSave.UseVisualStyleBackColor = True
        '
        'txtBErroCA08
        '
        Me.txtBErroCA08.Location = New System.Drawing.Point(325, 87)
        Me.txtBErroCA08.Name = "txtBErroCA08"
        Me.txtBErroCA08.Size = New System.Drawing.Size(46, 21)
        Me.txtBErroCA08.TabIndex = 1
        '
        'txtBErroCA04
        '
        Me.txtBErroCA04.Location = New System.Drawing.Point(325, 37)
        Me.txtBErroCA04.Name = "txtBErroCA04"
        Me.txtBErroCA04.Size = New System.Drawing.Size(46, 21)
        Me.txtBErroCA04.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(17, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 12)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "B00"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(296, 90)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 12)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "B07"
        '
        'txtBErroCA01
        '
        Me.txtBErroCA01.Location = New System.Drawing.Point(41, 37)
        Me.txtBErroCA01.Name = "txtBErroCA01"
        Me.txtBErroCA01.Size = New System.Drawing.Size(47, 21)
        Me.txtBErroCA01.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(296, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 12)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "B03"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(17, 90)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 12)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "B04"
        '
        'txtBErroCA07
        '
        Me.txtBErroCA07.Location = New System.Drawing.Point(232, 87)
        Me.txtBErroCA07.Name = "txtBErroCA07"
        Me.txtBErroCA07.Size = New System.Drawing.Size(46, 21)
        Me.txtBErroCA07.TabIndex = 1
        '
        'txtBErroCA05
        '
        Me.txtBErroCA05.Location = New System.Drawing.Point(41, 87)
        Me.txtBErroCA05.Name = "txtBErroCA05"
        Me.txtBErroCA05.Size = New System.Drawing.Size(47, 21)
        Me.txtBErroCA05.TabIndex = 1
        '
        'txtBErroCA03
        '
        Me.txtBErroCA03.Location = New System.Drawing.Point(232, 37)
        Me.txtBErroCA03.Name = "txtBErroCA03"
        Me.txtBErroCA03.Size = New System.Drawing.Size(46, 21)
        Me.txtBErroCA03.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(110, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 12)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "B01"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(203, 90)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 12)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "B06"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(110, 90)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 12)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "B05"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(203, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 12)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "B02"
        '
        'txtBErroCA02
        '
        Me.txtBErroCA02.Location = New System.Drawing.Point(139, 37)
        Me.txtBErroCA02.Name = "txtBErroCA02"
        Me.txtBErroCA02.Size = New System.Drawing.Size(46, 21)
        Me.txtBErroCA02.TabIndex = 1
        '
        'txtBErroCA06
        '
        Me.txtBErroCA06.Location = New System.Drawing.Point(139, 87)
        Me.txtBErroCA06.Name = "txtBErroCA06"
        Me.txtBErroCA06.Size = New System.Drawing.Size(46, 21)
        Me.txtBErroCA06.TabIndex = 1
        '
        'gboxACompensation
        '
        Me.gboxACompensation.Controls.Add(Me.btnAErrorCSave)
        Me.gboxACompensation.Controls.Add(Me.txtAErroCA08)
        Me.gboxACompensation.Controls.Add(Me.txtAErroCA04)
        Me.gboxACompensation.Controls.Add(Me.Label14)
        Me.gboxACompensation.Controls.Add(Me.Label10)
        Me.gboxACompensation.Controls.Add(Me.txtAErroCA07)
        Me.gboxACompensation.Controls.Add(Me.txtAErroCA03)
        Me.gboxACompensation.Controls.Add(Me.Label13)
        Me.gboxACompensation.Controls.Add(Me.Label9)
        Me.gboxACompensation.Controls.Add(Me.txtAErroCA06)
        Me.gboxACompensation.Controls.Add(Me.txtAErroCA02)
        Me.gboxACompensation.Controls.Add(Me.Label12)
        Me.gboxACompensation.Controls.Add(Me.Label8)
        Me.gboxACompensation.Controls.Add(Me.txtAErroCA05)
        Me.gboxACompensation.Controls.Add(Me.Label11)
        Me.gboxACompensation.Controls.Add(Me.txtAErroCA01)
        Me.gboxACompensation.Controls.Add(Me.Label7)
        Me.gboxACompensation.Dock = System.Windows.Forms.DockStyle.Left
        Me.gboxACompensation.Location = New System.Drawing.Point(3, 17)
        Me.gboxACompensation.Name = "gboxACompensation"
        Me.gboxACompensation.Size = New System.Drawing.Size(385, 175)
        Me.gboxACompensation.TabIndex = 0
        Me.gboxACompensation.TabStop = False
        Me.gboxACompensation.Text = "A compensation"
        '
        'btnAErrorCSave
        '
        Me.btnAErrorCSave.Location = New System.Drawing.Point(144, 125)
        Me.btnAErrorCSave.Name = "btnAErrorCSave"
        Me.btnAErrorCSave.Size = New System.Drawing.Size(77, 31)
        Me.btnAErrorCSave.TabIndex = 2
        Me.btnAErrorCSave.Text = "Save"
        Me.btnAErrorCSave.UseVisualStyleBackColor = True
        '
        'txtAErroCA08
        '
        Me.txtAErroCA08.Location = New System.Drawing.Point(319, 88)
        Me.txtAErroCA08.Name = "txtAErroCA08"
        Me.txtAErroCA08.Size = New System.Drawing.Size(46, 21)
        Me.txtAErroCA08.TabIndex = 1
        '
        'txtAErroCA04
        '
        Me.txtAErroCA04.Location = New System.Drawing.Point(319, 37)
        Me.txtAErroCA04.Name = "txtAErroCA04"
        Me.txtAErroCA04.Size = New System.Drawing.Size(46, 21)
        Me.txtAErroCA04.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(290, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 12)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "A07"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(290, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "A03"
        '
        'txtAErroCA07
        '
        Me.txtAErroCA07.Location = New System.Drawing.Point(226, 88)
        Me.txtAErroCA07.Name = "txtAErroCA07"
        Me.txtAErroCA07.Size = New System.Drawing.Size(46, 21)
        Me.txtAErroCA07.TabIndex = 1
        '
        'txtAErroCA03
        '
        Me.txtAErroCA03.Location = New System.Drawing.Point(226, 37)
        Me.txtAErroCA03.Name = "txtAErroCA03"
        Me.txtAErroCA03.Size = New System.Drawing.Size(46, 21)
        Me.txtAErroCA03.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(197, 91)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 12)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "A06"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(197, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 12)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "A02"
        '
        'txtAErroCA06
        '
        Me.txtAErroCA06.Location = New System.Drawing.Point(133, 88)
        Me.txtAErroCA06.Name = "txtAErroCA06"
        Me.txtAErroCA06.Size = New System.Drawing.Size(46, 21)
        Me.txtAErroCA06.TabIndex = 1
        '
        'txtAErroCA02
        '
        Me.txtAErroCA02.Location = New System.Drawing.Point(133, 37)
        Me.txtAErroCA02.Name = "txtAErroCA02"
        Me.txtAErroCA02.Size = New System.Drawing.Size(46, 21)
        Me.txtAErroCA02.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(104, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 12)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "A05"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(104, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 12)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "A01"
        '
        'txtAErroCA05
        '
        Me.txtAErroCA05.Location = New System.Drawing.Point(35, 88)
        Me.txtAErroCA05.Name = "txtAErroCA05"
        Me.txtAErroCA05.Size = New System.Drawing.Size(47, 21)
        Me.txtAErroCA05.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 12)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "A04"
        '
        'txtAErroCA01
        '
        Me.txtAErroCA01.Location = New System.Drawing.Point(35, 37)
        Me.txtAErroCA01.Name = "txtAErroCA01"
        Me.txtAErroCA01.Size = New System.Drawing.Size(47, 21)
        Me.txtAErroCA01.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 12)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "A00"
        '
        'plSUp
        '
        Me.plSUp.Controls.Add(Me.gboxLanguageSetting)
        Me.plSUp.Controls.Add(Me.gboxUnit)
        Me.plSUp.Controls.Add(Me.gboxRecord)
        Me.plSUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.plSUp.Location = New System.Drawing.Point(0, 0)
        Me.plSUp.Name = "plSUp"
        Me.plSUp.Size = New System.Drawing.Size(958, 340)
        Me.plSUp.TabIndex = 0
        '
        'gboxLanguageSetting
        '
        Me.gboxLanguageSetting.Controls.Add(Me.cboLanguage)
        Me.gboxLanguageSetting.Location = New System.Drawing.Point(47, 133)
        Me.gboxLanguageSetting.Name = "gboxLanguageSetting"
        Me.gboxLanguageSetting.Size = New System.Drawing.Size(195, 81)
        Me.gboxLanguageSetting.TabIndex = 3
        Me.gboxLanguageSetting.TabStop = False
        Me.gboxLanguageSetting.Text = "Language setting"
        '
        'cboLanguage
        '
        Me.cboLanguage.FormattingEnabled = True
        Me.cboLanguage.Location = New System.Drawing.Point(9, 36)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(159, 20)
        Me.cboLanguage.TabIndex = 0
        '
        'gboxUnit
        '
        Me.gboxUnit.Controls.Add(Me.rabUnitF)
        Me.gboxUnit.Controls.Add(Me.rabUnitC)
        Me.gboxUnit.Location = New System.Drawing.Point(47, 26)
        Me.gboxUnit.Name = "gboxUnit"
        Me.gboxUnit.Size = New System.Drawing.Size(195, 84)
        Me.gboxUnit.TabIndex = 2
        Me.gboxUnit.TabStop = False
        Me.gboxUnit.Text = "Unit"
        '
        'rabUnitF
        '
        Me.rabUnitF.AutoSize = True
        Me.rabUnitF.Location = New System.Drawing.Point(103, 34)
        Me.rabUnitF.Name = "rabUnitF"
        Me.rabUnitF.Size = New System.Drawing.Size(83, 16)
        Me.rabUnitF.TabIndex = 0
        Me.rabUnitF.TabStop = True
        Me.rabUnitF.Text = "Fahrenheit"
        Me.rabUnitF.UseVisualStyleBackColor = True
        '
        'rabUnitC
        '
        Me.rabUnitC.AutoSize = True
        Me.rabUnitC.Location = New System.Drawing.Point(9, 34)
        Me.rabUnitC.Name = "rabUnitC"
        Me.rabUnitC.Size = New System.Drawing.Size(83, 16)
        Me.rabUnitC.TabIndex = 0
        Me.rabUnitC.TabStop = True
        Me.rabUnitC.Text = "Centigrade"
        Me.rabUnitC.UseVisualStyleBackColor = True
        '
        'gboxRecord
        '
        Me.gboxRecord.Controls.Add(Me.gboxSaveInterval)
        Me.gboxRecord.Controls.Add(Me.gboxRecordPath)
        Me.gboxRecord.Location = New System.Drawing.Point(347, 26)
        Me.gboxRecord.Name = "gboxRecord"
        Me.gboxRecord.Size = New System.Drawing.Size(403, 260)
        Me.gboxRecord.TabIndex = 1
        Me.gboxRecord.TabStop = False
        Me.gboxRecord.Text = "Record Setting"
        '
        'gboxSaveInterval
        '
        Me.gboxSaveInterval.Controls.Add(Me.numRecordInterval)
        Me.gboxSaveInterval.Controls.Add(Me.labRecordInterval)
        Me.gboxSaveInterval.Location = New System.Drawing.Point(3, 137)
        Me.gboxSaveInterval.Name = "gboxSaveInterval"
        Me.gboxSaveInterval.Size = New System.Drawing.Size(387, 104)
        Me.gboxSaveInterval.TabIndex = 8
        Me.gboxSaveInterval.TabStop = False
        Me.gboxSaveInterval.Text = "Record Interval (s/t)"
        '
        'numRecordInterval
        '
        Me.numRecordInterval.Location = New System.Drawing.Point(160, 30)
        Me.numRecordInterval.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numRecordInterval.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.numRecordInterval.Name = "numRecordInterval"
        Me.numRecordInterval.Size = New System.Drawing.Size(60, 21)
        Me.numRecordInterval.TabIndex = 1
        Me.numRecordInterval.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'labRecordInterval
        '
        Me.labRecordInterval.AutoSize = True
        Me.labRecordInterval.Location = New System.Drawing.Point(49, 34)
        Me.labRecordInterval.Name = "labRecordInterval"
        Me.labRecordInterval.Size = New System.Drawing.Size(95, 12)
        Me.labRecordInterval.TabIndex = 0
        Me.labRecordInterval.Text = "RecordInterval:"
        '
        'gboxRecordPath
        '
        Me.gboxRecordPath.Controls.Add(Me.txtSaveDirectory)
        Me.gboxRecordPath.Controls.Add(Me.btnRecorBrowse)
        Me.gboxRecordPath.Controls.Add(Me.labDirectry)
        Me.gboxRecordPath.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxRecordPath.Location = New System.Drawing.Point(3, 17)
        Me.gboxRecordPath.Name = "gboxRecordPath"
        Me.gboxRecordPath.Size = New System.Drawing.Size(397, 101)
        Me.gboxRecordPath.TabIndex = 6
        Me.gboxRecordPath.TabStop = False
        Me.gboxRecordPath.Text = "Save Path"
        '
        'txtSaveDirectory
        '
        Me.txtSaveDirectory.Location = New System.Drawing.Point(24, 46)
        Me.txtSaveDirectory.Name = "txtSaveDirectory"
        Me.txtSaveDirectory.ReadOnly = True
        Me.txtSaveDirectory.Size = New System.Drawing.Size(196, 21)
        Me.txtSaveDirectory.TabIndex = 1
        '
        'btnRecorBrowse
        '
        Me.btnRecorBrowse.Location = New System.Drawing.Point(231, 45)
        Me.btnRecorBrowse.Name = "btnRecorBrowse"
        Me.btnRecorBrowse.Size = New System.Drawing.Size(63, 21)
        Me.btnRecorBrowse.TabIndex = 2
        Me.btnRecorBrowse.Text = "Browse.."
        Me.btnRecorBrowse.UseVisualStyleBackColor = True
        '
        'labDirectry
        '
        Me.labDirectry.AutoSize = True
        Me.labDirectry.Location = New System.Drawing.Point(22, 20)
        Me.labDirectry.Name = "labDirectry"
        Me.labDirectry.Size = New System.Drawing.Size(155, 12)
        Me.labDirectry.TabIndex = 0
        Me.labDirectry.Text = "Save file directory path:"
        '
        'tabAlarm
        '
        Me.tabAlarm.Controls.Add(Me.gboxEmailConfig)
        Me.tabAlarm.Controls.Add(Me.gboxAlarmSetting)
        Me.tabAlarm.Location = New System.Drawing.Point(4, 21)
        Me.tabAlarm.Name = "tabAlarm"
        Me.tabAlarm.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAlarm.Size = New System.Drawing.Size(964, 541)
        Me.tabAlarm.TabIndex = 5
        Me.tabAlarm.Text = "Alarm"
        Me.tabAlarm.UseVisualStyleBackColor = True
        '
        'gboxEmailConfig
        '
        Me.gboxEmailConfig.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.gboxEmailConfig.Controls.Add(Me.btnSaveMailConfig)
        Me.gboxEmailConfig.Controls.Add(Me.btnEmailTest)
        Me.gboxEmailConfig.Controls.Add(Me.gobSendConfig)
        Me.gboxEmailConfig.Controls.Add(Me.gboxReciveEmailConfig)
        Me.gboxEmailConfig.Controls.Add(Me.gboxSendEmailConfig)
        Me.gboxEmailConfig.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gboxEmailConfig.Enabled = False
        Me.gboxEmailConfig.Location = New System.Drawing.Point(3, 339)
        Me.gboxEmailConfig.Name = "gboxEmailConfig"
        Me.gboxEmailConfig.Size = New System.Drawing.Size(958, 199)
        Me.gboxEmailConfig.TabIndex = 1
        Me.gboxEmailConfig.TabStop = False
        Me.gboxEmailConfig.Text = "Email config"
        '
        'btnSaveMailConfig
        '
        Me.btnSaveMailConfig.Location = New System.Drawing.Point(355, 156)
        Me.btnSaveMailConfig.Name = "btnSaveMailConfig"
        Me.btnSaveMailConfig.Size = New System.Drawing.Size(65, 20)
        Me.btnSaveMailConfig.TabIndex = 3
        Me.btnSaveMailConfig.Text = "Save"
        Me.btnSaveMailConfig.UseVisualStyleBackColor = True
        '
        'btnEmailTest
        '
        Me.btnEmailTest.Location = New System.Drawing.Point(241, 156)
        Me.btnEmailTest.Name = "btnEmailTest"
        Me.btnEmailTest.Size = New System.Drawing.Size(68, 20)
        Me.btnEmailTest.TabIndex = 3
        Me.btnEmailTest.Text = "Test Send Mail"
        Me.btnEmailTest.UseVisualStyleBackColor = True
        '
        'gobSendConfig
        '
        Me.gobSendConfig.Controls.Add(Me.labSendEmailCount)
        Me.gobSendConfig.Controls.Add(Me.gboxSendCondition)
        Me.gobSendConfig.Controls.Add(Me.labSendMailUnit)
        Me.gobSendConfig.Controls.Add(Me.numSendMailInterval)
        Me.gobSendConfig.Controls.Add(Me.labSendInterval)
        Me.gobSendConfig.Location = New System.Drawing.Point(467, 20)
        Me.gobSendConfig.Name = "gobSendConfig"
        Me.gobSendConfig.Size = New System.Drawing.Size(297, 173)
        Me.gobSendConfig.TabIndex = 2
        Me.gobSendConfig.TabStop = False
        Me.gobSendConfig.Text = "Send config"
        '
        'labSendEmailCount
        '
        Me.labSendEmailCount.AutoSize = True
        Me.labSendEmailCount.Location = New System.Drawing.Point(210, 35)
        Me.labSendEmailCount.Name = "labSendEmailCount"
        Me.labSendEmailCount.Size = New System.Drawing.Size(71, 12)
        Me.labSendEmailCount.TabIndex = 4
        Me.labSendEmailCount.Text = "send count:"
        '
        'gboxSendCondition
        '
        Me.gboxSendCondition.Controls.Add(Me.rabOverLimiteSending)
        Me.gboxSendCondition.Controls.Add(Me.rabSeriateSending)
        Me.gboxSendCondition.Location = New System.Drawing.Point(6, 76)
        Me.gboxSendCondition.Name = "gboxSendCondition"
        Me.gboxSendCondition.Size = New System.Drawing.Size(300, 89)
        Me.gboxSendCondition.TabIndex = 3
        Me.gboxSendCondition.TabStop = False
        Me.gboxSendCondition.Text = "Send condition"
        '
        'rabOverLimiteSending
        '
        Me.rabOverLimiteSending.AutoSize = True
        Me.rabOverLimiteSending.Location = New System.Drawing.Point(152, 36)
        Me.rabOverLimiteSending.Name = "rabOverLimiteSending"
        Me.rabOverLimiteSending.Size = New System.Drawing.Size(131, 16)
        Me.rabOverLimiteSending.TabIndex = 0
        Me.rabOverLimiteSending.TabStop = True
        Me.rabOverLimiteSending.Text = "Over-Limit sending"
        Me.rabOverLimiteSending.UseVisualStyleBackColor = True
        '
        'rabSeriateSending
        '
        Me.rabSeriateSending.AutoSize = True
        Me.rabSeriateSending.Location = New System.Drawing.Point(18, 36)
        Me.rabSeriateSending.Name = "rabSeriateSending"
        Me.rabSeriateSending.Size = New System.Drawing.Size(113, 16)
        Me.rabSeriateSending.TabIndex = 0
        Me.rabSeriateSending.TabStop = True
        Me.rabSeriateSending.Text = "seriate sending"
        Me.rabSeriateSending.UseVisualStyleBackColor = True
        '
        'labSendMailUnit
        '
        Me.labSendMailUnit.AutoSize = True
        Me.labSendMailUnit.Location = New System.Drawing.Point(167, 35)
        Me.labSendMailUnit.Name = "labSendMailUnit"
        Me.labSendMailUnit.Size = New System.Drawing.Size(35, 12)
        Me.labSendMailUnit.TabIndex = 2
        Me.labSendMailUnit.Text = "Min/t"
        '
        'numSendMailInterval
        '
        Me.numSendMailInterval.Location = New System.Drawing.Point(105, 31)
        Me.numSendMailInterval.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numSendMailInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSendMailInterval.Name = "numSendMailInterval"
        Me.numSendMailInterval.Size = New System.Drawing.Size(46, 21)
        Me.numSendMailInterval.TabIndex = 1
        Me.numSendMailInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'labSendInterval
        '
        Me.labSendInterval.AutoSize = True
        Me.labSendInterval.Location = New System.Drawing.Point(16, 34)
        Me.labSendInterval.Name = "labSendInterval"
        Me.labSendInterval.Size = New System.Drawing.Size(83, 12)
        Me.labSendInterval.TabIndex = 0
        Me.labSendInterval.Text = "send interval"
        '
        'gboxReciveEmailConfig
        '
        Me.gboxReciveEmailConfig.Controls.Add(Me.labSubjectPerfix)
        Me.gboxReciveEmailConfig.Controls.Add(Me.txtMailPerfix)
        Me.gboxReciveEmailConfig.Controls.Add(Me.txtMailReciveMail)
        Me.gboxReciveEmailConfig.Controls.Add(Me.labReciveEmail)
        Me.gboxReciveEmailConfig.Location = New System.Drawing.Point(241, 17)
        Me.gboxReciveEmailConfig.Name = "gboxReciveEmailConfig"
        Me.gboxReciveEmailConfig.Size = New System.Drawing.Size(206, 109)
        Me.gboxReciveEmailConfig.TabIndex = 1
        Me.gboxReciveEmailConfig.TabStop = False
        Me.gboxReciveEmailConfig.Text = "Recive Email config"
        '
        'labSubjectPerfix
        '
        Me.labSubjectPerfix.AutoSize = True
        Me.labSubjectPerfix.Location = New System.Drawing.Point(7, 52)
        Me.labSubjectPerfix.Name = "labSubjectPerfix"
        Me.labSubjectPerfix.Size = New System.Drawing.Size(89, 12)
        Me.labSubjectPerfix.TabIndex = 2
        Me.labSubjectPerfix.Text = "Subject perfix"
        '
        'txtMailPerfix
        '
        Me.txtMailPerfix.Location = New System.Drawing.Point(48, 75)
        Me.txtMailPerfix.Name = "txtMailPerfix"
        Me.txtMailPerfix.Size = New System.Drawing.Size(134, 21)
        Me.txtMailPerfix.TabIndex = 1
        '
        'txtMailReciveMail
        '
        Me.txtMailReciveMail.Location = New System.Drawing.Point(48, 30)
        Me.txtMailReciveMail.Name = "txtMailReciveMail"
        Me.txtMailReciveMail.Size = New System.Drawing.Size(134, 21)
        Me.txtMailReciveMail.TabIndex = 1
        '
        'labReciveEmail
        '
        Me.labReciveEmail.AutoSize = True
        Me.labReciveEmail.Location = New System.Drawing.Point(7, 15)
        Me.labReciveEmail.Name = "labReciveEmail"
        Me.labReciveEmail.Size = New System.Drawing.Size(77, 12)
        Me.labReciveEmail.TabIndex = 0
        Me.labReciveEmail.Text = "Recive Email"
        '
        'gboxSendEmailConfig
        '
        Me.gboxSendEmailConfig.Controls.Add(Me.txtMailPassword)
        Me.gboxSendEmailConfig.Controls.Add(Me.txtMailUsername)
        Me.gboxSendEmailConfig.Controls.Add(Me.txtMailEmail)
        Me.gboxSendEmailConfig.Controls.Add(Me.txtMailSMTP)
        Me.gboxSendEmailConfig.Controls.Add(Me.Label5)
        Me.gboxSendEmailConfig.Controls.Add(Me.Label4)
        Me.gboxSendEmailConfig.Controls.Add(Me.Label3)
        Me.gboxSendEmailConfig.Controls.Add(Me.Label2)
        Me.gboxSendEmailConfig.Location = New System.Drawing.Point(14, 15)
        Me.gboxSendEmailConfig.Name = "gboxSendEmailConfig"
        Me.gboxSendEmailConfig.Size = New System.Drawing.Size(206, 178)
        Me.gboxSendEmailConfig.TabIndex = 0
        Me.gboxSendEmailConfig.TabStop = False
        Me.gboxSendEmailConfig.Text = "Send Email config"
        '
        'txtMailPassword
        '
        Me.txtMailPassword.Location = New System.Drawing.Point(68, 128)
        Me.txtMailPassword.Name = "txtMailPassword"
        Me.txtMailPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtMailPassword.Size = New System.Drawing.Size(110, 21)
        Me.txtMailPassword.TabIndex = 2
        '
        'txtMailUsername
        '
        Me.txtMailUsername.Location = New System.Drawing.Point(68, 96)
        Me.txtMailUsername.Name = "txtMailUsername"
        Me.txtMailUsername.Size = New System.Drawing.Size(110, 21)
        Me.txtMailUsername.TabIndex = 2
        '
        'txtMailEmail
        '
        Me.txtMailEmail.Location = New System.Drawing.Point(68, 65)
        Me.txtMailEmail.Name = "txtMailEmail"
        Me.txtMailEmail.Size = New System.Drawing.Size(110, 21)
        Me.txtMailEmail.TabIndex = 2
        '
        'txtMailSMTP
        '
        Me.txtMailSMTP.Location = New System.Drawing.Point(68, 35)
        Me.txtMailSMTP.Name = "txtMailSMTP"
        Me.txtMailSMTP.Size = New System.Drawing.Size(110, 21)
        Me.txtMailSMTP.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Password"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "UserName"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(27, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Email"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(33, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "SMTP"
        '
        'gboxAlarmSetting
        '
        Me.gboxAlarmSetting.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.gboxAlarmSetting.Controls.Add(Me.gboxAlamExeFile)
        Me.gboxAlarmSetting.Controls.Add(Me.chbAlarmSendEmail)
        Me.gboxAlarmSetting.Controls.Add(Me.chbAlarmExecuteApp)
        Me.gboxAlarmSetting.Controls.Add(Me.chbAlarmSound)
        Me.gboxAlarmSetting.Controls.Add(Me.gboxAlarmSound)
        Me.gboxAlarmSetting.Controls.Add(Me.gboxAlarmLimit)
        Me.gboxAlarmSetting.Controls.Add(Me.gboxALimitSetting)
        Me.gboxAlarmSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxAlarmSetting.Location = New System.Drawing.Point(3, 3)
        Me.gboxAlarmSetting.Name = "gboxAlarmSetting"
        Me.gboxAlarmSetting.Size = New System.Drawing.Size(958, 330)
        Me.gboxAlarmSetting.TabIndex = 0
        Me.gboxAlarmSetting.TabStop = False
        Me.gboxAlarmSetting.Text = "Alarm Setting"
        '
        'gboxAlamExeFile
        '
        Me.gboxAlamExeFile.Controls.Add(Me.btnBExeFileBrowse)
        Me.gboxAlamExeFile.Controls.Add(Me.btnAExeFileBrowse)
        Me.gboxAlamExeFile.Controls.Add(Me.txtBExeFile)
        Me.gboxAlamExeFile.Controls.Add(Me.labAexeFilePath)
        Me.gboxAlamExeFile.Controls.Add(Me.txtAExeFile)
        Me.gboxAlamExeFile.Controls.Add(Me.labBexeFilePath)
        Me.gboxAlamExeFile.Enabled = False
        Me.gboxAlamExeFile.Location = New System.Drawing.Point(142, 265)
        Me.gboxAlamExeFile.Name = "gboxAlamExeFile"
        Me.gboxAlamExeFile.Size = New System.Drawing.Size(625, 59)
        Me.gboxAlamExeFile.TabIndex = 3
        Me.gboxAlamExeFile.TabStop = False
        Me.gboxAlamExeFile.Text = "execute file config"
        '
        'btnBExeFileBrowse
        '
        Me.btnBExeFileBrowse.Location = New System.Drawing.Point(546, 31)
        Me.btnBExeFileBrowse.Name = "btnBExeFileBrowse"
        Me.btnBExeFileBrowse.Size = New System.Drawing.Size(65, 22)
        Me.btnBExeFileBrowse.TabIndex = 2
        Me.btnBExeFileBrowse.Text = "Browse.."
        Me.btnBExeFileBrowse.UseVisualStyleBackColor = True
        '
        'btnAExeFileBrowse
        '
        Me.btnAExeFileBrowse.Location = New System.Drawing.Point(213, 30)
        Me.btnAExeFileBrowse.Name = "btnAExeFileBrowse"
        Me.btnAExeFileBrowse.Size = New System.Drawing.Size(66, 22)
        Me.btnAExeFileBrowse.TabIndex = 2
        Me.btnAExeFileBrowse.Text = "Browse.."
        Me.btnAExeFileBrowse.UseVisualStyleBackColor = True
        '
        'txtBExeFile
        '
        Me.txtBExeFile.Location = New System.Drawing.Point(352, 32)
        Me.txtBExeFile.Name = "txtBExeFile"
        Me.txtBExeFile.ReadOnly = True
        Me.txtBExeFile.Size = New System.Drawing.Size(186, 21)
        Me.txtBExeFile.TabIndex = 1
        '
        'labAexeFilePath
        '
        Me.labAexeFilePath.AutoSize = True
        Me.labAexeFilePath.Location = New System.Drawing.Point(13, 14)
        Me.labAexeFilePath.Name = "labAexeFilePath"
        Me.labAexeFilePath.Size = New System.Drawing.Size(89, 12)
        Me.labAexeFilePath.TabIndex = 0
        Me.labAexeFilePath.Text = "A execute file"
        '
        'txtAExeFile
        '
        Me.txtAExeFile.Location = New System.Drawing.Point(27, 32)
        Me.txtAExeFile.Name = "txtAExeFile"
        Me.txtAExeFile.ReadOnly = True
        Me.txtAExeFile.Size = New System.Drawing.Size(180, 21)
        Me.txtAExeFile.TabIndex = 1
        '
        'labBexeFilePath
        '
        Me.labBexeFilePath.AutoSize = True
        Me.labBexeFilePath.Location = New System.Drawing.Point(333, 14)
        Me.labBexeFilePath.Name = "labBexeFilePath"
        Me.labBexeFilePath.Size = New System.Drawing.Size(89, 12)
        Me.labBexeFilePath.TabIndex = 0
        Me.labBexeFilePath.Text = "B execute file"
        '
        'chbAlarmSendEmail
        '
        Me.chbAlarmSendEmail.AutoSize = True
        Me.chbAlarmSendEmail.Location = New System.Drawing.Point(14, 296)
        Me.chbAlarmSendEmail.Name = "chbAlarmSendEmail"
        Me.chbAlarmSendEmail.Size = New System.Drawing.Size(126, 16)
        Me.chbAlarmSendEmail.TabIndex = 2
        Me.chbAlarmSendEmail.Text = "Alarm send E-mail"
        Me.chbAlarmSendEmail.UseVisualStyleBackColor = True
        '
        'chbAlarmExecuteApp
        '
        Me.chbAlarmExecuteApp.AutoSize = True
        Me.chbAlarmExecuteApp.Location = New System.Drawing.Point(14, 253)
        Me.chbAlarmExecuteApp.Name = "chbAlarmExecuteApp"
        Me.chbAlarmExecuteApp.Size = New System.Drawing.Size(102, 28)
        Me.chbAlarmExecuteApp.TabIndex = 2
        Me.chbAlarmExecuteApp.Text = "Alarm execute" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *.exe file"
        Me.chbAlarmExecuteApp.UseVisualStyleBackColor = True
        '
        'chbAlarmSound
        '
        Me.chbAlarmSound.AutoSize = True
        Me.chbAlarmSound.Location = New System.Drawing.Point(14, 215)
        Me.chbAlarmSound.Name = "chbAlarmSound"
        Me.chbAlarmSound.Size = New System.Drawing.Size(90, 16)
        Me.chbAlarmSound.TabIndex = 2
        Me.chbAlarmSound.Text = "Alarm sound"
        Me.chbAlarmSound.UseVisualStyleBackColor = True
        '
        'gboxAlarmSound
        '
        Me.gboxAlarmSound.Controls.Add(Me.btnBWaveFileBrowse)
        Me.gboxAlarmSound.Controls.Add(Me.txtBWaveFile)
        Me.gboxAlarmSound.Controls.Add(Me.btnAWaveFileBrowse)
        Me.gboxAlarmSound.Controls.Add(Me.labBWavePath)
        Me.gboxAlarmSound.Controls.Add(Me.txtAWaveFile)
        Me.gboxAlarmSound.Controls.Add(Me.labAwaveFilePath)
        Me.gboxAlarmSound.Enabled = False
        Me.gboxAlarmSound.Location = New System.Drawing.Point(142, 199)
        Me.gboxAlarmSound.Name = "gboxAlarmSound"
        Me.gboxAlarmSound.Size = New System.Drawing.Size(625, 60)
        Me.gboxAlarmSound.TabIndex = 1
        Me.gboxAlarmSound.TabStop = False
        Me.gboxAlarmSound.Text = "Sound config"
        '
        'btnBWaveFileBrowse
        '
        Me.btnBWaveFileBrowse.Location = New System.Drawing.Point(546, 29)
        Me.btnBWaveFileBrowse.Name = "btnBWaveFileBrowse"
        Me.btnBWaveFileBrowse.Size = New System.Drawing.Size(65, 22)
        Me.btnBWaveFileBrowse.TabIndex = 2
        Me.btnBWaveFileBrowse.Text = "Browse.."
        Me.btnBWaveFileBrowse.UseVisualStyleBackColor = True
        '
        'txtBWaveFile
        '
        Me.txtBWaveFile.Location = New System.Drawing.Point(352, 30)
        Me.txtBWaveFile.Name = "txtBWaveFile"
        Me.txtBWaveFile.ReadOnly = True
        Me.txtBWaveFile.Size = New System.Drawing.Size(186, 21)
        Me.txtBWaveFile.TabIndex = 1
        '
        'btnAWaveFileBrowse
        '
        Me.btnAWaveFileBrowse.Location = New System.Drawing.Point(213, 29)
        Me.btnAWaveFileBrowse.Name = "btnAWaveFileBrowse"
        Me.btnAWaveFileBrowse.Size = New System.Drawing.Size(66, 22)
        Me.btnAWaveFileBrowse.TabIndex = 2
        Me.btnAWaveFileBrowse.Text = "Browse.."
        Me.btnAWaveFileBrowse.UseVisualStyleBackColor = True
        '
        'labBWavePath
        '
        Me.labBWavePath.AutoSize = True
        Me.labBWavePath.Location = New System.Drawing.Point(333, 12)
        Me.labBWavePath.Name = "labBWavePath"
        Me.labBWavePath.Size = New System.Drawing.Size(107, 12)
        Me.labBWavePath.TabIndex = 0
        Me.labBWavePath.Text = "B wave file path:"
        '
        'txtAWaveFile
        '
        Me.txtAWaveFile.Location = New System.Drawing.Point(27, 30)
        Me.txtAWaveFile.Name = "txtAWaveFile"
        Me.txtAWaveFile.ReadOnly = True
        Me.txtAWaveFile.Size = New System.Drawing.Size(180, 21)
        Me.txtAWaveFile.TabIndex = 1
        '
        'labAwaveFilePath
        '
        Me.labAwaveFilePath.AutoSize = True
        Me.labAwaveFilePath.Location = New System.Drawing.Point(13, 12)
        Me.labAwaveFilePath.Name = "labAwaveFilePath"
        Me.labAwaveFilePath.Size = New System.Drawing.Size(107, 12)
        Me.labAwaveFilePath.TabIndex = 0
        Me.labAwaveFilePath.Text = "A wave file path:"
        '
        'gboxAlarmLimit
        '
        Me.gboxAlarmLimit.Controls.Add(Me.gboxBLowerLimit)
        Me.gboxAlarmLimit.Controls.Add(Me.gboxBUperLimit)
        Me.gboxAlarmLimit.Location = New System.Drawing.Point(408, 15)
        Me.gboxAlarmLimit.Name = "gboxAlarmLimit"
        Me.gboxAlarmLimit.Size = New System.Drawing.Size(356, 183)
        Me.gboxAlarmLimit.TabIndex = 0
        Me.gboxAlarmLimit.TabStop = False
        Me.gboxAlarmLimit.Text = "B limit setting"
        '
        'gboxBLowerLimit
        '
        Me.gboxBLowerLimit.Controls.Add(Me.numBLowerB04)
        Me.gboxBLowerLimit.Controls.Add(Me.numBLowerB06)
        Me.gboxBLowerLimit.Controls.Add(Me.numBLowerB08)
        Me.gboxBLowerLimit.Controls.Add(Me.labBlowerB05)
        Me.gboxBLowerLimit.Controls.Add(Me.labBlowerB04)
        Me.gboxBLowerLimit.Controls.Add(Me.numBLowerB05)
        Me.gboxBLowerLimit.Controls.Add(Me.labBlowerB08)
        Me.gboxBLowerLimit.Controls.Add(Me.labBlowerB01)
        Me.gboxBLowerLimit.Controls.Add(Me.numBLowerB03)
        Me.gboxBLowerLimit.Controls.Add(Me.labBlowerB06)
        Me.gboxBLowerLimit.Controls.Add(Me.labBlowerB03)
        Me.gboxBLowerLimit.Controls.Add(Me.numBLowerB01)
        Me.gboxBLowerLimit.Controls.Add(Me.numBLowerB07)
        Me.gboxBLowerLimit.Controls.Add(Me.labBlowerB02)
        Me.gboxBLowerLimit.Controls.Add(Me.numBLowerB02)
        Me.gboxBLowerLimit.Controls.Add(Me.labBlowerB07)
        Me.gboxBLowerLimit.Location = New System.Drawing.Point(19, 98)
        Me.gboxBLowerLimit.Name = "gboxBLowerLimit"
        Me.gboxBLowerLimit.Size = New System.Drawing.Size(323, 77)
        Me.gboxBLowerLimit.TabIndex = 0
        Me.gboxBLowerLimit.TabStop = False
        Me.gboxBLowerLimit.Text = "Lower limit"
        '
        'numBLowerB04
        '
        Me.numBLowerB04.Location = New System.Drawing.Point(266, 19)
        Me.numBLowerB04.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBLowerB04.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBLowerB04.Name = "numBLowerB04"
        Me.numBLowerB04.Size = New System.Drawing.Size(38, 21)
        Me.numBLowerB04.TabIndex = 1
        '
        'numBLowerB06
        '
        Me.numBLowerB06.Location = New System.Drawing.Point(121, 50)
        Me.numBLowerB06.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBLowerB06.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBLowerB06.Name = "numBLowerB06"
        Me.numBLowerB06.Size = New System.Drawing.Size(38, 21)
        Me.numBLowerB06.TabIndex = 1
        '
        'numBLowerB08
        '
        Me.numBLowerB08.Location = New System.Drawing.Point(266, 50)
        Me.numBLowerB08.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBLowerB08.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBLowerB08.Name = "numBLowerB08"
        Me.numBLowerB08.Size = New System.Drawing.Size(38, 21)
        Me.numBLowerB08.TabIndex = 1
        '
        'labBlowerB05
        '
        Me.labBlowerB05.AutoSize = True
        Me.labBlowerB05.Location = New System.Drawing.Point(18, 52)
        Me.labBlowerB05.Name = "labBlowerB05"
        Me.labBlowerB05.Size = New System.Drawing.Size(23, 12)
        Me.labBlowerB05.TabIndex = 0
        Me.labBlowerB05.Text = "B04"
        '
        'labBlowerB04
        '
        Me.labBlowerB04.AutoSize = True
        Me.labBlowerB04.Location = New System.Drawing.Point(237, 21)
        Me.labBlowerB04.Name = "labBlowerB04"
        Me.labBlowerB04.Size = New System.Drawing.Size(23, 12)
        Me.labBlowerB04.TabIndex = 0
        Me.labBlowerB04.Text = "B03"
        '
        'numBLowerB05
        '
        Me.numBLowerB05.Location = New System.Drawing.Point(47, 50)
        Me.numBLowerB05.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBLowerB05.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBLowerB05.Name = "numBLowerB05"
        Me.numBLowerB05.Size = New System.Drawing.Size(38, 21)
        Me.numBLowerB05.TabIndex = 1
        '
        'labBlowerB08
        '
        Me.labBlowerB08.AutoSize = True
        Me.labBlowerB08.Location = New System.Drawing.Point(237, 52)
        Me.labBlowerB08.Name = "labBlowerB08"
        Me.labBlowerB08.Size = New System.Drawing.Size(23, 12)
        Me.labBlowerB08.TabIndex = 0
        Me.labBlowerB08.Text = "B07"
        '
        'labBlowerB01
        '
        Me.labBlowerB01.AutoSize = True
        Me.labBlowerB01.Location = New System.Drawing.Point(18, 21)
        Me.labBlowerB01.Name = "labBlowerB01"
        Me.labBlowerB01.Size = New System.Drawing.Size(23, 12)
        Me.labBlowerB01.TabIndex = 0
        Me.labBlowerB01.Text = "B00"
        '
        'numBLowerB03
        '
        Me.numBLowerB03.Location = New System.Drawing.Point(193, 19)
        Me.numBLowerB03.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBLowerB03.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBLowerB03.Name = "numBLowerB03"
        Me.numBLowerB03.Size = New System.Drawing.Size(38, 21)
        Me.numBLowerB03.TabIndex = 1
        '
        'labBlowerB06
        '
        Me.labBlowerB06.AutoSize = True
        Me.labBlowerB06.Location = New System.Drawing.Point(92, 52)
        Me.labBlowerB06.Name = "labBlowerB06"
        Me.labBlowerB06.Size = New System.Drawing.Size(23, 12)
        Me.labBlowerB06.TabIndex = 0
        Me.labBlowerB06.Text = "B05"
        '
        'labBlowerB03
        '
        Me.labBlowerB03.AutoSize = True
        Me.labBlowerB03.Location = New System.Drawing.Point(164, 21)
        Me.labBlowerB03.Name = "labBlowerB03"
        Me.labBlowerB03.Size = New System.Drawing.Size(23, 12)
        Me.labBlowerB03.TabIndex = 0
        Me.labBlowerB03.Text = "B02"
        '
        'numBLowerB01
        '
        Me.numBLowerB01.Location = New System.Drawing.Point(47, 19)
        Me.numBLowerB01.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBLowerB01.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBLowerB01.Name = "numBLowerB01"
        Me.numBLowerB01.Size = New System.Drawing.Size(38, 21)
        Me.numBLowerB01.TabIndex = 1
        '
        'numBLowerB07
        '
        Me.numBLowerB07.Location = New System.Drawing.Point(193, 50)
        Me.numBLowerB07.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBLowerB07.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBLowerB07.Name = "numBLowerB07"
        Me.numBLowerB07.Size = New System.Drawing.Size(38, 21)
        Me.numBLowerB07.TabIndex = 1
        '
        'labBlowerB02
        '
        Me.labBlowerB02.AutoSize = True
        Me.labBlowerB02.Location = New System.Drawing.Point(92, 21)
        Me.labBlowerB02.Name = "labBlowerB02"
        Me.labBlowerB02.Size = New System.Drawing.Size(23, 12)
        Me.labBlowerB02.TabIndex = 0
        Me.labBlowerB02.Text = "B01"
        '
        'numBLowerB02
        '
        Me.numBLowerB02.Location = New System.Drawing.Point(121, 19)
        Me.numBLowerB02.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBLowerB02.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBLowerB02.Name = "numBLowerB02"
        Me.numBLowerB02.Size = New System.Drawing.Size(38, 21)
        Me.numBLowerB02.TabIndex = 1
        '
        'labBlowerB07
        '
        Me.labBlowerB07.AutoSize = True
        Me.labBlowerB07.Location = New System.Drawing.Point(164, 52)
        Me.labBlowerB07.Name = "labBlowerB07"
        Me.labBlowerB07.Size = New System.Drawing.Size(23, 12)
        Me.labBlowerB07.TabIndex = 0
        Me.labBlowerB07.Text = "B06"
        '
        'gboxBUperLimit
        '
        Me.gboxBUperLimit.Controls.Add(Me.numBUperB04)
        Me.gboxBUperLimit.Controls.Add(Me.numBUperB08)
        Me.gboxBUperLimit.Controls.Add(Me.labBUperB04)
        Me.gboxBUperLimit.Controls.Add(Me.labBUperB08)
        Me.gboxBUperLimit.Controls.Add(Me.numBUperB03)
        Me.gboxBUperLimit.Controls.Add(Me.labBUperB03)
        Me.gboxBUperLimit.Controls.Add(Me.numBUperB07)
        Me.gboxBUperLimit.Controls.Add(Me.numBUperB02)
        Me.gboxBUperLimit.Controls.Add(Me.labBUperB07)
        Me.gboxBUperLimit.Controls.Add(Me.labBUperB02)
        Me.gboxBUperLimit.Controls.Add(Me.numBUperB06)
        Me.gboxBUperLimit.Controls.Add(Me.numBUperB01)
        Me.gboxBUperLimit.Controls.Add(Me.labBUperB06)
        Me.gboxBUperLimit.Controls.Add(Me.labBUperB01)
        Me.gboxBUperLimit.Controls.Add(Me.numBUperB05)
        Me.gboxBUperLimit.Controls.Add(Me.labBUperB05)
        Me.gboxBUperLimit.Location = New System.Drawing.Point(19, 15)
        Me.gboxBUperLimit.Name = "gboxBUperLimit"
        Me.gboxBUperLimit.Size = New System.Drawing.Size(323, 72)
        Me.gboxBUperLimit.TabIndex = 0
        Me.gboxBUperLimit.TabStop = False
        Me.gboxBUperLimit.Text = "Uper limit"
        '
        'numBUperB04
        '
        Me.numBUperB04.Location = New System.Drawing.Point(266, 15)
        Me.numBUperB04.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBUperB04.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBUperB04.Name = "numBUperB04"
        Me.numBUperB04.Size = New System.Drawing.Size(38, 21)
        Me.numBUperB04.TabIndex = 1
        '
        'numBUperB08
        '
        Me.numBUperB08.Location = New System.Drawing.Point(266, 46)
        Me.numBUperB08.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBUperB08.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBUperB08.Name = "numBUperB08"
        Me.numBUperB08.Size = New System.Drawing.Size(38, 21)
        Me.numBUperB08.TabIndex = 1
        '
        'labBUperB04
        '
        Me.labBUperB04.AutoSize = True
        Me.labBUperB04.Location = New System.Drawing.Point(237, 17)
        Me.labBUperB04.Name = "labBUperB04"
        Me.labBUperB04.Size = New System.Drawing.Size(23, 12)
        Me.labBUperB04.TabIndex = 0
        Me.labBUperB04.Text = "B03"
        '
        'labBUperB08
        '
        Me.labBUperB08.AutoSize = True
        Me.labBUperB08.Location = New System.Drawing.Point(237, 48)
        Me.labBUperB08.Name = "labBUperB08"
        Me.labBUperB08.Size = New System.Drawing.Size(23, 12)
        Me.labBUperB08.TabIndex = 0
        Me.labBUperB08.Text = "B07"
        '
        'numBUperB03
        '
        Me.numBUperB03.Location = New System.Drawing.Point(193, 15)
        Me.numBUperB03.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBUperB03.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBUperB03.Name = "numBUperB03"
        Me.numBUperB03.Size = New System.Drawing.Size(38, 21)
        Me.numBUperB03.TabIndex = 1
        '
        'labBUperB03
        '
        Me.labBUperB03.AutoSize = True
        Me.labBUperB03.Location = New System.Drawing.Point(164, 17)
        Me.labBUperB03.Name = "labBUperB03"
        Me.labBUperB03.Size = New System.Drawing.Size(23, 12)
        Me.labBUperB03.TabIndex = 0
        Me.labBUperB03.Text = "B02"
        '
        'numBUperB07
        '
        Me.numBUperB07.Location = New System.Drawing.Point(193, 46)
        Me.numBUperB07.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBUperB07.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBUperB07.Name = "numBUperB07"
        Me.numBUperB07.Size = New System.Drawing.Size(38, 21)
        Me.numBUperB07.TabIndex = 1
        '
        'numBUperB02
        '
        Me.numBUperB02.Location = New System.Drawing.Point(121, 15)
        Me.numBUperB02.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBUperB02.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBUperB02.Name = "numBUperB02"
        Me.numBUperB02.Size = New System.Drawing.Size(38, 21)
        Me.numBUperB02.TabIndex = 1
        '
        'labBUperB07
        '
        Me.labBUperB07.AutoSize = True
        Me.labBUperB07.Location = New System.Drawing.Point(164, 48)
        Me.labBUperB07.Name = "labBUperB07"
        Me.labBUperB07.Size = New System.Drawing.Size(23, 12)
        Me.labBUperB07.TabIndex = 0
        Me.labBUperB07.Text = "B06"
        '
        'labBUperB02
        '
        Me.labBUperB02.AutoSize = True
        Me.labBUperB02.Location = New System.Drawing.Point(92, 17)
        Me.labBUperB02.Name = "labBUperB02"
        Me.labBUperB02.Size = New System.Drawing.Size(23, 12)
        Me.labBUperB02.TabIndex = 0
        Me.labBUperB02.Text = "B01"
        '
        'numBUperB06
        '
        Me.numBUperB06.Location = New System.Drawing.Point(121, 46)
        Me.numBUperB06.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBUperB06.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBUperB06.Name = "numBUperB06"
        Me.numBUperB06.Size = New System.Drawing.Size(38, 21)
        Me.numBUperB06.TabIndex = 1
        '
        'numBUperB01
        '
        Me.numBUperB01.Location = New System.Drawing.Point(47, 15)
        Me.numBUperB01.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBUperB01.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBUperB01.Name = "numBUperB01"
        Me.numBUperB01.Size = New System.Drawing.Size(38, 21)
        Me.numBUperB01.TabIndex = 1
        '
        'labBUperB06
        '
        Me.labBUperB06.AutoSize = True
        Me.labBUperB06.Location = New System.Drawing.Point(92, 48)
        Me.labBUperB06.Name = "labBUperB06"
        Me.labBUperB06.Size = New System.Drawing.Size(23, 12)
        Me.labBUperB06.TabIndex = 0
        Me.labBUperB06.Text = "B05"
        '
        'labBUperB01
        '
        Me.labBUperB01.AutoSize = True
        Me.labBUperB01.Location = New System.Drawing.Point(18, 17)
        Me.labBUperB01.Name = "labBUperB01"
        Me.labBUperB01.Size = New System.Drawing.Size(23, 12)
        Me.labBUperB01.TabIndex = 0
        Me.labBUperB01.Text = "B00"
        '
        'numBUperB05
        '
        Me.numBUperB05.Location = New System.Drawing.Point(47, 46)
        Me.numBUperB05.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numBUperB05.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numBUperB05.Name = "numBUperB05"
        Me.numBUperB05.Size = New System.Drawing.Size(38, 21)
        Me.numBUperB05.TabIndex = 1
        '
        'labBUperB05
        '
        Me.labBUperB05.AutoSize = True
        Me.labBUperB05.Location = New System.Drawing.Point(18, 48)
        Me.labBUperB05.Name = "labBUperB05"
        Me.labBUperB05.Size = New System.Drawing.Size(23, 12)
        Me.labBUperB05.TabIndex = 0
        Me.labBUperB05.Text = "B04"
        '
        'gboxALimitSetting
        '
        Me.gboxALimitSetting.Controls.Add(Me.gboxALowerLimit)
        Me.gboxALimitSetting.Controls.Add(Me.gboxAUperLimit)
        Me.gboxALimitSetting.Location = New System.Drawing.Point(14, 15)
        Me.gboxALimitSetting.Name = "gboxALimitSetting"
        Me.gboxALimitSetting.Size = New System.Drawing.Size(356, 183)
        Me.gboxALimitSetting.TabIndex = 0
        Me.gboxALimitSetting.TabStop = False
        Me.gboxALimitSetting.Text = "A limit setting"
        '
        'gboxALowerLimit
        '
        Me.gboxALowerLimit.Controls.Add(Me.numALowerA04)
        Me.gboxALowerLimit.Controls.Add(Me.labALowerA07)
        Me.gboxALowerLimit.Controls.Add(Me.numALowerA08)
        Me.gboxALowerLimit.Controls.Add(Me.labALowerA05)
        Me.gboxALowerLimit.Controls.Add(Me.labALowerA04)
        Me.gboxALowerLimit.Controls.Add(Me.numALowerA05)
        Me.gboxALowerLimit.Controls.Add(Me.labALowerA08)
        Me.gboxALowerLimit.Controls.Add(Me.labALowerA01)
        Me.gboxALowerLimit.Controls.Add(Me.numALowerA03)
        Me.gboxALowerLimit.Controls.Add(Me.labALowerA06)
        Me.gboxALowerLimit.Controls.Add(Me.labALowerA03)
        Me.gboxALowerLimit.Controls.Add(Me.numALowerA01)
        Me.gboxALowerLimit.Controls.Add(Me.numALowerA07)
        Me.gboxALowerLimit.Controls.Add(Me.numALowerA06)
        Me.gboxALowerLimit.Controls.Add(Me.numALowerA02)
        Me.gboxALowerLimit.Controls.Add(Me.labALowerA02)
        Me.gboxALowerLimit.Location = New System.Drawing.Point(19, 98)
        Me.gboxALowerLimit.Name = "gboxALowerLimit"
        Me.gboxALowerLimit.Size = New System.Drawing.Size(323, 77)
        Me.gboxALowerLimit.TabIndex = 0
        Me.gboxALowerLimit.TabStop = False
        Me.gboxALowerLimit.Text = "Lower limit"
        '
        'numALowerA04
        '
        Me.numALowerA04.Location = New System.Drawing.Point(266, 17)
        Me.numALowerA04.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numALowerA04.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numALowerA04.Name = "numALowerA04"
        Me.numALowerA04.Size = New System.Drawing.Size(38, 21)
        Me.numALowerA04.TabIndex = 1
        '
        'labALowerA07
        '
        Me.labALowerA07.AutoSize = True
        Me.labALowerA07.Location = New System.Drawing.Point(164, 50)
        Me.labALowerA07.Name = "labALowerA07"
        Me.labALowerA07.Size = New System.Drawing.Size(23, 12)
        Me.labALowerA07.TabIndex = 0
        Me.labALowerA07.Text = "A06"
        '
        'numALowerA08
        '
        Me.numALowerA08.Location = New System.Drawing.Point(266, 48)
        Me.numALowerA08.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numALowerA08.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numALowerA08.Name = "numALowerA08"
        Me.numALowerA08.Size = New System.Drawing.Size(38, 21)
        Me.numALowerA08.TabIndex = 1
        '
        'labALowerA05
        '
        Me.labALowerA05.AutoSize = True
        Me.labALowerA05.Location = New System.Drawing.Point(18, 50)
        Me.labALowerA05.Name = "labALowerA05"
        Me.labALowerA05.Size = New System.Drawing.Size(23, 12)
        Me.labALowerA05.TabIndex = 0
        Me.labALowerA05.Text = "A04"
        '
        'labALowerA04
        '
        Me.labALowerA04.AutoSize = True
        Me.labALowerA04.Location = New System.Drawing.Point(237, 19)
        Me.labALowerA04.Name = "labALowerA04"
        Me.labALowerA04.Size = New System.Drawing.Size(23, 12)
        Me.labALowerA04.TabIndex = 0
        Me.labALowerA04.Text = "A03"
        '
        'numALowerA05
        '
        Me.numALowerA05.Location = New System.Drawing.Point(47, 48)
        Me.numALowerA05.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numALowerA05.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numALowerA05.Name = "numALowerA05"
        Me.numALowerA05.Size = New System.Drawing.Size(38, 21)
        Me.numALowerA05.TabIndex = 1
        '
        'labALowerA08
        '
        Me.labALowerA08.AutoSize = True
        Me.labALowerA08.Location = New System.Drawing.Point(237, 50)
        Me.labALowerA08.Name = "labALowerA08"
        Me.labALowerA08.Size = New System.Drawing.Size(23, 12)
        Me.labALowerA08.TabIndex = 0
        Me.labALowerA08.Text = "A07"
        '
        'labALowerA01
        '
        Me.labALowerA01.AutoSize = True
        Me.labALowerA01.Location = New System.Drawing.Point(18, 19)
        Me.labALowerA01.Name = "labALowerA01"
        Me.labALowerA01.Size = New System.Drawing.Size(23, 12)
        Me.labALowerA01.TabIndex = 0
        Me.labALowerA01.Text = "A00"
        '
        'numALowerA03
        '
        Me.numALowerA03.Location = New System.Drawing.Point(193, 17)
        Me.numALowerA03.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numALowerA03.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numALowerA03.Name = "numALowerA03"
        Me.numALowerA03.Size = New System.Drawing.Size(38, 21)
        Me.numALowerA03.TabIndex = 1
        '
        'labALowerA06
        '
        Me.labALowerA06.AutoSize = True
        Me.labALowerA06.Location = New System.Drawing.Point(92, 50)
        Me.labALowerA06.Name = "labALowerA06"
        Me.labALowerA06.Size = New System.Drawing.Size(23, 12)
        Me.labALowerA06.TabIndex = 0
        Me.labALowerA06.Text = "A05"
        '
        'labALowerA03
        '
        Me.labALowerA03.AutoSize = True
        Me.labALowerA03.Location = New System.Drawing.Point(164, 19)
        Me.labALowerA03.Name = "labALowerA03"
        Me.labALowerA03.Size = New System.Drawing.Size(23, 12)
        Me.labALowerA03.TabIndex = 0
        Me.labALowerA03.Text = "A02"
        '
        'numALowerA01
        '
        Me.numALowerA01.Location = New System.Drawing.Point(47, 17)
        Me.numALowerA01.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numALowerA01.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numALowerA01.Name = "numALowerA01"
        Me.numALowerA01.Size = New System.Drawing.Size(38, 21)
        Me.numALowerA01.TabIndex = 1
        '
        'numALowerA07
        '
        Me.numALowerA07.Location = New System.Drawing.Point(193, 48)
        Me.numALowerA07.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numALowerA07.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numALowerA07.Name = "numALowerA07"
        Me.numALowerA07.Size = New System.Drawing.Size(38, 21)
        Me.numALowerA07.TabIndex = 1
        '
        'numALowerA06
        '
        Me.numALowerA06.Location = New System.Drawing.Point(121, 48)
        Me.numALowerA06.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numALowerA06.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numALowerA06.Name = "numALowerA06"
        Me.numALowerA06.Size = New System.Drawing.Size(38, 21)
        Me.numALowerA06.TabIndex = 1
        '
        'numALowerA02
        '
        Me.numALowerA02.Location = New System.Drawing.Point(121, 17)
        Me.numALowerA02.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numALowerA02.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numALowerA02.Name = "numALowerA02"
        Me.numALowerA02.Size = New System.Drawing.Size(38, 21)
        Me.numALowerA02.TabIndex = 1
        '
        'labALowerA02
        '
        Me.labALowerA02.AutoSize = True
        Me.labALowerA02.Location = New System.Drawing.Point(92, 19)
        Me.labALowerA02.Name = "labALowerA02"
        Me.labALowerA02.Size = New System.Drawing.Size(23, 12)
        Me.labALowerA02.TabIndex = 0
        Me.labALowerA02.Text = "A01"
        '
        'gboxAUperLimit
        '
        Me.gboxAUperLimit.Controls.Add(Me.numUperA04)
        Me.gboxAUperLimit.Controls.Add(Me.numUperA08)
        Me.gboxAUperLimit.Controls.Add(Me.labUperA04)
        Me.gboxAUperLimit.Controls.Add(Me.labUperA08)
        Me.gboxAUperLimit.Controls.Add(Me.numUperA03)
        Me.gboxAUperLimit.Controls.Add(Me.labUperA03)
        Me.gboxAUperLimit.Controls.Add(Me.numUperA07)
        Me.gboxAUperLimit.Controls.Add(Me.numUperA02)
        Me.gboxAUperLimit.Controls.Add(Me.labUperA07)
        Me.gboxAUperLimit.Controls.Add(Me.labUperA02)
        Me.gboxAUperLimit.Controls.Add(Me.numUperA06)
        Me.gboxAUperLimit.Controls.Add(Me.numUperA01)
        Me.gboxAUperLimit.Controls.Add(Me.labUperA06)
        Me.gboxAUperLimit.Controls.Add(Me.labUperA01)
        Me.gboxAUperLimit.Controls.Add(Me.numUperA05)
        Me.gboxAUperLimit.Controls.Add(Me.labUperA05)
        Me.gboxAUperLimit.Location = New System.Drawing.Point(19, 15)
        Me.gboxAUperLimit.Name = "gboxAUperLimit"
        Me.gboxAUperLimit.Size = New System.Drawing.Size(323, 72)
        Me.gboxAUperLimit.TabIndex = 0
        Me.gboxAUperLimit.TabStop = False
        Me.gboxAUperLimit.Text = "Uper limit"
        '
        'numUperA04
        '
        Me.numUperA04.Location = New System.Drawing.Point(266, 15)
        Me.numUperA04.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numUperA04.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numUperA04.Name = "numUperA04"
        Me.numUperA04.Size = New System.Drawing.Size(38, 21)
        Me.numUperA04.TabIndex = 1
        '
        'numUperA08
        '
        Me.numUperA08.Location = New System.Drawing.Point(266, 46)
        Me.numUperA08.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numUperA08.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numUperA08.Name = "numUperA08"
        Me.numUperA08.Size = New System.Drawing.Size(38, 21)
        Me.numUperA08.TabIndex = 1
        '
        'labUperA04
        '
        Me.labUperA04.AutoSize = True
        Me.labUperA04.Location = New System.Drawing.Point(237, 17)
        Me.labUperA04.Name = "labUperA04"
        Me.labUperA04.Size = New System.Drawing.Size(23, 12)
        Me.labUperA04.TabIndex = 0
        Me.labUperA04.Text = "A03"
        '
        'labUperA08
        '
        Me.labUperA08.AutoSize = True
        Me.labUperA08.Location = New System.Drawing.Point(237, 48)
        Me.labUperA08.Name = "labUperA08"
        Me.labUperA08.Size = New System.Drawing.Size(23, 12)
        Me.labUperA08.TabIndex = 0
        Me.labUperA08.Text = "A07"
        '
        'numUperA03
        '
        Me.numUperA03.Location = New System.Drawing.Point(193, 15)
        Me.numUperA03.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numUperA03.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numUperA03.Name = "numUperA03"
        Me.numUperA03.Size = New System.Drawing.Size(38, 21)
        Me.numUperA03.TabIndex = 1
        '
        'labUperA03
        '
        Me.labUperA03.AutoSize = True
        Me.labUperA03.Location = New System.Drawing.Point(164, 17)
        Me.labUperA03.Name = "labUperA03"
        Me.labUperA03.Size = New System.Drawing.Size(23, 12)
        Me.labUperA03.TabIndex = 0
        Me.labUperA03.Text = "A02"
        '
        'numUperA07
        '
        Me.numUperA07.Location = New System.Drawing.Point(193, 46)
        Me.numUperA07.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numUperA07.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numUperA07.Name = "numUperA07"
        Me.numUperA07.Size = New System.Drawing.Size(38, 21)
        Me.numUperA07.TabIndex = 1
        '
        'numUperA02
        '
        Me.numUperA02.Location = New System.Drawing.Point(121, 15)
        Me.numUperA02.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numUperA02.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numUperA02.Name = "numUperA02"
        Me.numUperA02.Size = New System.Drawing.Size(38, 21)
        Me.numUperA02.TabIndex = 1
        '
        'labUperA07
        '
        Me.labUperA07.AutoSize = True
        Me.labUperA07.Location = New System.Drawing.Point(164, 48)
        Me.labUperA07.Name = "labUperA07"
        Me.labUperA07.Size = New System.Drawing.Size(23, 12)
        Me.labUperA07.TabIndex = 0
        Me.labUperA07.Text = "A06"
        '
        'labUperA02
        '
        Me.labUperA02.AutoSize = True
        Me.labUperA02.Location = New System.Drawing.Point(92, 17)
        Me.labUperA02.Name = "labUperA02"
        Me.labUperA02.Size = New System.Drawing.Size(23, 12)
        Me.labUperA02.TabIndex = 0
        Me.labUperA02.Text = "A01"
        '
        'numUperA06
        '
        Me.numUperA06.Location = New System.Drawing.Point(121, 46)
        Me.numUperA06.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numUperA06.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numUperA06.Name = "numUperA06"
        Me.numUperA06.Size = New System.Drawing.Size(38, 21)
        Me.numUperA06.TabIndex = 1
        '
        'numUperA01
        '
        Me.numUperA01.Location = New System.Drawing.Point(47, 15)
        Me.numUperA01.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numUperA01.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numUperA01.Name = "numUperA01"
        Me.numUperA01.Size = New System.Drawing.Size(38, 21)
        Me.numUperA01.TabIndex = 1
        '
        'labUperA06
        '
        Me.labUperA06.AutoSize = True
        Me.labUperA06.Location = New System.Drawing.Point(92, 48)
        Me.labUperA06.Name = "labUperA06"
        Me.labUperA06.Size = New System.Drawing.Size(23, 12)
        Me.labUperA06.TabIndex = 0
        Me.labUperA06.Text = "A05"
        '
        'labUperA01
        '
        Me.labUperA01.AutoSize = True
        Me.labUperA01.Location = New System.Drawing.Point(18, 17)
        Me.labUperA01.Name = "labUperA01"
        Me.labUperA01.Size = New System.Drawing.Size(23, 12)
        Me.labUperA01.TabIndex = 0
        Me.labUperA01.Text = "A00"
        '
        'numUperA05
        '
        Me.numUperA05.Location = New System.Drawing.Point(47, 46)
        Me.numUperA05.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numUperA05.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.numUperA05.Name = "numUperA05"
        Me.numUperA05.Size = New System.Drawing.Size(38, 21)
        Me.numUperA05.TabIndex = 1
        '
        'labUperA05
        '
        Me.labUperA05.AutoSize = True
        Me.labUperA05.Location = New System.Drawing.Point(18, 48)
        Me.labUperA05.Name = "labUperA05"
        Me.labUperA05.Size = New System.Drawing.Size(23, 12)
        Me.labUperA05.TabIndex = 0
        Me.labUperA05.Text = "A04"
        '
        'tabHelp
        '
        Me.tabHelp.Controls.Add(Me.plHelpMain)
        Me.tabHelp.Location = New System.Drawing.Point(4, 21)
        Me.tabHelp.Name = "tabHelp"
        Me.tabHelp.Size = New System.Drawing.Size(964, 541)
        Me.tabHelp.TabIndex = 3
        Me.tabHelp.Text = "Help"
        Me.tabHelp.UseVisualStyleBackColor = True
        '
        'plHelpMain
        '
        Me.plHelpMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.plHelpMain.Controls.Add(Me.PictureBox1)
        Me.plHelpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plHelpMain.Location = New System.Drawing.Point(0, 0)
        Me.plHelpMain.Name = "plHelpMain"
        Me.plHelpMain.Size = New System.Drawing.Size(964, 541)
        Me.plHelpMain.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.未标题_1
        Me.PictureBox1.Location = New System.Drawing.Point(72, 86)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(643, 356)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'tabAbout
        '
        Me.tabAbout.Controls.Add(Me.plAboutMain)
        Me.tabAbout.Location = New System.Drawing.Point(4, 21)
        Me.tabAbout.Name = "tabAbout"
        Me.tabAbout.Size = New System.Drawing.Size(964, 541)
        Me.tabAbout.TabIndex = 4
        Me.tabAbout.Text = "About"
        Me.tabAbout.UseVisualStyleBackColor = True
        '
        'plAboutMain
        '
        Me.plAboutMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.plAboutMain.Controls.Add(Me.labVision)
        Me.plAboutMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plAboutMain.Location = New System.Drawing.Point(0, 0)
        Me.plAboutMain.Name = "plAboutMain"
        Me.plAboutMain.Size = New System.Drawing.Size(964, 541)
        Me.plAboutMain.TabIndex = 0
        '
        'labVision
        '
        Me.labVision.AutoSize = True
        Me.labVision.Location = New System.Drawing.Point(354, 264)
        Me.labVision.Name = "labVision"
        Me.labVision.Size = New System.Drawing.Size(113, 12)
        Me.labVision.TabIndex = 0
        Me.labVision.Text = "TMEPerHUM  16 V1.6"
        '
        'timSaveFileAndAlarm
        '
        Me.timSaveFileAndAlarm.Enabled = True
        Me.timSaveFileAndAlarm.Interval = 1000
        '
        'frmTEMPerHUM16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(972, 566)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmTEMPerHUM16"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TEMPerHUM 16 V1.7 design by welvovex"
        Me.TabControl1.ResumeLayout(False)
        Me.tabRealData.ResumeLayout(False)
        Me.plMain.ResumeLayout(False)
        Me.plMLeft.ResumeLayout(False)
        Me.plMLeft.PerformLayout()
        Me.gboxReadControl.ResumeLayout(False)
        Me.gboxReadControl.PerformLayout()
        Me.gboxCOMport.ResumeLayout(False)
        Me.plMDown.ResumeLayout(False)
        Me.gboxB.ResumeLayout(False)
        Me.gboxB.PerformLayout()
        Me.plMUp.ResumeLayout(False)
        Me.gboxA.ResumeLayout(False)
        Me.gboxA.PerformLayout()
        Me.tabCurve.ResumeLayout(False)
        Me.plCMain.ResumeLayout(False)
        Me.plCMDown.ResumeLayout(False)
        Me.plCMDRight.ResumeLayout(False)
        CType(Me.AxTChartB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxTCCmdB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plCMDLeft.ResumeLayout(False)
        Me.plCMDLeft.PerformLayout()
        Me.plCMUp.ResumeLayout(False)
        Me.plCMURight.ResumeLayout(False)
        CType(Me.AxTChartA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxTCmdA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plCMULeft.ResumeLayout(False)
        Me.plCMULeft.PerformLayout()
        Me.tabSetting.ResumeLayout(False)
        Me.plSMain.ResumeLayout(False)
        Me.plSDown.ResumeLayout(False)
        Me.gboxErrorCompensation.ResumeLayout(False)
        Me.gboxBCompensation.ResumeLayout(False)
        Me.gboxBCompensation.PerformLayout()
        Me.gboxACompensation.ResumeLayout(False)
        Me.gboxACompensation.PerformLayout()
        Me.plSUp.ResumeLayout(False)
        Me.gboxLanguageSetting.ResumeLayout(False)
        Me.gboxUnit.ResumeLayout(False)
        Me.gboxUnit.PerformLayout()
        Me.gboxRecord.ResumeLayout(False)
        Me.gboxSaveInterval.ResumeLayout(False)
        Me.gboxSaveInterval.PerformLayout()
        CType(Me.numRecordInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxRecordPath.ResumeLayout(False)
        Me.gboxRecordPath.PerformLayout()
        Me.tabAlarm.ResumeLayout(False)
        Me.gboxEmailConfig.ResumeLayout(False)
        Me.gobSendConfig.ResumeLayout(False)
        Me.gobSendConfig.PerformLayout()
        Me.gboxSendCondition.ResumeLayout(False)
        Me.gboxSendCondition.PerformLayout()
        CType(Me.numSendMailInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxReciveEmailConfig.ResumeLayout(False)
        Me.gboxReciveEmailConfig.PerformLayout()
        Me.gboxSendEmailConfig.ResumeLayout(False)
        Me.gboxSendEmailConfig.PerformLayout()
        Me.gboxAlarmSetting.ResumeLayout(False)
        Me.gboxAlarmSetting.PerformLayout()
        Me.gboxAlamExeFile.ResumeLayout(False)
        Me.gboxAlamExeFile.PerformLayout()
        Me.gboxAlarmSound.ResumeLayout(False)
        Me.gboxAlarmSound.PerformLayout()
        Me.gboxAlarmLimit.ResumeLayout(False)
        Me.gboxBLowerLimit.ResumeLayout(False)
        Me.gboxBLowerLimit.PerformLayout()
        CType(Me.numBLowerB04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBLowerB06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBLowerB08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBLowerB05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBLowerB03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBLowerB01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBLowerB07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBLowerB02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxBUperLimit.ResumeLayout(False)
        Me.gboxBUperLimit.PerformLayout()
        CType(Me.numBUperB04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBUperB08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBUperB03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBUperB07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBUperB02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBUperB06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBUperB01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBUperB05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxALimitSetting.ResumeLayout(False)
        Me.gboxALowerLimit.ResumeLayout(False)
        Me.gboxALowerLimit.PerformLayout()
        CType(Me.numALowerA04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numALowerA08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numALowerA05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numALowerA03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numALowerA01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numALowerA07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numALowerA06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numALowerA02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxAUperLimit.ResumeLayout(False)
        Me.gboxAUperLimit.PerformLayout()
        CType(Me.numUperA04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUperA08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUperA03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUperA07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUperA02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUperA06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUperA01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUperA05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabHelp.ResumeLayout(False)
        Me.plHelpMain.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAbout.ResumeLayout(False)
        Me.plAboutMain.ResumeLayout(False)
        Me.plAboutMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
