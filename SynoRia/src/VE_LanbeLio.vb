' A borderless Windows Forms window that strips its own title bar at creation, sets its window
' state back to Normal as it closes, and records the name of whichever control raised setnowdwg.
' It also declares user32 window functions, Win32 device-change codes and a resize-direction enum
' for the rest of the class. Most of its Function members are empty, and three of them return True
' without checking anything.
Imports System.Windows.Forms
Imports System.drawing.Drawing2D

Imports System.Runtime.InteropServices

Public Class VE_LanbeLio
    ''' <summary>
    ''' ResizeDirection numbers the edges clockwise from Left = 1 to BottomLeft = 8, and None = 0
    ''' means no resize.
    ''' </summary>
    Public Property resizeDir As ResizeDirection
    ''' <summary>
    ''' WM_DEVICECHANGE is the Win32 device-change message, and the DBT_ constants are the event
    ''' codes it carries in wParam.
    ''' </summary>
    Public Const WM_DEVICECHANGE As Integer = &H219
    Public Const DBT_DEVICEARRIVAL As Integer = &H8000
    Public Const DBT_CONFIGCHANGECANCELED As Integer = &H19
    Public Const DBT_CONFIGCHANGED As Integer = &H18
    Public Const DBT_CUSTOMEVENT As Integer = &H8006
    Public Const DBT_DEVICEQUERYREMOVE As Integer = &H8001
    Public Const DBT_DEVICEQUERYREMOVEFAILED As Integer = &H8002
    Public Const DBT_DEVICEREMOVECOMPLETE As Integer = &H8004
    Public Const DBT_DEVICEREMOVEPENDING As Integer = &H8003
    Public Const DBT_DEVICETYPESPECIFIC As Integer = &H8005
    Public Const DBT_DEVNODES_CHANGED As Integer = &H7
    Public Const DBT_QUERYCHANGECONFIG As Integer = &H17
    ''' <summary>
    ''' The trailing &amp; makes the literal a Long, so the constant holds 65535 rather than a
    ''' sign-extended negative value.
    ''' </summary>
    Public Const DBT_USERDEFINED As Integer = &HFFFF&
    Public L As Integer
    Dim nl As Integer
    Dim t As Integer
    Dim r As Integer
    Dim b As Integer
    Dim rrec As RECT
    Dim irec As RECT
    Public barh As Double
    Dim a As Integer
    Public nowclickdwgnm As String
    Public mouselefttrue As Boolean
    Dim clickCount As Integer
    Dim cadApp As Object
    Dim excelApp As Object
    Dim wpsApp As Object
    Dim lastIndex As Integer
    ''' <summary>
    ''' The field order left, top, right, bottom must match the Win32 RECT layout, because
    ''' GetWindowRect fills this structure ByRef by position.
    ''' </summary>
    Private Structure RECT
        Public left As Integer
        Public top As Integer
        Public right As Integer
        Public bottom As Integer
    End Structure
    Public Enum ResizeDirection As Integer
        None = 0
        Left = 1
        TopLeft = 2
        Top = 3
        TopRight = 4
        Right = 5
        BottomRight = 6
        Bottom = 7
        BottomLeft = 8
    End Enum
    Private Declare Function SetParent Lib "user32" Alias "SetParent" (ByVal hWndChild As Integer, ByVal hWndNewParent As IntPtr) As Integer
    Private Declare Function GetParent Lib "user32" Alias "GetParent" (ByVal hWnd As Integer) As Integer
    Private Declare Function GetWindowRect Lib "user32" Alias "GetWindowRect" (ByVal hWnd As Integer, ByRef lpRect As RECT) As Integer
    Private Declare Function SetWindowPos Lib "user32" Alias "SetWindowPos" (ByVal hWnd As Integer, ByVal hWndInsertAfter As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As Integer) As Integer
    ''' <summary>
    ''' ReleaseCapture and SendMessage are Shared, so they can be called without a form instance.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="ReleaseCapture")>
    Public Shared Function ReleaseCapture() As Boolean
    End Function
    <DllImport("user32.dll", EntryPoint:="SendMessage")>
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function
    Private Declare Function LoadImage Lib "user32" Alias "LoadImageA" (ByVal hInst As Integer, ByVal lpszName As String, ByVal uType As Integer, ByVal cxDesired As Integer, ByVal cyDesired As Integer, ByVal fuLoad As Integer) As Integer
    Private Declare Function SendMessageA Lib "user32" (ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Object) As Integer
    Public Const GWL_STYLE As Integer = -16
    ''' <summary>
    ''' The L suffix makes WS_CAPTION a Long, so the And Not in CreateParams is evaluated as Long
    ''' and then narrowed back into the Integer Style.
    ''' </summary>
    Public Const WS_CAPTION As Long = &HC0000L
    Public checkactive As Boolean
    Public winstadb As FormWindowState
    Public minnol As Boolean
    ' The layers and the tick that the layer dialog stores
    Public makeLayerList As ListBox.SelectedObjectCollection
    Public Ischecked As Boolean
    ''' <summary>
    ''' Window styles are read when the handle is created, so clearing the WS_CAPTION bits here
    ''' removes the title bar. Changing this after the handle exists would need the handle to be
    ''' recreated.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get

            Dim cp As CreateParams = MyBase.CreateParams
            cp.Style = cp.Style And Not WS_CAPTION
            Return cp

        End Get
    End Property
    Public Sub SetIcon()

    End Sub
    Private Sub VE_LanbeLio_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The form is set back to Normal before it closes, so a maximized or minimized window is
        ' not left in that state when closing. The close itself goes ahead.
        Me.WindowState = FormWindowState.Normal

    End Sub


    ''' <summary>
    ''' Functions declared without As return Object, and an empty body returns Nothing.
    ''' </summary>
    Public Function realesecad()


    End Function
    Public Function realeseexcel()


    End Function
    Private Sub VE_LanbeLio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Public Function _DAcadDocumentEvents_BeginCloseEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    End Function
    Public Function dbwincad()


    End Function
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Public Function fileopen(ByVal vv)

    End Function

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 显示ExcelToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 显示CADToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Public Function caddocfresh()

    End Function
    Public Sub GetText(sender As Object, e As EventArgs)
        ' Any event wired to GetText clears the iscontrolkeydown flag.
        iscontrolkeydown = False

    End Sub
    Sub setnowdwg(sender As System.Object, e As System.EventArgs)
        ' sender.name is late-bound, so this works for any sender that has a Name member. It
        ' throws a MissingMemberException at run time when the sender has no such member.
        nowclickdwgnm = sender.name

    End Sub


    Public Function addoffenini(s As String)


    End Function

    ''' <summary>
    ''' Returns True unconditionally, so every caller takes its affirmative branch.
    ''' </summary>
    Public Function dwgfryesno() As Boolean
        Return True
    End Function

    Public Function freshefwin()

    End Function

    Public Function iniveconpos()

    End Function

    Public Function setdwgposfun()

    End Function

    Public Function setexcelposfun()

    End Function

    Public Function dbwinfun()

    End Function

    ''' <summary>
    ''' Returns True without creating anything, so callers always see success.
    ''' </summary>
    Public Function createxcel() As Boolean
        Return True
    End Function

    Public Function dbwinfunwps()

    End Function

    ''' <summary>
    ''' Same as createxcel: True is returned unconditionally.
    ''' </summary>
    Public Function creatwps() As Boolean
        Return True
    End Function


End Class
