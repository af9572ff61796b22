''' <summary>
''' Checks IsInteger on digits, empty and mixed input, and that pressing Help shows a message box
''' with text.
''' </summary>
Public Class MainModuleTests

    <Theory>
    <InlineData("0123456789", True)>
    <InlineData("", False)>
    <InlineData("12a", False)>
    Sub IsIntegerTakesOnlyAsciiDigits(ByVal buf As String, ByVal expected As Boolean)
        Assert.Equal(expected, IsInteger(buf))
    End Sub

    <Fact>
    Sub HelpShowsWhyTheBrowserDidNotOpen()
        Using frm As New frmMain
            frm.Show()
            Assert.NotEmpty(MessageOf(AddressOf frm.btnHelp.PerformClick))
        End Using
    End Sub

End Class
