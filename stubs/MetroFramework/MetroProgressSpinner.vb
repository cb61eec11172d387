' Stand-in for MetroFramework's MetroProgressSpinner (MetroModernUI is not served by any registry here):
' a control that keeps Value within 0..Maximum and paints the progress as an arc.

Namespace MetroFramework.Controls

    Public Class MetroProgressSpinner
        Inherits Control

        Private _value As Integer
        Private _maximum As Integer = 100

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property UseSelectable As Boolean

        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(value As Integer)
                _maximum = Math.Max(0, value)
                Me.Value = _value
            End Set
        End Property

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                _value = Math.Min(Math.Max(0, value), _maximum)
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Paints a still arc for Value, whereas MetroFramework's spinner also rotates its arc on a
        ''' timer while Spinning is true.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim side As Integer = Math.Min(Width, Height) - 8
            If side <= 0 OrElse _maximum = 0 Then Return
            Dim box As New Rectangle((Width - side) \ 2, (Height - side) \ 2, side, side)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using pen As New Pen(Color.SteelBlue, 6)
                e.Graphics.DrawArc(pen, box, -90, CSng(360 * _value / _maximum))
            End Using
        End Sub
    End Class
End Namespace
