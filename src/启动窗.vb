Public Class 启动窗
    ''' <summary>
    ''' Starts the upgrade component that star downloaded, then closes; a failed start is ignored
    ''' like the other tool starts.
    ''' </summary>
    Private Sub 启动窗_Load(sender As Object, e As EventArgs) Handles Me.Load
        On Error Resume Next
        System.Diagnostics.Process.Start(Application.StartupPath & "\设鬼初始化\设鬼升级组件.exe")
        Me.Close()
    End Sub
End Class
