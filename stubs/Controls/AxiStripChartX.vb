' STAND-IN: a plain replacement for the iStripChartX strip chart ActiveX control
' (AxiStripChartXControl.AxiStripChartX), a renderer that cannot be had here. It holds only the
' members the program calls: it keeps each channel's points, stamped by AddIndexTimeNow, and draws
' the visible channels as lines against the Y range (autoscaled, or the manual min/max), with a
' legend of the visible channels. The toolbar modes are kept, not acted out.
Imports System.ComponentModel

Namespace iStripChartXControl
    Public Enum TxiStripChartMode
        scMovingNormalXY = 0
        xMODE_PLOT = 1
        xMODE_SCROLLX = 2
        xMODE_SCROLLY = 3
        xMODE_SIZEX = 4
        xMODE_SIZEY = 5
        xMODE_ZOOM = 6
    End Enum
End Namespace

Namespace AxiStripChartXControl

    ''' <summary>The arguments of both mouse events: the button as the control numbers it, and where.</summary>
    Public Class StripChartMouseEvent
        Public button As Short
        Public x As Integer
        Public y As Integer
    End Class

    Public Class IiStripChartXEvents_OnMouseDownEvent
        Inherits StripChartMouseEvent
    End Class

    Public Class IiStripChartXEvents_OnMouseMoveEvent
        Inherits StripChartMouseEvent
    End Class

    Public Class AxiStripChartX
        Inherits Control
        Implements ISupportInitialize

        Public Const ChannelCount As Integer = 13
        Private Shared ReadOnly Colours() As Color = {Color.Blue, Color.Red, Color.Green, Color.DarkOrange, Color.Purple, Color.Teal,
            Color.Brown, Color.Magenta, Color.Olive, Color.Navy, Color.Maroon, Color.DarkCyan, Color.Black}

        ''' <summary>Each channel's points as (time in days, value).</summary>
        Public ReadOnly Points As New List(Of List(Of PointF))
        Private ReadOnly Pending(ChannelCount - 1) As Double?
        Private ReadOnly IsShown(ChannelCount - 1) As Boolean
        Private ReadOnly InLegend(ChannelCount - 1) As Boolean
        Private UpdateDepth As Integer
        Private ManualYMin As Double = 0
        Private ManualYMax As Double = 100
        Private Mode As iStripChartXControl.TxiStripChartMode

        Public Property XAxisMin As Double
        Public Property XAxisMax As Double = 1 / 144
        Private AutoScale As Boolean = True
        Public Property AutoScaleEnabled As Boolean
            Get
                Return AutoScale
            End Get
            Set(ByVal value As Boolean)
                ' Turning autoscale off keeps the range in view as the manual range.
                If AutoScale And Not value Then
                    Dim range() As Double = YRange()
                    ManualYMin = range(0) : ManualYMax = range(1)
                End If
                AutoScale = value
            End Set
        End Property
        Public Property AutoScaleMaxAdjustEnabled As Boolean = True
        Public Property AutoScaleMinAdjustEnabled As Boolean = True
        Public Property EnableDataDrawMinMax As Boolean
        Public Property RestoreXYAxisOnPlotMode As Boolean
        ''' <summary>
        ''' OcxState is only stored in this stub. On the real wrapper, which derives from AxHost,
        ''' setting OcxState applies the control's saved designer state to the ActiveX control.
        ''' </summary>
        Public Property OcxState As AxHost.State

        Public Event OnModeChange(ByVal sender As Object, ByVal e As EventArgs)
        Public Shadows Event OnMouseDown(ByVal sender As Object, ByVal e As IiStripChartXEvents_OnMouseDownEvent)
        Public Shadows Event OnMouseMove(ByVal sender As Object, ByVal e As IiStripChartXEvents_OnMouseMoveEvent)

        Public Sub New()
            For i As Integer = 0 To ChannelCount - 1
                Points.Add(New List(Of PointF))
                IsShown(i) = True
                InLegend(i) = True
            Next
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub. The real wrapper inherits them from
        ''' AxHost, whose EndInit goes on to create and set up the ActiveX control after the
        ''' designer code has set its properties.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property ToolBarMode As iStripChartXControl.TxiStripChartMode
            Get
                Return Mode
            End Get
            Set(ByVal value As iStripChartXControl.TxiStripChartMode)
                If value = Mode Then Return
                Mode = value
                RaiseEvent OnModeChange(Me, EventArgs.Empty)
            End Set
        End Property

        Public Function ChannelVisible(ByVal Channel As Integer) As Boolean
            Return IsShown(Channel)
        End Function

        Public Function ChannelVisibleInLegend(ByVal Channel As Integer) As Boolean
            Return InLegend(Channel)
        End Function

        Public Sub ClearData()
            For Each channel As List(Of PointF) In Points
                channel.Clear()
            Next
            Array.Clear(Pending, 0, ChannelCount)
            Invalidate()
        End Sub

        ''' <summary>Holds a value for the channel until AddIndexTimeNow stamps it.</summary>
        Public Sub SetChannelData(ByVal Channel As Integer, ByVal Index As Integer, ByVal Value As Double)
            Pending(Channel) = Value
        End Sub

        ''' <summary>Stamps the held values with the current time (in days, as the X axis counts).</summary>
        Public Sub AddIndexTimeNow()
            Dim t As Single = CSng(DateTime.Now.ToOADate() Mod 1.0)
            For i As Integer = 0 To ChannelCount - 1
                If Pending(i).HasValue Then Points(i).Add(New PointF(t, CSng(Pending(i).Value)))
                Pending(i) = Nothing
            Next
            If UpdateDepth = 0 Then Invalidate()
        End Sub

        Public Sub SetChannelVisible(ByVal Channel As Integer, ByVal Show As Boolean)
            IsShown(Channel) = Show
            If UpdateDepth = 0 Then Invalidate()
        End Sub

        Public Sub SetChannelVisibleInLegend(ByVal Channel As Integer, ByVal Show As Boolean)
            InLegend(Channel) = Show
            If UpdateDepth = 0 Then Invalidate()
        End Sub

        Public Sub BeginUpdate()
            UpdateDepth += 1
        End Sub

        Public Sub EndUpdate()
            If UpdateDepth > 0 Then UpdateDepth -= 1
            If UpdateDepth = 0 Then Invalidate()
        End Sub

        Public Sub RepaintAll()
            Invalidate()
        End Sub

        Public Sub SetYAxisMinMax(ByVal Min As Double, ByVal Max As Double)
            ManualYMin = Min
            ManualYMax = Max
            If UpdateDepth = 0 Then Invalidate()
        End Sub

        ''' <summary>The manual range, or with autoscale the range of the visible points.</summary>
        Public ReadOnly Property YAxisMin As Double
            Get
                Return YRange()(0)
            End Get
        End Property

        Public ReadOnly Property YAxisMax As Double
            Get
                Return YRange()(1)
            End Get
        End Property

        Private Function YRange() As Double()
            If Not AutoScaleEnabled Then Return {ManualYMin, ManualYMax}
            Dim lo As Double = Double.MaxValue, hi As Double = Double.MinValue
            For i As Integer = 0 To ChannelCount - 1
                If IsShown(i) Then
                    For Each p As PointF In Points(i)
                        lo = Math.Min(lo, p.Y) : hi = Math.Max(hi, p.Y)
                    Next
                End If
            Next
            If lo > hi Then Return {ManualYMin, ManualYMax}
            If lo = hi Then Return {lo - 1, hi + 1}
            Return {lo, hi}
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim plot As New Rectangle(40, 10, Math.Max(Width - 160, 10), Math.Max(Height - 30, 10))
            g.DrawRectangle(Pens.Gray, plot)
            Dim range() As Double = YRange()
            g.DrawString(range(1).ToString("G4"), Font, Brushes.Black, 2, plot.Top)
            g.DrawString(range(0).ToString("G4"), Font, Brushes.Black, 2, plot.Bottom - Font.Height)
            Dim span As Double = If(range(1) > range(0), range(1) - range(0), 1)
            Dim latest As Single = 0
            For Each channel As List(Of PointF) In Points
                If channel.Count > 0 Then latest = Math.Max(latest, channel(channel.Count - 1).X)
            Next
            Dim xSpan As Double = If(XAxisMax > XAxisMin, XAxisMax - XAxisMin, 1 / 144)
            Dim legendY As Integer = plot.Top
            For i As Integer = 0 To ChannelCount - 1
                If IsShown(i) Then
                    Dim line As New List(Of PointF)
                    For Each p As PointF In Points(i)
                        Dim x As Double = plot.Right - (latest - p.X) / xSpan * plot.Width
                        Dim y As Double = plot.Bottom - (p.Y - range(0)) / span * plot.Height
                        If x >= plot.Left Then line.Add(New PointF(CSng(x), CSng(Math.Max(plot.Top, Math.Min(plot.Bottom, y)))))
                    Next
                    Using pen As New Pen(Colours(i))
                        If line.Count > 1 Then g.DrawLines(pen, line.ToArray())
                    End Using
                End If
                If IsShown(i) AndAlso InLegend(i) Then
                    Using brush As New SolidBrush(Colours(i))
                        g.DrawString("Channel " & i, Font, brush, plot.Right + 8, legendY)
                    End Using
                    legendY += Font.Height + 2
                End If
            Next
        End Sub

        Private Sub ChartMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown
            RaiseEvent OnMouseDown(Me, New IiStripChartXEvents_OnMouseDownEvent With {.button = ButtonNumber(e.Button), .x = e.X, .y = e.Y})
        End Sub

        Private Sub ChartMouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
            RaiseEvent OnMouseMove(Me, New IiStripChartXEvents_OnMouseMoveEvent With {.button = ButtonNumber(e.Button), .x = e.X, .y = e.Y})
        End Sub

        ''' <summary>1 for the left button, 2 for the right, 4 for the middle, as the control numbers them.</summary>
        Private Shared Function ButtonNumber(ByVal Button As MouseButtons) As Short
            Select Case Button
                Case MouseButtons.Left : Return 1
                Case MouseButtons.Right : Return 2
                Case MouseButtons.Middle : Return 4
            End Select
            Return 0
        End Function
    End Class

End Namespace
