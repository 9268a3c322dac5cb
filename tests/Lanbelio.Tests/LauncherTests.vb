Imports System.Diagnostics
Imports System.IO
Imports ralneto

Public Class LauncherTests
    ' A running Lanbelioapp is counted whatever the case and with or without ".exe", and killed.
    <Fact>
    Public Sub CountsAndKillsARunningLanbelioapp()
        ' A unique temp folder holds a copy of /bin/sleep named Lanbelioapp, so a process of that
        ' name can be started; this needs a system that has /bin/sleep.
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        File.Copy("/bin/sleep", Path.Combine(folder, "Lanbelioapp"))
        Using splash As New LanbelioStart()
            ' Counting before the start keeps the asserts true even if processes of that name
            ' already run.
            Dim before As Integer = splash.ProcessOnN("Lanbelioapp")
            Dim running As Process = Process.Start(Path.Combine(folder, "Lanbelioapp"), "60")
            Assert.Equal(before + 1, splash.ProcessOnN("Lanbelioapp"))
            ' The lower-case name with ".EXE" must count the same process.
            Assert.Equal(before + 1, splash.ProcessOnN("lanbelioapp.EXE"))
            splash.KillProcess("Lanbelioapp")
            ' Sleep was given 60 seconds, so this returns True only if KillProcess ended the
            ' process.
            Assert.True(running.WaitForExit(5000))
            Assert.Equal(0, splash.ProcessOnN("Lanbelioapp.exe"))
        End Using
    End Sub

    ' The splash starts Lanbelioapp.exe from the program's folder and closes.
    <Fact>
    Public Sub LoadStartsLanbelioappBesideIt()
        Dim program As String = Path.Combine(Application.StartupPath, "Lanbelioapp.exe")
        Dim started As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        File.WriteAllText(program, "#!/bin/sh" & vbLf & "touch '" & started & "'" & vbLf)
        ' The script must be made executable before the splash can run it.
        Process.Start("chmod", "+x """ & program & """").WaitForExit()
        Try
            Dim splash As New LanbelioStart()
            splash.Show()
            ' Show itself must start the program and dispose the splash, since this is checked
            ' right after.
            Assert.True(splash.IsDisposed)
            Dim waited As Integer = 0
            ' The script runs apart from the test, so its marker file is polled every 50 ms for
            ' about five seconds.
            Do Until File.Exists(started) OrElse waited > 5000
                Threading.Thread.Sleep(50)
                waited += 50
            Loop
            Assert.True(File.Exists(started))
        Finally
            File.Delete(program)
        End Try
    End Sub

    ' A double click closes the splash.
    <Fact>
    Public Sub DoubleClickClosesTheSplash()
        Dim splash As New LanbelioStart()
        ' CreateControl gives the form a handle without showing it.
        splash.CreateControl()
        CallProtected(splash, "OnDoubleClick", EventArgs.Empty)
        Assert.True(splash.IsDisposed)
    End Sub
End Class
