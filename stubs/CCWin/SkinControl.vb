' Stand-in for the skin control library (CCWin.SkinControl), which no registry serves:
' the three controls the project's forms declare, with the members they set.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace CCWin.SkinControl

    ''' <summary>
    ''' A button that paints itself: a rounded face in BaseColor edged with BorderColor, and
    ''' RoundColor as the inner highlight line.
    ''' </summary>
    Public Class SkinButton
        Inherits Button

        Public Property BaseColor As Color = Color.FromArgb(51, 161, 224)
        Public Property BorderColor As Color = Color.FromArgb(9, 140, 188)
        Public Property RoundColor As Color = Color.FromArgb(82, 82, 82)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            If Parent IsNot Nothing Then g.Clear(Parent.BackColor)
            Dim face As New Rectangle(0, 0, Width - 1, Height - 1)
            Using path As GraphicsPath = RoundedRectangle(face, 4),
                  inner As GraphicsPath = RoundedRectangle(Rectangle.Inflate(face, -1, -1), 3),
                  fill As New SolidBrush(BaseColor),
                  round As New Pen(RoundColor),
                  border As New Pen(BorderColor)
                g.FillPath(fill, path)
                g.DrawPath(round, inner)
                g.DrawPath(border, path)
            End Using
            TextRenderer.DrawText(g, Text, Font, face, If(ForeColor.IsEmpty, Color.Black, ForeColor),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub

        Private Shared Function RoundedRectangle(r As Rectangle, radius As Integer) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim d As Integer = radius * 2
            path.AddArc(r.X, r.Y, d, d, 180, 90)
            path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
            Return path
        End Function
    End Class

    ''' <summary>A plain tab control.</summary>
    Public Class SkinTabControl
        Inherits TabControl
    End Class

    ''' <summary>A plain tab page.</summary>
    Public Class SkinTabPage
        Inherits TabPage
    End Class

End Namespace
