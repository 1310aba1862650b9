Imports NetTEMP16

Public Class WindowTests

    <Fact>
    Public Sub MainWindowOpensMonitoringWindowsWithTheHubPort()
        WriteHub("COM5", "A1 6500 1000 0x1900")
        Using main As frmMain = OpenMainWindow()
            Assert.Equal("TEMPerHUM 16 V1.7", main.Text)
            ' Load opens exactly one monitoring window, set to the port named in the hub file; the
            ' menu item adds a second.
            Assert.Single(main.MdiChildren)
            Dim window As frmTEMPerHUM16 = MonitoringWindow(main)
            Assert.Equal("COM5", window.cboCOMPort.Text)
            Assert.NotNull(window.PictureBox1.Image)
            main.NewItemToolStripMenuItem.PerformClick()
            Assert.Equal(2, main.MdiChildren.Length)
        End Using
    End Sub

    <Fact>
    Public Sub LoadWithoutAHubSaysSo()
        Environment.SetEnvironmentVariable("SENSOR_HUB_FILE", Nothing)
        Dim main As frmMain = Nothing
        ' The message box is answered while OpenMainWindow runs; the window still opens and shows
        ' Disable as its port.
        Assert.Equal("Couldn't find the port", AnswerMessageBox(Sub() main = OpenMainWindow()))
        Using main
            Assert.Equal("Disable", MonitoringWindow(main).cboCOMPort.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PollingShowsCurrentMaxMinAverageAndAddsOffsets()
        WriteHub("COM5", "A1 6500 1000 0x1900")
        Using main As frmMain = OpenMainWindow()
            Dim window As frmTEMPerHUM16 = MonitoringWindow(main)
            Assert.False(window.TimerReadTemperatrue.Enabled)
            ' Offsets are kept per position and per line: position 1 gets +1.5 on line A and -0.5
            ' on line B, which has no data here.
            CType(GetField(window, "AError"), Double())(0) = 1.5
            CType(GetField(window, "BError"), Double())(0) = -0.5
            ' Each poll shows the previous reading, so the polls show 25+1.5=26.50 and then
            ' 30+1.5=31.50 from the rewritten line. The average is (26.5+31.5)/2=29.00, and
            ' humidity, which gets no offset, goes from 33.70 to 66.65.
            PollPositionOne(window)
            WriteHub("COM5", "A1 7000 2000 0x1900")
            PollPositionOne(window)
            PollPositionOne(window)
            Dim row As ListViewItem = window.lvwA.Items(0)
            Assert.Equal({"31.50", "31.50", "26.50", "29.00", "66.65", "66.65", "33.70"},
                         {row.SubItems(1).Text, row.SubItems(2).Text, row.SubItems(3).Text, row.SubItems(4).Text, row.SubItems(5).Text, row.SubItems(6).Text, row.SubItems(7).Text})
            ' Line B has no data for position 1, so its cells show --.
            Assert.Equal("--", window.lvwB.Items(0).SubItems(1).Text)
            Assert.Equal("--", window.lvwB.Items(0).SubItems(5).Text)
            Assert.Equal(Color.LightBlue, row.BackColor)
            Assert.Equal(Color.Red, row.SubItems(2).ForeColor)

            ' A timer tick reads on a worker thread; the display is changed on the window's thread.
            Dim threads As New List(Of Integer)
            ' Each change of the info label records the thread it ran on; the two expected entries
            ' must both be the test's own thread.
            AddHandler window.labInfo.TextChanged, Sub() threads.Add(Threading.Thread.CurrentThread.ManagedThreadId)
            ' The tick handler is private, so it is invoked directly; WaitFor then pumps messages
            ' until the worker is done.
            GetType(frmTEMPerHUM16).GetMethod("TimerReadTemperatrue_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(window, {Nothing, EventArgs.Empty})
            Assert.True(WaitFor(Function() Not frmTEMPerHUM16.isInThread))
            Assert.Equal({Threading.Thread.CurrentThread.ManagedThreadId, Threading.Thread.CurrentThread.ManagedThreadId}, threads)
        End Using
    End Sub

    <Fact>
    Public Sub TickedSensorsGetPointsAFailedReadUnticksAndClearEmpties()
        WriteHub("COM5", "A1 6500 1000 0x1900")
        Using main As frmMain = OpenMainWindow()
            Dim window As frmTEMPerHUM16 = MonitoringWindow(main)
            ' The file has only line A for position 1, so the B01 boxes are ticked to see a failed
            ' read untick them.
            For Each box As CheckBox In {window.chbA01, window.chbA01Hum, window.chbB01, window.chbB01Hum, window.chbA08}
                box.Checked = True
            Next
            PollPositionOne(window)
            PollPositionOne(window)
            ' Series 0 takes position 1's temperature without offset, 25, and series 8 takes its
            ' humidity, 33.7.
            Assert.Equal(25.0F, window.AxTChartA.Series(0).Points(0).Y)
            Assert.Equal(33.7F, window.AxTChartA.Series(8).Points(0).Y)
            Assert.Empty(window.AxTChartB.Series(0).Points)
            Assert.False(window.chbB01.Checked)
            Assert.False(window.chbB01Hum.Checked)
            ' turnNO 8 ends the sweep: its point shares the sweep's x, and the next sweep moves on by one.
            SetField(window, "turnNO", CByte(8))
            window.GUIControl()
            ' Position 8's point lands at x 0, the same x as position 1's first point.
            Assert.Equal(0.0F, window.AxTChartA.Series(7).Points(0).X)
            PollPositionOne(window)
            Assert.Equal(1.0F, window.AxTChartA.Series(0).Points(1).X)
            ' The clear button removes the points of line A's series.
            window.btnAclear.PerformClick()
            Assert.Empty(window.AxTChartA.Series(0).Points)
        End Using
    End Sub

    <Fact>
    Public Sub ControlF9ShowsAndHidesTheInfoLabel()
        WriteHub("COM5")
        Using main As frmMain = OpenMainWindow()
            Dim window As frmTEMPerHUM16 = MonitoringWindow(main)
            window.TabControl1.SelectedTab = window.tabRealData
            Dim onKeyDown As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            ' OnKeyDown is protected; invoking it twice on the window shows that Control+F9
            ' toggles the label on and then off.
            onKeyDown.Invoke(window, {New KeyEventArgs(Keys.Control Or Keys.F9)})
            Assert.True(window.labInfo.Visible)
            onKeyDown.Invoke(window, {New KeyEventArgs(Keys.Control Or Keys.F9)})
            Assert.False(window.labInfo.Visible)
        End Using
    End Sub

End Class
