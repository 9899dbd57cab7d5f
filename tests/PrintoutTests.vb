Public Class PrintoutTests
    Inherits FormTest

    <Fact>
    Public Sub TextFormatieren_breaks_after_the_last_space_before_the_limit()
        Dim text = "aaaa bbbb cccc"
        TextFormatieren(text, 10)
        Assert.Equal(vbCrLf & "aaaa bbbb " & vbCrLf & "cccc" & vbCrLf, text)
        ' A line break already in the text starts the count anew.
        text = "aa" & vbCrLf & "bbbb cccc dd"
        TextFormatieren(text, 10)
        Assert.Equal(vbCrLf & "aa" & vbCrLf & "bbbb cccc " & vbCrLf & "dd" & vbCrLf, text)
    End Sub

End Class
