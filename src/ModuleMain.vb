Module ModuleMain
    Public basepath As String
    Public userlogin As String

    ' ProyekPemVis.exe <player> opens the shop for that player; with no player it opens the Hall of Fame.
    Public Sub Main(ByVal args() As String)
        basepath = Application.StartupPath
        If args.Length > 0 Then
            userlogin = args(0)
            Application.Run(FormBuySoldier)
        Else
            Application.Run(FormHallOfFame)
        End If
    End Sub
End Module
