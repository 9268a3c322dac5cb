Imports SynoRia
Imports WW.Cad.Model.Entities

Public Class TextDialogTests
    ' Each colour choice shows its colour and code; the choices without a code keep the last one.
    <Fact>
    Public Sub ColourChoicesShowTheirColourAndCode()
        Using editor As New Vetextediter()
            ' The order matters: the four last choices expect "gray" only because "8灰" comes right
            ' before them and leaves its code.
            For Each choice In {("白色", Color.White, "white"), ("黑色", Color.Black, "black"), ("同线宽颜色", Color.FromArgb(218, 174, 61), "byline"),
                                ("1红", Color.Red, "cyc1"), ("2黄", Color.Yellow, "cyc2"), ("3绿", Color.Lime, "cyc3"), ("4青", Color.Aqua, "cyc4"),
                                ("5蓝", Color.Blue, "cyc5"), ("6紫", Color.Fuchsia, "cyc6"), ("8灰", Color.Gray, "gray"),
                                ("默认", Global1.bycolor, "gray"), ("同线型", Color.FromArgb(200, 200, 200), "gray"), ("7色", Color.FromArgb(246, 205, 205), "gray")}
                ' Setting SelectedItem raises the selection change that updates TextBox2.
                editor.ComboBox1.SelectedItem = choice.Item1
                ' Colours are compared by ToArgb because Color equality also compares names, so
                ' Color.Red and an equal FromArgb value would differ.
                Assert.Equal((choice.Item1, choice.Item2.ToArgb(), choice.Item3), (choice.Item1, editor.TextBox2.BackColor.ToArgb(), editor.TextBox2.Text))
            Next
        End Using
    End Sub

    ' A vertical choice resets the horizontal one; getswf names only two titles.
    <Fact>
    Public Sub VerticalChoiceResetsHorizontalAndTitlesName()
        Using editor As New Vetextediter()
            ' ComboBox3 is set to index 2 first, so its reset to 0 can be seen.
            editor.ComboBox3.SelectedIndex = 2
            editor.ComboBox2.SelectedIndex = 1
            Assert.Equal(0, editor.ComboBox3.SelectedIndex)
            For Each title In {"轴标编号", "房间面积"}
                editor.Text = title
                ' getswf returns the caption for these two titles and Nothing for the others.
                Assert.Equal(title, editor.getswf())
            Next
            For Each title In {"普通内文分割", "文字设置"}
                editor.Text = title
                Assert.Null(editor.getswf())
            Next
        End Using
    End Sub

    ' "设置选中" gives the picked text the chosen style and aligns it; a pair that names no alignment is refused.
    <Fact>
    Public Sub SetSelectedAlignsThePickedText()
        ' The text is on layer A with style Bold and height 10, and OpenDrawing leaves its view in
        ' Getcad.
        MyFunction.OpenDrawing(Nothing, WriteDrawing({0, "MTEXT", 8, "A", 10, 0, 20, 0, 30, 0, 40, 10, 7, "Bold", 1, "Room"}))
        Dim room As MText = MyFunction.Getcad.Document.ActiveLayout.Entities.OfType(Of MText)().Single()
        Using editor As New Vetextediter() With {.pickObj = room}
            editor.Show()
            ' "下" with "右" names AttachmentPoint.下右, and ComboBox4 picks the style by name, so
            ' Bold becomes Standard.
            editor.ComboBox2.Text = "下"
            editor.ComboBox3.Text = "右"
            editor.ComboBox4.Text = "Standard"
            editor.Button3.PerformClick()
            Assert.Equal("Standard", room.TextStyle.Name)
            Assert.Equal(AttachmentPoint.下右, room.AttachmentPoint)

            ' "下" twice names no alignment; the refusal comes in a box with an empty caption,
            ' which the step closes.
            editor.ComboBox3.Text = "下"
            Dim seen As New List(Of String)
            Later(Answer("", seen))
            editor.Button3.PerformClick()
            Assert.Equal({"命令被取消"}, seen)
            Assert.Equal(AttachmentPoint.下右, room.AttachmentPoint)
        End Using
        ' The view is closed so that the next test opens its own.
        MyFunction.Getcad.Close()
    End Sub

    ' The texts picked in the view take the source's properties, and the selection is cleared;
    ' with no source, picking changes nothing.
    <Fact>
    Public Sub SetAllCopiesTheSourceToThePickedTexts()
        ' The source is on layer A at (0,100), with height 14, rotation 30, attachment 5, style
        ' Bold, red colour and line weight 50. One (green) and Two (blue) come from the Text
        ' helper with attachment 1 and height 10.
        MyFunction.OpenDrawing(Nothing, WriteDrawing(
            {0, "MTEXT", 8, "A", 10, 0, 20, 100, 30, 0, 40, 14, 50, 30, 71, 5, 7, "Bold", 420, &HFF0000, 370, 50, 1, "Source"},
            Text("One", 0, 0, &HFF00), Text("Two", 120, 0, &HFF)))
        Dim view As DxfView = MyFunction.Getcad
        Dim texts As List(Of MText) = view.Document.ActiveLayout.Entities.OfType(Of MText)().ToList()
        Dim painted As Bitmap = Paint(view)
        ' Each text is located for clicking by its colour, &HFF00 and &HFF.
        Dim one As Point = Find(painted, Color.Lime).Value, two As Point = Find(painted, Color.Blue).Value
        ' copyentity is cleared so that no source left by another test is used.
        Global1.copyentity = Nothing
        Using editor As New Vetextediter() With {.pickObj = texts(0)}
            editor.Show()
            ' One is clicked twice and must still end with the source's values; the right click
            ' ends the picking.
            Later(Clicking(view, one), Clicking(view, two), Clicking(view, one), Clicking(view, Point.Empty, MouseButtons.Right))
            ' PerformClick waits while the view is picked, and the queued steps run from the
            ' message loop meanwhile.
            editor.Button1.PerformClick()
            For Each picked In texts.Skip(1)
                ' The expected 14, 30 and 中中 come from the source's codes 40, 50 and 71 (5),
                ' replacing the targets' 10, 0 and 1.
                Assert.Equal((texts(0).Layer, texts(0).LineWeight, texts(0).Color, texts(0).TextStyle, 14.0, 30.0, AttachmentPoint.中中),
                             (picked.Layer, picked.LineWeight, picked.Color, picked.TextStyle, picked.Height, picked.Rotation, picked.AttachmentPoint))
            Next
            Assert.Empty(view.Document.Selection)
            Assert.Equal(0, MdlGlobalVariable.SelectSimilar)

            editor.pickObj = Nothing
            ' A height of 3 differs from both the source's 14 and the original 10, so any copy
            ' would show.
            texts(1).Height = 3
            Later(Clicking(view, one), Clicking(view, Point.Empty, MouseButtons.Right))
            editor.Button1.PerformClick()
            ' With no pickObj the clicks still happen, but the text keeps height 3.
            Assert.Equal(3.0, texts(1).Height)
        End Using
        view.Close()
    End Sub
End Class
