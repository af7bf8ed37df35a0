' The forms share one default Home instance and one UI thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user does: the default form instances the code itself uses, controls
''' raised through their protected On* methods so the Handles wiring runs.
''' </summary>
Friend Module Drive
    Friend ReadOnly Property Home As Strings_calculate.Home
        Get
            Return Strings_calculate.My.MyProject.Forms.Home
        End Get
    End Property

    ''' <summary>Raises a control's event, as a click or the mouse would: Raise(c, "OnClick").</summary>
    Friend Sub Raise(target As Control, method As String, Optional args As EventArgs = Nothing)
        Dim info = GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic)
        info.Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>The 32 value boxes of the numbering table.</summary>
    Friend Function Boxes() As TextBox()
        Return Home.Controls.OfType(Of TextBox)().Where(Function(t) t IsNot Home.TX_InPut).ToArray()
    End Function

    ''' <summary>Types the text and clicks the calculate picture-button.</summary>
    Friend Sub Calculate(text As String)
        Home.TX_InPut.Text = text
        Raise(Home.PB_BottonHome, "OnClick")
    End Sub

    ''' <summary>
    ''' Runs the action, and while it runs waits for a dialog of type T to show, then hands it to
    ''' onShown (which should close it). Returns the dialog seen, or Nothing. A dialog that is still
    ''' open a few seconds later is closed and fails the test, instead of hanging it.
    ''' </summary>
    Friend Function WhenShown(Of T As Form)(action As Action, onShown As Action(Of T)) As T
        Dim seen As T = Nothing
        Dim ticks = 0, stuck = False
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim open = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If open Is Nothing Then Return
                ticks += 1
                If seen Is Nothing Then
                    seen = open
                    onShown(open)
                ElseIf ticks > 60 Then
                    stuck = True
                    open.Close()
                End If
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Assert.False(stuck, GetType(T).Name & " stayed open")
        Return seen
    End Function
End Module
