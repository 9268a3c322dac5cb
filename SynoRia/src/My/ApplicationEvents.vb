Namespace My

    Partial Friend Class MyApplication

        ' A DXF file named on the command line opens in a drawing view owned by the Lanbelio window,
        ' once that window shows.
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            If e.CommandLine.Count > 0 Then
                AddHandler Global.SynoRia.VE_LanbeLio.Shown, Sub() MyFunction.OpenDrawing(Global.SynoRia.VE_LanbeLio, e.CommandLine(0))
            End If
        End Sub
    End Class
End Namespace
