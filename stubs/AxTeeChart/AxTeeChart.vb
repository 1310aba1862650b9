' Stand-in for the TeeChart ActiveX chart (AxTChart) and its toolbar (AxTeeCommander), which are
' COM controls that cannot be had here. It holds only the members NetTEMP16 calls: the chart keeps
' the points added to each of its 16 series and draws a line per series; the commander is a plain
' bar linked to a chart through ChartLink.

Public Class AxTChart
    Inherits Control
    Implements System.ComponentModel.ISupportInitialize

    Private Shared nextLink As Integer = 0
    Private ReadOnly seriesList As New List(Of ChartSeries)
    Private ReadOnly link As Integer

    Public Sub New()
        For i As Integer = 0 To 15
            seriesList.Add(New ChartSeries(Me, Color.FromArgb(CInt((i * 97) Mod 200), CInt((i * 53 + 80) Mod 220), CInt((i * 151 + 40) Mod 230))))
        Next
        nextLink += 1
        link = nextLink
        BackColor = Color.White
        DoubleBuffered = True
    End Sub

    Public Property OcxState As AxHost.State

    Public ReadOnly Property ChartLink As Integer
        Get
            Return link
        End Get
    End Property

    Public Function Series(ByVal index As Integer) As ChartSeries
        Return seriesList(index)
    End Function

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim area As New Rectangle(40, 10, Math.Max(1, Width - 50), Math.Max(1, Height - 30))
        e.Graphics.DrawRectangle(Pens.Gray, area)
        Dim all As New List(Of PointF)
        Dim snapshots As New List(Of PointF())
        For Each s As ChartSeries In seriesList
            SyncLock s.Points
                snapshots.Add(s.Points.ToArray())
            End SyncLock
            all.AddRange(snapshots(snapshots.Count - 1))
        Next
        If all.Count = 0 Then Return
        Dim minX As Single = all(0).X, maxX As Single = all(0).X, minY As Single = all(0).Y, maxY As Single = all(0).Y
        For Each p As PointF In all
            minX = Math.Min(minX, p.X) : maxX = Math.Max(maxX, p.X)
            minY = Math.Min(minY, p.Y) : maxY = Math.Max(maxY, p.Y)
        Next
        If maxX = minX Then maxX = minX + 1
        If maxY = minY Then maxY = minY + 1
        e.Graphics.DrawString(maxY.ToString("0.0"), Font, Brushes.Black, 0, area.Top)
        e.Graphics.DrawString(minY.ToString("0.0"), Font, Brushes.Black, 0, area.Bottom - Font.Height)
        For i As Integer = 0 To seriesList.Count - 1
            If snapshots(i).Length = 0 Then Continue For
            Dim screen As New List(Of PointF)
            For Each p As PointF In snapshots(i)
                screen.Add(New PointF(area.Left + (p.X - minX) / (maxX - minX) * area.Width, area.Bottom - (p.Y - minY) / (maxY - minY) * area.Height))
            Next
            Using pen As New Pen(seriesList(i).LineColor, 2)
                If screen.Count = 1 Then
                    e.Graphics.DrawEllipse(pen, screen(0).X - 2, screen(0).Y - 2, 4, 4)
                Else
                    e.Graphics.DrawLines(pen, screen.ToArray())
                End If
            End Using
        Next
    End Sub
End Class

Public Class ChartSeries
    Private ReadOnly owner As Control
    Public ReadOnly Points As New List(Of PointF)
    Public ReadOnly LineColor As Color

    Friend Sub New(ByVal owner As Control, ByVal lineColor As Color)
        Me.owner = owner
        Me.LineColor = lineColor
    End Sub

    ''' <summary>
    ''' Adds a point; the label and colour are accepted as the chart takes them, and the series'
    ''' own colour draws its line.
    ''' </summary>
    Public Function AddXY(ByVal x As Double, ByVal y As Double, ByVal label As String, ByVal colour As Integer) As Integer
        SyncLock Points
            Points.Add(New PointF(CSng(x), CSng(y)))
        End SyncLock
        owner.Invalidate()
        Return Points.Count - 1
    End Function

    Public Sub Clear()
        SyncLock Points
            Points.Clear()
        End SyncLock
        owner.Invalidate()
    End Sub
End Class

Public Class AxTeeCommander
    Inherits Control
    Implements System.ComponentModel.ISupportInitialize

    Public Sub New()
        BackColor = SystemColors.ControlDark
    End Sub

    Public Property OcxState As AxHost.State

    ''' <summary>The ChartLink of the chart this bar serves.</summary>
    Public Property ChartLink As Integer

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
