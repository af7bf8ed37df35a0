Public Class ClassWords
    Public Sub MyWords()
        Dim N = 0
        Dim count = 0, counts = 0
        Dim Num = 1

        For I = Num To Len(Home.TX_InPut.Text)
            ' Any character at or below a space (tabs and line breaks too) splits words.
            If Mid(Home.TX_InPut.Text, I, 1) > " " Then
                count = count + 1
            Else
                If count >= 2 Then
                    counts = counts + 1
                    count = 0
                Else
                    If count = 1 Then
                        N = N + 1
                        count = 0
                    End If
                End If
            End If
        Next
        ' The last word has no space after it, so it is counted here after the loop.
        If count >= 2 Then
            counts = counts + 1
        End If

        If count = 1 Then
            N = N + 1
        End If


        Home.LB_NumWd.Text = counts
    End Sub
End Class
