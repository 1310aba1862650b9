Imports SerialPortClassLab
Imports System.Threading

Partial Public Class frmTEMPerHUM16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so one flag serves every instance of this form.
    ''' </summary>
    Public Shared isInThread As Boolean = False
    ''' <summary>
    ''' Holds four values, indices 0 to 3; readTemp holds two.
    ''' </summary>
    Public Shared Gloab_readTempAndHUMInfo(3) As Double
    Public Shared readTemp(1) As Double

    ''' <summary>
    ''' Returns the value of the first entry whose key equals the given one, or Nothing when there
    ''' is none; ht must not be Nothing.
    ''' </summary>
    Public Shared Function indexHtValue(ByVal ht As Hashtable, ByVal key As String) As String
        Dim de As DictionaryEntry
        For Each de In ht
            ' Keys are compared with late-bound equality, so a key that is not a string is
            ' compared after conversion.
            If de.Key = key Then
                Return CType(de.Value, String)
            End If
        Next
        Return Nothing
    End Function

    Private Sub frmTEMPerHUM16_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hiding first keeps the window from looking frozen while this handler blocks the UI
        ' thread below.
        Me.Visible = False
        ' No new read starts while the window closes.
        TimerReadTemperatrue.Enabled = False
        Dim i As Integer = 0
        ' Polls every 10 ms for at most 1001 rounds, about 10 seconds, then lets the close go
        ' ahead even if reading is still flagged as running. While it is, DoEvents runs what the
        ' read hands to this thread, so that the read can end.
        While i <= 1000
            Thread.Sleep(10)
            If Not isInThread Then Exit While
            Application.DoEvents()
            i = i + 1
        End While

    End Sub

End Class
