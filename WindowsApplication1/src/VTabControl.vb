''' <summary>A TabControl with its tabs down the left side, their captions written across.</summary>
Public Class VTabControl
    Inherits TabControl

    Public Sub New()
        Alignment = TabAlignment.Left
        SizeMode = TabSizeMode.Fixed
        ItemSize = New Size(30, 130)
        DrawMode = TabDrawMode.OwnerDrawFixed
    End Sub

    Protected Overrides Sub OnDrawItem(ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.Graphics.FillRectangle(If(e.Index = SelectedIndex, Brushes.White, SystemBrushes.Control), e.Bounds)
        TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Font, e.Bounds, Color.Black, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
    End Sub
End Class
