' Holds the main form's event handlers. Radio buttons RD_3 to RD_6 choose the value table held in
' the thirty-two TX_ boxes, and the PB_BottonHome click reads the check boxes to decide which
' calculations to run. Each fixed-table handler writes its numbers into the boxes and locks them,
' while RD_6 empties and unlocks them so the user can type a table. On click the form first
' requires non-blank TX_InPut and at least one ticked option, then runs the matching ClassMain,
' ClassChars and ClassWords methods, clearing the result label of each unticked option. The
' remaining handlers swap picture-box images on mouse events and open the About dialog.
Partial Public Class Home
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The handler never tests RD_3.Checked, so it runs and rewrites the table both when RD_3 is
    ''' set and when it is cleared; the final contents depend on which radio handler runs last.
    ''' </summary>
    Private Sub RD_3_CheckedChanged(sender As Object, e As EventArgs) Handles RD_3.CheckedChanged
        ' Integer literals are converted to strings on assignment to Text by VB's implicit
        ' conversion, so each box ends up holding the digits, e.g. "1".
        TX_1.Text = 1
        TX_2.Text = 2
        TX_3.Text = 3
        TX_4.Text = 4
        TX_5.Text = 5
        TX_6.Text = 6
        TX_7.Text = 7
        TX_8.Text = 8
        TX_9.Text = 9
        TX_10.Text = 10
        TX_20.Text = 20
        TX_30.Text = 30
        TX_40.Text = 40
        TX_50.Text = 50
        ' Not every box gets its own suffix here: TX_60 gets 300, TX_90 gets 60, TX_300 gets 1000,
        ' TX_800 gets 90, TX_900 gets 800 and TX_1000 gets 900, so code reading these boxes sees
        ' those numbers.
        TX_60.Text = 300
        TX_70.Text = 70
        TX_80.Text = 80
        TX_90.Text = 60
        TX_100.Text = 100
        TX_200.Text = 200
        TX_300.Text = 1000
        TX_400.Text = 400
        TX_500.Text = 500
        TX_600.Text = 600
        TX_700.Text = 700
        TX_800.Text = 90
        TX_900.Text = 800
        TX_1000.Text = 900
        ' In the fixed tables RD_2 to RD_5, TX_1_0 and TX_1_6 hold 1 and TX_5_400 holds 5. Only
        ' TX_1_10 differs between them.
        TX_1_0.Text = 1
        TX_1_6.Text = 1
        TX_1_10.Text = 10
        TX_5_400.Text = 5

        ' Locking the boxes after filling keeps the user from editing a fixed table; ReadOnly only
        ' blocks typing, so the Text writes above succeed whatever the previous lock state was.
        TX_1.ReadOnly = True
        TX_2.ReadOnly = True
        TX_3.ReadOnly = True
        TX_4.ReadOnly = True
        TX_5.ReadOnly = True
        TX_6.ReadOnly = True
        TX_7.ReadOnly = True
        TX_8.ReadOnly = True
        TX_9.ReadOnly = True
        TX_10.ReadOnly = True
        TX_20.ReadOnly = True
        TX_30.ReadOnly = True
        TX_40.ReadOnly = True
        TX_50.ReadOnly = True
        TX_60.ReadOnly = True
        TX_70.ReadOnly = True
        TX_80.ReadOnly = True
        TX_90.ReadOnly = True
        TX_100.ReadOnly = True
        TX_200.ReadOnly = True
        TX_300.ReadOnly = True
        TX_400.ReadOnly = True
        TX_500.ReadOnly = True
        TX_600.ReadOnly = True
        TX_700.ReadOnly = True
        TX_800.ReadOnly = True
        TX_900.ReadOnly = True
        TX_1000.ReadOnly = True
        TX_1_0.ReadOnly = True
        TX_1_6.ReadOnly = True
        TX_1_10.ReadOnly = True
        TX_5_400.ReadOnly = True
        ' Focus goes back to TX_InPut so the user can type right after choosing a table.
        TX_InPut.Focus()
    End Sub

    ''' <summary>
    ''' Like RD_3's handler, this runs on both check and uncheck. TX_1 to TX_10 hold 1 to 10, and
    ''' every box from TX_20 to TX_1000 holds an even number from 0 to 10, e.g. TX_60 gets 0 and
    ''' TX_70 gets 10.
    ''' </summary>
    Private Sub RD_4_CheckedChanged(sender As Object, e As EventArgs) Handles RD_4.CheckedChanged

        TX_1.Text = 1
        TX_2.Text = 2
        TX_3.Text = 3
        TX_4.Text = 4
        TX_5.Text = 5
        TX_6.Text = 6
        TX_7.Text = 7
        TX_8.Text = 8
        TX_9.Text = 9
        TX_10.Text = 10
        TX_20.Text = 8
        TX_30.Text = 6
        TX_40.Text = 4
        TX_50.Text = 2
        TX_60.Text = 0
        TX_70.Text = 10
        TX_80.Text = 8
        TX_90.Text = 6
        TX_100.Text = 4
        TX_200.Text = 8
        TX_300.Text = 0
        TX_400.Text = 4
        TX_500.Text = 8
        TX_600.Text = 0
        TX_700.Text = 4
        TX_800.Text = 8
        TX_900.Text = 0
        TX_1000.Text = 4
        TX_1_0.Text = 1
        TX_1_6.Text = 1
        TX_1_10.Text = 10
        TX_5_400.Text = 5


        TX_1.ReadOnly = True
        TX_2.ReadOnly = True
        TX_3.ReadOnly = True
        TX_4.ReadOnly = True
        TX_5.ReadOnly = True
        TX_6.ReadOnly = True
        TX_7.ReadOnly = True
        TX_8.ReadOnly = True
        TX_9.ReadOnly = True
        TX_10.ReadOnly = True
        TX_20.ReadOnly = True
        TX_30.ReadOnly = True
        TX_40.ReadOnly = True
        TX_50.ReadOnly = True
        TX_60.ReadOnly = True
        TX_70.ReadOnly = True
        TX_80.ReadOnly = True
        TX_90.ReadOnly = True
        TX_100.ReadOnly = True
        TX_200.ReadOnly = True
        TX_300.ReadOnly = True
        TX_400.ReadOnly = True
        TX_500.ReadOnly = True
        TX_600.ReadOnly = True
        TX_700.ReadOnly = True
        TX_800.ReadOnly = True
        TX_900.ReadOnly = True
        TX_1000.ReadOnly = True
        TX_1_0.ReadOnly = True
        TX_1_6.ReadOnly = True
        TX_1_10.ReadOnly = True
        TX_5_400.ReadOnly = True
        TX_InPut.Focus()
    End Sub

    Private Sub PB_BottonHome_Click_1(sender As Object, e As EventArgs) Handles PB_BottonHome.Click

        ' The three helpers are created anew on each click, so their instance state does not carry
        ' over from one click to the next.
        Dim Mycal As New ClassMain
        Dim MyC As New ClassChars
        Dim Mywd As New ClassWords

        ' Blank or whitespace-only input opens the Note form modally, through VB's default form
        ' instance, and nothing is computed.
        If String.IsNullOrWhiteSpace(TX_InPut.Text) Then
            Note.ShowDialog()
        ElseIf ChB_Sum.Checked = False And ChB_Chars.Checked = False And ChB_Words.Checked = False And ChB_ViewChars.Checked = False Then
            ' Reached only with non-blank input and all four option boxes unticked; the message
            ' asks the user to tick at least one box, and no calculation runs.
            MsgBox("عزيزي المستخدم لا يمكن التعرف على نوعية الحساب المطلوبة لطفا حدد مربعا واحدا على الأقل")
        Else
            ' The four options are tested independently, so one click can run any mix of them,
            ' always in the order sum, chars, words, view.
            If ChB_Sum.Checked = True Then
                ' The first checked button among RD_1 to RD_6 picks the ClassMain method. If none
                ' is checked, no sum runs and LB_NumRe keeps whatever text it had.
                If RD_1.Checked = True Then
                    Mycal.one()
                ElseIf RD_2.Checked = True Then
                    Mycal.two()
                ElseIf RD_3.Checked = True Then
                    Mycal.three()
                ElseIf RD_4.Checked = True Then
                    Mycal.four()
                ElseIf RD_5.Checked = True Then
                    Mycal.five()
                ElseIf RD_6.Checked = True Then
                    Mycal.six()
                Else
                End If
            ElseIf ChB_Sum.Checked = False Then
                ' When Sum is unticked its label is emptied, so the text from an earlier click is
                ' not left beside the new results.
                LB_NumRe.Text = ""
            End If

            If ChB_Chars.Checked = True Then
                MyC.MyChars()
            ElseIf ChB_Chars.Checked = False Then
                ' Same rule as LB_NumRe: an unticked Chars option blanks its label.
                LB_NumCh.Text = ""
            End If

            If ChB_Words.Checked = True Then
                Mywd.MyWords()

            ElseIf ChB_Words.Checked = False Then
                ' Same rule again for the Words option and LB_NumWd.
                LB_NumWd.Text = ""
            End If

            If ChB_ViewChars.Checked = True Then
                Mycal.Chars()

            ElseIf ChB_ViewChars.Checked = False Then
                ' With ViewChars unticked, view() blanks the per-letter labels instead of leaving
                ' the text from an earlier click.
                view()
            Else
            End If

        End If


    End Sub
    ''' <summary>
    ''' Sets both labels of every letter pair, LB_X and LB_X_, to an empty string; it changes only
    ''' Text, not visibility or layout.
    ''' </summary>
    Public Sub view()

        LB_Hamza.Text = ""
        LB_Hamza_.Text = ""
        LB_WawHamza.Text = ""
        LB_WawHamza_.Text = ""
        LB_YaKorsee.Text = ""
        LB_YaKorsee_.Text = ""
        LB_Taaker.Text = ""
        LB_Taaker_.Text = ""
        LB_Elf.Text = ""
        LB_Elf_.Text = ""
        LB_Ba.Text = ""
        LB_Ba_.Text = ""

        LB_Jem.Text = ""
        LB_jem_.Text = ""
        LB_Dal.Text = ""
        LB_Dal_.Text = ""

        LB_Ha.Text = ""
        LB_Ha_.Text = ""
        LB_Waw.Text = ""
        LB_Waw_.Text = ""

        LB_Zay.Text = ""
        LB_Zay_.Text = ""
        LB_Haa.Text = ""
        LB_Haa_.Text = ""
        LB_Ta.Text = ""
        LB_Ta_.Text = ""
        LB_Ya.Text = ""
        LB_Ya_.Text = ""
        LB_Kaf.Text = ""
        LB_Kaf_.Text = ""
        LB_Lam.Text = ""
        LB_Lam_.Text = ""
        LB_Mem.Text = ""
        LB_Mem_.Text = ""
        LB_Non.Text = ""
        LB_Non_.Text = ""
        LB_Sen.Text = ""
        LB_Sen_.Text = ""
        LB_Aen.Text = ""
        LB_Aen_.Text = ""
        LB_Fa.Text = ""
        LB_Fa_.Text = ""
        LB_Sad.Text = ""
        LB_Sad_.Text = ""
        LB_Qaf.Text = ""
        LB_Qaf_.Text = ""
        LB_Ra.Text = ""
        LB_Ra_.Text = ""
        LB_Shen.Text = ""
        LB_Shen_.Text = ""
        LB_Taa.Text = ""
        LB_Taa_.Text = ""
        LB_Tha.Text = ""
        LB_Tha_.Text = ""
        LB_Ka.Text = ""
        LB_Ka_.Text = ""
        LB_Thal.Text = ""
        LB_Thal_.Text = ""
        LB_Dhad.Text = ""
        LB_Dhad_.Text = ""
        LB_Za.Text = ""
        LB_Za_.Text = ""
        LB_Gen.Text = ""
        LB_Gen_.Text = ""
    End Sub
    Private Sub PB_Minimize_Click_1(sender As Object, e As EventArgs) Handles PB_Minimize.Click
        ' Minimizes the borderless window from the picture-box button instead of a title-bar
        ' control.
        Me.WindowState = FormWindowState.Minimized
    End Sub


    ''' <summary>
    ''' Each image button uses three resources: the ...1 image at rest and on leave or mouse-up,
    ''' ...2 on hover, and ...3 while the mouse is pressed.
    ''' </summary>
    Private Sub PB_Minimize_MouseDown(sender As Object, e As MouseEventArgs) Handles PB_Minimize.MouseDown
        PB_Minimize.Image = My.Resources.minimaz3
    End Sub

    Private Sub PB_Minimize_MouseEnter1(sender As Object, e As EventArgs) Handles PB_Minimize.MouseEnter
        PB_Minimize.Image = My.Resources.minimaz2
    End Sub

    Private Sub PB_Minimize_MouseLeave1(sender As Object, e As EventArgs) Handles PB_Minimize.MouseLeave
        PB_Minimize.Image = My.Resources.minimaz1
    End Sub

    ''' <summary>
    ''' Switches to a user-defined table: every box is unlocked and emptied, and focus goes to TX_1
    ''' so typing starts at the first box. The handler also runs when RD_6 is cleared, which again
    ''' empties the boxes.
    ''' </summary>
    Private Sub RD_6_CheckedChanged(sender As Object, e As EventArgs) Handles RD_6.CheckedChanged
        TX_1.ReadOnly = False
        TX_2.ReadOnly = False
        TX_3.ReadOnly = False
        TX_4.ReadOnly = False
        TX_5.ReadOnly = False
        TX_6.ReadOnly = False
        TX_7.ReadOnly = False
        TX_8.ReadOnly = False
        TX_9.ReadOnly = False
        TX_10.ReadOnly = False
        TX_20.ReadOnly = False
        TX_30.ReadOnly = False
        TX_40.ReadOnly = False
        TX_50.ReadOnly = False
        TX_60.ReadOnly = False
        TX_70.ReadOnly = False
        TX_80.ReadOnly = False
        TX_90.ReadOnly = False
        TX_100.ReadOnly = False
        TX_200.ReadOnly = False
        TX_300.ReadOnly = False
        TX_400.ReadOnly = False
        TX_500.ReadOnly = False
        TX_600.ReadOnly = False
        TX_700.ReadOnly = False
        TX_800.ReadOnly = False
        TX_900.ReadOnly = False
        TX_1000.ReadOnly = False
        TX_1_0.ReadOnly = False
        TX_1_6.ReadOnly = False
        TX_1_10.ReadOnly = False
        ' ReadOnly is lifted before the boxes are cleared; the order does not affect the code's
        ' own writes, but the boxes must end up unlocked for the user to type.
        TX_5_400.ReadOnly = False
        TX_1.Text = ""
        TX_2.Text = ""
        TX_3.Text = ""
        TX_4.Text = ""
        TX_5.Text = ""
        TX_6.Text = ""
        TX_7.Text = ""
        TX_8.Text = ""
        TX_9.Text = ""
        TX_10.Text = ""
        TX_20.Text = ""
        TX_30.Text = ""
        TX_40.Text = ""
        TX_50.Text = ""
        TX_60.Text = ""
        TX_70.Text = ""
        TX_80.Text = ""
        TX_90.Text = ""
        TX_100.Text = ""
        TX_200.Text = ""
        TX_300.Text = ""
        TX_400.Text = ""
        TX_500.Text = ""
        TX_600.Text = ""
        TX_700.Text = ""
        TX_800.Text = ""
        TX_900.Text = ""
        TX_1000.Text = ""
        TX_1_0.Text = ""
        TX_1_6.Text = ""
        TX_1_10.Text = ""
        TX_5_400.Text = ""
        TX_1.Focus()
    End Sub

    Private Sub PB_BottonHome_MouseDown(sender As Object, e As MouseEventArgs) Handles PB_BottonHome.MouseDown
        PB_BottonHome.Image = My.Resources.But_3
    End Sub

    Private Sub PB_BottonHome_MouseEnter1(sender As Object, e As EventArgs) Handles PB_BottonHome.MouseEnter
        PB_BottonHome.Image = My.Resources.But_2
    End Sub

    Private Sub PB_BottonHome_MouseLeave1(sender As Object, e As EventArgs) Handles PB_BottonHome.MouseLeave
        PB_BottonHome.Image = My.Resources.But_1
    End Sub

    ''' <summary>
    ''' Every box from TX_1 to TX_1000 gets a value from 0 to 6, e.g. TX_7 gets 0 and TX_8 gets 1.
    ''' TX_1_10 gets 3 here, against 10 in the RD_3 and RD_4 tables.
    ''' </summary>
    Private Sub RD_5_CheckedChanged(sender As Object, e As EventArgs) Handles RD_5.CheckedChanged
        TX_1.Text = 1
        TX_2.Text = 2
        TX_3.Text = 3
        TX_4.Text = 4
        TX_5.Text = 5
        TX_6.Text = 6
        TX_7.Text = 0
        TX_8.Text = 1
        TX_9.Text = 2
        TX_10.Text = 3

        TX_20.Text = 6
        TX_30.Text = 2
        TX_40.Text = 5
        TX_50.Text = 1
        TX_60.Text = 4
        TX_70.Text = 0
        TX_80.Text = 3
        TX_90.Text = 6
        TX_100.Text = 2
        TX_200.Text = 4
        TX_300.Text = 6
        TX_400.Text = 1
        TX_500.Text = 3
        TX_600.Text = 5
        TX_700.Text = 0
        TX_800.Text = 2
        TX_900.Text = 4
        TX_1000.Text = 6
        TX_1_0.Text = 1
        TX_1_6.Text = 1
        TX_1_10.Text = 3
        TX_5_400.Text = 5


        TX_1.ReadOnly = True
        TX_2.ReadOnly = True
        TX_3.ReadOnly = True
        TX_4.ReadOnly = True
        TX_5.ReadOnly = True
        TX_6.ReadOnly = True
        TX_7.ReadOnly = True
        TX_8.ReadOnly = True
        TX_9.ReadOnly = True
        TX_10.ReadOnly = True
        TX_20.ReadOnly = True
        TX_30.ReadOnly = True
        TX_40.ReadOnly = True
        TX_50.ReadOnly = True
        TX_60.ReadOnly = True
        TX_70.ReadOnly = True
        TX_80.ReadOnly = True
        TX_90.ReadOnly = True
        TX_100.ReadOnly = True
        TX_200.ReadOnly = True
        TX_300.ReadOnly = True
        TX_400.ReadOnly = True
        TX_500.ReadOnly = True
        TX_600.ReadOnly = True
        TX_700.ReadOnly = True
        TX_800.ReadOnly = True
        TX_900.ReadOnly = True
        TX_1000.ReadOnly = True
        TX_1_0.ReadOnly = True
        TX_1_6.ReadOnly = True
        TX_1_10.ReadOnly = True
        TX_5_400.ReadOnly = True
        TX_InPut.Focus()
    End Sub

    Private Sub PB_About_Click_1(sender As Object, e As EventArgs)
        About.ShowDialog()
    End Sub

    ''' <summary>
    ''' The Help button opens the About form as a modal dialog.
    ''' </summary>
    Private Sub PB_Help_Click_1(sender As Object, e As EventArgs) Handles PB_Help.Click
        About.ShowDialog()
    End Sub

    Private Sub PB_Help_MouseDown(sender As Object, e As MouseEventArgs) Handles PB_Help.MouseDown
        PB_Help.Image = My.Resources.help3
    End Sub

    Private Sub PB_Help_MouseEnter1(sender As Object, e As EventArgs) Handles PB_Help.MouseEnter
        PB_Help.Image = My.Resources.help2
    End Sub

    Private Sub PB_Help_MouseLeave1(sender As Object, e As EventArgs) Handles PB_Help.MouseLeave
        PB_Help.Image = My.Resources.help1
    End Sub

    ''' <summary>
    ''' Mouse-up restores But_1, the resting image, not the hover image But_2, even while the
    ''' pointer is still over the button.
    ''' </summary>
    Private Sub PB_BottonHome_MouseUp(sender As Object, e As MouseEventArgs) Handles PB_BottonHome.MouseUp
        PB_BottonHome.Image = My.Resources.But_1
    End Sub

    Private Sub LB_NumRe_Click(sender As Object, e As EventArgs) Handles LB_NumRe.Click

    End Sub

    Private Sub LB_NumCh_Click(sender As Object, e As EventArgs) Handles LB_NumCh.Click

    End Sub

    Private Sub LB_NumWd_Click(sender As Object, e As EventArgs) Handles LB_NumWd.Click

    End Sub

    Private Sub Home_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub TX_InPut_TextChanged(sender As Object, e As EventArgs) Handles TX_InPut.TextChanged

    End Sub

    Private Sub PB_Exit_MouseUp(sender As Object, e As MouseEventArgs) Handles PB_Exit.MouseUp
        ' Mouse-up on the exit button resets it to its resting image in the same way.
        PB_Exit.Image = My.Resources.exit1
    End Sub

    Private Sub PB_Help_MouseUp(sender As Object, e As MouseEventArgs) Handles PB_Help.MouseUp
        PB_Help.Image = My.Resources.help1
    End Sub

    Private Sub PB_Minimize_MouseUp(sender As Object, e As MouseEventArgs) Handles PB_Minimize.MouseUp
        PB_Minimize.Image = My.Resources.minimaz1
    End Sub
End Class
