' Stand-in for the CAD library's file input and output (WW.Cad.IO), which no registry serves:
' reads and writes ASCII DXF, with the LAYER and STYLE tables, the LINE, MTEXT and IMAGE
' entities and the IMAGEDEF and IMAGEDEF_REACTOR objects.
Imports Color = System.Drawing.Color
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports WW.Cad.Model
Imports WW.Cad.Model.Entities
Imports WW.Cad.Model.Tables
Imports WW.Math

Namespace WW.Cad.IO

    ''' <summary>The file is not a DXF file, or one that cannot be read.</summary>
    Public Class DxfError
        Inherits Exception

        Public Sub New(message As String, Optional inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class DxfReader
        Implements IDisposable

        Private ReadOnly reader As StreamReader

        Public Sub New(filename As String)
            reader = New StreamReader(filename, Encoding.UTF8, True)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            reader.Dispose()
        End Sub

        ''' <summary>The file's group code and value pairs, split where a code 0 starts a group.</summary>
        Private Function ReadGroups() As List(Of List(Of KeyValuePair(Of Integer, String)))
            Dim groups As New List(Of List(Of KeyValuePair(Of Integer, String)))
            Do
                Dim codeLine As String = reader.ReadLine()
                If codeLine Is Nothing Then Exit Do
                Dim valueLine As String = reader.ReadLine()
                Dim code As Integer
                ' Only ASCII DXF is read here: a binary DXF file fails at its first line with
                ' DxfError, whereas the real WW.Cad DxfReader also reads binary DXF.
                If valueLine Is Nothing OrElse Not Integer.TryParse(codeLine.Trim(), code) Then
                    Throw New DxfError("Not an ASCII DXF file: a group code is expected, not """ & codeLine & """.")
                End If
                If code = 999 Then Continue Do
                If code = 0 Then groups.Add(New List(Of KeyValuePair(Of Integer, String)))
                If groups.Count = 0 Then Throw New DxfError("Not an ASCII DXF file: it does not start with a group code 0.")
                groups(groups.Count - 1).Add(New KeyValuePair(Of Integer, String)(code, If(code = 1 OrElse code = 3, valueLine, valueLine.Trim())))
            Loop
            If groups.Count = 0 OrElse groups(0)(0).Value <> "SECTION" OrElse groups(groups.Count - 1)(0).Value <> "EOF" Then
                Throw New DxfError("Not an ASCII DXF file: it must open a SECTION first and end with EOF.")
            End If
            Return groups
        End Function

        Friend Function Read() As DxfModel
            Dim model As New DxfModel()
            Dim images As New List(Of KeyValuePair(Of Image, ULong))
            Try
                For Each g In ReadGroups()
                    Dim entity As DxfEntity = Nothing
                    ' Groups of any other type, such as CIRCLE, ARC, LWPOLYLINE, TEXT or INSERT,
                    ' and every other table, are skipped without error and vanish from the model,
                    ' and so from any file written back from it; the real library reads these
                    ' entity types into the model.
                    Select Case g(0).Value
                        Case "LAYER"
                            SetHandle(model, model.GetLayer(Text(g, 2)), g)
                        Case "STYLE"
                            Dim style = model.GetTextStyle(Text(g, 2))
                            SetHandle(model, style, g)
                            style.FontFileName = If(Text(g, 3), style.FontFileName)
                        Case "LINE"
                            entity = New Line() With {.Start = PointOf(g, 10), .End = PointOf(g, 11)}
                        Case "MTEXT"
                            Dim style As String = Text(g, 7)
                            entity = New MText() With {
                                .InsertionPoint = PointOf(g, 10), .Height = Number(g, 40, 2.5), .Rotation = Number(g, 50, 0),
                                .AttachmentPoint = CType(Number(g, 71, 1), AttachmentPoint),
                                .TextStyle = If(style Is Nothing, Nothing, model.GetTextStyle(style)),
                                .Text = String.Concat(g.Where(Function(p) p.Key = 3 OrElse p.Key = 1).Select(Function(p) p.Value))}
                        Case "IMAGE"
                            Dim p As Point3D = PointOf(g, 10), u As Point3D = PointOf(g, 11), v As Point3D = PointOf(g, 12)
                            Dim image As New Image(model) With {.LowerLeftCorner = p, .UVector = New Vector3D(u.X, u.Y, u.Z),
                                .VVector = New Vector3D(v.X, v.Y, v.Z), .ImageDefinitionHandle = HandleOf(g, 340)}
                            images.Add(New KeyValuePair(Of Image, ULong)(image, HandleOf(g, 360)))
                            entity = image
                        Case "IMAGEDEF"
                            Dim definition As New ImageDefinition(model) With {.FileName = Text(g, 1)}
                            SetHandle(model, definition, g)
                        Case "IMAGEDEF_REACTOR"
                            Dim reactor As New ImageReactor(model) With {.ImageDefinitionHandle = HandleOf(g, 330)}
                            SetHandle(model, reactor, g)
                    End Select
                    If entity IsNot Nothing Then
                        entity.Layer = model.GetLayer(If(Text(g, 8), "0"))
                        Dim rgb As String = Text(g, 420)
                        If rgb IsNot Nothing Then entity.Color = Color.FromArgb(Integer.Parse(rgb, CultureInfo.InvariantCulture) Or &HFF000000)
                        entity.LineWeight = CShort(Number(g, 370, -1))
                        SetHandle(model, entity, g)
                        model.ActiveLayout.Entities.Add(entity)
                    End If
                Next
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Throw New DxfError("The DXF file holds a value that cannot be read.", ex)
            End Try
            For Each pair In images
                pair.Key.ImageReactor = model.Objects.OfType(Of ImageReactor)().FirstOrDefault(Function(r) r.Handle = pair.Value)
            Next
            Return model
        End Function

        Private Shared Sub SetHandle(model As DxfModel, o As DxfHandledObject, g As List(Of KeyValuePair(Of Integer, String)))
            Dim handle As ULong = HandleOf(g, 5)
            If handle <> 0 Then o.Handle = handle
            model.AssignHandle(o)
        End Sub

        Private Shared Function Text(g As List(Of KeyValuePair(Of Integer, String)), code As Integer) As String
            For Each p In g
                If p.Key = code Then Return p.Value
            Next
            Return Nothing
        End Function

        Private Shared Function Number(g As List(Of KeyValuePair(Of Integer, String)), code As Integer, fallback As Double) As Double
            Dim v As String = Text(g, code)
            Return If(v Is Nothing, fallback, Double.Parse(v, CultureInfo.InvariantCulture))
        End Function

        Private Shared Function HandleOf(g As List(Of KeyValuePair(Of Integer, String)), code As Integer) As ULong
            Dim v As String = Text(g, code)
            Return If(v Is Nothing, 0UL, Convert.ToUInt64(v, 16))
        End Function

        Private Shared Function PointOf(g As List(Of KeyValuePair(Of Integer, String)), code As Integer) As Point3D
            Return New Point3D(Number(g, code, 0), Number(g, code + 10, 0), Number(g, code + 20, 0))
        End Function
    End Class

    Friend NotInheritable Class DxfWriter
        Private ReadOnly w As StreamWriter

        Private Sub New(w As StreamWriter)
            Me.w = w
        End Sub

        Private Sub Pair(code As Integer, value As Object)
            w.WriteLine(code.ToString().PadLeft(3))
            w.WriteLine(If(TypeOf value Is Double, DirectCast(value, Double).ToString("R", CultureInfo.InvariantCulture), value.ToString()))
        End Sub

        Private Sub Handle(code As Integer, handle As ULong)
            Pair(code, handle.ToString("X"))
        End Sub

        Private Sub Point(code As Integer, x As Double, y As Double, z As Double)
            Pair(code, x)
            Pair(code + 10, y)
            Pair(code + 20, z)
        End Sub

        Private Sub Section(name As String)
            Pair(0, "SECTION")
            Pair(2, name)
        End Sub

        Friend Shared Sub Write(filename As String, model As DxfModel)
            Using stream As New StreamWriter(filename, False, New UTF8Encoding(False))
                Dim writer As New DxfWriter(stream)
                writer.Write(model)
            End Using
        End Sub

        Private Sub Write(model As DxfModel)
            Section("HEADER")
            Pair(9, "$ACADVER")
            Pair(1, "AC1014")
            Pair(0, "ENDSEC")
            Section("TABLES")
            Table("LAYER", model.Layers)
            Table("STYLE", model.TextStyles)
            Pair(0, "ENDSEC")
            Section("ENTITIES")
            For Each entity In model.ActiveLayout.Entities
                WriteEntity(entity)
            Next
            Pair(0, "ENDSEC")
            Section("OBJECTS")
            For Each o In model.Objects
                If TypeOf o Is ImageDefinition Then
                    Pair(0, "IMAGEDEF")
                    Handle(5, o.Handle)
                    Pair(1, DirectCast(o, ImageDefinition).FileName)
                Else
                    Pair(0, "IMAGEDEF_REACTOR")
                    Handle(5, o.Handle)
                    Handle(330, DirectCast(o, ImageReactor).ImageDefinitionHandle)
                End If
            Next
            Pair(0, "ENDSEC")
            Pair(0, "EOF")
        End Sub

        Private Sub Table(name As String, records As IEnumerable(Of DxfTableRecord))
            Pair(0, "TABLE")
            Pair(2, name)
            For Each record In records
                Pair(0, name)
                Handle(5, record.Handle)
                Pair(2, record.Name)
                Pair(70, 0)
                If TypeOf record Is DxfTextStyle Then Pair(3, DirectCast(record, DxfTextStyle).FontFileName)
            Next
            Pair(0, "ENDTAB")
        End Sub

        Private Sub WriteEntity(entity As DxfEntity)
            Pair(0, If(TypeOf entity Is Line, "LINE", If(TypeOf entity Is MText, "MTEXT", "IMAGE")))
            Handle(5, entity.Handle)
            Pair(8, If(entity.Layer Is Nothing, "0", entity.Layer.Name))
            If Not entity.Color.IsEmpty Then Pair(420, entity.Color.ToArgb() And &HFFFFFF)
            If entity.LineWeight <> -1 Then Pair(370, entity.LineWeight)
            Select Case True
                Case TypeOf entity Is Line
                    Dim line As Line = DirectCast(entity, Line)
                    Point(10, line.Start.X, line.Start.Y, line.Start.Z)
                    Point(11, line.End.X, line.End.Y, line.End.Z)
                Case TypeOf entity Is MText
                    Dim text As MText = DirectCast(entity, MText)
                    Point(10, text.InsertionPoint.X, text.InsertionPoint.Y, text.InsertionPoint.Z)
                    Pair(40, text.Height)
                    Pair(50, text.Rotation)
                    Pair(71, CInt(text.AttachmentPoint))
                    If text.TextStyle IsNot Nothing Then Pair(7, text.TextStyle.Name)
                    Pair(1, text.Text)
                Case Else
                    Dim image As Image = DirectCast(entity, Image)
                    Point(10, image.LowerLeftCorner.X, image.LowerLeftCorner.Y, image.LowerLeftCorner.Z)
                    Point(11, image.UVector.X, image.UVector.Y, image.UVector.Z)
                    Point(12, image.VVector.X, image.VVector.Y, image.VVector.Z)
                    Handle(340, image.ImageDefinitionHandle)
                    If image.ImageReactor IsNot Nothing Then Handle(360, image.ImageReactor.Handle)
            End Select
        End Sub
    End Class

End Namespace
