''' <summary>
''' About dialog whose OK picture box acts as a button: mouse events switch it between three images
''' for idle, hover and pressed looks, and clicking it closes the form.
''' </summary>
Public Class About


    Private Sub PB_OOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
        Home.TX_InPut.Focus()
    End Sub

    Private Sub PB_OkBt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_OkBt.Click
        Close()
    End Sub

    Private Sub PB_OkBt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PB_OkBt.MouseDown
        PB_OkBt.Image = My.Resources.Ok3
    End Sub

    Private Sub PB_OkBt_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_OkBt.MouseEnter
        PB_OkBt.Image = My.Resources.Ok2
    End Sub

    Private Sub PB_OkBt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_OkBt.MouseLeave
        PB_OkBt.Image = My.Resources.Ok1
    End Sub

    ''' <summary>
    ''' Releasing the mouse shows the idle image rather than the hover one, even while the pointer
    ''' is still over the button.
    ''' </summary>
    Private Sub PB_OkBt_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PB_OkBt.MouseUp
        PB_OkBt.Image = My.Resources.Ok1
    End Sub
End Class
