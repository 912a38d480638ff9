Imports System.Drawing.Drawing2D

''' <summary>
''' A GroupBox drawn as a rounded box with a gradient background, a border and a drop shadow, and,
''' when GroupTitle is set, a title tile (with GroupImage at its left) across its top edge.
''' PaintGroupBox fills the whole box with CustomGroupBoxColor instead of the gradient.
''' </summary>
Public Class RoundedGroupBox
    Inherits GroupBox

    Public Property BackgroundColor As Color = Color.White
    Public Property BackgroundGradientColor As Color = Color.White
    Public Property BackgroundGradientMode As GroupBoxGradientMode = GroupBoxGradientMode.None
    Public Property BackgroundTileColor As Color = Color.White
    Public Property BackgroundTileGradientColor As Color = Color.White
    Public Property BorderColor As Color = Color.Black
    Public Property BorderThickness As Single = 1.0!
    Public Property CustomGroupBoxColor As Color = Color.White
    Public Property GroupImage As Image
    Public Property GroupTitle As String = ""
    Public Property PaintGroupBox As Boolean
    Public Property RoundCorners As Integer = 10
    Public Property ShadowColor As Color = Color.DarkGray
    Public Property ShadowControl As Boolean
    Public Property ShadowThickness As Integer = 3
    Public Property ShadowTileThickness As Integer = 2

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.Clear(If(Parent IsNot Nothing, Parent.BackColor, BackColor))

        Dim titleHeight As Integer = If(StringHelper.IsNullOrWhiteSpace(GroupTitle), 0, Font.Height + 8)
        Dim shadow As Integer = If(ShadowControl, ShadowThickness, 0)
        Dim box As New Rectangle(0, titleHeight \ 2, Width - 1 - shadow, Height - 1 - shadow - titleHeight \ 2)
        If box.Width < 1 OrElse box.Height < 1 Then Return

        If ShadowControl Then
            Using shadowPath As GraphicsPath = roundedPath(New Rectangle(box.X + shadow, box.Y + shadow, box.Width, box.Height), RoundCorners)
                Using b As New SolidBrush(ShadowColor)
                    g.FillPath(b, shadowPath)
                End Using
            End Using
        End If

        Using path As GraphicsPath = roundedPath(box, RoundCorners)
            If PaintGroupBox Then
                Using b As New SolidBrush(CustomGroupBoxColor)
                    g.FillPath(b, path)
                End Using
            Else
                Using b As Brush = fillBrush(box, BackgroundColor, BackgroundGradientColor)
                    g.FillPath(b, path)
                End Using
            End If
            Using p As New Pen(BorderColor, BorderThickness)
                g.DrawPath(p, path)
            End Using
        End Using

        If titleHeight > 0 Then
            Dim imageWidth As Integer = If(GroupImage IsNot Nothing, titleHeight - 4, 0)
            Dim textSize As Size = TextRenderer.MeasureText(GroupTitle, Font)
            Dim tile As New Rectangle(RoundCorners + 4, 0, Math.Min(textSize.Width + imageWidth + 12, box.Width - 2 * RoundCorners - 8), titleHeight - ShadowTileThickness)
            If tile.Width > 0 Then
                Using tileShadow As GraphicsPath = roundedPath(New Rectangle(tile.X + ShadowTileThickness, tile.Y + ShadowTileThickness, tile.Width, tile.Height), RoundCorners \ 2)
                    Using b As New SolidBrush(ShadowColor)
                        g.FillPath(b, tileShadow)
                    End Using
                End Using
                Using tilePath As GraphicsPath = roundedPath(tile, RoundCorners \ 2)
                    Using b As Brush = fillBrush(tile, BackgroundTileColor, BackgroundTileGradientColor)
                        g.FillPath(b, tilePath)
                    End Using
                    Using p As New Pen(BorderColor, BorderThickness)
                        g.DrawPath(p, tilePath)
                    End Using
                End Using
                If GroupImage IsNot Nothing Then
                    g.DrawImage(GroupImage, tile.X + 4, tile.Y + 2, imageWidth - 4, imageWidth - 4)
                End If
                TextRenderer.DrawText(g, GroupTitle, Font, New Rectangle(tile.X + imageWidth + 6, tile.Y, tile.Width - imageWidth - 6, tile.Height), ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End If
        End If
    End Sub

    Private Function fillBrush(ByVal area As Rectangle, ByVal fromColor As Color, ByVal toColor As Color) As Brush
        If BackgroundGradientMode = GroupBoxGradientMode.None Then Return New SolidBrush(fromColor)
        Return New LinearGradientBrush(area, fromColor, toColor, CType(BackgroundGradientMode, LinearGradientMode))
    End Function

    Private Shared Function roundedPath(ByVal area As Rectangle, ByVal radius As Integer) As GraphicsPath
        Dim path As New GraphicsPath()
        Dim d As Integer = Math.Max(1, Math.Min(radius * 2, Math.Min(area.Width, area.Height)))
        path.AddArc(area.X, area.Y, d, d, 180, 90)
        path.AddArc(area.Right - d, area.Y, d, d, 270, 90)
        path.AddArc(area.Right - d, area.Bottom - d, d, d, 0, 90)
        path.AddArc(area.X, area.Bottom - d, d, d, 90, 90)
        path.CloseFigure()
        Return path
    End Function
End Class
