Imports System.IO
Imports SynoRia
Imports WW.Cad.Drawing
Imports WW.Cad.Model
Imports WW.Cad.Model.Entities
Imports WW.Cad.Model.Tables

Public Class DrawingViewTests
    ' J4: a DXF file opens fitted and painted, and a click on its text raises EntitySelected with it.
    <Fact>
    Public Sub OpensPaintsAndSelectsTheClickedText()
        Dim file As String = WriteDrawing({0, "LINE", 8, "0", 10, 0, 20, 0, 30, 0, 11, 100, 21, 0, 31, 0}, Text("Room", 20, 60, &HFF0000))
        Using view As New DxfView() With {.ClientSize = New Size(400, 300)}
            view.Show()
            view.openFile(file)
            Dim painted As Bitmap = Paint(view)
            Dim line As Point? = Find(painted, Color.Black)
            Dim room As Point? = Find(painted, Color.Red)
            Assert.True(line.HasValue AndAlso room.HasValue)
            Assert.True(line.Value.Y > room.Value.Y)

            Dim selected As New List(Of DxfEntity)
            AddHandler view.EntitySelected, Sub(s, e) selected.Add(e.Entity)
            Click(view, room.Value)
            Click(view, New Point(2, 2))
            Assert.Equal("Room", DirectCast(Assert.Single(selected), MText).Text)
        End Using
    End Sub

    ' J4: a file that is not DXF shows "Cannot Read Image" and leaves the open drawing as it was.
    <Fact>
    Public Sub AFileThatIsNotDxfIsRefused()
        Dim notDxf As String = Path.GetTempFileName()
        IO.File.WriteAllText(notDxf, "hello" & vbLf & "world" & vbLf)
        Using view As New DxfView()
            view.Show()
            view.openFile(WriteDrawing())
            Dim before As DxfModel = view.Document
            Dim seen As New List(Of String)
            Later(Answer("Cannot Read Image", seen))
            view.openFile(notDxf)
            Assert.Single(seen)
            Assert.Same(before, view.Document)
        End Using
    End Sub

    ' J4, J5: what the view reads from a DXF file, tables, line, text and image, saves and reads back the same.
    <Fact>
    Public Sub DrawingsReadSaveAndReadBackTheSame()
        Dim file As String = WriteDrawing({0, "LINE", 8, "A", 370, 25, 10, 1, 20, 2, 30, 3, 11, 4, 21, 5, 31, 6},
                                          {0, "MTEXT", 8, "A", 10, 7, 20, 8, 30, 0, 40, 2.5, 50, 45, 71, 9, 7, "Bold", 420, &H102030, 3, "Ro", 1, "om"},
                                          {0, "IMAGE", 10, 0, 20, 0, 30, 0, 11, 20, 21, 0, 31, 0, 12, 0, 22, 10, 32, 0, 340, "1F", 360, "2F"},
                                          {0, "ENDSEC", 0, "SECTION", 2, "OBJECTS", 0, "IMAGEDEF", 5, "1F", 1, "a.jpg", 0, "IMAGEDEF_REACTOR", 5, "2F", 330, "1F"})
        Dim saved As String = Path.GetTempFileName()
        Using view As New DxfView()
            view.openFile(file)
            DxfModel.Save(saved, view.Document)
            view.openFile(saved)
            Dim model As DxfModel = view.Document
            Assert.Equal({"0", "A"}, model.Layers.Select(Function(l) l.Name))
            Assert.Equal(4, model.Layers.Cast(Of DxfTableRecord)().Concat(model.TextStyles).Select(Function(r) r.Handle).Distinct().Count())
            Assert.Equal({"Standard", "Bold"}, model.TextStyles.Select(Function(s) s.Name))
            Dim line As Line = model.ActiveLayout.Entities.OfType(Of Line)().Single()
            Assert.Equal(("A", 25S, 1.0, 2.0, 3.0, 4.0, 5.0, 6.0), (line.Layer.Name, line.LineWeight, line.Start.X, line.Start.Y, line.Start.Z, line.End.X, line.End.Y, line.End.Z))
            Dim room As MText = model.ActiveLayout.Entities.OfType(Of MText)().Single()
            Assert.Equal(("Room", 7.0, 8.0, 2.5, 45.0, AttachmentPoint.下右, "Bold", Color.FromArgb(&H10, &H20, &H30).ToArgb()),
                         (room.Text, room.InsertionPoint.X, room.InsertionPoint.Y, room.Height, room.Rotation, room.AttachmentPoint, room.TextStyle.Name, room.Color.ToArgb()))
            Dim image As Image = model.ActiveLayout.Entities.OfType(Of Image)().Single()
            Assert.Equal((20.0, 10.0, "a.jpg"), (image.UVector.X, image.VVector.Y, model.Objects.OfType(Of ImageDefinition)().Single(Function(d) d.Handle = image.ImageReactor.ImageDefinitionHandle).FileName))
        End Using
    End Sub

    ' J5: the test image drawing is written two folders up and reads back as its one image.
    <Fact>
    Public Sub CreatesTheModelWithAnImage()
        Dim root As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, "Images"))
        Dim work As String = Directory.CreateDirectory(Path.Combine(root, "a", "b")).FullName
        Dim previous As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = work
        Try
            DxfView.CreateModelWithImage()
        Finally
            Environment.CurrentDirectory = previous
        End Try
        Using view As New DxfView()
            view.openFile(Path.Combine(root, "Images", "dxf.dxf"))
            Dim image As Image = DirectCast(Assert.Single(view.Document.ActiveLayout.Entities), Image)
            Assert.Equal({0.0, 0.0, 200.0, 0.0, 0.0, 125.0}, {image.LowerLeftCorner.X, image.LowerLeftCorner.Y, image.UVector.X, image.UVector.Y, image.VVector.X, image.VVector.Y})
            Dim definition As ImageDefinition = view.Document.Objects.OfType(Of ImageDefinition)().Single()
            Assert.Equal(definition.Handle, image.ImageDefinitionHandle)
            Assert.Equal(definition.Handle, image.ImageReactor.ImageDefinitionHandle)
            Assert.Equal("../../Images/dxf.jpg", definition.FileName)
        End Using
    End Sub
End Class
