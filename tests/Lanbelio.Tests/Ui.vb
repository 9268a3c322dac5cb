Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: paints, clicks, and answers message boxes.
''' </summary>
Module Ui
    ''' <summary>Writes an ASCII DXF file of the code and value pairs given one after the other.</summary>
    Function WriteDxf(ParamArray pairs() As Object) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".dxf")
        Dim text As New Text.StringBuilder()
        For i = 0 To pairs.Length - 1 Step 2
            text.AppendLine(pairs(i).ToString()).AppendLine(Convert.ToString(pairs(i + 1), Globalization.CultureInfo.InvariantCulture))
        Next
        File.WriteAllText(path, text.ToString())
        Return path
    End Function

    ''' <summary>A DXF file with layers 0 and A, styles Standard and Bold, and the entities, each given by its pairs.</summary>
    Function WriteDrawing(ParamArray entities()() As Object) As String
        Dim pairs As New List(Of Object) From {0, "SECTION", 2, "TABLES", 0, "TABLE", 2, "LAYER", 0, "LAYER", 2, "0", 0, "LAYER", 2, "A",
                                               0, "ENDTAB", 0, "TABLE", 2, "STYLE", 0, "STYLE", 2, "Standard", 0, "STYLE", 2, "Bold",
                                               0, "ENDTAB", 0, "ENDSEC", 0, "SECTION", 2, "ENTITIES"}
        For Each entity In entities
            pairs.AddRange(entity)
        Next
        pairs.AddRange({0, "ENDSEC", 0, "EOF"})
        Return WriteDxf(pairs.ToArray())
    End Function

    ''' <summary>The group codes of a text of the given colour.</summary>
    Function Text(value As String, x As Double, y As Double, rgb As Integer) As Object()
        Return {0, "MTEXT", 8, "0", 10, x, 20, y, 30, 0, 40, 10, 71, 1, 420, rgb, 1, value}
    End Function

    Sub CallProtected(control As Control, name As String, e As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>What the control paints.</summary>
    Function Paint(control As Control) As Bitmap
        Dim bitmap As New Bitmap(control.ClientSize.Width, control.ClientSize.Height)
        Using g As Graphics = Graphics.FromImage(bitmap)
            CallProtected(control, "OnPaint", New PaintEventArgs(g, control.ClientRectangle))
        End Using
        Return bitmap
    End Function

    ''' <summary>The middle of the painted pixels that are mostly of the given colour, or Nothing.</summary>
    Function Find(bitmap As Bitmap, colour As Color) As Point?
        Dim sx, sy, n As Integer
        For y = 0 To bitmap.Height - 1
            For x = 0 To bitmap.Width - 1
                Dim p As Color = bitmap.GetPixel(x, y)
                If Math.Abs(CInt(p.R) - colour.R) < 60 AndAlso Math.Abs(CInt(p.G) - colour.G) < 60 AndAlso Math.Abs(CInt(p.B) - colour.B) < 60 Then
                    sx += x : sy += y : n += 1
                End If
            Next
        Next
        If n = 0 Then Return Nothing
        Return New Point(sx \ n, sy \ n)
    End Function

    Sub Click(control As Control, at As Point, Optional button As MouseButtons = MouseButtons.Left)
        CallProtected(control, "OnMouseUp", New MouseEventArgs(button, 1, at.X, at.Y, 0))
    End Sub

    ''' <summary>Runs the steps one by one from the message loop, a step on each tick until it is done.</summary>
    Function Later(ParamArray steps() As Func(Of Boolean)) As Timer
        Dim queue As New Queue(Of Func(Of Boolean))(steps)
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If queue.Count = 0 Then
                                       timer.Dispose()
                                   ElseIf queue.Peek()() Then
                                       queue.Dequeue()
                                   End If
                               End Sub
        timer.Start()
        Return timer
    End Function

    ''' <summary>A step that clicks the control.</summary>
    Function Clicking(control As Control, at As Point, Optional button As MouseButtons = MouseButtons.Left) As Func(Of Boolean)
        Return Function()
                   Click(control, at, button)
                   Return True
               End Function
    End Function

    ''' <summary>A step, done once it has closed the message box of that caption; seen gets its message.</summary>
    Function Answer(caption As String, seen As List(Of String)) As Func(Of Boolean)
        Return Function()
                   For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                       If box.Text = caption AndAlso box.GetType().Name = "MessageBoxForm" Then
                           seen.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                           box.Close()
                           Return True
                       End If
                   Next
                   Return False
               End Function
    End Function
End Module
