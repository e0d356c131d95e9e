''' <summary>
''' On load, opens a console that enables the NetFx3 feature through DISM, then closes the form.
''' </summary>
Public Class DotNET35

    Private Sub DotNET35_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shell returns without waiting, so the console keeps running after the form closes.
        Shell("cmd /c title .NET Framework 3.5 Install by rensavex & Dism /online /enable-feature /featurename:NetFx3 /All /Source:sxs /LimitAccess & pause & exit", AppWinStyle.NormalFocus)
        Me.Close()
    End Sub
End Class
