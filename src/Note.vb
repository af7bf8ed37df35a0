''' <summary>
''' A small dialog whose single picture-box button closes it and returns focus to Home's TX_InPut,
''' swapping the button image as the mouse enters, presses, releases and leaves.
''' </summary>
Public Class Note

    Private Sub PB_OkBt_Click(sender As Object, e As EventArgs) Handles PB_OkBt.Click
        Me.Close()

        ' Runs after Close, so focus goes back to Home's TX_InPut once this window is gone.
        Home.TX_InPut.Focus()
    End Sub

    Private Sub PB_OkBt_MouseDown(sender As Object, e As MouseEventArgs) Handles PB_OkBt.MouseDown
        PB_OkBt.Image = My.Resources.Ok3
    End Sub

    Private Sub PB_OkBt_MouseEnter(sender As Object, e As EventArgs) Handles PB_OkBt.MouseEnter
        PB_OkBt.Image = My.Resources.Ok2
    End Sub

    Private Sub PB_OkBt_MouseLeave(sender As Object, e As EventArgs) Handles PB_OkBt.MouseLeave
        PB_OkBt.Image = My.Resources.Ok1
    End Sub

    Private Sub Note_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub PB_OkBt_MouseUp(sender As Object, e As MouseEventArgs) Handles PB_OkBt.MouseUp
        ' Releasing restores Ok1, not the hover image Ok2, even while the pointer is still over
        ' the button.
        PB_OkBt.Image = My.Resources.Ok1
    End Sub
End Class
