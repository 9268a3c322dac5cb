Imports WW.Cad.Drawing
Imports WW.Cad.Model
Imports WW.Cad.Model.Entities
Imports WW.Math

''' <summary>
''' The open drawing, its view, and picking in that view.
''' </summary>
Public Module MyFunction
    ''' <summary>The open drawing's view.</summary>
    Public Getcad As DxfView

    ''' <summary>The open drawing.</summary>
    Public Function getora() As DxfModel
        Return Getcad.Document
    End Function

    ''' <summary>
    ''' Opens a DXF file in a drawing view owned by the window. It becomes the open drawing, and a
    ''' left click on a text in it opens the text dialog.
    ''' </summary>
    Public Sub OpenDrawing(owner As Form, filename As String)
        Getcad = New DxfView() With {.Owner = owner, .Text = filename}
        AddHandler Getcad.EntitySelected, AddressOf OpenTextEditor
        Getcad.Show()
        Getcad.openFile(filename)
    End Sub

    ' While texts are being picked, a click picks and opens nothing.
    Private Sub OpenTextEditor(sender As Object, e As EntityEventArgs)
        If MdlGlobalVariable.SelectSimilar = 0 AndAlso TypeOf e.Entity Is MText Then
            Dim editor As New Vetextediter() With {.pickObj = e.Entity}
            editor.Show(Getcad)
        End If
    End Sub

    ''' <summary>
    ''' The user picks in the open drawing's view, which shows the prompt while it waits. A left
    ''' click on an entity returns it and sets pnt to the clicked point of the model; a right click
    ''' or Esc ends the picking and returns Nothing.
    ''' </summary>
    Public Function PickOnePntOnModel(prompt As String, ByRef pnt As Object) As Object
        Dim view As DxfView = Getcad
        Dim title As String = view.Text
        Dim picked As DxfEntity = Nothing
        Dim at As Point3D
        Dim done As Boolean
        Dim onMouseUp As MouseEventHandler = Sub(s, e)
                                                 If e.Button = MouseButtons.Left Then
                                                     picked = view.EntityAt(e.Location, at)
                                                     done = picked IsNot Nothing
                                                 ElseIf e.Button = MouseButtons.Right Then
                                                     done = True
                                                 End If
                                             End Sub
        Dim onKeyDown As KeyEventHandler = Sub(s, e) done = done OrElse e.KeyCode = Keys.Escape
        AddHandler view.MouseUp, onMouseUp
        AddHandler view.KeyDown, onKeyDown
        view.Text = prompt
        view.Update()
        Do Until done OrElse view.IsDisposed
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        RemoveHandler view.MouseUp, onMouseUp
        RemoveHandler view.KeyDown, onKeyDown
        view.Text = title
        If picked Is Nothing Then
            MdlGlobalVariable.SelectSimilarEntities(0)
        Else
            pnt = at
        End If
        Return picked
    End Function
End Module
