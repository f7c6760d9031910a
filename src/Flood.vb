Imports System.Drawing
Imports System.Collections

Module Flood
    ''' <summary>
    ''' Fills the 4-connected area matching the colour at (x, y). The point x, y must lie inside bm,
    ''' or GetPixel throws.
    ''' </summary>
    Public Sub FloodFill(ByVal bm As Bitmap, _
    ByVal x As Integer, ByVal y As Integer, _
    ByVal new_color As Color)
        ' Get the color we're filling.
        Dim old_color As Color = bm.GetPixel(x, y)

        ' Make a stack to use for tracking the points to "color".
        Dim pts As New Stack(1000)

        ' See if the old and new colors are the same.
        ' This is a special case to avoid an infinite
        ' loop if old_color = new_color.
        If old_color.ToArgb() <> new_color.ToArgb() Then
            ' Push the initial point onto the stack.
            pts.Push(New Point(x, y))
            ' Pixels are recoloured when pushed, so none matches old_color again or is pushed
            ' twice.
            bm.SetPixel(x, y, new_color)

            ' Process the points in the stack.
            Do While pts.Count > 0
                ' Get the next point.
                Dim pt As Point = pts.Pop

                ' These bounds checks are all that keep SafeCheckPoint inside the bitmap.
                If (pt.X > 0) Then SafeCheckPoint(bm, pts, _
                    pt.X - 1, pt.Y, old_color, new_color)
                If (pt.Y > 0) Then SafeCheckPoint(bm, pts, _
                    pt.X, pt.Y - 1, old_color, new_color)
                If (pt.X < bm.Width - 1) Then SafeCheckPoint(bm, _
                    pts, pt.X + 1, pt.Y, old_color, new_color)
                If (pt.Y < bm.Height - 1) Then SafeCheckPoint(bm, _
                    pts, pt.X, pt.Y + 1, old_color, new_color)
            Loop
        End If
    End Sub

    Private Sub SafeCheckPoint(ByVal bm As Bitmap, _
        ByVal pts As Stack, _
        ByVal x As Integer, ByVal y As Integer, _
        ByVal old_color As Color, _
        ByVal new_color As Color)
        If bm.GetPixel(x, y).Equals(old_color) Then
            pts.Push(New Point(x, y))
            bm.SetPixel(x, y, new_color)
        End If
    End Sub
End Module
