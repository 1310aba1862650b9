' Loads the form's saved state at startup and then polls readings on a timer. The Load handler
' applies the stored language and builds the two ten-column tables. It copies nicknames, limits,
' error values, alarm and mail settings from My.Settings into the controls and into the limit and
' error arrays, then opens the serial port. Each timer tick, when no read is under way, starts a
' thread that runs read. read asks SPFunctionBase for one index from 1 to 8 per call, stores the
' result in Gloab_readTempAndHUMInfo, and has the UI thread show the previous result through
' GUIControl. isInThread is set by the tick and cleared by read, so a tick never starts a second
' read while one is running.
Option Strict On
Imports System.Threading
Imports SerialPortClassLab
Partial Public Class frmTEMPerHUM16
    Inherits System.Windows.Forms.Form

    '多语言的定义

    '防止在启动时刷屏的开关


    Private Sub frmTEMPerHUM16_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        '多语言的支持-----------------
        Dim localLanguage As String
        ' The same language value is used for control names, the show-text table and the combo box
        ' below.
        localLanguage = LanguageSwitch.ReadDefaultLanguage()
        LanguageSwitch.getNames(Me, localLanguage)

        ' Every column header below looks up its text in htShowText through indexHtValue by key,
        ' so this table has to be loaded before the headers are added.
        htShowText = LanguageSwitch.ReadShowTextResource("frmTEMPerHUM16", localLanguage)

        ' SelectedValue below is matched against each list item's languageValue, so DataSource and
        ' ValueMember have to be set before it.
        cboLanguage.DataSource = LanguageSwitch.GetLanguageList()
        cboLanguage.DisplayMember = "languageName"
        cboLanguage.ValueMember = "languageValue"
        ' The box shows the stored language, so that choosing another one switches to it.
        cboLanguage.SelectedValue = localLanguage


        ' Clearing first means each list ends up with exactly ten columns, indexes 0 to 9, with
        ' Nickname last at index 9.
        lvwA.Columns.Clear()
        '添加列标题
        lvwA.Columns.Add(indexHtValue(htShowText, "NO"), 60, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "Temperature"), 90, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "Max"), 60, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "Min"), 60, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "Avg"), 60, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "HUMhum"), 90, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "HUMmax"), 60, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "HUMmin"), 60, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "HUMavg"), 60, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "Nickname"), 100, HorizontalAlignment.Center)

        lvwB.Columns.Clear()
        '添加列标题
        lvwB.Columns.Add(indexHtValue(htShowText, "NO"), 60, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "Temperature"), 90, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "Max"), 60, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "Min"), 60, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "Avg"), 60, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "HUMhum"), 90, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "HUMmax"), 60, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "HUMmin"), 60, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "HUMavg"), 60, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "Nickname"), 100, HorizontalAlignment.Center)

        '读取线程的设置
        If My.Settings.rabReadOrStop Then
            ' Only the stop branch touches the read timer here; when reading is on, the timer
            ' keeps whatever Enabled state it already had.
            rabRead.Checked = True
        Else
            rabStopRead.Checked = True
            ' rabRead was not checked either, so its CheckedChanged does not stop the read timer.
            TimerReadTemperatrue.Enabled = False
        End If


        '显示Nick name

        lvwA.Items(0).SubItems(9).Text = My.Settings.A01Nickname
        ' SubItems(9) is the Nickname column. Items 0 to 7 must already exist in both lists, each
        ' with at least ten subitems, or these indexes throw.
        lvwA.Items(1).SubItems(9).Text = My.Settings.A02Nickname
        lvwA.Items(2).SubItems(9).Text = My.Settings.A03Nickname
        lvwA.Items(3).SubItems(9).Text = My.Settings.A04Nickname
        lvwA.Items(4).SubItems(9).Text = My.Settings.A05Nickname
        lvwA.Items(5).SubItems(9).Text = My.Settings.A06Nickname
        lvwA.Items(6).SubItems(9).Text = My.Settings.A07Nickname
        lvwA.Items(7).SubItems(9).Text = My.Settings.A08Nickname

        lvwB.Items(0).SubItems(9).Text = My.Settings.B01Nickname
        lvwB.Items(1).SubItems(9).Text = My.Settings.B02Nickname
        lvwB.Items(2).SubItems(9).Text = My.Settings.B03Nickname
        lvwB.Items(3).SubItems(9).Text = My.Settings.B04Nickname
        lvwB.Items(4).SubItems(9).Text = My.Settings.B05Nickname
        lvwB.Items(5).SubItems(9).Text = My.Settings.B06Nickname
        lvwB.Items(6).SubItems(9).Text = My.Settings.B07Nickname
        lvwB.Items(7).SubItems(9).Text = My.Settings.B08Nickname

        ' Checking a radio button here can raise its CheckedChanged event while the form is still
        ' loading, before isFormLoadOver is set.
        If My.Settings.UnitCOrF Then
            rabUnitC.Checked = True
        Else
            rabUnitF.Checked = True
        End If
        txtSaveDirectory.Text = My.Settings.RecordDirectroy
        ' saveFileDirectroy takes the text box value, so both hold the same stored directory after
        ' load.
        saveFileDirectroy = txtSaveDirectory.Text

        ' Each limit goes both to its NumericUpDown and to its array, with channel 01 to 08 at
        ' index 0 to 7; for example, AUperA03 lands in AUperLimit(2). Setting Value outside a
        ' control's Minimum..Maximum throws ArgumentOutOfRangeException, so stored limits must lie
        ' within those ranges.
        numUperA01.Value = My.Settings.AUperA01
        AUperLimit(0) = My.Settings.AUperA01
        numUperA02.Value = My.Settings.AUperA02
        AUperLimit(1) = My.Settings.AUperA02
        numUperA03.Value = My.Settings.AUperA03
        AUperLimit(2) = My.Settings.AUperA03
        numUperA04.Value = My.Settings.AUperA04
        AUperLimit(3) = My.Settings.AUperA04
        numUperA05.Value = My.Settings.AUperA05
        AUperLimit(4) = My.Settings.AUperA05
        numUperA06.Value = My.Settings.AUperA06
        AUperLimit(5) = My.Settings.AUperA06
        numUperA07.Value = My.Settings.AUperA07
        AUperLimit(6) = My.Settings.AUperA07
        numUperA08.Value = My.Settings.AUperA08
        AUperLimit(7) = My.Settings.AUperA08

        numALowerA01.Value = My.Settings.ALowerA01
        ALowerLimit(0) = My.Settings.ALowerA01
        numALowerA02.Value = My.Settings.ALowerA02
        ALowerLimit(1) = My.Settings.ALowerA02
        numALowerA03.Value = My.Settings.ALowerA03
        ALowerLimit(2) = My.Settings.ALowerA03
        numALowerA04.Value = My.Settings.ALowerA04
        ALowerLimit(3) = My.Settings.ALowerA04
        numALowerA05.Value = My.Settings.ALowerA05
        ALowerLimit(4) = My.Settings.ALowerA05
        numALowerA06.Value = My.Settings.ALowerA06
        ALowerLimit(5) = My.Settings.ALowerA06
        numALowerA07.Value = My.Settings.ALowerA07
        ALowerLimit(6) = My.Settings.ALowerA07
        numALowerA08.Value = My.Settings.ALowerA08
        ALowerLimit(7) = My.Settings.ALowerA08

        ' Group B follows the same 01→0 … 08→7 mapping into BUperLimit and BLowerLimit.
        numBUperB01.Value = My.Settings.BUperB01
        BUperLimit(0) = My.Settings.BUperB01
        numBUperB02.Value = My.Settings.BUperB02
        BUperLimit(1) = My.Settings.BUperB02
        numBUperB03.Value = My.Settings.BUperB03
        BUperLimit(2) = My.Settings.BUperB03
        numBUperB04.Value = My.Settings.BUperB04
        BUperLimit(3) = My.Settings.BUperB04
        numBUperB05.Value = My.Settings.BUperB05
        BUperLimit(4) = My.Settings.BUperB05
        numBUperB06.Value = My.Settings.BUperB06
        BUperLimit(5) = My.Settings.BUperB06
        numBUperB07.Value = My.Settings.BUperB07
        BUperLimit(6) = My.Settings.BUperB07
        numBUperB08.Value = My.Settings.BUperB08
        BUperLimit(7) = My.Settings.BUperB08

        numBLowerB01.Value = My.Settings.BLowerB01
        BLowerLimit(0) = My.Settings.BLowerB01
        numBLowerB02.Value = My.Settings.BLowerB02
        BLowerLimit(1) = My.Settings.BLowerB02
        numBLowerB03.Value = My.Settings.BLowerB03
        BLowerLimit(2) = My.Settings.BLowerB03
        numBLowerB04.Value = My.Settings.BLowerB04
        BLowerLimit(3) = My.Settings.BLowerB04
        numBLowerB05.Value = My.Settings.BLowerB05
        BLowerLimit(4) = My.Settings.BLowerB05
        numBLowerB06.Value = My.Settings.BLowerB06
        BLowerLimit(5) = My.Settings.BLowerB06
        numBLowerB07.Value = My.Settings.BLowerB07
        BLowerLimit(6) = My.Settings.BLowerB07
        numBLowerB08.Value = My.Settings.BLowerB08
        BLowerLimit(7) = My.Settings.BLowerB08

        txtAWaveFile.Text = My.Settings.AWaveFile
        txtBWaveFile.Text = My.Settings.BWaveFile
        txtAExeFile.Text = My.Settings.AExeFile
        txtBExeFile.Text = My.Settings.BExeFile

        chbAlarmSound.Checked = My.Settings.AlarmSound
        chbAlarmExecuteApp.Checked = My.Settings.AlarmExecureFile
        chbAlarmSendEmail.Checked = My.Settings.AlarmSendMail
        txtMailSMTP.Text = My.Settings.MailSMTP
        txtMailEmail.Text = My.Settings.MailEmail
        txtMailUsername.Text = My.Settings.MailUserName
        txtMailPassword.Text = My.Settings.MailPassword
        txtMailReciveMail.Text = My.Settings.MailReciveEmail
        txtMailPerfix.Text = My.Settings.MailSubjecPerfix
        ' The If below checks exactly one of the two sending-mode buttons to match the same
        ' setting.
        rabSeriateSending.Checked = My.Settings.MailSendTypeSericeORLimite
        If My.Settings.MailSendTypeSericeORLimite Then
            '定时发送
            rabSeriateSending.Checked = True
        Else
            '超限发送
            rabOverLimiteSending.Checked = True
        End If
        ' Like the limits, these stored intervals must fit the NumericUpDown ranges, or setting
        ' Value throws.
        numSendMailInterval.Value = My.Settings.MailSendInterval

        numRecordInterval.Value = My.Settings.RecordInterval

        ' The error values are kept in AError and shown in the text boxes through CStr, so each
        ' box starts out showing its array entry.
        AError(0) = My.Settings.ErrorA01
        AError(1) = My.Settings.ErrorA02
        AError(2) = My.Settings.ErrorA03
        AError(3) = My.Settings.ErrorA04
        AError(4) = My.Settings.ErrorA05
        AError(5) = My.Settings.ErrorA06
        AError(6) = My.Settings.ErrorA07
        AError(7) = My.Settings.ErrorA08
        txtAErroCA01.Text = CStr(AError(0))
        txtAErroCA02.Text = CStr(AError(1))
        txtAErroCA03.Text = CStr(AError(2))
        txtAErroCA04.Text = CStr(AError(3))
        txtAErroCA05.Text = CStr(AError(4))
        txtAErroCA06.Text = CStr(AError(5))
        txtAErroCA07.Text = CStr(AError(6))
        txtAErroCA08.Text = CStr(AError(7))

        BError(0) = My.Settings.ErrorB01
        BError(1) = My.Settings.ErrorB02
        BError(2) = My.Settings.ErrorB03
        BError(3) = My.Settings.ErrorB04
        BError(4) = My.Settings.ErrorB05
        BError(5) = My.Settings.ErrorB06
        BError(6) = My.Settings.ErrorB07
        BError(7) = My.Settings.ErrorB08
        txtBErroCA01.Text = CStr(BError(0))
        txtBErroCA02.Text = CStr(BError(1))
        txtBErroCA03.Text = CStr(BError(2))
        txtBErroCA04.Text = CStr(BError(3))
        txtBErroCA05.Text = CStr(BError(4))
        txtBErroCA06.Text = CStr(BError(5))
        txtBErroCA07.Text = CStr(BError(6))
        txtBErroCA08.Text = CStr(BError(7))

        ' Each command control takes the ChartLink of its own chart: A with A, B with B.
        AxTCmdA.ChartLink = AxTChartA.ChartLink
        AxTCCmdB.ChartLink = AxTChartB.ChartLink

        TabControl1.SelectedIndex = 1  '去掉显示设置，只显示Chart

        Dim msgComState As String
        ' OpenSP reports three outcomes: an empty string when no port is found, "error" when
        ' opening fails, and otherwise the port name, which is then shown in cboCOMPort. Load goes
        ' on in every case; polling later stops through getCOMerror in the tick.
        msgComState = SPFunctionBase.OpenSP()
        If msgComState = "" Then
            cboCOMPort.Text = "Disable"
            MessageBox.Show("Couldn't find the port")
        ElseIf msgComState = "error" Then
            cboCOMPort.Text = "Open error"
            MessageBox.Show("Couldn't open the port")
        Else
            cboCOMPort.Text = msgComState
        End If

        ' Set only after every control and array above has been filled, so anything that tests it
        ' sees the form as loaded only once all of this is done.
        isFormLoadOver = True

    End Sub

    Public Sub read()
        ' read runs on a worker thread, so it hands labInfo and GUIControl to the UI thread with
        ' Invoke and waits for them there.
        ' The first call has no reading to show, so it only sets isFirsGUI. From the second call
        ' on, GUIControl runs before this call replaces Gloab_readTempAndHUMInfo, so it shows the
        ' previous poll.
        If isFirsGUI Then
            Me.Invoke(New MethodInvoker(Sub()
                                            labInfo.Text = CStr(turnNO)
                                            GUIControl()
                                        End Sub))
        Else
            isFirsGUI = True
        End If
        ' turnNO counts 1 to 8 and wraps: 8 becomes 9, which is reset to 1.
        turnNO = CByte(turnNO + 1)
        If turnNO > 8 Then
            turnNO = 1
        End If
        ' The label then reads the shown turn followed by the new current turn.
        Me.Invoke(New MethodInvoker(Sub() labInfo.Text = labInfo.Text & " cureent=" & turnNO))
        ' n trails turnNO by one and wraps from 0 to 8. For example, turnNO 1 gives n = 8, and
        ' turnNO 4 gives n = 3, so successive calls pass 1 to 8 in order.
        Dim n As Byte = CByte(turnNO - 1)
        If (n < 1) Then
            n = 8
        End If


        Gloab_readTempAndHUMInfo = SPFunctionBase.readTEMPAndHUM(n)
        ' Cleared only after the result is stored, so the tick does not start another read while
        ' this one is between the port call and the assignment.
        isInThread = False
        Return
    End Sub



    ''' <summary>
    ''' Each tick starts at most one read thread. A port error disables the timer, so neither this
    ''' tick nor a later one polls again.
    ''' </summary>
    Private Sub TimerReadTemperatrue_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerReadTemperatrue.Tick
        ' The error check comes before the thread check, so a failed port stops polling even when
        ' no read is running.
        If SPFunctionBase.getCOMerror() Then
            TimerReadTemperatrue.Enabled = False
            MsgBox("COMPort is error!")
            Exit Sub
        End If

        ' The flag is tested and set here on the UI thread and cleared by read on the worker
        ' thread. Setting it before Start keeps the next tick from starting a second thread while
        ' this one runs.
        If Not isInThread Then
            isInThread = True
            ' A new thread is created on each qualifying tick. Threads are foreground by default,
            ' so a read in progress keeps the process alive until it returns.
            Dim readThread As New Thread(New ThreadStart(AddressOf read))
            readThread.Start()
        End If


    End Sub
End Class
