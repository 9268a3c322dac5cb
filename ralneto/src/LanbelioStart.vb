Public Class LanbelioStart
    Private Sub LanbelioStart_DoubleClick(sender As Object, e As System.EventArgs) Handles Me.DoubleClick
        Me.Close()
    End Sub

    Private Sub LanbelioStart_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If ProcessOnN("Lanbelioapp") > 0 Then
            KillProcess("Lanbelioapp")
        End If

        ' NormalFocus shows the window with focus; the path uses the helper's folder, so both
        ' executables must sit together.
        Shell(System.Windows.Forms.Application.StartupPath & "\Lanbelioapp.exe", AppWinStyle.NormalFocus)
        ' Closing the main form ends the helper.
        Me.Close()
    End Sub

    ''' <summary>
    ''' 进程文件(存在情形)
    ''' </summary>
    ''' <param name="ProcessName">进程名称</param>
    Function ProcessOnN(ByVal ProcessName As String) As Integer
        Dim CTemp As String
        ' Process names are matched without the extension, so ".exe" is dropped first.
        CTemp = ProcessName.ToUpper().Replace(".EXE", "").Trim()
        Return (System.Diagnostics.Process.GetProcessesByName(CTemp).Length)
    End Function

    ''' <summary>
    ''' 杀死进程
    ''' </summary>
    ''' <param name="comObjProcessName">进程名称</param>
    Sub KillProcess(ByVal comObjProcessName As String)
        For Each p As System.Diagnostics.Process In System.Diagnostics.Process.GetProcessesByName(comObjProcessName)
            p.Kill()
        Next
    End Sub

End Class
