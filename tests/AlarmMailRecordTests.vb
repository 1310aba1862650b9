Imports NetTEMP16

Public Class AlarmMailRecordTests

    <Fact>
    Public Sub TemperatureAboveTheSavedLimitPlaysTheWaveAndStartsTheProgram()
        WriteHub("COM5")
        Dim log As String = Path.GetTempFileName()
        ' The test later reads this log file: it expects it to stay empty while no alarm sounds
        ' and to name the wave file once one does.
        Environment.SetEnvironmentVariable("PLAYSOUND_LOG", log)
        Dim marker As String = Path.Combine(Path.GetTempPath(), "nettemp16-alarm-" & Date.Now.Ticks)
        Dim script As String = marker & ".sh"
        ' This shell script only creates the marker file, so the marker's existence shows that the
        ' alarm started the program; chmod makes the script runnable.
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch '" & marker & "'" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Using main As frmMain = OpenMainWindow()
            Dim window As frmTEMPerHUM16 = MonitoringWindow(main)
            window.TabControl1.SelectedTab = window.tabAlarm
            Try
                window.numUperA01.Value = 20
                ' A fresh MySettings already holds 20, so changing the spin box stores the upper
                ' limit at once.
                Assert.Equal(20, New NetTEMP16.My.MySettings().AUperA01)
                window.chbAlarmSound.Checked = True
                window.chbAlarmExecuteApp.Checked = True
                window.txtAWaveFile.Text = NetTEMP16.My.MySettings.Default.Properties("AWaveFile").DefaultValue.ToString()
                window.txtAExeFile.Text = script
                ' 15.0 is below the limit of 20, so neither the sound nor the program may fire;
                ' the half-second pause gives a wrongly started script time to leave its marker
                ' before the checks.
                ShowReading(window, 15.0, 999)
                Threading.Thread.Sleep(500)
                Assert.Equal("", File.ReadAllText(log))
                Assert.False(File.Exists(marker))
                ' 25.0 exceeds the limit of 20, so both the sound and the program must now fire.
                ShowReading(window, 25.0, 999)
                Assert.Contains("wav" & Path.DirectorySeparatorChar & "notify.wav", File.ReadAllText(log).Replace("\", Path.DirectorySeparatorChar))
                ' The script is waited for rather than checked at once, since the test does not
                ' wait on the started program.
                Assert.True(WaitFor(Function() File.Exists(marker)))
            Finally
                ' The limit and checkboxes are reset because settings persist into later tests run
                ' on the same machine.
                window.numUperA01.Value = 50
                window.chbAlarmSound.Checked = False
                window.chbAlarmExecuteApp.Checked = False
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MailsGoToTheServerAreCountedAndAFailedSendIsReported()
        WriteHub("COM5")
        Using main As frmMain = OpenMainWindow()
            Dim window As frmTEMPerHUM16 = MonitoringWindow(main)
            window.TabControl1.SelectedTab = window.tabAlarm
            window.chbAlarmSendEmail.Checked = True
            window.txtMailSMTP.Text = "localhost"
            window.txtMailEmail.Text = "nettemp@localhost"
            window.txtMailReciveMail.Text = "keeper@localhost"
            ' Saving the mail configuration writes it to settings, which the next assertion reads
            ' back through a new MySettings.
            window.btnSaveMailConfig.PerformClick()
            Assert.Equal("localhost", New NetTEMP16.My.MySettings().MailSMTP)
            Using server As New MailServer
                Assert.Equal("The mail was sent", AnswerMessageBox(Sub() window.btnEmailTest.PerformClick()))
                Assert.Equal("NetTEMP 16 test send mail!", server.Bodies(1)(0))

                ShowReading(window, 25.0, 20.0)
                ' The limit array is set through reflection, so A01 at 25.00 is over a limit of 20
                ' without touching the saved setting.
                CType(GetField(window, "AUperLimit"), Double())(0) = 20
                Dim tick As Reflection.MethodInfo = GetType(frmTEMPerHUM16).GetMethod("timSaveFile_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                window.rabSeriateSending.Checked = True
                ' Presetting the counter to the interval in seconds (interval × 60, e.g. 300 for 5
                ' minutes) makes the next tick reach the sending point.
                SetField(window, "sendMailCount", CInt(window.numSendMailInterval.Value * 60))
                tick.Invoke(window, {Nothing, EventArgs.Empty})
                ' In continuous mode the body lists every sensor of both rows, with "--" for
                ' sensors that have no reading.
                Dim continuous As String = server.Bodies(2)(1)
                Assert.StartsWith("A01:25.00  A02:--  ", continuous)
                Assert.Contains("B01:20.00  B02:--  ", continuous)
                Assert.Contains("B08:--  ", continuous)
                Assert.Equal("send count:1", window.labSendEmailCount.Text)

                ' In over-limit mode only A01, the one reading above its limit, appears in the
                ' body.
                window.rabOverLimiteSending.Checked = True
                SetField(window, "sendMailCount", CInt(window.numSendMailInterval.Value * 60))
                tick.Invoke(window, {Nothing, EventArgs.Empty})
                Assert.Equal("A01:25.00  ", server.Bodies(3)(2))
                Assert.Equal("send count:2", window.labSendEmailCount.Text)
                ' With every sensor inside its limits no mail goes out.
                CType(GetField(window, "AUperLimit"), Double())(0) = 50
                SetField(window, "sendMailCount", CInt(window.numSendMailInterval.Value * 60))
                tick.Invoke(window, {Nothing, EventArgs.Empty})
                Assert.Equal("send count:2", window.labSendEmailCount.Text)
            End Using
            ' With the server disposed, the test send now fails and the window reports that.
            Assert.Equal("Sending the mail failed", AnswerMessageBox(Sub() window.btnEmailTest.PerformClick()))
            window.chbAlarmSendEmail.Checked = False
        End Using
    End Sub

    <Fact>
    Public Sub RecordsStartAnHourlyFileWithItsHeaderAndRowsFromOne()
        WriteHub("COM5")
        Dim folder As String = Path.Combine(Path.GetTempPath(), "nettemp16-records-" & Date.Now.Ticks)
        Using main As frmMain = OpenMainWindow()
            Dim window As frmTEMPerHUM16 = MonitoringWindow(main)
            ' Pointing the records at a new, empty folder lets Single() find the one file both
            ' saves wrote.
            SetField(window, "saveFileDirectroy", folder)
            window.saveData2File()
            window.saveData2File()
        End Using
        Dim record As String = Directory.GetFiles(folder).Single()
        Assert.StartsWith("NetTEMP 16_COM5_", Path.GetFileName(record))
        Dim lines As String() = File.ReadAllLines(record)
        ' One header line plus one row per save gives three lines.
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("NO ,Time ,A01TEMP,A01HUM,", lines(0))
        Assert.StartsWith("1,", lines(1))
        Assert.StartsWith("2,", lines(2))
        ' 34 fields are NO and Time plus a TEMP and HUM column for each of the 16 sensors (2 + 16
        ' × 2).
        Assert.Equal(34, lines(2).Split(","c).Length)
    End Sub

    <Fact>
    Public Sub SavedOffsetsAreStoredAndAddedToTheNextReading()
        WriteHub("COM5")
        Using main As frmMain = OpenMainWindow()
            Dim window As frmTEMPerHUM16 = MonitoringWindow(main)
            window.TabControl1.SelectedTab = window.tabSetting
            Try
                window.txtAErroCA01.Text = "1.5"
                window.btnAErrorCSave.PerformClick()
                window.txtBErroCA01.Text = "-0.5"
                window.btnBErrorSave.PerformClick()
                Dim restarted As New NetTEMP16.My.MySettings()
                Assert.Equal(1.5, restarted.ErrorA01)
                Assert.Equal(-0.5, restarted.ErrorB01)
                ShowReading(window, 25.0, 20.0)
                ' The stored offsets are added to the readings: 25.0 + 1.5 shows 26.50 and 20.0 −
                ' 0.5 shows 19.50.
                Assert.Equal("26.50", window.lvwA.Items(0).SubItems(1).Text)
                Assert.Equal("19.50", window.lvwB.Items(0).SubItems(1).Text)
            Finally
                ' The A01 offset is put back to zero so later tests see the unshifted reading.
                window.txtAErroCA01.Text = "0"
                window.btnAErrorCSave.PerformClick()
                window.txtBErroCA01.Text = "0"
                window.btnBErrorSave.PerformClick()
            End Try
        End Using
    End Sub

End Class
