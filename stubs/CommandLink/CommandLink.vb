' Stand-in for the outside CommandLink control library, which can't be had here. A Button that
' paints its own face: its Image scaled to ImageScalingSize at the left, placed by
' ImageVerticalAlign, HeaderText beside it in the control's Font, and DescriptionText, when it is
' not empty, in a smaller font under the header.
Namespace CommandLink
    Public Class CommandLink
        Inherits Button

        Public Enum VerticalAlign
            Top
            Center
            Bottom
        End Enum

        Private Const Gap As Integer = 4

        Public Property HeaderText As String = ""
        Public Property DescriptionText As String = ""
        Public Property ImageScalingSize As Size = New Size(16, 16)
        Public Property ImageVerticalAlign As VerticalAlign = VerticalAlign.Top

        Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
            Dim g As Graphics = pevent.Graphics
            ButtonRenderer.DrawButton(g, ClientRectangle, If(Enabled, PushButtonState.Normal, PushButtonState.Disabled))
            Dim left As Integer = Gap
            If Image IsNot Nothing Then
                Dim top As Integer
                Select Case ImageVerticalAlign
                    Case VerticalAlign.Top
                        top = Gap
                    Case VerticalAlign.Center
                        top = (Height - ImageScalingSize.Height) \ 2
                    Case Else
                        top = Height - ImageScalingSize.Height - Gap
                End Select
                g.DrawImage(Image, New Rectangle(left, top, ImageScalingSize.Width, ImageScalingSize.Height))
                left += ImageScalingSize.Width + Gap
            End If
            Dim textArea As New Rectangle(left, Gap, Width - left - Gap, Height - 2 * Gap)
            If String.IsNullOrEmpty(DescriptionText) Then
                TextRenderer.DrawText(g, HeaderText, Font, textArea, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
            Else
                Dim headerHeight As Integer = TextRenderer.MeasureText(HeaderText, Font).Height
                TextRenderer.DrawText(g, HeaderText, Font, textArea.Location, ForeColor)
                Using smaller As New Font(Font.FontFamily, Font.Size * 0.75F, Font.Style)
                    textArea.Y += headerHeight
                    textArea.Height -= headerHeight
                    TextRenderer.DrawText(g, DescriptionText, smaller, textArea, ForeColor, TextFormatFlags.WordBreak)
                End Using
            End If
        End Sub
    End Class
End Namespace
