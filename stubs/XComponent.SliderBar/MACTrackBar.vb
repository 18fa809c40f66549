' Stand-in for the outside slider control XComponent.SliderBar.MACTrackBar, which can't be had here.
' It holds only the members the program uses. The track is laid out horizontally, and ticks and
' tick texts are not drawn (the program sets both tick styles to None).
Namespace XComponent.SliderBar

    Public Class MACTrackBar
        Inherits Control

        Public Event ValueChanged(ByVal sender As Object, ByVal value As Decimal)

        Private wert As Integer
        Private min As Integer = 0
        Private max As Integer = 10
        Private ziehen As Boolean

        Public Property BorderColor As Color = SystemColors.Control
        ''' <summary>
        ''' IndentHeight only stores a value in this stub: the painting, Spur and WertAn never read
        ''' it, while the real control indents its track by this amount.
        ''' </summary>
        Public Property IndentHeight As Integer
        Public Property LargeChange As Integer = 1
        Public Property Orientation As Orientation = Orientation.Horizontal
        Public Property TextTickStyle As TickStyle = TickStyle.None
        Public Property TickColor As Color
        Public Property TickHeight As Integer
        Public Property TickStyle As TickStyle = TickStyle.None
        Public Property TrackerColor As Color = Color.SteelBlue
        Public Property TrackerSize As Size = New Size(16, 16)
        Public Property TrackLineColor As Color = Color.Gray
        Public Property TrackLineHeight As Integer = 3

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.Selectable, True)
        End Sub

        Public Property Minimum As Integer
            Get
                Return min
            End Get
            Set(ByVal v As Integer)
                min = v
                wert = Begrenzt(wert)
                Invalidate()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return max
            End Get
            Set(ByVal v As Integer)
                max = v
                wert = Begrenzt(wert)
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' A change of the range moves the value into it without raising ValueChanged, as the
        ''' standard TrackBar does. A value set by code outside Minimum..Maximum is kept as it is;
        ''' only the user's moves and the tracker's position stay inside the range.
        ''' </summary>
        Public Property Value As Integer
            Get
                Return wert
            End Get
            Set(ByVal v As Integer)
                If v = wert Then Return
                wert = v
                Invalidate()
                RaiseEvent ValueChanged(Me, v)
            End Set
        End Property

        Private Function Begrenzt(ByVal v As Integer) As Integer
            Return Math.Max(min, Math.Min(max, v))
        End Function

        Private Function Spur() As Integer
            Return Math.Max(1, Width - TrackerSize.Width)
        End Function

        Private Function WertAn(ByVal x As Integer) As Integer
            Return Begrenzt(min + CInt(Math.Round((x - TrackerSize.Width / 2) * (max - min) / Spur())))
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim mitte As Integer = Height \ 2
            Dim x As Integer = 0
            If max > min Then x = (Begrenzt(wert) - min) * Spur() \ (max - min)
            Using rahmen As New Pen(BorderColor)
                e.Graphics.DrawRectangle(rahmen, 0, 0, Width - 1, Height - 1)
            End Using
            Using linie As New SolidBrush(TrackLineColor)
                e.Graphics.FillRectangle(linie, TrackerSize.Width \ 2, mitte - TrackLineHeight \ 2, Spur(), TrackLineHeight)
            End Using
            Using knopf As New SolidBrush(TrackerColor)
                e.Graphics.FillEllipse(knopf, x, mitte - TrackerSize.Height \ 2, TrackerSize.Width, TrackerSize.Height)
            End Using
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            ziehen = True
            Value = WertAn(e.X)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If ziehen Then Value = WertAn(e.X)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            ziehen = False
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData
                Case Keys.Left, Keys.Right, Keys.Up, Keys.Down
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Select Case e.KeyCode
                Case Keys.Left, Keys.Down
                    Value = Begrenzt(wert - 1)
                Case Keys.Right, Keys.Up
                    Value = Begrenzt(wert + 1)
                Case Keys.PageDown
                    Value = Begrenzt(wert - LargeChange)
                Case Keys.PageUp
                    Value = Begrenzt(wert + LargeChange)
            End Select
        End Sub
    End Class
End Namespace
