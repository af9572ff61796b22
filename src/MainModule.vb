' Shared helpers: one opens the online help page and shows any start failure in a message box; the
' other tests whether a string holds only digits.
Imports System.Text.RegularExpressions
Module MainModule

    Public Sub LoadHelp()
        Try
            System.Diagnostics.Process.Start("http://www.vendor-site.example/NS/Help/Help.html")
        Catch ex As System.ComponentModel.Win32Exception
            Select Case ex.ErrorCode
                Case -2147467259
                    MessageBox.Show(ex.Message)
                Case Else
                    MessageBox.Show(ex.Message)
            End Select
        End Try

    End Sub

    Public Function IsInteger(ByVal buf As String) As Boolean
        Dim intLoop As Integer

        If buf = "" Then Return False

        For intLoop = 0 To buf.Length - 1
            ' Each character is tested alone, so "12" passes while "-5" or "1.0" fail.
            If Regex.IsMatch(buf.Substring(intLoop, 1), "[0-9]") = False Then Return False
        Next intLoop

        Return True
    End Function

End Module
