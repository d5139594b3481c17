''' <summary>A flat progress bar: Value percent of its width painted in ForeColor on BackColor.</summary>
Public Class PBar
    Inherits Control

    ''' <summary>
    ''' Percent filled, kept between 0 and 100 by the Value setter; OnPaint reads it.
    ''' </summary>
    Private PValue As Integer = 0

    Public Sub New()
        ' ResizeRedraw repaints the whole bar on every resize, so the filled width follows the new
        ' Width.
        SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property Value() As Integer
        Get
            Return PValue
        End Get
        Set(ByVal NewValue As Integer)
            ' Out-of-range input is clamped: -5 stores 0 and 150 stores 100, and Invalidate then
            ' queues a repaint.
            PValue = Math.Max(0, Math.Min(100, NewValue))
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Using Fill As New SolidBrush(ForeColor)
            ' Integer division truncates, so a Width of 150 at Value 33 fills 4950 \ 100 = 49
            ' pixels.
            e.Graphics.FillRectangle(Fill, 0, 0, Width * PValue \ 100, Height)
        End Using
    End Sub
End Class
