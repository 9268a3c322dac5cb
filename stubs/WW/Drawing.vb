' Stand-in for the CAD library's renderer (WW.Cad.Drawing), which no registry serves: a plain
' renderer that draws what the model holds into a bitmap the size of the viewport.
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports WW.Cad.Model
Imports WW.Cad.Model.Entities
Imports WW.Math

Namespace WW.Cad.Drawing

    Public Class EntityEventArgs
        Inherits EventArgs

        Public ReadOnly Property Entity As DxfEntity

        Public Sub New(entity As DxfEntity)
            Me.Entity = entity
        End Sub
    End Class

    ''' <summary>The transformations of a view.</summary>
    Public Class ViewTransform
        ''' <summary>From model to device (pixel) coordinates.</summary>
        Public Property ToDC As Matrix4D
    End Class

End Namespace

Namespace WW.Cad.Drawing.GDI

    Public Class GDIGraphics3D
        Private viewport As Rectangle
        Private scale As Double = 1
        Private center As New Point3D(0, 0, 0)
        Private lastBitmap As IntPtr

        ''' <summary>The model that the view draws.</summary>
        Public Property Model As DxfModel

        Public Sub New(viewport As Rectangle)
            SetViewport(viewport)
        End Sub

        Public Sub SetViewport(viewport As Rectangle)
            Me.viewport = viewport
        End Sub

        ''' <summary>Centres the bounds in the viewport and scales them to fill it.</summary>
        Public Sub Set2DViewTo(bounds As Bounds3D)
            If Not bounds.Initialized Then Return
            center = New Point3D((bounds.Min.X + bounds.Max.X) / 2, (bounds.Min.Y + bounds.Max.Y) / 2, 0)
            Dim w As Double = System.Math.Max(bounds.Max.X - bounds.Min.X, 0.000001)
            Dim h As Double = System.Math.Max(bounds.Max.Y - bounds.Min.Y, 0.000001)
            scale = System.Math.Min(viewport.Width / w, viewport.Height / h) * 0.9
        End Sub

        ''' <summary>Model to device: the view's centre lands in the viewport's middle, y grows downwards.</summary>
        Public ReadOnly Property ViewTransform As ViewTransform
            Get
                Dim cx As Double = viewport.X + viewport.Width / 2, cy As Double = viewport.Y + viewport.Height / 2
                Return New ViewTransform() With {.ToDC = New Matrix4D(New Double(,) {
                    {scale, 0, 0, cx - scale * center.X},
                    {0, -scale, 0, cy + scale * center.Y},
                    {0, 0, scale, 0},
                    {0, 0, 0, 1}})}
            End Get
        End Property

        ''' <summary>The model drawn anew into a bitmap of the viewport's size, as an HBITMAP; the
        ''' one handed out before is released.</summary>
        Public ReadOnly Property BitmapHandle As IntPtr
            Get
                Using bitmap As New Bitmap(System.Math.Max(1, viewport.Right), System.Math.Max(1, viewport.Bottom)),
                      g As Graphics = Graphics.FromImage(bitmap)
                    g.Clear(Color.White)
                    g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                    If Model IsNot Nothing Then
                        Dim toDC As Matrix4D = ViewTransform.ToDC
                        For Each entity In Model.ActiveLayout.Entities
                            Using pen As New Pen(If(entity.selected, Color.Orange, If(entity.Color.IsEmpty, Color.Black, entity.Color)))
                                entity.Draw(g, toDC, pen)
                            End Using
                        Next
                    End If
                    If lastBitmap <> IntPtr.Zero Then GdipDisposeImage(lastBitmap)
                    lastBitmap = bitmap.GetHbitmap()
                End Using
                Return lastBitmap
            End Get
        End Property

        ' Under Mono an HBITMAP is a GDI+ image of its own, released by GDI+.
        <DllImport("gdiplus.dll")>
        Private Shared Function GdipDisposeImage(image As IntPtr) As Integer
        End Function
    End Class

End Namespace
