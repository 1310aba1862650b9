' Holds the form's per-channel state: parallel arrays of readings, extremes, averages, limits and
' error values for two groups, A and B, plus file-saving, mail and chart settings and counters,
' along with the constructor and disposal.
Imports System.IO.Ports
Imports System.Collections
Partial Public Class frmTEMPerHUM16
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項

    Dim turnNO As Byte = 8
    ''' <summary>
    ''' Each array's upper bound is turnNO - 1, so with turnNO = 8 it gets indices 0 to 7; the size
    ''' is fixed when the fields initialize, so changing turnNO later does not resize them.
    ''' </summary>
    Dim AFirstData(turnNO - 1) As Boolean
    Dim AMaxTemp(turnNO - 1) As Double
    Dim AAvgTemp(turnNO - 1) As Double
    Dim AMinTemp(turnNO - 1) As Double

    Dim BFirstData(turnNO - 1) As Double
    Dim BMaxTemp(turnNO - 1) As Double
    Dim BMinTemp(turnNO - 1) As Double
    Dim BAvgTemp(turnNO - 1) As Double

    Dim g_AHUMhum(turnNO - 1) As Double
    Dim g_AHUMmax(turnNO - 1) As Double
    Dim g_AHUMmin(turnNO - 1) As Double
    Dim g_AHUMavg(turnNO - 1) As Double
    Dim g_BHUMhum(turnNO - 1) As Double
    Dim g_BHUMmax(turnNO - 1) As Double
    Dim g_BHUMmin(turnNO - 1) As Double
    Dim g_BHUMavg(turnNO - 1) As Double

    Dim threadFlag As Boolean = False
    '檢查限制
    Dim AUperLimit(turnNO - 1) As Double
    Dim ALowerLimit(turnNO - 1) As Double
    Dim BUperLimit(turnNO - 1) As Double
    Dim BLowerLimit(turnNO - 1) As Double
    '其他設定
    Dim saveFileDirectroy As String = "c:\NetTEMP 16"
    Dim saveFileInterval As Integer = 1
    Dim saveFileTimeCount As Integer = 1
    Dim sendMailCount As Integer = 0
    Dim ARealTemp(turnNO - 1) As String
    Dim ARealHUM(turnNO - 1) As String
    Dim BRealTemp(turnNO - 1) As String
    Dim BRealHUM(turnNO - 1) As String
    Dim MailSueecss As Integer = 0
    Dim AError(turnNO - 1) As Double
    Dim AHUMError(turnNO - 1) As Double
    Dim BError(turnNO - 1) As Double
    Dim BHUMError(turnNO - 1) As Double

    '讀取行為
    Dim readTimeCount As Integer = 1


    Dim ChartxA As Long = 0
    Dim htShowText As New Hashtable

    Dim isFormLoadOver As Boolean = False

    Dim isFirsGUI As Boolean = False

    ''' <summary>
    ''' Upper bound 1 gives two elements, indices 0 and 1.
    ''' </summary>
    Dim global_HumTemp(1) As Double

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if disposing the component
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
