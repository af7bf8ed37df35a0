''' <summary>
''' Counts runs of two or more non-separator characters in Home.TX_InPut's text as words, and shows
''' that count in Home.LB_NumWd.
''' </summary>
Public Class ClassWords
    Public Sub MyWords()
        Dim OneLetterWords = 0
        Dim Letters = 0, Words = 0

        For I = 1 To Len(Home.TX_InPut.Text)
            ' Any character at or below a space (tabs and line breaks too) splits words.
            If Mid(Home.TX_InPut.Text, I, 1) > " " Then
                Letters = Letters + 1
            Else
                ' A separator ends a run, and a run of two or more characters makes a word, so "ab
                ' c" yields one.
                If Letters >= 2 Then
                    Words = Words + 1
                    Letters = 0
                Else
                    If Letters = 1 Then
                        OneLetterWords = OneLetterWords + 1
                        Letters = 0
                    End If
                End If
            End If
        Next
        ' A run that reaches the end of the text has no separator after it, so it is counted here.
        If Letters >= 2 Then
            Words = Words + 1
        End If

        If Letters = 1 Then
            OneLetterWords = OneLetterWords + 1
        End If


        Home.LB_NumWd.Text = Words
    End Sub
End Class
