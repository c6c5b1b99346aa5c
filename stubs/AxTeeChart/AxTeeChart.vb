' Stand-in for the TeeChart ActiveX controls of the Curve view, which need COM and can't run
' here. AxTChart keeps each series' points and draws them as lines; AxTeeCommander, the chart's
' toolbar, is a blank control.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms

Public Class AxTChart
    Inherits Control
    Implements ISupportInitialize

    Private Shared ReadOnly seriesColors() As Color = {Color.Red, Color.Green, Color.Blue, Color.Orange, Color.Purple, Color.Brown, Color.Magenta, Color.Teal}
    Private ReadOnly seriesList As New List(Of ChartSeries)

    Public Sub New()
        For i As Integer = 0 To seriesColors.Length - 1
            seriesList.Add(New ChartSeries(Me))
        Next
        BackColor = Color.White
    End Sub

    ''' <summary>
    ''' OcxState is only stored here and nothing reads it, whereas the TeeChart control takes its
    ''' designed series and look from that state.
    ''' </summary>
    Public Property OcxState As AxHost.State

    Public ReadOnly Property Series(ByVal index As Integer) As ChartSeries
        Get
            Return seriesList(index)
        End Get
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim all As List(Of PointF) = seriesList.SelectMany(Function(s) s.Points).ToList()
        If all.Count = 0 Then Return
        Dim minX As Single = all.Min(Function(p) p.X), maxX As Single = all.Max(Function(p) p.X)
        Dim minY As Single = all.Min(Function(p) p.Y), maxY As Single = all.Max(Function(p) p.Y)
        If maxX = minX Then maxX = minX + 1
        If maxY = minY Then maxY = minY + 1
        Dim w As Single = Width - 20, h As Single = Height - 20
        For i As Integer = 0 To seriesList.Count - 1
            Dim pts() As PointF = seriesList(i).Points.Select(Function(p) New PointF(10 + (p.X - minX) / (maxX - minX) * w, 10 + (maxY - p.Y) / (maxY - minY) * h)).ToArray()
            If pts.Length > 1 Then
                Using pen As New Pen(seriesColors(i), 2)
                    e.Graphics.DrawLines(pen, pts)
                End Using
            End If
        Next
    End Sub
End Class

''' <summary>One line of the chart: its points in the order they were added.</summary>
Public Class ChartSeries
    Private ReadOnly owner As Control
    Friend ReadOnly Points As New List(Of PointF)

    Friend Sub New(ByVal owner As Control)
        Me.owner = owner
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return Points.Count
        End Get
    End Property

    ''' <summary>
    ''' label and colour are ignored here, unlike TeeChart, whose AddXY gives the point that label
    ''' and colour.
    ''' </summary>
    Public Sub AddXY(ByVal x As Double, ByVal y As Double, ByVal label As String, ByVal colour As Integer)
        Points.Add(New PointF(CSng(x), CSng(y)))
        owner.Invalidate()
    End Sub

    Public Sub Clear()
        Points.Clear()
        owner.Invalidate()
    End Sub
End Class

Public Class AxTeeCommander
    Inherits Control
    Implements ISupportInitialize

    Public Property OcxState As AxHost.State

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
