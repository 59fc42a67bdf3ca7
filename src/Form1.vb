' Part of a WinForms form: at construction it builds ini file paths under the program's startup
' folder, reads one stored value, and creates thread objects bound to worker methods without
' starting them; it also disposes its component container.
Imports System.Threading
Imports System.Net
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports Microsoft.VisualBasic.ControlChars
Imports System.CodeDom.Compiler
Imports System.Drawing.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "初始化"
    Dim appath As String = Application.StartupPath
    ''' <summary>
    ''' VB runs field initializers in declaration order, so appath must stay above these path fields
    ''' or they would be built without the startup folder.
    ''' </summary>
    Dim setinipath As String = appath & "\设鬼初始化\shegui.ini"
    Dim x As New WebClient()
    Dim snpath As String = appath & "\设鬼初始化\sn.ini"
    Dim bgi As Integer = -3
    ''' <summary>
    ''' Read once while the form is constructed, so snpath must be declared above it.
    ''' </summary>
    Dim sno As String = GetINI("sn", "sno", "", snpath)
    Dim threadchk As New Thread(AddressOf threadCheckError)
    Dim iconFontApplier As Action(Of FontFamily) = AddressOf ApplyIconFont

#End Region

    ''' <summary>
    ''' Form1_Load starts these threads.
    ''' </summary>
    Dim firstopenGo As New System.Threading.Thread(AddressOf firstopen)
    Dim checkstartgo As New System.Threading.Thread(AddressOf checkstart)

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

End Class
