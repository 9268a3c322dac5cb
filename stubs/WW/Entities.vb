' Stand-in for the CAD library's entities (WW.Cad.Model.Entities), which no registry serves:
' lines, multi-line texts and images, each able to give its bounds and to draw itself.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports WW.Cad.Model.Tables
Imports WW.Math

Namespace WW.Cad.Model.Entities

    ''' <summary>Where a text's insertion point lies on the text: vertical then horizontal
    ''' (上 top, 中 middle, 下 bottom; 左 left, 中 centre, 右 right), as DXF numbers them.</summary>
    Public Enum AttachmentPoint
        上左 = 1
        上中 = 2
        上右 = 3
        中左 = 4
        中中 = 5
        中右 = 6
        下左 = 7
        下中 = 8
        下右 = 9
    End Enum

    Public MustInherit Class DxfEntity
        Inherits DxfHandledObject

        Public Property Layer As DxfLayer
        ''' <summary>Empty means the default colour.</summary>
        Public Property Color As Color
        ''' <summary>In hundredths of a millimetre; -1 is the layer's.</summary>
        Public Property LineWeight As Short = -1
        ''' <summary>Selected entities are drawn highlighted.</summary>
        Public Property selected As Boolean
        Friend Property Model As DxfModel

        ''' <summary>The box that the entity spans.</summary>
        Public ReadOnly Property Bounds As Bounds3D
            Get
                Dim b As New Bounds3D()
                AddToBounds(b)
                Return b
            End Get
        End Property

        Friend MustOverride Sub AddToBounds(b As Bounds3D)
        Friend MustOverride Sub Draw(g As Graphics, toDC As Matrix4D, pen As Pen)
    End Class

    Public Class DxfEntityCollection
        Inherits Collection(Of DxfEntity)

        Private ReadOnly model As DxfModel

        Friend Sub New(model As DxfModel)
            Me.model = model
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DxfEntity)
            item.Model = model
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class Line
        Inherits DxfEntity

        Public Property Start As Point3D
        Public Property [End] As Point3D

        Friend Overrides Sub AddToBounds(b As Bounds3D)
            b.Update(Start)
            b.Update([End])
        End Sub

        Friend Overrides Sub Draw(g As Graphics, toDC As Matrix4D, pen As Pen)
            Dim p1 As Point3D = toDC.Transform(Start)
            Dim p2 As Point3D = toDC.Transform([End])
            g.DrawLine(pen, CSng(p1.X), CSng(p1.Y), CSng(p2.X), CSng(p2.Y))
        End Sub
    End Class

    Public Class MText
        Inherits DxfEntity

        Private suspended As Integer

        Public Property Text As String = ""
        Public Property InsertionPoint As Point3D
        Public Property Height As Double = 2.5
        ''' <summary>In degrees, counter-clockwise.</summary>
        Public Property Rotation As Double
        Public Property AttachmentPoint As AttachmentPoint = AttachmentPoint.上左
        ''' <summary>Nothing means the drawing's standard style.</summary>
        Public Property TextStyle As DxfTextStyle

        ''' <summary>Holds back the view's update until ResumeAndUpdate.</summary>
        Public Sub SuspendUpdate()
            suspended += 1
        End Sub

        ''' <summary>Ends a SuspendUpdate; the last one updates the views of the model.</summary>
        Public Sub ResumeAndUpdate()
            suspended = System.Math.Max(0, suspended - 1)
            If suspended = 0 AndAlso Model IsNot Nothing Then Model.OnUpdated()
        End Sub

        ''' <summary>The text's box, one height tall and one height a character wide, placed
        ''' around the insertion point as the attachment point says (rotation left aside).</summary>
        Private Function Box() As RectangleF
            Dim w As Double = Height * System.Math.Max(1, Text.Length)
            Dim column As Integer = (AttachmentPoint - 1) Mod 3
            Dim row As Integer = (AttachmentPoint - 1) \ 3
            Return New RectangleF(CSng(InsertionPoint.X - column * w / 2), CSng(InsertionPoint.Y - Height + row * Height / 2), CSng(w), CSng(Height))
        End Function

        Friend Overrides Sub AddToBounds(b As Bounds3D)
            Dim r As RectangleF = Box()
            b.Update(New Point3D(r.Left, r.Top, InsertionPoint.Z))
            b.Update(New Point3D(r.Right, r.Bottom, InsertionPoint.Z))
        End Sub

        Friend Overrides Sub Draw(g As Graphics, toDC As Matrix4D, pen As Pen)
            Dim r As RectangleF = Box()
            Dim topLeft As Point3D = toDC.Transform(New Point3D(r.Left, r.Bottom, 0))
            Dim bottomRight As Point3D = toDC.Transform(New Point3D(r.Right, r.Top, 0))
            Dim pixels As Single = CSng(System.Math.Abs(bottomRight.Y - topLeft.Y))
            If pixels < 1 Then Return
            Dim anchor As Point3D = toDC.Transform(InsertionPoint)
            Dim state = g.Save()
            g.TranslateTransform(CSng(anchor.X), CSng(anchor.Y))
            g.RotateTransform(CSng(-Rotation))
            Using font As New Font(If(TextStyle Is Nothing, FontFamily.GenericSansSerif.Name, TextStyle.FontFileName), pixels, GraphicsUnit.Pixel),
                  brush As New SolidBrush(pen.Color)
                g.DrawString(Text, font, brush, CSng(topLeft.X - anchor.X), CSng(topLeft.Y - anchor.Y))
            End Using
            g.Restore(state)
        End Sub
    End Class

    Public Class Image
        Inherits DxfEntity

        Public Property ImageReactor As ImageReactor
        Public Property ImageDefinitionHandle As ULong
        Public Property LowerLeftCorner As Point3D
        ''' <summary>The image's bottom edge, from the lower left corner.</summary>
        Public Property UVector As Vector3D
        ''' <summary>The image's left edge, from the lower left corner.</summary>
        Public Property VVector As Vector3D

        Public Sub New(model As DxfModel)
            Me.Model = model
        End Sub

        Private Function Corners() As Point3D()
            Dim p As Point3D = LowerLeftCorner
            Return {p, New Point3D(p.X + UVector.X, p.Y + UVector.Y, p.Z + UVector.Z),
                    New Point3D(p.X + UVector.X + VVector.X, p.Y + UVector.Y + VVector.Y, p.Z + UVector.Z + VVector.Z),
                    New Point3D(p.X + VVector.X, p.Y + VVector.Y, p.Z + VVector.Z)}
        End Function

        Friend Overrides Sub AddToBounds(b As Bounds3D)
            For Each corner In Corners()
                b.Update(corner)
            Next
        End Sub

        ''' <summary>Draws the image's frame.</summary>
        Friend Overrides Sub Draw(g As Graphics, toDC As Matrix4D, pen As Pen)
            g.DrawPolygon(pen, Array.ConvertAll(Corners(), Function(c)
                                                                  Dim d As Point3D = toDC.Transform(c)
                                                                  Return New PointF(CSng(d.X), CSng(d.Y))
                                                              End Function))
        End Sub
    End Class

End Namespace
