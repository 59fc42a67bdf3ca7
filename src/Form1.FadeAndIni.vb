' Animates the form's opacity for fade-in and fade-out, and reads and writes INI-file values
' through the ANSI kernel32 profile functions declared below. GetINI gives the native reader a
' fixed 256-character buffer and cuts the result at the first null; WriteINI passes its arguments
' straight through. The remaining fields are WithEvents controls, so handlers elsewhere in the
' partial class can bind to them with Handles clauses.
Option Compare Text
Option Strict Off
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System
Imports System.Threading
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    Public d As Integer
    ''' <summary>
    ''' FType is untyped; under Option Compare Text, "in" and "out" match in any letter case, and
    ''' any other value leaves opacity unchanged. Refresh repaints at once on each step, since Sleep
    ''' blocks the UI thread.
    ''' </summary>
    Public Sub FormFade(ByVal FType)
        Dim I As Integer
        '--------淡入过程------------
        Select Case FType
            Case "in"
                For I = 20 To 80 Step 20
                    Me.Opacity = I / 100
                    Me.Refresh()
                    Thread.Sleep(5)
                Next
                ' The loop stops at 0.8, so this assignment leaves the form fully opaque.
                Me.Opacity = 100
                '--------淡出过程------------
            Case "out"
                ' Steps run 0.8, 0.6, 0.4, 0.2; the next value 0 is below 10, so the form ends at
                ' 0.2 opacity, not invisible.
                For I = 80 To 10 Step -20
                    Me.Opacity = I / 100
                    Me.Refresh()
                    Thread.Sleep(2)
                Next
        End Select
    End Sub
    Public Function GetINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As String
        Dim s As String
        ' LSet pads the unassigned string to 256 spaces, giving the native call a buffer to write
        ' into.
        s = LSet(s, 256)
        GetPrivateProfileString(Section, AppName, lpDefault, s, Len(s), FileName)
        ' The API null-terminates the value; for "abc" the first Chr(0) is at position 4, so Left
        ' keeps 3 characters.
        GetINI = Strings.Left(s, InStr(s, Chr(0), CompareMethod.Text) - 1)
    End Function
    Public Function WriteINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As Long
        ' lpDefault is the value written under the key; the API returns nonzero on success.
        WriteINI = WritePrivateProfileString(Section, AppName, lpDefault, FileName)
    End Function '这部分是函数和过程的事先声明，方便调用
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Friend WithEvents 多功能在线文件格式转换ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Word文档版本转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 常用文件格式转换大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfficeConverter格式转换神器ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PDF全能工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 有事问设鬼 As Label
    Friend WithEvents PP匠在线PPT转H5工具ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PP匠在线PPT转H5工具ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DocQ在线文档编辑处理工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPresstPPT幻灯片制作发布比微软的酷多了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DCloudHBuilderHTML5开发工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 茶绘君多人在线绘图协作工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Camera360在线图片处理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 创客贴图形设计工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Polarr泼辣修图ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Timer2txt As System.Windows.Forms.Timer
    Friend WithEvents Ltxt As System.Windows.Forms.Label
End Class
