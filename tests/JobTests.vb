''' <summary>One test per job of the program (J1 to J12), through its own wiring.</summary>
Public Class JobTests

    ''' <summary>
    ''' Setting the default Home to Nothing discards the shared instance, so the next read of Home
    ''' builds a new form with its initial state.
    ''' </summary>
    <Fact>
    Public Sub J1_StartMakesHomeTheMainFormWithTable2()
        Strings_calculate.My.MyProject.Forms.Home = Nothing
        Dim app = Strings_calculate.My.MyProject.Application
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm is the startup step that assigns MainForm, so MainForm read afterwards
        ' is the form the program starts with.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app)

        Assert.Same(Home, main)
        Assert.Equal(FormBorderStyle.None, Home.FormBorderStyle)
        ' The box count leaves out TX_InPut and matches the 32 boxes that each table handler
        ' fills.
        Assert.Equal(32, Boxes().Length)
        Assert.True(Home.RD_2.Checked)
        Assert.Equal({"1", "2", "1000", "1", "1", "10", "5"},
                     {Home.TX_1.Text, Home.TX_2.Text, Home.TX_1000.Text, Home.TX_1_0.Text, Home.TX_1_6.Text, Home.TX_1_10.Text, Home.TX_5_400.Text})
    End Sub

    <Fact>
    Public Sub J2_FixedTableFillsAndLocksTheBoxes()
        Home.Show()
        ' Checking RD_1 clears RD_6, and RD_6's handler then runs and empties and unlocks the
        ' boxes. RD_1's values and locks must still be in place afterwards.
        Home.RD_6.Checked = True
        Home.RD_1.Checked = True

        Assert.Equal({"111", "3", "1060", "57", "57", "11", "6"},
                     {Home.TX_1.Text, Home.TX_2.Text, Home.TX_1000.Text, Home.TX_1_0.Text, Home.TX_1_6.Text, Home.TX_1_10.Text, Home.TX_5_400.Text})
        Assert.All(Boxes(), Sub(box) Assert.True(box.ReadOnly, box.Name))
        ' Focused can hold only while the form is shown, which is why the test calls Show first.
        Assert.True(Home.TX_InPut.Focused)
    End Sub

    <Fact>
    Public Sub J3_CustomTableEmptiesAndUnlocksTheBoxes()
        Home.Show()
        Home.RD_2.Checked = True
        ' RD_2's handler fills and locks the boxes first, so the empty, unlocked state seen here
        ' can only come from RD_6's handler.
        Home.RD_6.Checked = True

        Assert.All(Boxes(), Sub(box) Assert.Equal("", box.Text))
        Assert.All(Boxes(), Sub(box) Assert.False(box.ReadOnly, box.Name))
        Assert.True(Home.TX_1.Focused)
    End Sub

    <Fact>
    Public Sub J4_TotalValueUnderAFixedTable()
        Home.RD_1.Checked = True
        Calculate("بسم")
        ' ChB_Sum stays ticked on the shared form between tests; unticked, the click would blank
        ' LB_NumRe.
        Assert.Equal("213", Home.LB_NumRe.Text)
    End Sub

    <Fact>
    Public Sub J5_CharacterCountLeavesOutSpacesAndControlCharacters()
        Home.ChB_Chars.Checked = True
        ' 3 letters, then 4 letters, then ب and ج make 9; the tab, CR, LF and the space add
        ' nothing.
        Calculate("بسم" & vbTab & "الله" & vbCrLf & "ب ج")
        Assert.Equal("9", Home.LB_NumCh.Text)
    End Sub

    <Fact>
    Public Sub J6_WordCountSkipsOneLetterWordsAndSplitsAtLineBreaks()
        Home.ChB_Words.Checked = True
        ' The words are و, سلام and عليكم. The one-letter و is skipped, and the line break
        ' separates the other two, leaving 2.
        Calculate("و سلام" & vbCrLf & "عليكم")
        Assert.Equal("2", Home.LB_NumWd.Text)
    End Sub

    <Fact>
    Public Sub J7_BreakdownCountsEachLetterAndAllAlefFormsTogether()
        Home.RD_2.Checked = True
        Home.ChB_ViewChars.Checked = True
        ' ب occurs twice, and ا plus أ, إ and آ make four alef forms. Both paired labels read 4,
        ' the same as count times box value under table 2 (2×2 and 4×1).
        Calculate("باب أإآ")

        Assert.Equal({"2", "4", "4", "4"}, {Home.LB_Ba.Text, Home.LB_Ba_.Text, Home.LB_Elf.Text, Home.LB_Elf_.Text})
        ' A letter absent from the input leaves both its labels blank rather than showing 0.
        Assert.Equal({"", ""}, {Home.LB_Jem.Text, Home.LB_jem_.Text})
    End Sub

    <Fact>
    Public Sub J8_BlankInputOpensTheNoteAndKeepsEarlierResults()
        Home.Show()
        Home.RD_1.Checked = True
        Calculate("بسم")

        ' The whitespace-only text must open Note. WhenShown clicks its OK button so the dialog
        ' closes.
        Dim note = WhenShown(Of Strings_calculate.Note)(
            Sub() Calculate(" " & vbCrLf),
            Sub(dialog) Raise(dialog.PB_OkBt, "OnClick"))

        Assert.NotNull(note)
        Assert.False(note.Visible)
        Assert.Equal("213", Home.LB_NumRe.Text)
        Assert.True(Home.TX_InPut.Focused)
    End Sub

    <Fact>
    Public Sub J9_HelpOpensAbout()
        Home.Show()
        Dim about = WhenShown(Of Strings_calculate.About)(
            Sub() Raise(Home.PB_Help, "OnClick"),
            Sub(dialog) Raise(dialog.PB_OkBt, "OnClick"))

        Assert.NotNull(about)
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Public Sub J10_MinimizeButton()
        ' Without a window manager (bare Xvfb) a shown window cannot be iconified, so the request
        ' is read off a window not yet shown.
        Strings_calculate.My.MyProject.Forms.Home = Nothing
        ' The window has not been shown yet, so WindowState holds the requested state.
        Raise(Home.PB_Minimize, "OnClick")
        Assert.Equal(FormWindowState.Minimized, Home.WindowState)
        ' The reset stops later tests from getting a minimized form.
        Strings_calculate.My.MyProject.Forms.Home = Nothing
    End Sub

    <Fact>
    Public Sub J11_ExitButtonClosesTheWindow()
        ' The reference is kept because reading Home after disposal gives a new default instance,
        ' not the closed one.
        Dim form = Home
        form.Show()
        Raise(form.PB_Exit, "OnClick")
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub J12_ButtonPicturesFollowTheMouse()
        Dim button = Home.PB_BottonHome
        Dim mouse As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
        For Each raised In {"OnMouseEnter", "OnMouseDown", "OnMouseUp", "OnMouseLeave"}
            ' Each event starts from no image, so NotNull shows that this event set a picture.
            button.Image = Nothing
            Raise(button, raised, mouse)
            Assert.NotNull(button.Image)
        Next
    End Sub
End Class
