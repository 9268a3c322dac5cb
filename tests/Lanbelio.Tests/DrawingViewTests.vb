Imports System.IO
Imports SynoRia
Imports WW.Cad.Drawing
Imports WW.Cad.Model
Imports WW.Cad.Model.Entities

Public Class DrawingViewTests
    ' A DXF file opens fitted and painted, and a click on its text raises EntitySelected with it.
    <Fact>
    Public Sub OpensPaintsAndSelectsTheClickedText()
        ' The LINE runs from (0,0) to (100,0) on layer 0 with no colour code, and the test expects
        ' it to paint black. The red (&HFF0000) text "Room" sits at (20,60), above the line in
        ' drawing units.
        Dim file As String = WriteDrawing({0, "LINE", 8, "0", 10, 0, 20, 0, 30, 0, 11, 100, 21, 0, 31, 0}, Text("Room", 20, 60, &HFF0000))
        Using view As New DxfView() With {.ClientSize = New Size(400, 300)}
            view.Show()
            view.openFile(file)
            Dim painted As Bitmap = Paint(view)
            ' Find gives the centroid of all pixels within 60 per channel of the colour, so these
            ' points are the middles of the near-black and near-red areas.
            Dim line As Point? = Find(painted, Color.Black)
            Dim room As Point? = Find(painted, Color.Red)
            Assert.True(line.HasValue AndAlso room.HasValue)
            ' Screen y grows downward, so once the drawing is fitted to the 400 x 300 client area,
            ' the line at drawing y 0 must paint lower than the text at drawing y 60.
            Assert.True(line.Value.Y > room.Value.Y)

            ' The handler records every EntitySelected raised. The single-item assert below
            ' therefore also proves that the click at (2,2), on empty area, raises nothing.
            Dim selected As New List(Of DxfEntity)
            AddHandler view.EntitySelected, Sub(s, e) selected.Add(e.Entity)
            Click(view, room.Value)
            Click(view, New Point(2, 2))
            Assert.Equal("Room", DirectCast(Assert.Single(selected), MText).Text)
        End Using
    End Sub

    ' A file that is not DXF shows "Cannot Read Image" and leaves the open drawing as it was.
    <Fact>
    Public Sub AFileThatIsNotDxfIsRefused()
        Dim notDxf As String = Path.GetTempFileName()
        IO.File.WriteAllText(notDxf, "hello" & vbLf & "world" & vbLf)
        Using view As New DxfView()
            view.Show()
            view.openFile(WriteDrawing())
            Dim before As DxfModel = view.Document
            Dim seen As New List(Of String)
            ' The step is queued before openFile because a modal box keeps that call from
            ' returning until the timer's step closes the box and records its text.
            Later(Answer("Cannot Read Image", seen))
            view.openFile(notDxf)
            Assert.Single(seen)
            ' Assert.Same checks identity, so a refused file must not replace the model, not even
            ' with an equal one.
            Assert.Same(before, view.Document)
        End Using
    End Sub

    ' The test image drawing is written two folders up and reads back as its one image.
    <Fact>
    Public Sub CreatesTheModelWithAnImage()
        ' Images sits in root and the working folder is root/a/b, so going two folders up from the
        ' working directory reaches the folder that holds Images.
        Dim root As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, "Images"))
        Dim work As String = Directory.CreateDirectory(Path.Combine(root, "a", "b")).FullName
        Dim previous As String = Environment.CurrentDirectory
        ' The current directory belongs to the whole process, so it is restored in Finally even if
        ' the call throws.
        Environment.CurrentDirectory = work
        Try
            DxfView.CreateModelWithImage()
        Finally
            Environment.CurrentDirectory = previous
        End Try
        Using view As New DxfView()
            view.openFile(Path.Combine(root, "Images", "dxf.dxf"))
            Dim image As Image = DirectCast(Assert.Single(view.Document.ActiveLayout.Entities), Image)
            ' The image spans 200 by 125 drawing units from the origin, with U along x and V along
            ' y.
            Assert.Equal({0.0, 0.0, 200.0, 0.0, 0.0, 125.0}, {image.LowerLeftCorner.X, image.LowerLeftCorner.Y, image.UVector.X, image.UVector.Y, image.VVector.X, image.VVector.Y})
            Dim definition As ImageDefinition = view.Document.Objects.OfType(Of ImageDefinition)().Single()
            ' The image and its reactor must both point at the handle of the one definition.
            Assert.Equal(definition.Handle, image.ImageDefinitionHandle)
            Assert.Equal(definition.Handle, image.ImageReactor.ImageDefinitionHandle)
            Assert.Equal("../../Images/dxf.jpg", definition.FileName)
        End Using
    End Sub
End Class
