' Handles the settings and recording side of the form. Selecting a row in either sensor list
' copies its ten columns into detail boxes. The nickname, alarm, limit, unit, mail and folder
' controls each write their value into My.Settings and save at once. One timer tick drives both
' periodic CSV logging and periodic mail, reading the limit arrays filled by the limit handlers
' and the real-reading arrays shared with the rest of the class. Limit handlers act only once
' isFormLoadOver is True, and saveData2File reads readings straight from the two list views, so
' both must already hold eight rows.
Imports System.IO
Imports System.ComponentModel
Imports SerialPortClassLab
Imports System


Partial Public Class frmTEMPerHUM16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies columns 0 to 9 of the selected row into the A boxes in order; column 9 is the
    ''' nickname that the nickname handlers write back. With several rows selected, the last one in
    ''' the selection collection wins. With none selected (the event also fires on deselection),
    ''' nothing is touched and the boxes keep the previous row's values.
    ''' </summary>
    Private Sub lvwA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwA.SelectedIndexChanged

        Dim rowcol As ListView.SelectedListViewItemCollection = lvwA.SelectedItems
        If (rowcol.Count = 0) Then Exit Sub
       
        txtANO.Text = rowcol(rowcol.Count - 1).SubItems(0).Text
        txtATemp.Text = rowcol(rowcol.Count - 1).SubItems(1).Text
        txtAMax.Text = rowcol(rowcol.Count - 1).SubItems(2).Text
        txtAMin.Text = rowcol(rowcol.Count - 1).SubItems(3).Text
        txtAAvg.Text = rowcol(rowcol.Count - 1).SubItems(4).Text
        txtAHUMhum.Text = rowcol(rowcol.Count - 1).SubItems(5).Text
        txtAHUMmax.Text = rowcol(rowcol.Count - 1).SubItems(6).Text
        txtAHUMmin.Text = rowcol(rowcol.Count - 1).SubItems(7).Text
        txtAHUMavg.Text = rowcol(rowcol.Count - 1).SubItems(8).Text
        txtANickname.Text = rowcol(rowcol.Count - 1).SubItems(9).Text


    End Sub
    ''' <summary>
    ''' Only Enter commits: the row's column 9 takes the box text and the value is stored in the
    ''' setting for the row's list position. Other keys pass through to the box unchanged. The row
    ''' is read at key-press time, so the nickname goes to whichever row is selected then.
    ''' </summary>
    Private Sub txtANickname_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtANickname.KeyPress

        Dim rowcol As ListView.SelectedListViewItemCollection = lvwA.SelectedItems
        ' Enter both updates the list row and saves the nickname to settings.
        ' Leaving the box only updates the list row.
        If e.KeyChar = ControlChars.Cr Then
            If rowcol.Count = 0 Then Exit Sub

            rowcol(rowcol.Count - 1).SubItems(9).Text = txtANickname.Text      '保存名字

            ' Index is zero-based, so the first row (Index 0) gives Case 1 and writes A01Nickname.
            ' A row past the eighth matches no Case, so only the list text changes, though Save
            ' still runs.
            Select Case rowcol(rowcol.Count - 1).Index + 1

                Case 1 : My.Settings.A01Nickname = txtANickname.Text
                Case 2 : My.Settings.A02Nickname = txtANickname.Text
                Case 3 : My.Settings.A03Nickname = txtANickname.Text
                Case 4 : My.Settings.A04Nickname = txtANickname.Text
                Case 5 : My.Settings.A05Nickname = txtANickname.Text
                Case 6 : My.Settings.A06Nickname = txtANickname.Text
                Case 7 : My.Settings.A07Nickname = txtANickname.Text
                Case 8 : My.Settings.A08Nickname = txtANickname.Text

            End Select
            My.Settings.Save()

        End If

    End Sub
    ''' <summary>
    ''' Same column-to-box mapping as the A list, applied to the B list and its boxes.
    ''' </summary>
    Private Sub lvwB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwB.SelectedIndexChanged

        Dim rowcol As ListView.SelectedListViewItemCollection = lvwB.SelectedItems
        If (rowcol.Count = 0) Then Exit Sub

        txtBNO.Text = rowcol(rowcol.Count - 1).SubItems(0).Text
        txtBTemp.Text = rowcol(rowcol.Count - 1).SubItems(1).Text
        txtBMax.Text = rowcol(rowcol.Count - 1).SubItems(2).Text
        txtBMin.Text = rowcol(rowcol.Count - 1).SubItems(3).Text
        txtBAvg.Text = rowcol(rowcol.Count - 1).SubItems(4).Text
        txtBHUMhum.Text = rowcol(rowcol.Count - 1).SubItems(5).Text
        txtBHUMmax.Text = rowcol(rowcol.Count - 1).SubItems(6).Text
        txtBHUMmin.Text = rowcol(rowcol.Count - 1).SubItems(7).Text
        txtBHUMavg.Text = rowcol(rowcol.Count - 1).SubItems(8).Text
        txtBNickname.Text = rowcol(rowcol.Count - 1).SubItems(9).Text

    End Sub
    ''' <summary>
    ''' Mirror of the A nickname handler: Enter writes column 9 of the last selected B row and the
    ''' matching B01 to B08 setting.
    ''' </summary>
    Private Sub txtBNickname_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBNickname.KeyPress

        Dim rowcol As ListView.SelectedListViewItemCollection = lvwB.SelectedItems
        If e.KeyChar = ControlChars.Cr Then
            If rowcol.Count = 0 Then Exit Sub

            rowcol(rowcol.Count - 1).SubItems(9).Text = txtBNickname.Text

            Select Case rowcol(rowcol.Count - 1).Index + 1

                Case 1 : My.Settings.B01Nickname = txtBNickname.Text
                Case 2 : My.Settings.B02Nickname = txtBNickname.Text
                Case 3 : My.Settings.B03Nickname = txtBNickname.Text
                Case 4 : My.Settings.B04Nickname = txtBNickname.Text
                Case 5 : My.Settings.B05Nickname = txtBNickname.Text
                Case 6 : My.Settings.B06Nickname = txtBNickname.Text
                Case 7 : My.Settings.B07Nickname = txtBNickname.Text
                Case 8 : My.Settings.B08Nickname = txtBNickname.Text

            End Select
            My.Settings.Save()

        End If

    End Sub

    ''' <summary>
    ''' With no selection, Count - 1 is -1 and the indexer raises an error; On Error Resume Next
    ''' skips that line, so leaving the box changes nothing. Settings are not written here; only
    ''' Enter persists the nickname.
    ''' </summary>
    Private Sub txtANickname_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtANickname.Leave
        On Error Resume Next
        Dim rowcol As ListView.SelectedListViewItemCollection = lvwA.SelectedItems
        rowcol(rowcol.Count - 1).SubItems(9).Text = txtANickname.Text

    End Sub
    ''' <summary>
    ''' Same as the A handler, but an empty selection is caught by the Count test instead of error
    ''' suppression.
    ''' </summary>
    Private Sub txtBNickname_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBNickname.Leave

        Dim rowcol As ListView.SelectedListViewItemCollection = lvwB.SelectedItems
        If rowcol.Count = 0 Then Exit Sub
        rowcol(rowcol.Count - 1).SubItems(9).Text = txtBNickname.Text

    End Sub

    ''' <summary>
    ''' The check box both enables the group of sound options and persists the choice, so the
    ''' group's enabled state follows the box on every change.
    ''' </summary>
    Private Sub chbAlarmSound_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbAlarmSound.CheckedChanged

        gboxAlarmSound.Enabled = chbAlarmSound.Checked
        My.Settings.AlarmSound = chbAlarmSound.Checked
        My.Settings.Save()

    End Sub
    ''' <summary>
    ''' Same pattern for the program-launch options: enables their group and persists the choice.
    ''' </summary>
    Private Sub chbAlarmExecuteApp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbAlarmExecuteApp.CheckedChanged

        gboxAlamExeFile.Enabled = chbAlarmExecuteApp.Checked
        My.Settings.AlarmExecureFile = chbAlarmExecuteApp.Checked
        My.Settings.Save()

    End Sub
    ''' <summary>
    ''' Same pattern for the mail options; the timer tick also requires this box to be checked
    ''' before sending.
    ''' </summary>
    Private Sub chbAlarmSendEmail_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbAlarmSendEmail.CheckedChanged

        gboxEmailConfig.Enabled = chbAlarmSendEmail.Checked
        My.Settings.AlarmSendMail = chbAlarmSendEmail.Checked
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' One handler serves all eight A upper-limit controls. Whichever control changed, all eight
    ''' values are copied, first into AUperLimit (index 0 for A01) and then into the settings, so
    ''' the array and the settings stay in step. While isFormLoadOver is False the handler does
    ''' nothing, so values set on the controls before then rewrite neither the array nor the stored
    ''' settings.
    ''' </summary>
    Private Sub numUperA01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numUperA01.ValueChanged, numUperA02.ValueChanged, numUperA03.ValueChanged, numUperA04.ValueChanged, numUperA05.ValueChanged, numUperA06.ValueChanged, numUperA07.ValueChanged, numUperA08.ValueChanged

        If isFormLoadOver Then

            ' AUperLimit is the array the timer tick compares A readings against in over-limit
            ' mail mode.
            AUperLimit(0) = numUperA01.Value
            AUperLimit(1) = numUperA02.Value
            AUperLimit(2) = numUperA03.Value
            AUperLimit(3) = numUperA04.Value
            AUperLimit(4) = numUperA05.Value
            AUperLimit(5) = numUperA06.Value
            AUperLimit(6) = numUperA07.Value
            AUperLimit(7) = numUperA08.Value

            My.Settings.AUperA01 = AUperLimit(0)
            My.Settings.AUperA02 = AUperLimit(1)
            My.Settings.AUperA03 = AUperLimit(2)
            My.Settings.AUperA04 = AUperLimit(3)
            My.Settings.AUperA05 = AUperLimit(4)
            My.Settings.AUperA06 = AUperLimit(5)
            My.Settings.AUperA07 = AUperLimit(6)
            My.Settings.AUperA08 = AUperLimit(7)

            My.Settings.Save()
        End If

    End Sub
    ''' <summary>
    ''' Lower-limit counterpart for the A list, with the same gate and the same index order into
    ''' ALowerLimit and the ALower settings.
    ''' </summary>
    Private Sub numALowerA01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numALowerA01.ValueChanged, numALowerA02.ValueChanged, numALowerA03.ValueChanged, numALowerA04.ValueChanged, numALowerA05.ValueChanged, numALowerA06.ValueChanged, numALowerA07.ValueChanged, numALowerA08.ValueChanged

        If isFormLoadOver Then

            ALowerLimit(0) = numALowerA01.Value
            ALowerLimit(1) = numALowerA02.Value
            ALowerLimit(2) = numALowerA03.Value
            ALowerLimit(3) = numALowerA04.Value
            ALowerLimit(4) = numALowerA05.Value
            ALowerLimit(5) = numALowerA06.Value
            ALowerLimit(6) = numALowerA07.Value
            ALowerLimit(7) = numALowerA08.Value

            My.Settings.ALowerA01 = ALowerLimit(0)
            My.Settings.ALowerA02 = ALowerLimit(1)
            My.Settings.ALowerA03 = ALowerLimit(2)
            My.Settings.ALowerA04 = ALowerLimit(3)
            My.Settings.ALowerA05 = ALowerLimit(4)
            My.Settings.ALowerA06 = ALowerLimit(5)
            My.Settings.ALowerA07 = ALowerLimit(6)
            My.Settings.ALowerA08 = ALowerLimit(7)

            My.Settings.Save()
        End If

    End Sub
    ''' <summary>
    ''' Upper-limit counterpart for the B list, filling BUperLimit and the BUper settings under the
    ''' same gate.
    ''' </summary>
    Private Sub numBUperB01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numBUperB01.ValueChanged, numBUperB02.ValueChanged, numBUperB03.ValueChanged, numBUperB04.ValueChanged, numBUperB05.ValueChanged, numBUperB06.ValueChanged, numBUperB07.ValueChanged, numBUperB08.ValueChanged

        If isFormLoadOver Then

            BUperLimit(0) = numBUperB01.Value
            BUperLimit(1) = numBUperB02.Value
            BUperLimit(2) = numBUperB03.Value
            BUperLimit(3) = numBUperB04.Value
            BUperLimit(4) = numBUperB05.Value
            BUperLimit(5) = numBUperB06.Value
            BUperLimit(6) = numBUperB07.Value
            BUperLimit(7) = numBUperB08.Value

            My.Settings.BUperB01 = BUperLimit(0)
            My.Settings.BUperB02 = BUperLimit(1)
            My.Settings.BUperB03 = BUperLimit(2)
            My.Settings.BUperB04 = BUperLimit(3)
            My.Settings.BUperB05 = BUperLimit(4)
            My.Settings.BUperB06 = BUperLimit(5)
            My.Settings.BUperB07 = BUperLimit(6)
            My.Settings.BUperB08 = BUperLimit(7)

            My.Settings.Save()
        End If

    End Sub
    ''' <summary>
    ''' Lower-limit counterpart for the B list, filling BLowerLimit and the BLower settings under
    ''' the same gate.
    ''' </summary>
    Private Sub numBLowerB01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numBLowerB01.ValueChanged, numBLowerB02.ValueChanged, numBLowerB03.ValueChanged, numBLowerB04.ValueChanged, numBLowerB05.ValueChanged, numBLowerB06.ValueChanged, numBLowerB07.ValueChanged, numBLowerB08.ValueChanged

        If isFormLoadOver Then

            BLowerLimit(0) = numBLowerB01.Value
            BLowerLimit(1) = numBLowerB02.Value
            BLowerLimit(2) = numBLowerB03.Value
            BLowerLimit(3) = numBLowerB04.Value
            BLowerLimit(4) = numBLowerB05.Value
            BLowerLimit(5) = numBLowerB06.Value
            BLowerLimit(6) = numBLowerB07.Value
            BLowerLimit(7) = numBLowerB08.Value

            My.Settings.BLowerB01 = BLowerLimit(0)
            My.Settings.BLowerB02 = BLowerLimit(1)
            My.Settings.BLowerB03 = BLowerLimit(2)
            My.Settings.BLowerB04 = BLowerLimit(3)
            My.Settings.BLowerB05 = BLowerLimit(4)
            My.Settings.BLowerB06 = BLowerLimit(5)
            My.Settings.BLowerB07 = BLowerLimit(6)
            My.Settings.BLowerB08 = BLowerLimit(7)

            My.Settings.Save()
        End If

    End Sub

    ''' <summary>
    ''' Checking rabRead starts TimerReadTemperatrue. The event also fires when the button loses its
    ''' check, which stops the timer. The state is stored so it can be restored later.
    ''' </summary>
    Private Sub rabRead_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rabRead.CheckedChanged

        TimerReadTemperatrue.Enabled = rabRead.Checked
        My.Settings.rabReadOrStop = rabRead.Checked
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Runs both periodic jobs from one timer: a CSV row every numRecordInterval ticks and a mail
    ''' every numSendMailInterval × 60 ticks. Each counter resets to 0 on the tick that acts and is
    ''' then incremented. With a record interval of 5, the counter reads 1 after a save and reaches
    ''' 5 again four ticks later, giving one save every 5 ticks. Alarm collects the mail body.
    ''' </summary>
    Private Sub timSaveFile_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timSaveFileAndAlarm.Tick

        Dim Alarm As String = ""

        If saveFileTimeCount >= numRecordInterval.Value Then     '常规存储
            saveFileTimeCount = 0
            saveData2File()
        End If
        saveFileTimeCount = saveFileTimeCount + 1

        ' With an interval of 2 the threshold is 120, so a mail attempt happens every 120 ticks.
        ' The counter resets even when mail is off or neither mode is selected, so enabling mail
        ' later waits a full period.
        If sendMailCount >= numSendMailInterval.Value * 60 Then
            sendMailCount = 0

            ' Continuous mode reports every sensor, including ones still showing "--", as
            ' "A01:<reading>" entries separated by two spaces, A01 to A08 then B01 to B08.
            If rabSeriateSending.Checked And chbAlarmSendEmail.Checked Then
                For i = 0 To 7
                    Alarm = Alarm & "A0" & (i + 1) & ":" & ARealTemp(i) & "  "
                Next
                For i = 0 To 7
                    Alarm = Alarm & "B0" & (i + 1) & ":" & BRealTemp(i) & "  "
                Next
                ' The subject is a fixed prefix followed by the txtMailPerfix text. A True return
                ' counts a success and refreshes the label with the counter; False shows the
                ' failure text in a message box.
                If SendEmail.sendEmial(txtMailSMTP.Text, txtMailEmail.Text, txtMailUsername.Text, txtMailPassword.Text, "NetTEMP 16 " & txtMailPerfix.Text, Alarm, txtMailReciveMail.Text) Then ' 连续发送
                    MailSueecss = MailSueecss + 1
                    labSendEmailCount.Text = indexHtValue(htShowText, "sendCount") & MailSueecss
                Else
                    MsgBox(indexHtValue(htShowText, "sendFaild"))
                End If

            ElseIf rabOverLimiteSending.Checked And chbAlarmSendEmail.Checked Then ' 报警发送
                ' A sensor is reported only if its text is not "--" and its Val is above the upper
                ' or below the lower limit at the same index. For example, with upper 30, lower 10
                ' and reading "31.5", Val gives 31.5 > 30, so "A01:31.5  " is added; "25" adds
                ' nothing, and a reading equal to a limit does not trigger.
                For i = 0 To 7
                    If ARealTemp(i) <> "--" AndAlso (Val(ARealTemp(i)) > AUperLimit(i) Or Val(ARealTemp(i)) < ALowerLimit(i)) Then Alarm = Alarm & "A0" & (i + 1) & ":" & ARealTemp(i) & "  "
                    If BRealTemp(i) <> "--" AndAlso (Val(BRealTemp(i)) > BUperLimit(i) Or Val(BRealTemp(i)) < BLowerLimit(i)) Then Alarm = Alarm & "B0" & (i + 1) & ":" & BRealTemp(i) & "  "
                Next
                ' Nothing is sent while every sensor is inside its limits.
                If Alarm = "" Then
                ElseIf SendEmail.sendEmial(txtMailSMTP.Text, txtMailEmail.Text, txtMailUsername.Text, txtMailPassword.Text, "NetTEMP 16 " & txtMailPerfix.Text, Alarm, txtMailReciveMail.Text) Then
                    MailSueecss = MailSueecss + 1
                    labSendEmailCount.Text = indexHtValue(htShowText, "sendCount") & MailSueecss
                Else
                    MsgBox(indexHtValue(htShowText, "sendFaild"))
                End If

            End If
        End If
        ' The increment sits outside the threshold test, so the counter advances on every tick
        ' whether or not mail is enabled.
        sendMailCount = sendMailCount + 1

    End Sub
    ''' <summary>
    ''' Appends one CSV row built from the list views to a file named after the COM port and the
    ''' current hour, so each hour and each port gets its own file. Date parts are not zero-padded:
    ''' month 3 and hour 9 appear as "3M" and "9h". ListNo is a running row number kept between
    ''' calls.
    ''' </summary>
    Public Sub saveData2File()

        Dim pathName As String = saveFileDirectroy
        Dim fileName As String = pathName & "\NetTEMP 16_" & cboCOMPort.Text & "_" & Date.Now.Year & "Y" & Date.Now.Month & "M" & Date.Now.Day & "D" & Date.Now.Hour & "h"
        fileName = fileName & ".csv"
        ' A new hourly file numbers its rows from 1.
        If File.Exists(fileName) = False Then ListNo = 1

        ' Row layout is the number, the current time, then column 1 and column 5 of each row for
        ' A01..A08 and B01..B08. That makes 34 fields, matching the header's 34 names. Each list
        ' must hold at least eight rows with six columns, or the indexing throws.
        Dim saveList As String = ListNo & "," & _
        Date.Now & "," & _
        lvwA.Items(0).SubItems(1).Text & "," & _
        lvwA.Items(0).SubItems(5).Text & "," & _
        lvwA.Items(1).SubItems(1).Text & "," & _
        lvwA.Items(1).SubItems(5).Text & "," & _
        lvwA.Items(2).SubItems(1).Text & "," & _
        lvwA.Items(2).SubItems(5).Text & "," & _
        lvwA.Items(3).SubItems(1).Text & "," & _
        lvwA.Items(3).SubItems(5).Text & "," & _
        lvwA.Items(4).SubItems(1).Text & "," & _
        lvwA.Items(4).SubItems(5).Text & "," & _
        lvwA.Items(5).SubItems(1).Text & "," & _
        lvwA.Items(5).SubItems(5).Text & "," & _
        lvwA.Items(6).SubItems(1).Text & "," & _
        lvwA.Items(6).SubItems(5).Text & "," & _
        lvwA.Items(7).SubItems(1).Text & "," & _
        lvwA.Items(7).SubItems(5).Text & "," & _
        lvwB.Items(0).SubItems(1).Text & "," & _
        lvwB.Items(0).SubItems(5).Text & "," & _
        lvwB.Items(1).SubItems(1).Text & "," & _
        lvwB.Items(1).SubItems(5).Text & "," & _
        lvwB.Items(2).SubItems(1).Text & "," & _
        lvwB.Items(2).SubItems(5).Text & "," & _
        lvwB.Items(3).SubItems(1).Text & "," & _
        lvwB.Items(3).SubItems(5).Text & "," & _
        lvwB.Items(4).SubItems(1).Text & "," & _
        lvwB.Items(4).SubItems(5).Text & "," & _
        lvwB.Items(5).SubItems(1).Text & "," & _
        lvwB.Items(5).SubItems(5).Text & "," & _
        lvwB.Items(6).SubItems(1).Text & "," & _
        lvwB.Items(6).SubItems(5).Text & "," & _
        lvwB.Items(7).SubItems(1).Text & "," & _
        lvwB.Items(7).SubItems(5).Text & vbNewLine

        ' The folder is created before any write, so a newly chosen directory works on the first
        ' save.
        If My.Computer.FileSystem.DirectoryExists(pathName) = False Then My.Computer.FileSystem.CreateDirectory(pathName)    '文件夹
        ' The header is written only when the hourly file does not exist yet. Later rows are
        ' appended to the same file.
        If File.Exists(fileName) = False Then
            My.Computer.FileSystem.WriteAllText(fileName, "NO ,Time ,A01TEMP,A01HUM,A02TEMP,A02HUM,A03TEMP,A03HUM,A04TEMP,A04HUM,A05TEMP,A05HUM,A06TEMP,A06HUM,A07TEMP,A07HUM,A08TEMP,A08HUM,B01TEMP,B01HUM,B02TEMP,B02HUM,B03TEMP,B03HUM,B04TEMP,B04HUM,B05TEMP,B05HUM,B06TEMP,B06HUM,B07TEMP,B07HUM,B08TEMP,B08HUM" & vbNewLine, True)
        End If
        ' WriteAllText with append True adds the row after the header or earlier rows; ListNo then
        ' advances for the next row in the same file.
        My.Computer.FileSystem.WriteAllText(fileName, saveList, True)
        ListNo = ListNo + 1

    End Sub
    ''' <summary>
    ''' The ShowDialog result is not checked. SelectedPath starts as the current folder, so
    ''' cancelling writes the same path back. saveFileDirectroy is updated at once, so the next CSV
    ''' row goes to the new folder.
    ''' </summary>
    Private Sub btnRecorBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecorBrowse.Click

        Dim folderDialog As FolderBrowserDialog
        Dim defaultFile As String = txtSaveDirectory.Text
        folderDialog = New FolderBrowserDialog()
        With folderDialog
            .Description = indexHtValue(htShowText, "selectDir")
            .SelectedPath = defaultFile
            .ShowDialog()
            defaultFile = .SelectedPath
            .Dispose()
        End With
        folderDialog = Nothing

        txtSaveDirectory.Text = defaultFile
        saveFileDirectroy = defaultFile
        My.Settings.RecordDirectroy = defaultFile
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' A wave file inside the application folder is stored relative to it: with startup folder
    ''' &lt;startup&gt;, choosing &lt;startup&gt;\snd\a.wav stores snd\a.wav, while a file elsewhere
    ''' keeps its full path. The dialog opens at the stored value joined to the startup folder.
    ''' </summary>
    Private Sub btnAWaveFileBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAWaveFileBrowse.Click

        Dim openDialog As OpenFileDialog
        Dim defaultFile As String = txtAWaveFile.Text
        openDialog = New OpenFileDialog()
        With openDialog
            .FileName = Application.StartupPath & "\" & defaultFile
            .Filter = "wave files|*.wav"
        End With
        openDialog.ShowDialog()

        If openDialog.FileName <> "" Then
            txtAWaveFile.Text = openDialog.FileName.Replace(Application.StartupPath & "\", "")
            My.Settings.AWaveFile = txtAWaveFile.Text
            My.Settings.Save()
        End If

    End Sub
    ''' <summary>
    ''' Same as the A wave browser, storing into BWaveFile.
    ''' </summary>
    Private Sub btnBWaveFileBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBWaveFileBrowse.Click

        Dim openDialog As OpenFileDialog
        Dim defaultFile As String = txtBWaveFile.Text
        openDialog = New OpenFileDialog()
        With openDialog
            .FileName = Application.StartupPath & "\" & defaultFile
            .Filter = "wave files|*.wav"
        End With
        openDialog.ShowDialog()

        If openDialog.FileName <> "" Then
            txtBWaveFile.Text = openDialog.FileName.Replace(Application.StartupPath & "\", "")
            My.Settings.BWaveFile = txtBWaveFile.Text
            My.Settings.Save()
        End If

    End Sub
    ''' <summary>
    ''' Only persists the unit choice; nothing here converts displayed values. The event also fires
    ''' on uncheck, storing False.
    ''' </summary>
    Private Sub rabUnitC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rabUnitC.CheckedChanged

        My.Settings.UnitCOrF = rabUnitC.Checked
        My.Settings.Save()

    End Sub
    ''' <summary>
    ''' Unlike the wave browsers, the full chosen path is stored.
    ''' </summary>
    Private Sub btnAExeFileBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAExeFileBrowse.Click

        Dim openDialog As New OpenFileDialog
        With openDialog
            .FileName = txtAExeFile.Text
            .Filter = "Exe files|*.exe"
        End With
        openDialog.ShowDialog()
        If openDialog.FileName <> "" Then

            txtAExeFile.Text = openDialog.FileName
            My.Settings.AExeFile = openDialog.FileName
            My.Settings.Save()

        End If

    End Sub
    ''' <summary>
    ''' Mirror of the A program browser, storing into BExeFile.
    ''' </summary>
    Private Sub btnBExeFileBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBExeFileBrowse.Click

        Dim openDialog As New OpenFileDialog
        With openDialog
            .FileName = txtBExeFile.Text
            .Filter = "Exe files|*.exe"
        End With
        openDialog.ShowDialog()
        If openDialog.FileName <> "" Then

            txtBExeFile.Text = openDialog.FileName
            My.Settings.BExeFile = openDialog.FileName
            My.Settings.Save()

        End If

    End Sub

    ''' <summary>
    ''' Persists the mail fields only on this click. The timer and the test button read the text
    ''' boxes directly, so they use the current text whether it was saved or not.
    ''' </summary>
    Private Sub btnSaveMailConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveMailConfig.Click

        My.Settings.MailSMTP = txtMailSMTP.Text
        My.Settings.MailEmail = txtMailEmail.Text
        My.Settings.MailUserName = txtMailUsername.Text
        My.Settings.MailPassword = txtMailPassword.Text
        My.Settings.MailReciveEmail = txtMailReciveMail.Text
        My.Settings.MailSubjecPerfix = txtMailPerfix.Text
        ' The send mode is also persisted by rabSeriateSending's own handler whenever it changes.
        My.Settings.MailSendTypeSericeORLimite = rabSeriateSending.Checked

        My.Settings.Save()

    End Sub
    ''' <summary>
    ''' Sends a fixed test subject and body using the current boxes and reports the Boolean result
    ''' of SendEmail.sendEmial; the success counter is not changed.
    ''' </summary>
    Private Sub btnEmailTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmailTest.Click

        If SendEmail.sendEmial(txtMailSMTP.Text, txtMailEmail.Text, txtMailUsername.Text, txtMailPassword.Text, "NetTEMP 16 test", "NetTEMP 16 test send mail!", txtMailReciveMail.Text) Then
            MsgBox(indexHtValue(htShowText, "sendSueecss"))
        Else
            MsgBox(indexHtValue(htShowText, "sendFaild"))
        End If

    End Sub

    ''' <summary>
    ''' The timer reads this control directly, so a change affects the next tick; this handler only
    ''' persists the value.
    ''' </summary>
    Private Sub numSendMailInterval_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSendMailInterval.ValueChanged

        My.Settings.MailSendInterval = numSendMailInterval.Value
        My.Settings.Save()

    End Sub
    ''' <summary>
    ''' Same as the mail interval: the timer reads the control directly and this handler only
    ''' persists it.
    ''' </summary>
    Private Sub numRecordInterval_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRecordInterval.ValueChanged

        My.Settings.RecordInterval = numRecordInterval.Value
        My.Settings.Save()

    End Sub
    ''' <summary>
    ''' Fires on both check and uncheck, so the stored value always matches the button's current
    ''' state.
    ''' </summary>
    Private Sub rabSeriateSending_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rabSeriateSending.CheckedChanged

        My.Settings.MailSendTypeSericeORLimite = rabSeriateSending.Checked
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Empties chart series 0 to 7 of the A chart; list rows, limits and CSV files are untouched.
    ''' </summary>
    Private Sub btnAclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAclear.Click
        For i = 0 To 7
            AxTChartA.Series(i).Clear()
        Next
    End Sub
    ''' <summary>
    ''' Same as the A clear, for the eight series of the B chart.
    ''' </summary>
    Private Sub btnBClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBClear.Click

        For i = 0 To 7
            AxTChartB.Series(i).Clear()
        Next

    End Sub

End Class
