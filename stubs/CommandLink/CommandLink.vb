' Stand-in for the outside CommandLink control library, which can't be had here. A Button that
' paints its own face: its Image scaled to ImageScalingSize at the left, centred top to bottom,
' and HeaderText beside it in the control's Font. The form sets DescriptionText only to "" and
' ImageVerticalAlign only to Center, so those are kept and not drawn.
Namespace CommandLink
    Public Class CommandLink
        Inherits Button

        Public Enum VerticalAlign
            Center
        End Enum

        Private Const Gap As Integer = 4

        Public Property HeaderText As String = ""
        Public Property DescriptionText As String = ""
        Public Property ImageScalingSize As Size = New Size(16, 16)
        Public Property ImageVerticalAlign As VerticalAlign = VerticalAlign.Center

        Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
            Dim g As Graphics = pevent.Graphics
            ButtonRenderer.DrawButton(g, ClientRectangle, PushButtonState.Normal)
            g.DrawImage(Image, New Rectangle(Gap, (Height - ImageScalingSize.Height) \ 2, ImageScalingSize.Width, ImageScalingSize.Height))
            Dim left As Integer = ImageScalingSize.Width + 2 * Gap
            TextRenderer.DrawText(g, HeaderText, Font, New Rectangle(left, Gap, Width - left - Gap, Height - 2 * Gap), ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub
    End Class
End Namespace
