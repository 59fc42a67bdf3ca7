' Edits 20 slots, each a name box and an address box, that are stored as the INI keys netnameN and
' netaddN. The text of the label 设鬼助手.Form1.登陆同步 picks the store on every load, save and close.
' When it reads "登陆同步" the code uses section shegui of shegui.ini; otherwise it uses section fav
' of fav.txt. Load fills the boxes from that store, Save writes every box back and closes the
' form, and FormClosing then rereads the store to set the captions of buttons Bnet1 to Bnet20 on
' 设鬼助手.网址收藏夹. A paste button fills one slot with the clipboard URL and the downloaded page's
' title, and the borderless form is dragged by the mouse and draws its own frame.
Option Compare Text
Imports System.IO
Imports System.Net


Public Class 自定义网址
    ''' <summary>
    ''' Base folder for both store paths. Field initializers run top to bottom, so this line must
    ''' stay above every field that uses it.
    ''' </summary>
    Dim appath As String = Application.StartupPath
    ''' <summary>
    ''' Path of shegui.ini. It is read while the form is being constructed, so the inipath
    ''' initializer below depends on this one having run first.
    ''' </summary>
    Dim setinipath As String = appath & "\设鬼初始化\shegui.ini"
    ''' <summary>
    ''' The theme key in shegui.ini holds a path fragment that is appended directly to the startup
    ''' folder, so the fragment needs its own leading backslash. An empty or absent key leaves just
    ''' the startup folder.
    ''' </summary>
    Dim inipath As String = Application.StartupPath & GetINI("shegui", "theme", "", setinipath)
    ''' <summary>
    ''' Read during construction from the theme file located above. When inipath names no readable
    ''' file or key, the empty default is what is kept.
    ''' </summary>
    Dim webleave As String = GetINI("theme", "webleave", "", inipath)
    ''' <summary>
    ''' Store used whenever 登陆同步 does not read "登陆同步". The INI calls work on it despite the .txt
    ''' extension because the API only parses the text, here under section fav.
    ''' </summary>
    Dim favpath As String = Application.StartupPath & "\设鬼初始化\fav.txt"
    '--------------------------------windowsapi------------------------------------    
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Both imports use the A (ANSI) entry points, so all names, addresses and paths are converted
    ''' to the system code page on the way in and out. Characters that code page cannot hold, such
    ''' as some in page titles, are not kept as typed.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    '-------------------------------------------------------------------------------
    '-------------------------------------无边框----------------------------------------------
    Public l, t, c, d As Integer
    '读ini
    Function GetINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As String
        Dim buffer As String
        ' LSet on the unassigned string yields 256 spaces, which gives the API a writable buffer
        ' of that size. Len(buffer) on the next line passes the same size.
        buffer = LSet(buffer, 256)
        ' The API copies at most nSize minus one characters plus a closing null into the buffer,
        ' so longer values come back cut short.
        GetPrivateProfileString(Section, AppName, lpDefault, buffer, Len(buffer), FileName)
        ' The null written by the API ends the value; everything from it onward is unused padding.
        Return Strings.Left(buffer, InStr(buffer, Chr(0)) - 1)
    End Function

    '写ini
    Function WriteINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As Long
        Return WritePrivateProfileString(Section, AppName, lpDefault, FileName)
    End Function


    ''' <summary>
    ''' The form, Panel2 and Label4 all act as drag handles. The press point is kept in the
    ''' coordinates of whichever one received the press.
    ''' </summary>
    Private Sub 自定义网址_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Panel2.MouseDown, Label4.MouseDown
        c = e.X
        d = e.Y
    End Sub

    ''' <summary>
    ''' Moves the form by how far the cursor has moved from the press point. Pressing at (10,5) and
    ''' moving to (15,8) shifts the form 5 pixels right and 3 down. Once the form has moved, the
    ''' cursor again sits at (10,5) relative to it, so the next event sees no change.
    ''' </summary>
    Private Sub 自定义网址_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove, Me.MouseMove, Label4.MouseMove
        ' Returns early while the cursor is still at the press point, which is the usual state
        ' right after the form has caught up with the cursor.
        If c = e.X And d = e.Y Then
            Exit Sub
        End If
        ' Only a held left button drags. Moves made with no button, or with another button, change
        ' nothing.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' e.X and e.Y are relative to the control under the press, and that control moves with
            ' the form. The offset therefore stays correct whether the drag began on the form,
            ' Panel2 or Label4.
            Me.Left = Me.Left + e.X - c
            Me.Top = Me.Top + e.Y - d
        End If
    End Sub
    ''' <summary>
    ''' Runs on every close path: Save, the Enter key, LabClose and XCLOSE. It sets each caption
    ''' Bnet1 to Bnet20 from the stored keys rather than from the boxes, so edits closed without
    ''' saving never reach those buttons.
    ''' </summary>
    Private Sub 自定义网址_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Same test as in Load and Save. If the label text changes while this form is open, the
        ' captions are read from a different store than the one that was edited.
        If 设鬼助手.Form1.登陆同步.Text = "登陆同步" Then
            ' Reread from setinipath on each close, so values that Save wrote a moment earlier are
            ' what the captions show.
            Dim netname1 As String = GetINI("shegui", "netname1", "", setinipath)
            Dim netadd1 As String = GetINI("shegui", "netadd1", "", setinipath)
            ' A caption shows the slot's name only when both its name and its address are stored;
            ' if either is empty, the caption is blanked. The same rule repeats unchanged for
            ' slots 2 to 20 below.
            If netname1 = "" Or netadd1 = "" Then
                设鬼助手.网址收藏夹.Bnet1.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet1.Text = netname1
            End If
            Dim netname2 As String = GetINI("shegui", "netname2", "", setinipath)
            Dim netadd2 As String = GetINI("shegui", "netadd2", "", setinipath)
            If netname2 = "" Or netadd2 = "" Then
                设鬼助手.网址收藏夹.Bnet2.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet2.Text = netname2
            End If
            Dim netname3 As String = GetINI("shegui", "netname3", "", setinipath)
            Dim netadd3 As String = GetINI("shegui", "netadd3", "", setinipath)
            If netname3 = "" Or netadd3 = "" Then
                设鬼助手.网址收藏夹.Bnet3.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet3.Text = netname3
            End If
            Dim netname4 As String = GetINI("shegui", "netname4", "", setinipath)
            Dim netadd4 As String = GetINI("shegui", "netadd4", "", setinipath)
            If netname4 = "" Or netadd4 = "" Then
                设鬼助手.网址收藏夹.Bnet4.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet4.Text = netname4
            End If
            Dim netname5 As String = GetINI("shegui", "netname5", "", setinipath)
            Dim netadd5 As String = GetINI("shegui", "netadd5", "", setinipath)
            If netname5 = "" Or netadd5 = "" Then
                设鬼助手.网址收藏夹.Bnet5.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet5.Text = netname5
            End If
            Dim netname6 As String = GetINI("shegui", "netname6", "", setinipath)
            Dim netadd6 As String = GetINI("shegui", "netadd6", "", setinipath)
            If netname6 = "" Or netadd6 = "" Then
                设鬼助手.网址收藏夹.Bnet6.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet6.Text = netname6
            End If
            Dim netname7 As String = GetINI("shegui", "netname7", "", setinipath)
            Dim netadd7 As String = GetINI("shegui", "netadd7", "", setinipath)
            If netname7 = "" Or netadd7 = "" Then
                设鬼助手.网址收藏夹.Bnet7.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet7.Text = netname7
            End If
            Dim netname8 As String = GetINI("shegui", "netname8", "", setinipath)
            Dim netadd8 As String = GetINI("shegui", "netadd8", "", setinipath)
            If netname8 = "" Or netadd8 = "" Then
                设鬼助手.网址收藏夹.Bnet8.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet8.Text = netname8
            End If
            Dim netname9 As String = GetINI("shegui", "netname9", "", setinipath)
            Dim netadd9 As String = GetINI("shegui", "netadd9", "", setinipath)
            If netname9 = "" Or netadd9 = "" Then
                设鬼助手.网址收藏夹.Bnet9.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet9.Text = netname9
            End If
            Dim netname10 As String = GetINI("shegui", "netname10", "", setinipath)
            Dim netadd10 As String = GetINI("shegui", "netadd10", "", setinipath)
            If netname10 = "" Or netadd10 = "" Then
                设鬼助手.网址收藏夹.Bnet10.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet10.Text = netname10
            End If
            Dim netname11 As String = GetINI("shegui", "netname11", "", setinipath)
            Dim netadd11 As String = GetINI("shegui", "netadd11", "", setinipath)
            If netname11 = "" Or netadd11 = "" Then
                设鬼助手.网址收藏夹.Bnet11.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet11.Text = netname11
            End If
            Dim netname12 As String = GetINI("shegui", "netname12", "", setinipath)
            Dim netadd12 As String = GetINI("shegui", "netadd12", "", setinipath)
            If netname12 = "" Or netadd12 = "" Then
                设鬼助手.网址收藏夹.Bnet12.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet12.Text = netname12
            End If
            Dim netname13 As String = GetINI("shegui", "netname13", "", setinipath)
            Dim netadd13 As String = GetINI("shegui", "netadd13", "", setinipath)
            If netname13 = "" Or netadd13 = "" Then
                设鬼助手.网址收藏夹.Bnet13.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet13.Text = netname13
            End If
            Dim netname14 As String = GetINI("shegui", "netname14", "", setinipath)
            Dim netadd14 As String = GetINI("shegui", "netadd14", "", setinipath)
            If netname14 = "" Or netadd14 = "" Then
                设鬼助手.网址收藏夹.Bnet14.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet14.Text = netname14
            End If
            Dim netname15 As String = GetINI("shegui", "netname15", "", setinipath)
            Dim netadd15 As String = GetINI("shegui", "netadd15", "", setinipath)
            If netname15 = "" Or netadd15 = "" Then
                设鬼助手.网址收藏夹.Bnet15.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet15.Text = netname15
            End If
            Dim netname16 As String = GetINI("shegui", "netname16", "", setinipath)
            Dim netadd16 As String = GetINI("shegui", "netadd16", "", setinipath)
            If netname16 = "" Or netadd16 = "" Then
                设鬼助手.网址收藏夹.Bnet16.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet16.Text = netname16
            End If
            Dim netname17 As String = GetINI("shegui", "netname17", "", setinipath)
            Dim netadd17 As String = GetINI("shegui", "netadd17", "", setinipath)
            If netname17 = "" Or netadd17 = "" Then
                设鬼助手.网址收藏夹.Bnet17.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet17.Text = netname17
            End If
            Dim netname18 As String = GetINI("shegui", "netname18", "", setinipath)
            Dim netadd18 As String = GetINI("shegui", "netadd18", "", setinipath)
            If netname18 = "" Or netadd18 = "" Then
                设鬼助手.网址收藏夹.Bnet18.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet18.Text = netname18
            End If
            Dim netname19 As String = GetINI("shegui", "netname19", "", setinipath)
            Dim netadd19 As String = GetINI("shegui", "netadd19", "", setinipath)
            If netname19 = "" Or netadd19 = "" Then
                设鬼助手.网址收藏夹.Bnet19.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet19.Text = netname19
            End If
            Dim netname20 As String = GetINI("shegui", "netname20", "", setinipath)
            Dim netadd20 As String = GetINI("shegui", "netadd20", "", setinipath)
            If netname20 = "" Or netadd20 = "" Then
                设鬼助手.网址收藏夹.Bnet20.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet20.Text = netname20
            End If

        Else
            ' The fav branch applies the same both-or-blank rule to section fav of favpath, slot
            ' by slot, with the same key names as the shegui branch.
            Dim firefavname1 As String
            Dim firefavadd1 As String
            ' Assigned on the line after the declaration instead of in it. The effect matches the
            ' shegui branch above.
            firefavname1 = GetINI("fav", "netname1", "", favpath)
            firefavadd1 = GetINI("fav", "netadd1", "", favpath)
            If firefavname1 = "" Or firefavadd1 = "" Then
                设鬼助手.网址收藏夹.Bnet1.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet1.Text = firefavname1
            End If
            Dim firefavname2 As String
            Dim firefavadd2 As String
            firefavname2 = GetINI("fav", "netname2", "", favpath)
            firefavadd2 = GetINI("fav", "netadd2", "", favpath)
            If firefavname2 = "" Or firefavadd2 = "" Then
                设鬼助手.网址收藏夹.Bnet2.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet2.Text = firefavname2
            End If
            Dim firefavname3 As String
            Dim firefavadd3 As String
            firefavname3 = GetINI("fav", "netname3", "", favpath)
            firefavadd3 = GetINI("fav", "netadd3", "", favpath)
            If firefavname3 = "" Or firefavadd3 = "" Then
                设鬼助手.网址收藏夹.Bnet3.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet3.Text = firefavname3
            End If
            Dim firefavname4 As String
            Dim firefavadd4 As String
            firefavname4 = GetINI("fav", "netname4", "", favpath)
            firefavadd4 = GetINI("fav", "netadd4", "", favpath)
            If firefavname4 = "" Or firefavadd4 = "" Then
                设鬼助手.网址收藏夹.Bnet4.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet4.Text = firefavname4
            End If
            Dim firefavname5 As String
            Dim firefavadd5 As String
            firefavname5 = GetINI("fav", "netname5", "", favpath)
            firefavadd5 = GetINI("fav", "netadd5", "", favpath)
            If firefavname5 = "" Or firefavadd5 = "" Then
                设鬼助手.网址收藏夹.Bnet5.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet5.Text = firefavname5
            End If
            Dim firefavname6 As String
            Dim firefavadd6 As String
            firefavname6 = GetINI("fav", "netname6", "", favpath)
            firefavadd6 = GetINI("fav", "netadd6", "", favpath)
            If firefavname6 = "" Or firefavadd6 = "" Then
                设鬼助手.网址收藏夹.Bnet6.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet6.Text = firefavname6
            End If
            Dim firefavname7 As String
            Dim firefavadd7 As String
            firefavname7 = GetINI("fav", "netname7", "", favpath)
            firefavadd7 = GetINI("fav", "netadd7", "", favpath)
            If firefavname7 = "" Or firefavadd7 = "" Then
                设鬼助手.网址收藏夹.Bnet7.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet7.Text = firefavname7
            End If
            Dim firefavname8 As String
            Dim firefavadd8 As String
            firefavname8 = GetINI("fav", "netname8", "", favpath)
            firefavadd8 = GetINI("fav", "netadd8", "", favpath)
            If firefavname8 = "" Or firefavadd8 = "" Then
                设鬼助手.网址收藏夹.Bnet8.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet8.Text = firefavname8
            End If
            Dim firefavname9 As String
            Dim firefavadd9 As String
            firefavname9 = GetINI("fav", "netname9", "", favpath)
            firefavadd9 = GetINI("fav", "netadd9", "", favpath)
            If firefavname9 = "" Or firefavadd9 = "" Then
                设鬼助手.网址收藏夹.Bnet9.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet9.Text = firefavname9
            End If
            Dim firefavname10 As String
            Dim firefavadd10 As String
            firefavname10 = GetINI("fav", "netname10", "", favpath)
            firefavadd10 = GetINI("fav", "netadd10", "", favpath)
            If firefavname10 = "" Or firefavadd10 = "" Then
                设鬼助手.网址收藏夹.Bnet10.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet10.Text = firefavname10
            End If
            Dim firefavname11 As String
            Dim firefavadd11 As String
            firefavname11 = GetINI("fav", "netname11", "", favpath)
            firefavadd11 = GetINI("fav", "netadd11", "", favpath)
            If firefavname11 = "" Or firefavadd11 = "" Then
                设鬼助手.网址收藏夹.Bnet11.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet11.Text = firefavname11
            End If
            Dim firefavname12 As String
            Dim firefavadd12 As String
            firefavname12 = GetINI("fav", "netname12", "", favpath)
            firefavadd12 = GetINI("fav", "netadd12", "", favpath)
            If firefavname12 = "" Or firefavadd12 = "" Then
                设鬼助手.网址收藏夹.Bnet12.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet12.Text = firefavname12
            End If
            Dim firefavname13 As String
            Dim firefavadd13 As String
            firefavname13 = GetINI("fav", "netname13", "", favpath)
            firefavadd13 = GetINI("fav", "netadd13", "", favpath)
            If firefavname13 = "" Or firefavadd13 = "" Then
                设鬼助手.网址收藏夹.Bnet13.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet13.Text = firefavname13
            End If
            Dim firefavname14 As String
            Dim firefavadd14 As String
            firefavname14 = GetINI("fav", "netname14", "", favpath)
            firefavadd14 = GetINI("fav", "netadd14", "", favpath)
            If firefavname14 = "" Or firefavadd14 = "" Then
                设鬼助手.网址收藏夹.Bnet14.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet14.Text = firefavname14
            End If
            Dim firefavname15 As String
            Dim firefavadd15 As String
            firefavname15 = GetINI("fav", "netname15", "", favpath)
            firefavadd15 = GetINI("fav", "netadd15", "", favpath)
            If firefavname15 = "" Or firefavadd15 = "" Then
                设鬼助手.网址收藏夹.Bnet15.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet15.Text = firefavname15
            End If
            Dim firefavname16 As String
            Dim firefavadd16 As String
            firefavname16 = GetINI("fav", "netname16", "", favpath)
            firefavadd16 = GetINI("fav", "netadd16", "", favpath)
            If firefavname16 = "" Or firefavadd16 = "" Then
                设鬼助手.网址收藏夹.Bnet16.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet16.Text = firefavname16
            End If
            Dim firefavname17 As String
            Dim firefavadd17 As String
            firefavname17 = GetINI("fav", "netname17", "", favpath)
            firefavadd17 = GetINI("fav", "netadd17", "", favpath)
            If firefavname17 = "" Or firefavadd17 = "" Then
                设鬼助手.网址收藏夹.Bnet17.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet17.Text = firefavname17
            End If
            Dim firefavname18 As String
            Dim firefavadd18 As String
            firefavname18 = GetINI("fav", "netname18", "", favpath)
            firefavadd18 = GetINI("fav", "netadd18", "", favpath)
            If firefavname18 = "" Or firefavadd18 = "" Then
                设鬼助手.网址收藏夹.Bnet18.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet18.Text = firefavname18
            End If
            Dim firefavname19 As String
            Dim firefavadd19 As String
            firefavname19 = GetINI("fav", "netname19", "", favpath)
            firefavadd19 = GetINI("fav", "netadd19", "", favpath)
            If firefavname19 = "" Or firefavadd19 = "" Then
                设鬼助手.网址收藏夹.Bnet19.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet19.Text = firefavname19
            End If
            Dim firefavname20 As String
            Dim firefavadd20 As String
            firefavname20 = GetINI("fav", "netname20", "", favpath)
            firefavadd20 = GetINI("fav", "netadd20", "", favpath)
            If firefavname20 = "" Or firefavadd20 = "" Then
                设鬼助手.网址收藏夹.Bnet20.Text = ""
            Else
                设鬼助手.网址收藏夹.Bnet20.Text = firefavname20
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills all 40 boxes from the store chosen by 登陆同步. Absent keys come back empty, so a new
    ''' store shows 20 blank slots.
    ''' </summary>
    Private Sub 自定义网址_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads another form's label through its default instance, so that label's text at load
        ' time decides which store this form edits.
        If 设鬼助手.Form1.登陆同步.Text = "登陆同步" Then
            ' Slot N maps to keys netnameN and netaddN. The box pair webnameN and webaddN keeps
            ' that same numbering in Save, Clear and the paste handler.
            webname1.Text = GetINI("shegui", "netname1", "", setinipath)
            webadd1.Text = GetINI("shegui", "netadd1", "", setinipath)
            webname2.Text = GetINI("shegui", "netname2", "", setinipath)
            webadd2.Text = GetINI("shegui", "netadd2", "", setinipath)
            webname3.Text = GetINI("shegui", "netname3", "", setinipath)
            webadd3.Text = GetINI("shegui", "netadd3", "", setinipath)
            webname4.Text = GetINI("shegui", "netname4", "", setinipath)
            webadd4.Text = GetINI("shegui", "netadd4", "", setinipath)
            webname5.Text = GetINI("shegui", "netname5", "", setinipath)
            webadd5.Text = GetINI("shegui", "netadd5", "", setinipath)
            webname6.Text = GetINI("shegui", "netname6", "", setinipath)
            webadd6.Text = GetINI("shegui", "netadd6", "", setinipath)
            webname7.Text = GetINI("shegui", "netname7", "", setinipath)
            webadd7.Text = GetINI("shegui", "netadd7", "", setinipath)
            webname8.Text = GetINI("shegui", "netname8", "", setinipath)
            webadd8.Text = GetINI("shegui", "netadd8", "", setinipath)
            webname9.Text = GetINI("shegui", "netname9", "", setinipath)
            webadd9.Text = GetINI("shegui", "netadd9", "", setinipath)
            webname10.Text = GetINI("shegui", "netname10", "", setinipath)
            webadd10.Text = GetINI("shegui", "netadd10", "", setinipath)
            webname11.Text = GetINI("shegui", "netname11", "", setinipath)
            webadd11.Text = GetINI("shegui", "netadd11", "", setinipath)
            webname12.Text = GetINI("shegui", "netname12", "", setinipath)
            webadd12.Text = GetINI("shegui", "netadd12", "", setinipath)
            webname13.Text = GetINI("shegui", "netname13", "", setinipath)
            webadd13.Text = GetINI("shegui", "netadd13", "", setinipath)
            webname14.Text = GetINI("shegui", "netname14", "", setinipath)
            webadd14.Text = GetINI("shegui", "netadd14", "", setinipath)
            webname15.Text = GetINI("shegui", "netname15", "", setinipath)
            webadd15.Text = GetINI("shegui", "netadd15", "", setinipath)
            webname16.Text = GetINI("shegui", "netname16", "", setinipath)
            webadd16.Text = GetINI("shegui", "netadd16", "", setinipath)
            webname17.Text = GetINI("shegui", "netname17", "", setinipath)
            webadd17.Text = GetINI("shegui", "netadd17", "", setinipath)
            webname18.Text = GetINI("shegui", "netname18", "", setinipath)
            webadd18.Text = GetINI("shegui", "netadd18", "", setinipath)
            webname19.Text = GetINI("shegui", "netname19", "", setinipath)
            webadd19.Text = GetINI("shegui", "netadd19", "", setinipath)
            webname20.Text = GetINI("shegui", "netname20", "", setinipath)
            webadd20.Text = GetINI("shegui", "netadd20", "", setinipath)


        Else
            ' Same key names, now in section fav, so both stores share one layout and are read by
            ' the same slot numbers.
            webname1.Text = GetINI("fav", "netname1", "", favpath)
            webadd1.Text = GetINI("fav", "netadd1", "", favpath)
            webname2.Text = GetINI("fav", "netname2", "", favpath)
            webadd2.Text = GetINI("fav", "netadd2", "", favpath)
            webname3.Text = GetINI("fav", "netname3", "", favpath)
            webadd3.Text = GetINI("fav", "netadd3", "", favpath)
            webname4.Text = GetINI("fav", "netname4", "", favpath)
            webadd4.Text = GetINI("fav", "netadd4", "", favpath)
            webname5.Text = GetINI("fav", "netname5", "", favpath)
            webadd5.Text = GetINI("fav", "netadd5", "", favpath)
            webname6.Text = GetINI("fav", "netname6", "", favpath)
            webadd6.Text = GetINI("fav", "netadd6", "", favpath)
            webname7.Text = GetINI("fav", "netname7", "", favpath)
            webadd7.Text = GetINI("fav", "netadd7", "", favpath)
            webname8.Text = GetINI("fav", "netname8", "", favpath)
            webadd8.Text = GetINI("fav", "netadd8", "", favpath)
            webname9.Text = GetINI("fav", "netname9", "", favpath)
            webadd9.Text = GetINI("fav", "netadd9", "", favpath)
            webname10.Text = GetINI("fav", "netname10", "", favpath)
            webadd10.Text = GetINI("fav", "netadd10", "", favpath)
            webname11.Text = GetINI("fav", "netname11", "", favpath)
            webadd11.Text = GetINI("fav", "netadd11", "", favpath)
            webname12.Text = GetINI("fav", "netname12", "", favpath)
            webadd12.Text = GetINI("fav", "netadd12", "", favpath)
            webname13.Text = GetINI("fav", "netname13", "", favpath)
            webadd13.Text = GetINI("fav", "netadd13", "", favpath)
            webname14.Text = GetINI("fav", "netname14", "", favpath)
            webadd14.Text = GetINI("fav", "netadd14", "", favpath)
            webname15.Text = GetINI("fav", "netname15", "", favpath)
            webadd15.Text = GetINI("fav", "netadd15", "", favpath)
            webname16.Text = GetINI("fav", "netname16", "", favpath)
            webadd16.Text = GetINI("fav", "netadd16", "", favpath)
            webname17.Text = GetINI("fav", "netname17", "", favpath)
            webadd17.Text = GetINI("fav", "netadd17", "", favpath)
            webname18.Text = GetINI("fav", "netname18", "", favpath)
            webadd18.Text = GetINI("fav", "netadd18", "", favpath)
            webname19.Text = GetINI("fav", "netname19", "", favpath)
            webadd19.Text = GetINI("fav", "netadd19", "", favpath)
            webname20.Text = GetINI("fav", "netname20", "", favpath)
            webadd20.Text = GetINI("fav", "netadd20", "", favpath)
        End If
    End Sub

    ''' <summary>
    ''' Writes all 40 boxes to the chosen store and then closes the form. Blank boxes are included,
    ''' so a cleared slot overwrites its old keys with empty values rather than removing them. The
    ''' close fires FormClosing, which reads these same keys back into the Bnet captions.
    ''' </summary>
    Private Sub B保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B保存.Click
        If 设鬼助手.Form1.登陆同步.Text = "登陆同步" Then
            ' The Catch only receives exceptions. Each WriteINI result is discarded, so the
            ' message appears only when a call throws.
            Try
                ' Each key is written independently, so the order of these calls has no effect on
                ' the final file.
                WriteINI("shegui", "netname1", webname1.Text, setinipath)
                WriteINI("shegui", "netadd1", webadd1.Text, setinipath)
                WriteINI("shegui", "netname2", webname2.Text, setinipath)
                WriteINI("shegui", "netadd2", webadd2.Text, setinipath)
                WriteINI("shegui", "netname3", webname3.Text, setinipath)
                WriteINI("shegui", "netadd3", webadd3.Text, setinipath)
                WriteINI("shegui", "netname4", webname4.Text, setinipath)
                WriteINI("shegui", "netadd4", webadd4.Text, setinipath)
                WriteINI("shegui", "netname5", webname5.Text, setinipath)
                WriteINI("shegui", "netadd5", webadd5.Text, setinipath)
                WriteINI("shegui", "netname6", webname6.Text, setinipath)
                WriteINI("shegui", "netadd6", webadd6.Text, setinipath)
                WriteINI("shegui", "netname7", webname7.Text, setinipath)
                WriteINI("shegui", "netadd7", webadd7.Text, setinipath)
                WriteINI("shegui", "netname8", webname8.Text, setinipath)
                WriteINI("shegui", "netadd8", webadd8.Text, setinipath)
                WriteINI("shegui", "netname9", webname9.Text, setinipath)
                WriteINI("shegui", "netadd9", webadd9.Text, setinipath)
                WriteINI("shegui", "netname10", webname10.Text, setinipath)
                WriteINI("shegui", "netadd10", webadd10.Text, setinipath)
                WriteINI("shegui", "netname11", webname11.Text, setinipath)
                WriteINI("shegui", "netadd11", webadd11.Text, setinipath)
                WriteINI("shegui", "netname12", webname12.Text, setinipath)
                WriteINI("shegui", "netadd12", webadd12.Text, setinipath)
                WriteINI("shegui", "netname13", webname13.Text, setinipath)
                WriteINI("shegui", "netadd13", webadd13.Text, setinipath)
                WriteINI("shegui", "netname14", webname14.Text, setinipath)
                WriteINI("shegui", "netadd14", webadd14.Text, setinipath)
                WriteINI("shegui", "netname15", webname15.Text, setinipath)
                WriteINI("shegui", "netadd15", webadd15.Text, setinipath)
                WriteINI("shegui", "netname16", webname16.Text, setinipath)
                WriteINI("shegui", "netadd16", webadd16.Text, setinipath)
                WriteINI("shegui", "netname17", webname17.Text, setinipath)
                WriteINI("shegui", "netadd17", webadd17.Text, setinipath)
                WriteINI("shegui", "netname18", webname18.Text, setinipath)
                WriteINI("shegui", "netadd18", webadd18.Text, setinipath)
                WriteINI("shegui", "netname19", webname19.Text, setinipath)
                WriteINI("shegui", "netadd19", webadd19.Text, setinipath)
                WriteINI("shegui", "netname20", webname20.Text, setinipath)
                WriteINI("shegui", "netadd20", webadd20.Text, setinipath)

            Catch ex As Exception
                ' After the message the form still closes below. Keys written before the exception
                ' stay written.
                MsgBox("发现错误") ' 错误处理代码
            End Try
        Else

            Try
                ' Writes section fav of favpath. The API creates fav.txt when it does not yet
                ' exist, but the folder 设鬼初始化 has to exist already.
                WriteINI("fav", "netname1", webname1.Text, favpath)
                WriteINI("fav", "netadd1", webadd1.Text, favpath)
                WriteINI("fav", "netname2", webname2.Text, favpath)
                WriteINI("fav", "netadd2", webadd2.Text, favpath)
                WriteINI("fav", "netname3", webname3.Text, favpath)
                WriteINI("fav", "netadd3", webadd3.Text, favpath)
                WriteINI("fav", "netname4", webname4.Text, favpath)
                WriteINI("fav", "netadd4", webadd4.Text, favpath)
                WriteINI("fav", "netname5", webname5.Text, favpath)
                WriteINI("fav", "netadd5", webadd5.Text, favpath)
                WriteINI("fav", "netname6", webname6.Text, favpath)
                WriteINI("fav", "netadd6", webadd6.Text, favpath)
                WriteINI("fav", "netname7", webname7.Text, favpath)
                WriteINI("fav", "netadd7", webadd7.Text, favpath)
                WriteINI("fav", "netname8", webname8.Text, favpath)
                WriteINI("fav", "netadd8", webadd8.Text, favpath)
                WriteINI("fav", "netname9", webname9.Text, favpath)
                WriteINI("fav", "netadd9", webadd9.Text, favpath)
                WriteINI("fav", "netname10", webname10.Text, favpath)
                WriteINI("fav", "netadd10", webadd10.Text, favpath)
                WriteINI("fav", "netname11", webname11.Text, favpath)
                WriteINI("fav", "netadd11", webadd11.Text, favpath)
                WriteINI("fav", "netname12", webname12.Text, favpath)
                WriteINI("fav", "netadd12", webadd12.Text, favpath)
                WriteINI("fav", "netname13", webname13.Text, favpath)
                WriteINI("fav", "netadd13", webadd13.Text, favpath)
                WriteINI("fav", "netname14", webname14.Text, favpath)
                WriteINI("fav", "netadd14", webadd14.Text, favpath)
                WriteINI("fav", "netname15", webname15.Text, favpath)
                WriteINI("fav", "netadd15", webadd15.Text, favpath)
                WriteINI("fav", "netname16", webname16.Text, favpath)
                WriteINI("fav", "netadd16", webadd16.Text, favpath)
                WriteINI("fav", "netname17", webname17.Text, favpath)
                WriteINI("fav", "netadd17", webadd17.Text, favpath)
                WriteINI("fav", "netname18", webname18.Text, favpath)
                WriteINI("fav", "netadd18", webadd18.Text, favpath)
                WriteINI("fav", "netname19", webname19.Text, favpath)
                WriteINI("fav", "netadd19", webadd19.Text, favpath)
                WriteINI("fav", "netname20", webname20.Text, favpath)
                WriteINI("fav", "netadd20", webadd20.Text, favpath)
            Catch ex As Exception
                ' Same handling as the shegui branch: the message, then the close below.
                MsgBox("发现错误") ' 错误处理代码
            End Try
        End If
        ' Runs whether or not the writes above succeeded. It is also where the Enter-key path
        ' ends.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Empties all 40 boxes on the form only. Nothing reaches the store until Save, so closing
    ''' without saving leaves the stored slots and the Bnet captions as they were.
    ''' </summary>
    Private Sub B清空_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B清空.Click
        webadd1.Text = ""
        webname1.Text = ""
        webadd2.Text = ""
        webname2.Text = ""
        webadd3.Text = ""
        webname3.Text = ""
        webadd4.Text = ""
        webname4.Text = ""
        webadd5.Text = ""
        webname5.Text = ""
        webadd6.Text = ""
        webname6.Text = ""
        webadd7.Text = ""
        webname7.Text = ""
        webadd8.Text = ""
        webname8.Text = ""
        webadd9.Text = ""
        webname9.Text = ""
        webadd10.Text = ""
        webname10.Text = ""
        webadd11.Text = ""
        webname11.Text = ""
        webadd12.Text = ""
        webname12.Text = ""
        webadd13.Text = ""
        webname13.Text = ""
        webadd14.Text = ""
        webname14.Text = ""
        webadd15.Text = ""
        webname15.Text = ""
        webadd16.Text = ""
        webname16.Text = ""
        webadd17.Text = ""
        webname17.Text = ""
        webadd18.Text = ""
        webname18.Text = ""
        webadd19.Text = ""
        webname19.Text = ""
        webadd20.Text = ""
        webname20.Text = ""

    End Sub

    ''' <summary>
    ''' One handler for all 20 paste buttons. It downloads the page at the clipboard URL, uses the
    ''' page's charset to choose between UTF-8 and the ANSI code page for decoding, takes the page
    ''' title, and puts the URL and title into the slot of the pressed button. Any failure shows the
    ''' message and leaves the boxes as they were.
    ''' </summary>
    Private Sub paste1_Click(sender As Object, e As EventArgs) Handles paste9.Click, paste8.Click, paste7.Click, paste6.Click, paste5.Click, paste4.Click, paste3.Click, paste2.Click, paste19.Click, paste18.Click, paste17.Click, paste16.Click, paste15.Click, paste14.Click, paste13.Click, paste12.Click, paste11.Click, paste10.Click, paste20.Click, paste1.Click
        ' The clipboard text is used as the URL as it stands. If it is not an address WebClient
        ' can fetch, the download throws and the first Catch shows the message.
        Dim wurl As String = My.Computer.Clipboard.GetText
        Dim wname As String
        ' Starts as False. The handler exits before reaching any use of it if the first Try fails.
        Dim isUtf8 As Boolean
        Dim pasteButton As Button
        ' There are two clients: charsetClient fetches the page once to find its charset, and
        ' titleClient fetches it a second time as a stream for the chosen decoding.
        Dim titleClient As WebClient = New WebClient()
        Dim charsetClient As WebClient = New WebClient()

        Dim page As String

        ' This first Try only decides the decoding. Any exception in it, from an invalid URL to an
        ' absent charset, ends the handler with the message.
        Try
            ' DownloadString decodes with the client's default encoding. That is enough here,
            ' because only the ASCII text "charset=" is searched for, whatever the page's real
            ' encoding.
            page = charsetClient.DownloadString(wurl)
            ' A page without "charset=" yields a one-element array, so charsetParts(1) throws and the
            ' Catch handles it. This split ignores case. Fewer than 8 characters after "charset="
            ' makes Substring throw into the same Catch.
            Dim charsetParts As String() = Split(page, "charset=", , CompareMethod.Text)
            ' Takes the 8 characters after the first "charset=". For charset="utf-8"> the slice is
            ' "utf-8"> with its quotes, which still contains utf-8. For charset=gb2312" the slice
            ' is gb2312" plus one further character, so that page decodes with Encoding.Default.
            Dim charset As String = charsetParts(1).Substring(0, 8)
            ' InStr ignores case here, so "UTF-8" counts as well.
            isUtf8 = InStr(charset, "utf-8", CompareMethod.Text) > 0
        Catch exp As Exception
            ' Asks the user to type the title by hand. Neither box of the slot is touched, so the
            ' URL is not pasted either.
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try


        ' Any other charset decodes the page with Encoding.Default, the system ANSI code page.
        Try
            If isUtf8 Then
                ' A second request for the same URL. If it or the title split below fails, the
                ' same message shows and the boxes stay unchanged.
                Dim readerutf8 As StreamReader = New StreamReader(titleClient.OpenRead(wurl), System.Text.Encoding.UTF8)
                ' Reads the whole page into memory before searching it for the title.
                Dim result As String = readerutf8.ReadToEnd
                ' Takes the text between the first "<title>" and the next "</title>". For example,
                ' "<title>Home</title>" gives "Home". Option Compare Text makes Split ignore case.
                ' The tag must appear as "<title>" with no attributes, or index 1 does not exist.
                wname = Split(result, "<title>")(1)
                ' Cuts at the closing tag. With no "</title>" after the opening tag, the entire
                ' rest of the page after "<title>" becomes the name.
                wname = Split(wname, "</title>")(0)
                readerutf8.Close()
            Else
                ' Mirrors the UTF-8 branch line for line, so any change to the title extraction
                ' has to be made in both branches.
                Dim readerDefault As StreamReader = New StreamReader(titleClient.OpenRead(wurl), System.Text.Encoding.Default)
                Dim result As String = readerDefault.ReadToEnd
                wname = Split(result, "<title>")(1)
                wname = Split(wname, "</title>")(0)
                readerDefault.Close()
            End If
        Catch exp As Exception
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try
        ' Treats sender as a Button, which holds because this handler is attached only to the
        ' paste buttons.
        pasteButton = sender

        ' Picks the slot from the button's Name, paste1 to paste20, each matching webaddN and
        ' webnameN. Under Option Compare Text the names compare ignoring case. A name outside the
        ' list changes no box.
        If pasteButton.Name = "paste1" Then

            ' The address comes from a fresh read of the clipboard rather than from wurl. Both
            ' hold the same text unless the clipboard changed while the pages were downloading.
            webadd1.Text = My.Computer.Clipboard.GetText
            ' The title is stored exactly as found between the tags, including any surrounding
            ' whitespace, line breaks or HTML entities.
            webname1.Text = wname

        ElseIf pasteButton.Name = "paste2" Then

            webadd2.Text = My.Computer.Clipboard.GetText
            webname2.Text = wname

        ElseIf pasteButton.Name = "paste3" Then

            webadd3.Text = My.Computer.Clipboard.GetText
            webname3.Text = wname

        ElseIf pasteButton.Name = "paste4" Then

            webadd4.Text = My.Computer.Clipboard.GetText
            webname4.Text = wname

        ElseIf pasteButton.Name = "paste5" Then

            webadd5.Text = My.Computer.Clipboard.GetText
            webname5.Text = wname

        ElseIf pasteButton.Name = "paste6" Then

            webadd6.Text = My.Computer.Clipboard.GetText
            webname6.Text = wname

        ElseIf pasteButton.Name = "paste7" Then

            webadd7.Text = My.Computer.Clipboard.GetText
            webname7.Text = wname

        ElseIf pasteButton.Name = "paste8" Then

            webadd8.Text = My.Computer.Clipboard.GetText
            webname8.Text = wname

        ElseIf pasteButton.Name = "paste9" Then

            webadd9.Text = My.Computer.Clipboard.GetText
            webname9.Text = wname

        ElseIf pasteButton.Name = "paste10" Then

            webadd10.Text = My.Computer.Clipboard.GetText
            webname10.Text = wname

        ElseIf pasteButton.Name = "paste11" Then

            webadd11.Text = My.Computer.Clipboard.GetText
            webname11.Text = wname

        ElseIf pasteButton.Name = "paste12" Then

            webadd12.Text = My.Computer.Clipboard.GetText
            webname12.Text = wname

        ElseIf pasteButton.Name = "paste13" Then

            webadd13.Text = My.Computer.Clipboard.GetText
            webname13.Text = wname

        ElseIf pasteButton.Name = "paste14" Then

            webadd14.Text = My.Computer.Clipboard.GetText
            webname14.Text = wname

        ElseIf pasteButton.Name = "paste15" Then

            webadd15.Text = My.Computer.Clipboard.GetText
            webname15.Text = wname

        ElseIf pasteButton.Name = "paste16" Then

            webadd16.Text = My.Computer.Clipboard.GetText
            webname16.Text = wname

        ElseIf pasteButton.Name = "paste17" Then

            webadd17.Text = My.Computer.Clipboard.GetText
            webname17.Text = wname

        ElseIf pasteButton.Name = "paste18" Then

            webadd18.Text = My.Computer.Clipboard.GetText
            webname18.Text = wname

        ElseIf pasteButton.Name = "paste19" Then

            webadd19.Text = My.Computer.Clipboard.GetText
            webname19.Text = wname

        ElseIf pasteButton.Name = "paste20" Then

            webadd20.Text = My.Computer.Clipboard.GetText
            webname20.Text = wname
        End If

    End Sub

    ''' <summary>
    ''' Enter in any of the 40 boxes acts like the Save button: it writes every box to the store and
    ''' closes the form. The KeyEventArgs is passed on in place of the click's EventArgs.
    ''' </summary>
    Private Sub webname1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles webname9.KeyDown, webname8.KeyDown, webname7.KeyDown, webname6.KeyDown, webname5.KeyDown, webname4.KeyDown, webname3.KeyDown, webname2.KeyDown, webname19.KeyDown, webname18.KeyDown, webname17.KeyDown, webname16.KeyDown, webname15.KeyDown, webname14.KeyDown, webname13.KeyDown, webname12.KeyDown, webname11.KeyDown, webname10.KeyDown, webname20.KeyDown, webname1.KeyDown, webadd9.KeyDown, webadd8.KeyDown, webadd7.KeyDown, webadd6.KeyDown, webadd5.KeyDown, webadd4.KeyDown, webadd3.KeyDown, webadd2.KeyDown, webadd19.KeyDown, webadd18.KeyDown, webadd17.KeyDown, webadd16.KeyDown, webadd15.KeyDown, webadd14.KeyDown, webadd13.KeyDown, webadd12.KeyDown, webadd11.KeyDown, webadd10.KeyDown, webadd20.KeyDown, webadd1.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Me.B保存_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Draws a one-pixel Goldenrod frame around the borderless form on each repaint.
    ''' </summary>
    Private Sub 自定义网址_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim p As New Pen(Brushes.Goldenrod, 1)
        e.Graphics.DrawLine(p, 0, 0, Width, 0)
        e.Graphics.DrawLine(p, 0, 0, 0, Height)
        ' The right and bottom lines sit at Width - 1 and Height - 1 because pixel columns run
        ' from 0 to Width - 1. For a form 300 wide, the right edge is drawn at x = 299.
        e.Graphics.DrawLine(p, Width - 1, 0, Width - 1, Height)
        e.Graphics.DrawLine(p, 0, Height - 1, Width - 1, Height - 1)
        ' A new pen is created for each paint and disposed here, so no pen outlives the call.
        p.Dispose()
    End Sub

    ''' <summary>
    ''' Closes without saving. FormClosing still resets the Bnet captions from the stored values.
    ''' </summary>
    Private Sub LabClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Together with the two handlers below, this gives LabClose its press, hover and idle colours.
    ''' After a press the colour stays DarkGoldenrod until MouseEnter or MouseLeave sets another.
    ''' </summary>
    Private Sub LabClose_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabClose.MouseDown
        LabClose.ForeColor = Color.DarkGoldenrod
    End Sub

    Private Sub LabClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabClose.MouseEnter
        ' Hover colour, set each time the cursor enters the label.
        LabClose.ForeColor = Color.Gold
    End Sub

    Private Sub LabClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabClose.MouseLeave
        ' Idle colour, restored when the cursor leaves, even if the label was pressed.
        LabClose.ForeColor = SystemColors.ControlDark
    End Sub
    ''' <summary>
    ''' A second close control that behaves like LabClose, closing without saving and going through
    ''' FormClosing.
    ''' </summary>
    Private Sub XCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XCLOSE.Click
        Me.Close()
    End Sub


End Class
