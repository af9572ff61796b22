''' <summary>
''' Checks dlgLicenceKey's refusals, both opened directly and from dlgAbout's registration button.
''' </summary>
Public Class RegistrationTests

    <Fact>
    Sub EmptyFieldIsRefused()
        Using dlg As New dlgLicenceKey
            dlg.Show()
            dlg.txtUserID.Text = "user1"
            Assert.Equal("ユーザーキー が入力されていません。", MessageOf(AddressOf dlg.btnOK.PerformClick))
        End Using
    End Sub

    <Fact>
    Sub MadeUpKeyIsRefusedAndNotStored()
        NET_SWITCH.My.MySettings.Default.UserKey = ""
        Dim message As String = Nothing
        Using about As New dlgAbout
            about.Show()
            ' Queued before the click because ShowDialog blocks; the handler runs inside the
            ' licence dialog's modal loop, answers the error box, then cancels.
            WhenShown(Sub(f)
                          Dim dlg As dlgLicenceKey = DirectCast(f, dlgLicenceKey)
                          dlg.txtUserID.Text = "user1"
                          dlg.txtUserKey.Text = "ABCD-1234"
                          message = MessageOf(AddressOf dlg.btnOK.PerformClick)
                          dlg.btnCancel.PerformClick()
                      End Sub)
            about.btnUserEntry.PerformClick()

            Assert.Equal("ユーザーキー が正しくありません。", message)
            ' Verify rejected the key, so the stored key stays empty and registration stays
            ' available.
            Assert.Equal("", NET_SWITCH.My.MySettings.Default.UserKey)
            Assert.True(about.btnUserEntry.Enabled)
        End Using
    End Sub

End Class
