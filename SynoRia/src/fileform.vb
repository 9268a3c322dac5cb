' Declares the fields behind a Windows Forms window: a tab control with its tab pages, list boxes,
' text boxes, check boxes, buttons, two tree views, two picture boxes, a progress bar, an
' open-file dialog, five context menus with their items, five timers and six tooltips. Every
' control is declared WithEvents, so handler methods in the class attach through Handles clauses
' and follow a field if it is reassigned. A few private and public fields carry state between
' those handlers. Win32 declarations add window enumeration, reparenting and Z-order calls for
' working with windows outside this form.
Imports Microsoft.win32.Registry
Imports System
Imports System.Windows.Forms
Imports System.Threading
Imports System.Web
Imports System.Drawing, System.Drawing.Drawing2D
Imports System.Drawing.Color
Imports System.ComponentModel
Imports System.Drawing.Point
Imports System.IO, System.Net
Imports System.Management
Imports System.Web.HttpUtility
Imports CSkin
Imports WW.Cad.Base
Imports WW.Cad.Model
Imports WW.Cad.Model.Entities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fileform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as IContainer, the container that components such as Timer and ToolTip can be added
    ''' to, so that disposing this container also disposes them.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents List1 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents List2 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' ShowDialog returns a DialogResult, and FileName only holds the user's choice when that
    ''' result is OK, so callers should test the result before reading the path.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Each menu item below is its own WithEvents field so that its Click can be handled
    ''' separately, while separators raise nothing worth handling.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 打开文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开文件夹ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DWGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设为常用文档ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 刷新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 打开文件ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开文件夹ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DWGToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 从列表中删除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 添加常用文档ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 刷新ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 显示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开文件夹ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DWGToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设为常用文档ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 另存为ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关闭ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 刷新ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents 从列表中删除ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread through the message loop, so tick
    ''' handlers can touch controls directly but block the window while they run. A timer starts
    ''' disabled and needs a positive Interval.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' One ToolTip can serve many controls through SetToolTip, and each instance keeps its own
    ''' delay settings, which is one reason to keep several instances.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip3 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip4 As System.Windows.Forms.ToolTip
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip4 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 打开文件ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开文件夹ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 文件信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip5 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip6 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ContextMenuStrip5 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 打开ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开文件夹5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 删除ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 删除无效项ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 刷新ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新建组ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全部展开ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全部ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 组重命名ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 添加文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 取消所有选择ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreeView3 As System.Windows.Forms.TreeView
    Friend WithEvents DWG文件信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Value must stay between Minimum and Maximum, or assigning it throws
    ''' ArgumentOutOfRangeException, so any step count fed to it needs clamping.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Integer fields start at 0 until assigned.
    ''' </summary>
    Private intervalCount As Integer
    ''' <summary>
    ''' The public fields can be read and written from other classes at any time. Until assigned,
    ''' the Boolean is False and the String is Nothing rather than empty, so any comparison or
    ''' method call on it must allow for Nothing.
    ''' </summary>
    Public identywww As Boolean
    Public oldv As String
    Public cadrunopenfunback As Boolean
    ''' <summary>
    ''' Like oldv, this string starts as Nothing until assigned.
    ''' </summary>
    Private currentpath As String
    Private snumber As Integer

#Region "导入API"
    ''' <summary>
    ''' Raises the given top-level window to the top of the Z order and returns nonzero on success.
    ''' </summary>
    Private Declare Function BringWindowToTop Lib "user32" (ByVal hWnd As System.Int32) As Int32
    ''' <summary>
    ''' Makes hWndChild a child of hWndNewParent and returns the previous parent's handle, or zero
    ''' on failure, so a caller can save that value and restore the window later.
    ''' </summary>
    Private Declare Function SetParent Lib "user32" (ByVal hWndChild As System.Int32, ByVal hWndNewParent As System.Int32) As Int32
    ''' <summary>
    ''' Returns the parent or owner window's handle, or zero when there is none or the call fails.
    ''' </summary>
    Private Declare Function GetParent Lib "user32" (ByVal hWnd As System.Int32) As Int32
#End Region

    ''' <summary>
    ''' Matches the Win32 enumeration callback: returning True lets the enumeration continue and
    ''' returning False stops it early. lParam is whatever value the caller passed to the
    ''' enumeration call. The callback can only report continue or stop, so it must hand its results
    ''' out through shared state.
    ''' </summary>
    Public Delegate Function EnumWindowsCallback(ByVal hwnd As IntPtr, ByVal lParam As IntPtr) As Boolean
    ''' <summary>
    ''' Calls the callback once for each top-level window and returns only after the enumeration is
    ''' finished. Because it is synchronous, the delegate only has to stay reachable for the length
    ''' of the call.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll ")>
    Public Shared Function EnumWindows(ByVal callback As EnumWindowsCallback, ByVal extraData As IntPtr) As Boolean
    End Function
    ''' <summary>
    ''' Visits every descendant of hwndParent, not just its direct children, and passes lParam
    ''' through unchanged. A False return from the callback ends the walk early.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll ")>
    Public Shared Function EnumChildWindows(ByVal hwndParent As IntPtr, ByVal lpEnumFunc As EnumWindowsCallback, ByVal lParam As IntPtr) As Boolean
    End Function
End Class
