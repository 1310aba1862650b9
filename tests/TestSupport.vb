Imports System.Reflection
Imports NetTEMP16

' The stand-in hub, the settings and the forms' shared fields are process-wide: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module TestSupport

    ''' <summary>
    ''' The test host runs from the SDK's folder, so Application.StartupPath is not the output folder
    ''' that holds the program's files: they are copied beside the test host, as the build puts them
    ''' beside NetTEMP16.exe, and the working folder is the output folder, as in the README's start.
    ''' </summary>
    Sub PrepareProgramFolder()
        Dim output As String = AppDomain.CurrentDomain.BaseDirectory
        Directory.SetCurrentDirectory(output)
        For Each folder As String In {"languageConfig", "wav"}
            Microsoft.VisualBasic.FileIO.FileSystem.CopyDirectory(Path.Combine(output, folder), Path.Combine(Application.StartupPath, folder), True)
        Next
    End Sub

    ''' <summary>Writes the hub stand-in's input file and points SENSOR_HUB_FILE at it.</summary>
    Sub WriteHub(ByVal ParamArray lines() As String)
        Dim file As String = Path.Combine(Path.GetTempPath(), "nettemp16-hub.txt")
        System.IO.File.WriteAllLines(file, lines)
        Environment.SetEnvironmentVariable("SENSOR_HUB_FILE", file)
    End Sub

    Function GetField(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    Sub SetField(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(target, value)
    End Sub

    ''' <summary>
    ''' Runs the action and closes the message box that it shows; returns the box's text, or ""
    ''' when none came up.
    ''' </summary>
    Function AnswerMessageBox(ByVal action As Action) As String
        Dim text As String = ""
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        If box.GetType().Name = "MessageBoxForm" Then
                            text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                            box.Close()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return text
    End Function

    ''' <summary>
    ''' Opens the main window as the program does; its Load opens the monitoring window. Its timed
    ''' polling is stopped (a message box's loop would run it) so that tests poll by themselves; the
    ''' window saves Stop, so the windows that follow start in it.
    ''' </summary>
    Function OpenMainWindow() As frmMain
        PrepareProgramFolder()
        Dim main As New frmMain
        main.Show()
        MonitoringWindow(main).rabStopRead.Checked = True
        WaitFor(Function() Not frmTEMPerHUM16.isInThread)
        Return main
    End Function

    Function MonitoringWindow(ByVal main As frmMain) As frmTEMPerHUM16
        Return CType(main.MdiChildren(0), frmTEMPerHUM16)
    End Function

    ''' <summary>
    ''' One poll through the window's own read, steered to position 1: GUIControl first shows the
    ''' previous poll in row 1, then position 1 is read.
    ''' </summary>
    Sub PollPositionOne(ByVal window As frmTEMPerHUM16)
        SetField(window, "turnNO", CByte(1))
        window.read()
    End Sub

    ''' <summary>Shows a reading of position 1 through GUIControl: line A and line B temperatures.</summary>
    Sub ShowReading(ByVal window As frmTEMPerHUM16, ByVal aTemperature As Double, ByVal bTemperature As Double)
        SetField(window, "turnNO", CByte(1))
        frmTEMPerHUM16.Gloab_readTempAndHUMInfo = {aTemperature, bTemperature, 40.0, 50.0}
        window.GUIControl()
    End Sub

    Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        For i As Integer = 1 To 100
            If condition() Then Return True
            Threading.Thread.Sleep(100)
            Application.DoEvents()
        Next
        Return False
    End Function

End Module

''' <summary>
''' Debian's aiosmtpd, a real SMTP server, on port 25 of this machine while the test runs.
''' </summary>
Friend Class MailServer
    Implements IDisposable

    Private ReadOnly server As Process
    Private ReadOnly output As New Text.StringBuilder

    Public Sub New()
        server = New Process With {.StartInfo = New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:25") With {.UseShellExecute = False, .RedirectStandardOutput = True}}
        AddHandler server.OutputDataReceived, Sub(sender, e)
                                                   SyncLock output
                                                       output.AppendLine(e.Data)
                                                   End SyncLock
                                               End Sub
        server.Start()
        server.BeginOutputReadLine()
        WaitFor(Function()
                    Try
                        Using client As New Net.Sockets.TcpClient("127.0.0.1", 25)
                        End Using
                        Return True
                    Catch ex As Net.Sockets.SocketException
                        Return False
                    End Try
                End Function)
    End Sub

    ''' <summary>The decoded bodies of the messages received, once there are at least count.</summary>
    Public Function Bodies(ByVal count As Integer) As List(Of String)
        Dim found As New List(Of String)
        WaitFor(Function()
                    found.Clear()
                    SyncLock output
                        For Each message As String In output.ToString().Split({"MESSAGE FOLLOWS"}, StringSplitOptions.None).Skip(1)
                            Dim lines As String() = message.Split({vbLf, vbCr}, StringSplitOptions.None)
                            Dim body As String = String.Join("", lines.SkipWhile(Function(line) Not line.StartsWith("X-Peer")).Skip(1).TakeWhile(Function(line) Not line.Contains("END MESSAGE")))
                            found.Add(Text.Encoding.UTF8.GetString(Convert.FromBase64String(body.Trim())))
                        Next
                    End SyncLock
                    Return found.Count >= count
                End Function)
        Return found
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.WaitForExit()
    End Sub

End Class
