' Drives a WinForms dialog that edits text entities (MText) of a WW.Cad drawing, working through
' late-bound Object references. pickObj holds the entity to edit, and nothing in this class
' assigns it. Button3 either applies the chosen text style and attachment point straight to that
' MText or, when pickObj is not an MText, runs the interactive pick loop in selectsss instead.
' That loop, which Button1 also runs, lets the user click MText entities one by one. It then
' copies layer, line weight, colour, text style and, for an MText source, height, rotation and
' attachment point onto them, taking these from Global1.copyentity or pickObj. The colour combo
' only previews its choice in TextBox2.
Imports SynoRia.Global1
Imports SynoRia.MyFunction
Imports SynoRia.stringfunction
Imports WW.Cad.Drawing
Imports WW.Cad.Model
Imports WW.Cad.Model.Entities
Imports WW.Cad.Model.Tables
Imports WW.Math

Public Class Vetextediter

    ''' <summary>
    ''' Declared as Object, so members such as TextStyle and AttachmentPoint are resolved at run
    ''' time, and a member the object lacks fails only when that line is reached.
    ''' </summary>
    Public pickObj As Object
    Public pickPnt As Object
    Public oldv As Object
    Public metitle As String

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Any change of the first alignment part resets the second part to its first entry, so
        ' Button3_Click never joins a new first part with a second part left over from an earlier
        ' choice.
        ComboBox3.SelectedIndex = 0

    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox2.Visible = True
        ' Every entry sets the background colour, but the default, fourth and sixth entries leave
        ' TextBox2.Text untouched, so it can still show the name from an earlier choice.
        Select Case ComboBox1.SelectedItem
            Case "默认"
                TextBox2.BackColor = Global1.bycolor
            Case "白色"
                TextBox2.BackColor = Color.White
                TextBox2.Text = "white"
            Case "黑色"
                TextBox2.BackColor = Color.Black
                TextBox2.Text = "black"
            Case "同线型"
                TextBox2.BackColor = Color.FromArgb(200, 200, 200)
            Case "同线宽颜色"
                TextBox2.BackColor = Color.FromArgb(218, 174, 61)
                TextBox2.Text = "byline"
            Case "7色"
                TextBox2.BackColor = Color.FromArgb(246, 205, 205)
            Case "1红"
                TextBox2.BackColor = Color.Red
                TextBox2.Text = "cyc1"
            Case "2黄"
                TextBox2.BackColor = Color.Yellow
                TextBox2.Text = "cyc2"
            Case "3绿"
                TextBox2.BackColor = Color.Lime
                TextBox2.Text = "cyc3"
            Case "4青"
                TextBox2.BackColor = Color.Aqua
                TextBox2.Text = "cyc4"
            Case "5蓝"
                TextBox2.BackColor = Color.Blue
                TextBox2.Text = "cyc5"
            Case "6紫"
                TextBox2.BackColor = Color.Fuchsia
                TextBox2.Text = "cyc6"
            Case "8灰"
                TextBox2.BackColor = Color.Gray
                TextBox2.Text = "gray"
        End Select
    End Sub
    '设置单行内文,１是所有，０是选中
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If TypeOf (pickObj) Is MText Then
            '复杂内文
            Dim picked = pickObj
            ' Suspending updates lets the style and the attachment point change together, with a
            ' single redraw in ResumeAndUpdate.
            picked.SuspendUpdate()
            Dim textstyle = getora.Parent.TextStyles.IndexOf(Me.ComboBox4.Text)

            ' IndexOf gives -1 when the name in ComboBox4 is not in the owning document's style
            ' table, and TextStyle is then set to Nothing instead of indexing out of range.
            picked.TextStyle = If(textstyle < 0, Nothing, getora.Parent.TextStyles(textstyle))
            ' While SkinButton19 shows that label, the attachment point is left as it is.
            If SkinButton19.Text <> "文字对齐：下+中" Then
                Try
                    ' The enum member is found by a name formed by joining the two combo texts; a
                    ' name matching no member throws, the message box reports the cancel, and the
                    ' old attachment point stays.
                    picked.AttachmentPoint = [Enum].Parse(picked.AttachmentPoint.GetType(), ComboBox2.Text & ComboBox3.Text)
                Catch
                    MessageBox.Show("命令被取消")
                End Try
            End If
            picked.ResumeAndUpdate()
        Else
            ' With no MText in pickObj, the pick loop runs instead, and the form is made visible
            ' again afterwards.
            Me.selectsss(sender, e)
            Me.Visible = True
        End If


    End Sub
    Private Sub selectsss(sender As Object, e As EventArgs) Handles Button1.Click
        MdlGlobalVariable.SelectSimilarEntities(1)
        Dim i As Integer = 0
        Dim addList As New List(Of Object)
        Dim minusList As New List(Of Object)
        Do
            Dim pickresult As Object
            Dim pickPnt2 As Object
            ' Each pass picks one entity; a Nothing result ends the loop, and entities that are
            ' not MText are ignored.
            pickresult = MyFunction.PickOnePntOnModel("请选择", pickPnt2)
            If pickresult Is Nothing Then
                Exit Do
            Else
                If TypeOf (pickresult) Is MText Then
                    ' Picking an MText already in addList turns its highlight off and records it
                    ' in minusList, while it also stays in addList.
                    If addList.Contains(pickresult) = False Then
                        pickresult.selected = True
                        addList.Add(pickresult)
                    Else
                        pickresult.selected = False
                        minusList.Add(pickresult)
                    End If
                End If
            End If
            i = i + 1
        Loop
        ' Clears the highlight on whatever is still selected; any exception here is swallowed, so
        ' the copy step still runs.
        Try
            For Each vv In Getcad.Document.Selection
                vv.selected = False
            Next
        Catch
        End Try
        If addList.Count < 1 And minusList.Count < 1 Then Exit Sub
        Dim source As Object
        ' The copy source is the global copied entity when one exists, otherwise pickObj; with
        ' neither, no entity is changed.
        If Global1.copyentity IsNot Nothing Then
            source = Global1.copyentity
        Else
            source = pickObj
        End If
        Dim sourceTitle As String
        If source Is Nothing Then Exit Sub
        If TypeOf (source) Is MText Then
            sourceTitle = "单行文字"
        Else
            sourceTitle = "内文单行"
        End If
        For Each vv In addList
            ' The source layer is assigned only when the layer table already holds it; otherwise
            ' the target's own layer is added to the table and the target keeps it.
            If getora.Layers.Contains(source.Layer) = False Then
                getora.Layers.Add(vv.layer)
            Else
                vv.layer = source.Layer
            End If
            vv.LineWeight = source.LineWeight
            vv.Color = source.Color
            vv.TextStyle = source.TextStyle
            ' Only an MText source passes on height, rotation and attachment point; any other
            ' source passes on layer, line weight, colour and style alone.
            If TypeOf (source) Is MText Then
                vv.Height = source.Height
                vv.Rotation = source.Rotation
                vv.AttachmentPoint = source.AttachmentPoint
            End If
            ' Redraws once per entity, so picking three entities causes three updates.
            Getcad.Update()
        Next
        For Each vv In minusList
            vv.selected = False
            Getcad.Update()
        Next
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs)


    End Sub
    '分解阵列复杂内文
    Public Function getswf() As String
        ' Maps the dialog title to a mode string: the two titles tested next return the title
        ' itself, and every other title, including the one tested here, returns Nothing.
        If Me.Text = "普通内文分割" Then
            Return Nothing
        ElseIf Me.Text = "轴标编号" Then
            Return Me.Text
        ElseIf Me.Text = "房间面积" Then
            Return Me.Text
        Else
            Return Nothing
        End If
    End Function
    '赋值非阵列
    Public Function alignone()

    End Function
    Public Function aligntwo()

    End Function
    Public Function initfh()
        Dim tarray = Split(Me.SkinButton18.Text, "*")
    End Function
    Private Sub SkinTabPage7_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub RadioButton11_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub RadioButton12_CheckedChanged(sender As Object, e As EventArgs)


    End Sub

    Private Sub TextBox29_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox34_TextChanged(sender As Object, e As EventArgs)
    End Sub



    Private Sub Button29_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SkinButton1_Click(sender As Object, e As EventArgs)

    End Sub



    Public Function funset(v As String)

    End Function


End Class
