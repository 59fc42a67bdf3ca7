''' <summary>
''' Shows a panel that closes on any click on the form, the close label, Panel1 or Label2, draws a
''' one-pixel goldenrod frame when painted, and recolours the close label as the mouse enters,
''' presses and leaves it.
''' </summary>
Public Class 便签使用说明
    Private Sub 便签使用说明_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub 便签使用说明_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        Me.Close()
    End Sub

    Private Sub 便签使用说明_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Dim ppp As New System.Drawing.Pen(Brushes.Goldenrod, 1)
        e.Graphics.DrawLine(ppp, 0, 0, Me.Width, 0)
        e.Graphics.DrawLine(ppp, 0, 0, 0, Me.Height)
        ' The right and bottom edges use Width - 1 and Height - 1 because the last visible pixel
        ' column and row sit there.
        e.Graphics.DrawLine(ppp, Me.Width - 1, 0, Me.Width - 1, Me.Height)
        e.Graphics.DrawLine(ppp, 0, Me.Height - 1, Me.Width - 1, Me.Height - 1)
        ppp.Dispose()
    End Sub

#Region "标签按钮事件"
    Private Sub LabClose_Click(sender As Object, e As EventArgs) Handles LabClose.Click, Panel1.Click, Label2.Click
        Me.Close()
    End Sub
    Private Sub LabClose_MouseDown(sender As Object, e As MouseEventArgs) Handles LabClose.MouseDown
        LabClose.ForeColor = Color.DarkGoldenrod
    End Sub

    Private Sub LabClose_MouseEnter(sender As Object, e As EventArgs) Handles LabClose.MouseEnter
        LabClose.ForeColor = Color.Gold
    End Sub

    Private Sub LabClose_MouseLeave(sender As Object, e As EventArgs) Handles LabClose.MouseLeave
        ' Leaving restores the resting colour, undoing both hover and press colours.
        LabClose.ForeColor = SystemColors.ControlDark
    End Sub
#End Region
End Class
