''' <summary>
''' Checks dlgAbout with a stored user ID but no key: its labels, URL, user ID and registration
''' button.
''' </summary>
Public Class AboutTests

    <Fact>
    Sub ShowsVersionUrlAndUserIDWithRegistrationWhileNoKey()
        NET_SWITCH.My.MySettings.Default.URL = "http://www.vendor-site.example/"
        NET_SWITCH.My.MySettings.Default.UserID = "user1"
        NET_SWITCH.My.MySettings.Default.UserKey = ""
        Dim ver As Version = GetType(dlgAbout).Assembly.GetName().Version
        Using dlg As New dlgAbout
            dlg.Show()
            ' A version of 1.5 would read "Ver.  1.05", since the minor number is padded to two
            ' digits.
            Assert.Equal(String.Format("Ver.  {0}.{1:00}", ver.Major, ver.Minor), dlg.lblVersion.Text)
            Assert.Equal(dlg.lblProductName.Right + 10, dlg.lblVersion.Left)
            Assert.Equal("http://www.vendor-site.example/", dlg.txtURL.Text)
            Assert.Equal("user1", dlg.txtUserID.Text)
            Assert.True(dlg.btnUserEntry.Enabled)

            dlg.txtUserID.Select()
            ' Selecting the ID box selects all five characters of "user1".
            Assert.Equal(5, dlg.txtUserID.SelectionLength)
        End Using
    End Sub

End Class
