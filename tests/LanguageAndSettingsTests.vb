Imports NetTEMP16

Public Class LanguageAndSettingsTests

    <Fact>
    Public Sub FirstRunDialogListsLanguagesStoresTheChoiceAndClearsTheFlag()
        PrepareProgramFolder()
        ' The first-run flag makes the private Startup handler show the language dialog, and
        ' PrepareProgramFolder puts the language files beside the test host.
        NetTEMP16.My.Settings.firstRunProgramer = True
        Dim listed As New List(Of String)
        ' Startup waits on the dialog, so this timer reads the list, picks Chinese and confirms.
        ' It checks the open forms every 50 ms and stops at the first match, so the dialog is
        ' handled only once.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog As FormFirsSelectLanguage In Application.OpenForms.OfType(Of FormFirsSelectLanguage)()
                        timer.Stop()
                        For Each row As DataRowView In dialog.cboLanguageList.Items
                            listed.Add(CStr(row("languageName")))
                        Next
                        ' The combo's value is the language value, while its items show
                        ' languageName. That is why the list holds 简体中文 but the stored default is
                        ' Chinese.
                        dialog.cboLanguageList.SelectedValue = "Chinese"
                        dialog.btnLanguageOk.PerformClick()
                        Exit For
                    Next
                End Sub
            timer.Start()
            Dim startup As Reflection.MethodInfo = GetType(NetTEMP16.My.MyApplication).GetMethod("MyApplication_Startup", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            startup.Invoke(NetTEMP16.My.MyProject.Application, {Nothing, Nothing})
        End Using
        Try
            Assert.Equal({"English", "简体中文"}, listed)
            Assert.Equal("Chinese", LanguageSwitch.ReadDefaultLanguage())
            ' A fresh MySettings reads the saved values, so this checks that the cleared flag was
            ' saved and not only changed in memory.
            Assert.False(New NetTEMP16.My.MySettings().firstRunProgramer)
        Finally
            ' Later tests expect English labels, so English is written back even when an assertion
            ' fails.
            LanguageSwitch.WriteDefaultLanguage("English")
        End Try
    End Sub

    <Fact>
    Public Sub LanguageSwitchRelabelsKeepsTenColumnsAndSwitchesBack()
        WriteHub("COM5")
        Using main As frmMain = OpenMainWindow()
            Dim window As frmTEMPerHUM16 = MonitoringWindow(main)
            Try
                ' Changing the combo by itself relabels the open window and saves the default; 设置
                ' is the Chinese text of the Setting tab.
                window.cboLanguage.SelectedValue = "Chinese"
                Assert.Equal("设置", window.tabSetting.Text)
                Assert.Equal("Chinese", LanguageSwitch.ReadDefaultLanguage())
                For Each list As ListView In {window.lvwA, window.lvwB}
                    ' Relabelling must keep all ten columns: column 5 carries the humidity heading
                    ' and column 9 the nickname heading, the same places as the English HUM
                    ' checked below.
                    Assert.Equal(10, list.Columns.Count)
                    Assert.Equal("湿度", list.Columns(5).Text)
                    Assert.Equal("别名", list.Columns(9).Text)
                Next
                ' A window opened after the switch takes the saved default, both in its labels and
                ' in its own combo.
                main.NewItemToolStripMenuItem.PerformClick()
                Dim reopened As frmTEMPerHUM16 = CType(main.MdiChildren(1), frmTEMPerHUM16)
                Assert.Equal("设置", reopened.tabSetting.Text)
                Assert.Equal("Chinese", reopened.cboLanguage.SelectedValue)
            Finally
                window.cboLanguage.SelectedValue = "English"
            End Try
            Assert.Equal("Setting", window.tabSetting.Text)
            Assert.Equal("HUM", window.lvwA.Columns(5).Text)
        End Using
    End Sub

    <Fact>
    Public Sub NicknameEnteredLandsInItsRowAndSurvivesARestartWithTheDefaults()
        WriteHub("COM5")
        ' The ticks make the nickname new on each run, so a value saved by an earlier run cannot
        ' pass the restart check.
        Dim nickname As String = "Kitchen " & Date.Now.Ticks
        Using main As frmMain = OpenMainWindow()
            Dim window As frmTEMPerHUM16 = MonitoringWindow(main)
            window.TabControl1.SelectedTab = window.tabRealData
            window.lvwA.Items(1).Selected = True
            window.txtANickname.Text = nickname
            ' OnKeyPress is protected, so reflection feeds in the Enter key that commits the
            ' nickname into column 9 of the selected row.
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(window.txtANickname, {New KeyPressEventArgs(ChrW(13))})
            Assert.Equal(nickname, window.lvwA.Items(1).SubItems(9).Text)
            main.NewItemToolStripMenuItem.PerformClick()
            Assert.Equal(nickname, CType(main.MdiChildren(1), frmTEMPerHUM16).lvwA.Items(1).SubItems(9).Text)
        End Using
        ' A fresh settings object reads what was saved: row 1's nickname is stored as A02Nickname,
        ' and the directory and wave-file defaults must stay as they were.
        Dim restarted As New NetTEMP16.My.MySettings()
        Assert.Equal(nickname, restarted.A02Nickname)
        Assert.Equal("C:\NetTEMP 16", restarted.RecordDirectroy)
        Assert.Equal("\wav\notify.wav", restarted.AWaveFile)
    End Sub

    <Fact>
    Public Sub UnitAndReadOrStopChoicesAreSavedAndRestored()
        WriteHub("COM5")
        Using main As frmMain = OpenMainWindow()
            Try
                Dim window As frmTEMPerHUM16 = MonitoringWindow(main)
                ' Each choice is saved as soon as its button is checked: UnitCOrF False means
                ' Fahrenheit, and rabReadOrStop is True for Read and False for Stop.
                window.rabUnitF.Checked = True
                Assert.False(New NetTEMP16.My.MySettings().UnitCOrF)
                window.rabRead.Checked = True
                Assert.True(New NetTEMP16.My.MySettings().rabReadOrStop)
                window.rabStopRead.Checked = True
                Assert.False(New NetTEMP16.My.MySettings().rabReadOrStop)
                main.NewItemToolStripMenuItem.PerformClick()
                Dim reopened As frmTEMPerHUM16 = CType(main.MdiChildren(1), frmTEMPerHUM16)
                ' The new window restores both choices, and in Stop its polling timer stays off.
                Assert.True(reopened.rabUnitF.Checked)
                Assert.True(reopened.rabStopRead.Checked)
                Assert.False(reopened.TimerReadTemperatrue.Enabled)
            Finally
                ' Celsius is put back and saved so that later tests start with the default unit.
                NetTEMP16.My.Settings.UnitCOrF = True
                NetTEMP16.My.Settings.Save()
            End Try
        End Using
    End Sub

End Class
