' STAND-IN for the third-party iStripChartX ActiveX strip chart (AxiStripChartXControl), which
' cannot be had here. It keeps the values given for each channel at each data index and draws the
' visible channels as lines over the X span, with fixed Y limits or autoscale. The real control's
' mouse scrolling and zooming are not rebuilt: the toolbar mode is only kept and reported.
Imports System.ComponentModel

Namespace iStripChartXControl
    Public Enum TxiStripChartMode
        icMouseModePlot
        icMouseModeXScroll
        icMouseModeYScroll
        icMouseModeXSize
        icMouseModeYSize
        icMouseModeBox
    End Enum
End Namespace

Namespace AxiStripChartXControl

    Public Class IiStripChartXEvents_OnMouseDownEvent
        Public button As Short
        Public x As Integer
        Public y As Integer
    End Class

    Public Class IiStripChartXEvents_OnMouseMoveEvent
    End Class

    Public Class AxiStripChartX
        Inherits Control
        Implements ISupportInitialize

        Private Const Channels As Integer = 10
        Private ReadOnly Colours() As Color = {Color.Blue, Color.Red, Color.Green, Color.DarkCyan, Color.Orange,
            Color.Purple, Color.Brown, Color.Olive, Color.Magenta, Color.Gray}
        Private StartTime As Date = Now
        Private Updating As Integer
        Private ReadOnly Times As New List(Of Double)
        Private ReadOnly Values As New List(Of Double())
        Private ReadOnly Visible() As Boolean = Enumerable.Repeat(True, Channels).ToArray()
        Private ReadOnly InLegend() As Boolean = Enumerable.Repeat(True, Channels).ToArray()
        Private Mode As iStripChartXControl.TxiStripChartMode

        Public Shadows Event OnMouseDown(ByVal sender As Object, ByVal e As IiStripChartXEvents_OnMouseDownEvent)
        Public Shadows Event OnMouseMove(ByVal sender As Object, ByVal e As IiStripChartXEvents_OnMouseMoveEvent)
        Public Event OnModeChange(ByVal sender As Object, ByVal e As EventArgs)

        ''' <summary>
        ''' OcxState is a plain stored value in this stub, so the persisted designer state assigned
        ''' to it is never applied to the chart. An AxHost-wrapped ActiveX control, such as the real
        ''' one, restores its saved properties from OcxState.
        ''' </summary>
        Public Property OcxState As AxHost.State
        ''' <summary>X axis in days since ResetElapsedStartTime.</summary>
        Public Property XAxisMin As Double = 0
        Public Property XAxisMax As Double = 1 / 24 / 6
        Public Property YAxisMin As Double = 0
        Public Property YAxisMax As Double = 100
        Public Property EnableDataDrawMinMax As Boolean
        Public Property AutoScaleEnabled As Boolean = True
        Public Property AutoScaleMaxAdjustEnabled As Boolean = True
        Public Property AutoScaleMinAdjustEnabled As Boolean = True
        Public Property RestoreXYAxisOnPlotMode As Boolean

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Property ToolBarMode As iStripChartXControl.TxiStripChartMode
            Get
                Return Mode
            End Get
            Set(ByVal value As iStripChartXControl.TxiStripChartMode)
                Mode = value
                RaiseEvent OnModeChange(Me, EventArgs.Empty)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub ClearData()
            Times.Clear()
            Values.Clear()
            RepaintAll()
        End Sub

        Public Sub ResetElapsedStartTime()
            StartTime = Now
        End Sub

        ''' <summary>Starts a new data index at the present time.</summary>
        Public Sub AddIndexTimeNow()
            Times.Add((Now - StartTime).TotalDays)
            Values.Add(Enumerable.Repeat(Double.NaN, Channels).ToArray())
            RepaintAll()
        End Sub

        ''' <summary>Index -1 is the last data index.</summary>
        Public Sub SetChannelData(ByVal Channel As Integer, ByVal Index As Integer, ByVal Value As Double)
            If Values.Count = 0 Then AddIndexTimeNow()
            Values(If(Index < 0, Values.Count - 1, Index))(Channel) = Value
        End Sub

        Public Sub SetChannelVisible(ByVal Channel As Integer, ByVal Show As Boolean)
            Visible(Channel) = Show
            RepaintAll()
        End Sub

        Public Sub SetChannelVisibleInLegend(ByVal Channel As Integer, ByVal Show As Boolean)
            InLegend(Channel) = Show
            RepaintAll()
        End Sub

        Public Sub SetYAxisMinMax(ByVal Min As Double, ByVal Max As Double)
            YAxisMin = Min
            YAxisMax = Max
        End Sub

        Public Sub BeginUpdate()
            Updating += 1
        End Sub

        Public Sub EndUpdate()
            Updating = Math.Max(0, Updating - 1)
            RepaintAll()
        End Sub

        Public Sub RepaintAll()
            If Updating = 0 Then Invalidate()
        End Sub

        Private Sub Chart_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
            RaiseEvent OnMouseDown(Me, New IiStripChartXEvents_OnMouseDownEvent With {
                .button = CShort(If(e.Button = MouseButtons.Right, 2, If(e.Button = MouseButtons.Middle, 4, 1))), .x = e.X, .y = e.Y})
        End Sub

        Private Sub Chart_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseMove
            RaiseEvent OnMouseMove(Me, New IiStripChartXEvents_OnMouseMoveEvent)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim Plot As New Rectangle(40, 10, Math.Max(1, Width - 50), Math.Max(1, Height - 30))
            e.Graphics.DrawRectangle(Pens.Gray, Plot)
            ' The X span scrolls so that the newest index stays in view.
            Dim Span As Double = XAxisMax - XAxisMin
            Dim XMin As Double = XAxisMin
            If Times.Count > 0 AndAlso Times(Times.Count - 1) > XAxisMax Then XMin = Times(Times.Count - 1) - Span
            Dim YMin As Double = YAxisMin, YMax As Double = YAxisMax
            If AutoScaleEnabled Then
                Dim Shown = Values.SelectMany(Function(v) v.Where(Function(y, c) Visible(c) AndAlso Not Double.IsNaN(y))).ToList()
                If Shown.Count > 0 Then YMin = Shown.Min() : YMax = Shown.Max()
                If YMax - YMin < 1 Then YMin -= 0.5 : YMax += 0.5
            End If
            e.Graphics.DrawString(CStr(Math.Round(YMax, 2)), Font, Brushes.Black, 0, Plot.Top)
            e.Graphics.DrawString(CStr(Math.Round(YMin, 2)), Font, Brushes.Black, 0, Plot.Bottom - Font.Height)
            For c As Integer = 0 To Channels - 1
                If InLegend(c) Then e.Graphics.DrawString(CStr(c + 1), Font, New SolidBrush(Colours(c)), Plot.Left + c * 20, Plot.Bottom + 2)
                If Not Visible(c) Then Continue For
                Dim Points As New List(Of PointF)
                For i As Integer = 0 To Times.Count - 1
                    If Double.IsNaN(Values(i)(c)) Or Times(i) < XMin Then Continue For
                    Points.Add(New PointF(CSng(Plot.Left + (Times(i) - XMin) / Span * Plot.Width),
                                          CSng(Plot.Bottom - (Values(i)(c) - YMin) / (YMax - YMin) * Plot.Height)))
                Next
                If Points.Count > 1 Then e.Graphics.DrawLines(New Pen(Colours(c)), Points.ToArray())
            Next
        End Sub

    End Class

End Namespace
