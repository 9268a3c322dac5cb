' Lets the user choose layers from ListBox1 and hands the choice to VE_LanbeLio through
' makeLayerList and Ischecked. Menu handlers rebuild the selection from the stored list, from all
' items, or from nothing.
Imports WW.Cad.Model.Entities
Imports WW.Cad.Model
Imports wwcad = WW.Cad.Model
Imports System.Windows.Forms.ListBox

Public Class selectonlayer

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Button1 commits the current list selection and check box state to the shared fields.
        VE_LanbeLio.makeLayerList = Me.ListBox1.SelectedItems()
        VE_LanbeLio.Ischecked = Me.CheckBox1.Checked
    End Sub
    Private Sub fromselect(sender As Object, e As EventArgs) Handles 从图中识取ToolStripMenuItem.Click
        ' Adding to a collection built on ListBox1 selects that item in the list box, so the
        ' stored layers show as selected again.
        Dim mylist As New ListBox.SelectedObjectCollection(Me.ListBox1)
        For Each obj In VE_LanbeLio.makeLayerList
            mylist.Add(obj)
        Next
        VE_LanbeLio.makeLayerList = mylist
        Me.CheckBox1.Checked = True
    End Sub
    Private Sub selectall(sender As Object, e As EventArgs) Handles 全选ToolStripMenuItem1.Click
        Dim mylist As New ListBox.SelectedObjectCollection(Me.ListBox1)
        For i = 0 To Me.ListBox1.Items.Count - 1
            mylist.Add(Me.ListBox1.Items(i))
        Next
        VE_LanbeLio.makeLayerList = mylist
        Me.CheckBox1.Checked = True
    End Sub
    Private Sub clearselect(sender As Object, e As EventArgs) Handles 清除选择ToolStripMenuItem1.Click
        ' Clearing first leaves the new collection empty, so an empty layer list is stored.
        Me.ListBox1.ClearSelected()
        Dim mylist As New ListBox.SelectedObjectCollection(Me.ListBox1)
        VE_LanbeLio.makeLayerList = mylist
        Me.CheckBox1.Checked = False
    End Sub
End Class
