Imports System.Reflection
Imports SynoRia
Imports WW.Cad.Model.Entities

Public Class ProgramTests
    ' The start shows the Lanbelio window and the DXF file named on its command line.
    <Fact>
    Public Sub StartShowsTheWindowAndTheDrawingOnTheCommandLine()
        Dim file As String = WriteDrawing(Text("Room", 0, 0, &HFF0000))
        ' Getcad is cleared so that the step waits for this run's view, not one left by an earlier
        ' test.
        MyFunction.Getcad = Nothing
        Dim window As Form = Nothing
        Dim bothShown As Boolean
        ' The step returns False on each tick until Run has made the view. It then records the
        ' view's owner and whether both are visible, and closes the window so that Run returns.
        Later(Function()
                  If MyFunction.Getcad Is Nothing Then Return False
                  window = MyFunction.Getcad.Owner
                  bothShown = window.Visible AndAlso MyFunction.Getcad.Visible
                  window.Close()
                  Return True
              End Function)
        ' Run blocks in the message loop with the file as its command line, so the checks above
        ' must be made by the timer step.
        Call New Global.SynoRia.My.MyApplication().Run({file})
        Assert.IsType(Of VE_LanbeLio)(window)
        Assert.True(bothShown)
        Assert.Equal("Room", DirectCast(Assert.Single(MyFunction.Getcad.Document.ActiveLayout.Entities), MText).Text)
    End Sub

    ' Each command of the layer dialog leaves its choice and tick in the main form.
    <Fact>
    Public Sub LayerDialogStoresItsChoiceInTheMainForm()
        ' The dialogs write into the default instance of the main form, so the test reads that
        ' one.
        Dim main As VE_LanbeLio = Global.SynoRia.My.MyProject.Forms.VE_LanbeLio
        Using first As New selectonlayer(), second As New selectonlayer()
            first.Show()
            second.Show()
            ' The items at indexes 1 and 3 are "2" and "4", as the next assert shows.
            first.ListBox1.SetSelected(1, True)
            first.ListBox1.SetSelected(3, True)
            first.Button1.PerformClick()
            Assert.Equal({"2", "4"}, main.makeLayerList.Cast(Of String)())
            ' A partial choice leaves Ischecked False, unlike the select-all below.
            Assert.False(main.Ischecked)

            ' The second dialog fills its selection from makeLayerList and ticks its box, leaving
            ' the list unchanged.
            second.从图中识取ToolStripMenuItem.PerformClick()
            Assert.Equal({"2", "4"}, second.ListBox1.SelectedItems.Cast(Of String)())
            Assert.Equal({"2", "4"}, main.makeLayerList.Cast(Of String)())
            Assert.True(second.CheckBox1.Checked)

            first.全选ToolStripMenuItem1.PerformClick()
            ' 11 is every item of the list; select-all copies them all into makeLayerList.
            Assert.Equal(11, first.ListBox1.SelectedItems.Count)
            Assert.Equal(11, main.makeLayerList.Count)
            Assert.True(first.CheckBox1.Checked)

            first.清除选择ToolStripMenuItem1.PerformClick()
            Assert.Empty(first.ListBox1.SelectedItems)
            Assert.Empty(main.makeLayerList)
            Assert.False(first.CheckBox1.Checked)
        End Using
    End Sub

    ' The window has no caption, records the clicked drawing, clears the control key flag and closes in Normal state.
    <Fact>
    Public Sub WindowRecordsTheDrawingAndClosesNormal()
        Dim window As New VE_LanbeLio()
        window.Show()
        ' CreateParams is protected on Form, so it is read by reflection.
        Dim params As CreateParams = GetType(Form).GetProperty("CreateParams", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(window)
        ' No WS_CAPTION bit may be set, and the low byte of the extended style must be zero.
        Assert.Equal((0L, 0), (params.Style And VE_LanbeLio.WS_CAPTION, params.ExStyle And &HFF))
        ' The clicked drawing is taken from the sender's Name, so a bare Button with that name is
        ' enough.
        window.setnowdwg(New Button() With {.Name = "plan.dwg"}, EventArgs.Empty)
        Assert.Equal("plan.dwg", window.nowclickdwgnm)
        MdlGlobalVariable.iscontrolkeydown = True
        window.GetText(window, EventArgs.Empty)
        Assert.False(MdlGlobalVariable.iscontrolkeydown)

        ' The state is read in FormClosed, so the form must go from Maximized back to Normal while
        ' closing.
        window.WindowState = FormWindowState.Maximized
        Dim closedIn As FormWindowState
        AddHandler window.FormClosed, Sub() closedIn = window.WindowState
        window.Close()
        Assert.Equal(FormWindowState.Normal, closedIn)
    End Sub
End Class
