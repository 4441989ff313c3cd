Public Class Text_Flipper
    Dim X As String = "¿/˙'\‾¡zʎxʍʌnʇsɹbdouɯlʞɾıɥƃɟǝpɔqɐ"
    Dim V As String = "?\.,/_!zyxwvutsrqponmlkjihgfedcba"



    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim FlipText As String = Nothing
        For Each currentChar As String In TextBox1.Text
            Select Case currentChar
                ' Some characters get fixed mappings because the table loop would map them twice:
                ' "u" becomes "n" and a later entry turns "n" back into "u"; "\" likewise becomes
                ' "/" and then "\" again.
                Case "b"
                    currentChar = "q"
                Case "p"
                    currentChar = "d"
                Case "q"
                    currentChar = "b"
                Case "d"
                    currentChar = "p"
                Case "u"
                    currentChar = "n"
                Case "\"
                    currentChar = "/"
                Case Else
                    ' X and V are parallel, so the character at index W of V is swapped for the
                    ' one at index W of X, in table order.
                    For W As Integer = 0 To X.Length - 1
                        currentChar = currentChar.Replace(V.ElementAt(W), X.ElementAt(W))
                    Next
            End Select
            FlipText += currentChar
        Next
        ' Reversing the mapped characters makes the result read as the input turned upside down.
        TextBox2.Text = StrReverse(FlipText)

    End Sub
End Class
