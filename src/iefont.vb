' Sets the current user's Internet Explorer proportional font for script 26 to "simsnu". It closes
' and reshows 设鬼导航窗体 only when the value had to be changed, and closes this form during loading in
' every case.
Option Compare Text
Imports Microsoft.Win32

Public Class iefont
    Private Sub iefont_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim propFontName As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\International\Scripts\26",
                    "IEPropFontName",
                    String.Empty)
        ' Option Compare Text makes this check case-insensitive.
        If propFontName <> "simsnu" Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\International\Scripts\26",
                                  "IEPropFontName",
                                  "simsnu")
            设鬼导航窗体.Close()
            设鬼导航窗体.Show()

        Else
            Me.Close()
        End If
        Me.Close()

    End Sub
End Class
