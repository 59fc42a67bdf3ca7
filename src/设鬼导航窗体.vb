''' <summary>
''' 素材资源大全: the program's resource navigation page in a WebBrowser. iefont sets the IE font once
''' and opens this window again.
''' </summary>
Public Class 设鬼导航窗体
    Private Sub 设鬼导航窗体_Load(sender As Object, e As EventArgs) Handles Me.Load
        iefont.Show()
    End Sub
End Class
