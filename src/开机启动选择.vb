' Lets the user turn start-at-login on or off by adding or removing a value under the current
' user's Run registry key, and records the choice as the "power" key in shegui.ini. On load, the
' stored choice sets the checkbox and is copied into Label3 as a baseline. Each checkbox change
' enables the apply button only when it differs from that baseline. Applying writes the registry
' and the ini, updates the menu text on Form1, then closes. Option Compare Text makes string tests
' case-insensitive, so "TRUE" in the ini also counts as on.
Option Compare Text

Public Class 开机启动选择

    Public Declare Function SetClassLong Lib "user32" Alias "SetClassLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer
    Public Declare Function GetClassLong Lib "user32" Alias "GetClassLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer) As Integer

    Dim setinipath As String = Application.StartupPath & "\设鬼初始化\shegui.ini"
    ''' <summary>
    ''' Field initializers run in declaration order, so setinipath must already be set when this
    ''' reads the theme key.
    ''' </summary>
    Dim inipath As String = Application.StartupPath & GetINI("shegui", "theme", "", setinipath)

    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

    Public Function GetINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As String
        Dim lpReturnedString As String
        ' LSet pads the empty string to 256 spaces, giving the ANSI API a buffer to write into.
        lpReturnedString = LSet(lpReturnedString, 256)
        GetPrivateProfileString(Section, AppName, lpDefault, lpReturnedString, Len(lpReturnedString), FileName)
        ' The API ends the value with a null character; for "true", InStr gives 5 and Left keeps 4
        ' characters.
        Return Strings.Left(lpReturnedString, InStr(lpReturnedString, Chr(0)) - 1)
    End Function
    Public Function WriteINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As Long
        ' Passes through the API's result, which is nonzero on success.
        WriteINI = WritePrivateProfileString(Section, AppName, lpDefault, FileName)
    End Function


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Cancel resets the checkbox to the saved state so that nothing pending survives, then
        ' closes without writing anything.
        Button33.Enabled = False
        Dim power = GetINI("shegui", "power", "", setinipath)
        If power = "true" Then
            CheckBox1.CheckState = CheckState.Checked
        Else
            CheckBox1.CheckState = CheckState.Unchecked
        End If
        Me.Close()
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Dim appPath As String = Application.ExecutablePath
        Dim appName As String = My.Computer.FileSystem.GetName(appPath)

        If CheckBox1.CheckState = CheckState.Checked Then
            MsgBox("程序将设置开机启动，若是首次设置，防御软件会弹出提示窗口," & vbCrLf & "请选择 ""允许程序所有操作 ""即可。")
            ' The value name is the executable's file name and the data is its full path; the
            ' delete branch uses the same name.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run", appName, appPath)
            MsgBox("恭喜！开机启动设置成功")
            ' The ini is only written after the registry call returns, so a failing registry write
            ' leaves the stored state unchanged.
            WriteINI("shegui", "power", "true", setinipath)
            ' Keeps the main form's menu label in step with the new state.
            Form1.开机启动设置MenuItem1.Text = "开机启动设置(开)"
            Me.Close()
        Else
            ' With throwOnMissingValue set to False, a Run entry that is already absent counts as
            ' removed.
            Using run = My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                run.DeleteValue(appName, False)
            End Using
            MsgBox("已成功取消自启!")
            WriteINI("shegui", "power", "false", setinipath)
            Form1.开机启动设置MenuItem1.Text = "开机启动设置(关)"
            Me.Close()
        End If
    End Sub

    Private Sub 开机启动选择_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Any value other than "true", including the empty default for a missing key, is treated
        ' as off.
        Dim power = GetINI("shegui", "power", "", setinipath)
        If power = "true" Then
            CheckBox1.CheckState = CheckState.Checked
            Label3.Text = "true"
        Else
            CheckBox1.CheckState = CheckState.Unchecked
            Label3.Text = "false"
        End If

        Dim checkedState As String
        If CheckBox1.CheckState = CheckState.Checked Then
            checkedState = "true"
        Else
            checkedState = "false"
        End If
        ' Right after loading, the checkbox always matches the baseline, so the apply button
        ' starts disabled.
        If checkedState = Label3.Text Then
            Button33.Enabled = False
        Else
            Button33.Enabled = True
        End If

    End Sub

    Private Sub CheckBox1_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckStateChanged

        Dim checkedState As String
        If CheckBox1.CheckState = CheckState.Checked Then
            checkedState = "true"
        Else
            checkedState = "false"
        End If
        ' Example: the baseline is "false"; checking the box gives "true", which enables apply,
        ' and unchecking it again disables apply.
        If checkedState = Label3.Text Then
            Button33.Enabled = False
        Else
            Button33.Enabled = True
        End If

    End Sub

    Private Sub 开机启动选择_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        Dim myPen As New Pen(Brushes.Goldenrod, 1)
        e.Graphics.DrawLine(myPen, 0, 0, Width, 0) '左上至右上  
        e.Graphics.DrawLine(myPen, 0, 0, 0, Height) '左上至左下  
        ' The right and bottom edges use Width-1 and Height-1 so the one-pixel border stays on the
        ' form.
        e.Graphics.DrawLine(myPen, Width - 1, 0, Width - 1, Height) '右上至右下  
        e.Graphics.DrawLine(myPen, 0, Height - 1, Width - 1, Height - 1) '左下至右下  
        myPen.Dispose()  '释放资源  
    End Sub

    Private Sub XCLOSE_Click(sender As Object, e As EventArgs) Handles XCLOSE.Click
        Me.Close()
    End Sub
End Class
