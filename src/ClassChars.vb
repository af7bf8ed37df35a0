''' <summary>
''' Counts the characters in Home's input box that sort above a space and writes that count to
''' Home's count label.
''' </summary>
Public Class ClassChars


    Public Sub MyChars()
        Dim Chars As Integer = 0
        Dim Spaces As Integer = 0
        Dim Input As String = Home.TX_InPut.Text
        For I = 1 To Len(Home.TX_InPut.Text)
            ' Characters sorting at or below a space, such as line breaks, are left out of the
            ' count.
            If Mid(Input, I, 1) <= " " Then
                Spaces = Spaces + 1
            Else : Chars = Chars + 1
            End If
        Next I
        Home.LB_NumCh.Text = Chars
    End Sub
End Class
