' A Windows form that holds a grid of TX_ text boxes, named labels and check boxes, plus
' picture-box buttons that close or minimise the window. The Exit picture box changes its image on
' hover, press and leave. The RD_1 and RD_2 radio-button handlers each write a fixed table of
' numbers into every TX_ box, lock the boxes against typing, and hand focus back to TX_InPut. Each
' handler rewrites all 32 boxes, so whichever handler runs last decides what the grid shows. The
' TX_ boxes are Public, so code outside the form can read these values.
Partial Public Class Home
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each TX_ box holds one table value as text. The handlers assign Integers to Text, which
    ''' compiles only while Option Strict is Off, and then store the decimal string, for example
    ''' "181".
    ''' </summary>
    Public WithEvents TX_100 As System.Windows.Forms.TextBox
    Public WithEvents TX_500 As System.Windows.Forms.TextBox
    Public WithEvents TX_900 As System.Windows.Forms.TextBox
    Public WithEvents TX_4 As System.Windows.Forms.TextBox
    Public WithEvents TX_8 As System.Windows.Forms.TextBox
    Public WithEvents TX_30 As System.Windows.Forms.TextBox
    Public WithEvents TX_70 As System.Windows.Forms.TextBox
    Public WithEvents TX_200 As System.Windows.Forms.TextBox
    Public WithEvents TX_600 As System.Windows.Forms.TextBox
    Public WithEvents TX_1000 As System.Windows.Forms.TextBox
    Public WithEvents TX_1_0 As System.Windows.Forms.TextBox
    Public WithEvents TX_1_6 As System.Windows.Forms.TextBox
    Public WithEvents TX_1_10 As System.Windows.Forms.TextBox
    Public WithEvents TX_5_400 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The labels are named after letters. No code here reads them or changes them, so their text
    ''' comes only from where they are created.
    ''' </summary>
    Friend WithEvents LB_Hamza_ As System.Windows.Forms.Label
    Friend WithEvents LB_Elf_ As System.Windows.Forms.Label
    Friend WithEvents LB_Ha_ As System.Windows.Forms.Label
    Friend WithEvents LB_Ta_ As System.Windows.Forms.Label
    Friend WithEvents LB_Mem_ As System.Windows.Forms.Label
    Friend WithEvents LB_Fa_ As System.Windows.Forms.Label
    Friend WithEvents LB_Shen_ As System.Windows.Forms.Label
    Friend WithEvents LB_Thal_ As System.Windows.Forms.Label
    Friend WithEvents LB_Ba_ As System.Windows.Forms.Label
    Friend WithEvents LB_Waw_ As System.Windows.Forms.Label
    Friend WithEvents LB_Ya_ As System.Windows.Forms.Label
    Friend WithEvents LB_WawHamza_ As System.Windows.Forms.Label
    Friend WithEvents LB_Non_ As System.Windows.Forms.Label
    Friend WithEvents LB_Sad_ As System.Windows.Forms.Label
    Friend WithEvents LB_Taa_ As System.Windows.Forms.Label
    Friend WithEvents LB_Dhad_ As System.Windows.Forms.Label
    Friend WithEvents LB_jem_ As System.Windows.Forms.Label
    Friend WithEvents LB_Zay_ As System.Windows.Forms.Label
    Friend WithEvents LB_Kaf_ As System.Windows.Forms.Label
    Friend WithEvents LB_YaKorsee_ As System.Windows.Forms.Label
    Friend WithEvents LB_Sen_ As System.Windows.Forms.Label
    Friend WithEvents LB_Qaf_ As System.Windows.Forms.Label
    Friend WithEvents LB_Tha_ As System.Windows.Forms.Label
    Friend WithEvents LB_Za_ As System.Windows.Forms.Label
    Friend WithEvents LB_Dal_ As System.Windows.Forms.Label
    Friend WithEvents LB_Haa_ As System.Windows.Forms.Label
    Friend WithEvents LB_Lam_ As System.Windows.Forms.Label
    Friend WithEvents LB_Aen_ As System.Windows.Forms.Label
    Friend WithEvents LB_Taaker_ As System.Windows.Forms.Label
    Friend WithEvents LB_Ra_ As System.Windows.Forms.Label
    Friend WithEvents LB_Ka_ As System.Windows.Forms.Label
    Friend WithEvents LB_Gen_ As System.Windows.Forms.Label
    Friend WithEvents ChB_Sum As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_Chars As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_Words As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_ViewChars As System.Windows.Forms.CheckBox

    Private Sub PB_Exit_MouseClick(sender As Object, e As MouseEventArgs)
        Me.Close()
    End Sub

    Private Sub PB_Exit_MouseEnter(sender As Object, e As EventArgs)
        PB_Exit.Image = My.Resources.exit2
    End Sub

    Private Sub PB_Exit_MouseLeave(sender As Object, e As EventArgs)
        PB_Exit.Image = My.Resources.exit1
    End Sub

    Private Sub PB_Minimize_Click(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub PB_Minimize_MouseEnter(sender As Object, e As EventArgs)
        PB_Minimize.Image = My.Resources.minimaz2
    End Sub

    Private Sub PB_Minimize_MouseLeave(sender As Object, e As EventArgs)
        PB_Minimize.Image = My.Resources.minimaz1
    End Sub

    Private Sub PB_Help_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PB_Help_MouseEnter(sender As Object, e As EventArgs)
        PB_Help.Image = My.Resources.help2
    End Sub

    Private Sub PB_Help_MouseLeave(sender As Object, e As EventArgs)
        PB_Help.Image = My.Resources.help1
    End Sub

    Private Sub PB_About_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PB_BottonHome_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Only this Click handler closes the form. Close raises FormClosing first, so a handler there
    ''' can still cancel it.
    ''' </summary>
    Private Sub PB_Exit_Click(sender As System.Object, e As System.EventArgs) Handles PB_Exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A single left click raises both Click and MouseClick. This handler is empty, so the form is
    ''' closed once, by the Click handler.
    ''' </summary>
    Private Sub PB_Exit_MouseClick1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PB_Exit.MouseClick

    End Sub

    ''' <summary>
    ''' The pressed image is set on MouseDown. The MouseUp, MouseEnter and MouseLeave handlers swap
    ''' it back.
    ''' </summary>
    Private Sub PB_Exit_MouseDown(sender As Object, e As MouseEventArgs) Handles PB_Exit.MouseDown
        PB_Exit.Image = My.Resources.exit3
    End Sub


    ''' <summary>
    ''' exit2 is the hover image and exit1 is the resting image. This pair keeps the picture in step
    ''' with whether the pointer is over the button.
    ''' </summary>
    Private Sub PB_Exit_MouseEnter1(sender As Object, e As EventArgs) Handles PB_Exit.MouseEnter
        PB_Exit.Image = My.Resources.exit2
    End Sub
    Private Sub PB_Exit_MouseLeave1(sender As Object, e As EventArgs) Handles PB_Exit.MouseLeave
        PB_Exit.Image = My.Resources.exit1
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when RD_1 becomes checked and again when it is cleared. The handler
    ''' never tests RD_1.Checked, so it also runs when another button in its group is picked. It
    ''' rewrites the whole table either way.
    ''' </summary>
    Private Sub RD_1_CheckedChanged(sender As Object, e As EventArgs) Handles RD_1.CheckedChanged
        ' This table is not in order. TX_1 gets 111 while TX_2 gets 3, and TX_1_0 and TX_1_6 both
        ' get 57. Duplicate values across boxes are therefore allowed.
        TX_1.Text = 111
        TX_2.Text = 3
        TX_3.Text = 53
        TX_4.Text = 35
        TX_5.Text = 6
        TX_6.Text = 13
        TX_7.Text = 18
        TX_8.Text = 9
        TX_9.Text = 10
        TX_10.Text = 11
        TX_20.Text = 101
        TX_30.Text = 71
        TX_40.Text = 90
        TX_50.Text = 106
        TX_60.Text = 120
        TX_70.Text = 130
        TX_80.Text = 81
        TX_90.Text = 95
        TX_100.Text = 181
        TX_200.Text = 201
        TX_300.Text = 360
        TX_400.Text = 401
        TX_500.Text = 501
        TX_600.Text = 601
        TX_700.Text = 731
        TX_800.Text = 805
        TX_900.Text = 901
        TX_1000.Text = 1060
        TX_1_0.Text = 57
        TX_1_6.Text = 57
        TX_1_10.Text = 11
        TX_5_400.Text = 6


        ' ReadOnly only blocks typing. Code can still assign Text, so picking another table can
        ' overwrite these values. Only the RD_6 handler sets ReadOnly back to False.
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

        ' Clicking the radio button takes focus away from TX_InPut. Focusing TX_InPut again lets
        ' the user keep typing without clicking back into the box.
        TX_InPut.Focus()
    End Sub


    ''' <summary>
    ''' Like RD_1's handler, this runs on both check and uncheck, because it does not test
    ''' RD_2.Checked. Picking RD_1 after RD_2 therefore runs this handler too, before or after
    ''' RD_1's own handler.
    ''' </summary>
    Private Sub RD_2_CheckedChanged(sender As Object, e As EventArgs) Handles RD_2.CheckedChanged
        ' In this table a box named by one number gets that number, for example TX_40 gets 40 and
        ' TX_1000 gets 1000. The compound names TX_1_0, TX_1_6, TX_1_10 and TX_5_400 get 1, 1, 10
        ' and 5.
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
        TX_60.Text = 60
        TX_70.Text = 70
        TX_80.Text = 80
        TX_90.Text = 90
        TX_100.Text = 100
        TX_200.Text = 200
        TX_300.Text = 300
        TX_400.Text = 400
        TX_500.Text = 500
        TX_600.Text = 600
        TX_700.Text = 700
        TX_800.Text = 800
        TX_900.Text = 900
        TX_1000.Text = 1000
        TX_1_0.Text = 1
        TX_1_6.Text = 1
        TX_1_10.Text = 10
        TX_5_400.Text = 5


        ' This repeats RD_1's lock, so after either table is chosen the grid accepts no typed
        ' edits. Only handler code can change it.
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

        ' Focus returns to TX_InPut here for the same reason as in the RD_1 handler, so input can
        ' continue right after switching tables.
        TX_InPut.Focus()
    End Sub


End Class
