''' <summary>
''' Plays a wave file through the Windows PlaySound API if the file exists, and otherwise prints a
''' console message.
''' </summary>
Public Class PlaySound
    Private Declare Auto Function PlaySoundApi Lib "winmm.dll" Alias "PlaySound" (ByVal lpszSoundName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer

    Private Const SND_FILENAME As Integer = &H20000
    Private Const SND_ALIAS As Integer = &H10000
    Private Const SND_SYNC As Integer = &H0


    Public Sub playWave(ByVal fileName As String)

        If System.IO.File.Exists(fileName) = True Then
            ' No async flag is passed, so the call blocks until playback ends, and its return
            ' value is ignored.
            PlaySoundApi(fileName, 0, SND_FILENAME)

        Else
            Console.WriteLine("file " + fileName + "is not exists")
        End If


    End Sub
End Class
