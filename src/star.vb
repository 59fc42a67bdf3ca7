Option Compare Text
Imports System
Imports System.Drawing
Imports System.Threading
Imports System.Net
Imports System.IO
Imports System.Runtime.InteropServices

Public Class star
    ''' <summary>
    ''' Every path in this class is built from the executable's own folder, so the configuration
    ''' folder always sits beside the program rather than in the working directory.
    ''' </summary>
    Dim appath As String = Application.StartupPath
    ''' <summary>
    ''' The server's version file: DownLoadFiles overwrites it on each start, and its "sn" section
    ''' supplies the fontno and updateNo values.
    ''' </summary>
    Dim snpath As String = appath & "\设鬼初始化\sn.ini"
    ''' <summary>
    ''' The local settings file: its "shegui" section records the fontno and updateNo last
    ''' installed, which are compared against the server's values.
    ''' </summary>
    Dim setinipath As String = appath & "\设鬼初始化\shegui.ini"
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" _
    (ByVal lpAppName As String, _
    ByVal lpKeyName As String, _
    ByVal lpDefault As String, _
    ByVal lpReturnedString As String, _
    ByVal nSize As Integer, _
    ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" _
 (ByVal lpAppName As String, _
 ByVal lpKeyName As String, _
 ByVal lpString As String, _
 ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Fills a 256-space buffer, lets the API write the value plus a terminating NUL into it, and
    ''' keeps only the text before the first NUL. For example, a stored value "3" gives "3", a NUL
    ''' and spaces; InStr returns 2, so Left takes 1 character. A missing key yields lpDefault.
    ''' </summary>
    Public Function GetINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, _
   ByVal FileName As String) As String
        Dim sSave As String
        sSave = Space(256)
        Call GetPrivateProfileString(Section, AppName, lpDefault, sSave, Len(sSave), FileName)
        GetINI = Strings.Left(sSave, InStr(sSave, Chr(0)) - 1)
    End Function
    ''' <summary>
    ''' Despite its name, lpDefault here is the value written to the key, not a fallback. The result
    ''' is the API's nonzero-on-success flag.
    ''' </summary>
    Public Function WriteINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, _
   ByVal FileName As String) As Long
        WriteINI = WritePrivateProfileString(Section, AppName, lpDefault, FileName)
    End Function

    ''' <summary>
    ''' The shared synchronous client that DownLoadFiles uses for every blocking download.
    ''' </summary>
    Dim fileClient As New WebClient
    ''' <summary>
    ''' The thread object is created once with the form, and a Thread can be started only once.
    ''' DownLoadFiles starts it, and FormClosing aborts it.
    ''' </summary>
    Dim checkfontgo As New Thread(AddressOf checkfont)
    ''' <summary>
    ''' Runs off the UI thread. It re-downloads the font only when a copy already exists and its
    ''' number differs from the server's, then records the new number so the next start skips the
    ''' download. Under Option Compare Text the comparison ignores case.
    ''' </summary>
    Private Sub checkfont()
        Dim fontClient As New WebClient
        Dim serverFontNo, localFontNo As String
        serverFontNo = GetINI("sn", "fontno", "", snpath)
        localFontNo = GetINI("shegui", "fontno", "", setinipath)
        If My.Computer.FileSystem.FileExists(appath & "\设鬼初始化\sgFont.ttf") = True Then
            If serverFontNo <> localFontNo Then
                fontClient.DownloadFile("http://files.example/sgsearch/sgFont.ttf", appath & "\设鬼初始化\sgFont.ttf")
                WriteINI("shegui", "fontno", serverFontNo, setinipath)
            End If
        End If
    End Sub

    Private Sub DownLoadFiles()
        ' Any failed download or file operation is skipped, and the next step still runs.
        On Error Resume Next

        Dim serverFontNo, localFontNo As String
        If My.Computer.FileSystem.DirectoryExists(appath & "\设鬼搜索初始化\") = True Then
            Rename(appath & "\设鬼搜索初始化\", appath & "\设鬼初始化\")
            MsgBox("设鬼搜索升级后，需对原初始化文件夹进行更名，对用户数据不会造成影响。")
            ' An existing shegui.ini is kept so the user's settings survive; only a missing one is
            ' replaced by the server default.
            If My.Computer.FileSystem.FileExists(appath & "\设鬼初始化\shegui.ini") = True Then
            Else
                fileClient.DownloadFile("http://files.example/sgsearch/shegui.ini", appath & "\设鬼初始化\shegui.ini")
            End If
        Else
            If My.Computer.FileSystem.DirectoryExists(appath & "\设鬼初始化\") = True Then
            Else
                IO.Directory.CreateDirectory(appath & "\设鬼初始化\")
                MsgBox("首次使用设鬼搜索，需完成初始化配置，" & vbCrLf & "将在当前位置生成 ""设鬼初始化"" 文件夹")
                fileClient.DownloadFile("http://files.example/sgsearch/shegui.ini", appath & "\设鬼初始化\shegui.ini")
            End If
        End If

        ' Fetched before any version check, because the fontno and updateNo comparisons below read
        ' from this file.
        fileClient.DownloadFile("http://files.example/sgsearch/searchSN.ini", appath & "\设鬼初始化\sn.ini")
        If My.Computer.FileSystem.FileExists(appath & "\设鬼初始化\sn.ini") = True Then
            serverFontNo = GetINI("sn", "fontno", "", snpath)
            localFontNo = GetINI("shegui", "fontno", "", setinipath)
            ' An existing font is checked on the background thread; a missing one is downloaded
            ' here, blocking, and the server number is recorded.
            If My.Computer.FileSystem.FileExists(appath & "\设鬼初始化\sgFont.ttf") = True Then
                checkfontgo.Start()
            Else
                If My.Computer.FileSystem.DirectoryExists(appath & "\设鬼初始化\") = True Then
                Else
                    IO.Directory.CreateDirectory(appath & "\设鬼初始化\")
                End If
                fileClient.DownloadFile("http://files.example/sgsearch/sgFont.ttf", appath & "\设鬼初始化\sgFont.ttf")
                WriteINI("shegui", "fontno", serverFontNo, setinipath)
            End If
        End If
        ' The updater is replaced only when updateNo differs. When the file is missing it is
        ' downloaded without writing updateNo.
        If My.Computer.FileSystem.FileExists(appath & "\设鬼初始化\设鬼升级组件.exe") = True Then
            Dim serverUpdateNo, localUpdateNo As String
            serverUpdateNo = GetINI("sn", "updateNo", "", snpath)
            localUpdateNo = GetINI("shegui", "updateNo", "", setinipath)
            If serverUpdateNo <> localUpdateNo Then
                fileClient.DownloadFile("http://files.example/sgsearch/设鬼升级组件.exe", appath & "\设鬼初始化\设鬼升级组件.exe")
                WriteINI("shegui", "updateNo", serverUpdateNo, setinipath)
            End If
        Else
            fileClient.DownloadFile("http://files.example/sgsearch/设鬼升级组件.exe", appath & "\设鬼初始化\设鬼升级组件.exe")
        End If
        ' This is the only asynchronous step and runs last. Its progress and completion events,
        ' wired in star_Load, show Form1 and close this form.
        myWebClient.DownloadFileAsync(New Uri("http://files.example/sgsearch/bg.jpg"), appath & "\设鬼初始化\bg.jpg")
    End Sub

    ''' <summary>
    ''' Stops the font thread, then deletes three files if present and ignores deletion errors. The
    ''' last path is relative, so it resolves against the current directory, not appath.
    ''' </summary>
    Private Sub star_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        checkfontgo.Abort()
        If My.Computer.FileSystem.FileExists(appath & "\设鬼初始化\FontViewOK.exe") = True Then
            Try
                File.Delete(appath & "\设鬼初始化\FontViewOK.exe")
            Catch ex As Exception

            End Try
        End If
        If My.Computer.FileSystem.FileExists(appath & "\设鬼初始化\sheguifont.ttf") = True Then
            Try
                File.Delete(appath & "\设鬼初始化\sheguifont.ttf")
            Catch ex As Exception

            End Try
        End If
        If My.Computer.FileSystem.FileExists("设鬼搜索.exe") = True Then
            Try
                File.Delete("设鬼搜索.exe")
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private myWebClient As WebClient

    ''' <summary>
    ''' The client and its handlers must exist before DownLoadFiles, whose final call uses them. All
    ''' the synchronous downloads run inside Load, before the form appears.
    ''' </summary>
    Private Sub star_Load(sender As Object, e As EventArgs) Handles Me.Load
        myWebClient = New WebClient()
        AddHandler myWebClient.DownloadProgressChanged, New DownloadProgressChangedEventHandler(AddressOf ShowDownProgress)
        AddHandler myWebClient.DownloadFileCompleted, New System.ComponentModel.AsyncCompletedEventHandler(AddressOf DownLoadCompleted)
        DownLoadFiles()
    End Sub

    ''' <summary>
    ''' Each event first advances the bar by 15, then overwrites it with the reported percentage.
    ''' For example, a report of 40 ends with the bar at 40. Reaching 100 hands over to Form1.
    ''' </summary>
    Private Sub ShowDownProgress(sender As Object, e As DownloadProgressChangedEventArgs)
        On Error Resume Next
        ProgressBar1.Step = 15
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.PerformStep()

        If ProgressBar1.Value >= 100 Then
            ProgressBar1.Value = 100
        End If
        Invoke(New Action(Of Integer)(Sub(i) Me.ProgressBar1.Value = i), e.ProgressPercentage)
        If e.ProgressPercentage = 100 Then
            ProgressBar1.Value = 100
            Form1.Show()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The picture's download has ended, done or failed, and the progress may never have shown 100.
    ''' </summary>
    Private Sub DownLoadCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        ' Runs on success, failure or cancellation, so Form1 still appears when the picture is
        ' unavailable.
        Form1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Draws a one-pixel goldenrod frame. The right and bottom lines use Width-1 and Height-1
    ''' because pixel coordinates end there; a 300-wide form gets its right edge at x=299.
    ''' </summary>
    Private Sub star_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Dim myPen As New Pen(Brushes.Goldenrod, 1)
        e.Graphics.DrawLine(myPen, 0, 0, Width, 0)
        e.Graphics.DrawLine(myPen, 0, 0, 0, Height)
        e.Graphics.DrawLine(myPen, Width - 1, 0, Width - 1, Height)
        e.Graphics.DrawLine(myPen, 0, Height - 1, Width - 1, Height - 1)
        myPen.Dispose()
    End Sub
End Class
