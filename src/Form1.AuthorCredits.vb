' Rotates a credit line through four author slots. Each timer tick writes the current slot number
' into Ltxt. Ltxt's TextChanged handler then reads that slot's name and link from the "sn" section
' of the INI file at snpath. The name is shown in Label6, which hides itself when empty. The link
' is kept in bgno.Tag and decides whether Label6 shows a hand cursor.
Option Compare Text
Imports System.Threading
Imports System.Math
Imports System.IO.IsolatedStorage
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim authorSlot As Integer

    Private Sub Timer2txt_Tick(sender As Object, e As EventArgs) Handles Timer2txt.Tick
        ' The first tick waits for the designer's interval, and every later slot change comes 8000
        ' ms after the previous one.
        Timer2txt.Interval = 8000
        If authorSlot = 0 Then
            Ltxt.Text = 0
        End If
        If authorSlot = 1 Then
            Ltxt.Text = 1
        End If
        If authorSlot = 2 Then
            Ltxt.Text = 2
        End If
        ' Setting authorSlot to -1 lets the increment below wrap it to 0, so the order runs 0, 1, 2, 3, 0.
        If authorSlot = 3 Then
            Ltxt.Text = 3
            authorSlot = -1
        End If

        ' Because each tick writes a slot different from the last one, Ltxt's text changes on
        ' every tick, so its TextChanged handler runs each time.
        authorSlot = authorSlot + 1
    End Sub
    Private Sub Label6_TextChanged(sender As Object, e As EventArgs) Handles Label6.TextChanged
        If Label6.Text = "" Then
            Label6.Visible = False

        Else
            Label6.Visible = True
        End If
    End Sub

    Private Sub Ltxt_TextChanged(sender As Object, e As EventArgs) Handles Ltxt.TextChanged
        ' The slot picks the INI keys: slot 0 reads "author" and "authorlink", and slots 1 to 3
        ' read "author2" to "author4" with the matching link keys. A missing key yields an empty
        ' string, which hides Label6.
        If Ltxt.Text = 0 Then
            Dim authorName = GetINI("sn", "author", "", snpath)
            Label6.Text = authorName
            Dim authorLink = GetINI("sn", "authorlink", "", snpath)
            bgno.Tag = authorLink

        ElseIf Ltxt.Text = 1 Then
            Dim authorName = GetINI("sn", "author2", "", snpath)
            Label6.Text = authorName
            Dim authorLink = GetINI("sn", "authorlink2", "", snpath)
            bgno.Tag = authorLink

        ElseIf Ltxt.Text = 2 Then
            Dim authorName = GetINI("sn", "author3", "", snpath)
            Label6.Text = authorName
            Dim authorLink = GetINI("sn", "authorlink3", "", snpath)
            bgno.Tag = authorLink
        ElseIf Ltxt.Text = 3 Then
            Dim authorName = GetINI("sn", "author4", "", snpath)
            Label6.Text = authorName
            Dim authorLink = GetINI("sn", "authorlink4", "", snpath)
            bgno.Tag = authorLink
        End If


        ' A hand cursor appears only when the current slot has a non-empty link stored in
        ' bgno.Tag.
        If bgno.Tag = "" Then
            Label6.Cursor = Cursors.Default
        Else
            Label6.Cursor = Cursors.Hand
        End If
    End Sub


End Class
