''' <summary>
''' Collects a user ID and key, refuses either one while blank, and checks the pair with
''' LicenceVerifier.Verify against My.Settings.SoftwareID. Only a pair that Verify accepts is copied
''' into My.Settings, and the dialog then closes with OK.
''' </summary>
Public Class dlgLicenceKey

    ' OK ボタン押下
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If IsBlank(Me.lblUserID, Me.txtUserID) OrElse IsBlank(Me.lblUserKey, Me.txtUserKey) Then Exit Sub

        ' ライセンス認証
        If Not LicenceVerifier.Verify(My.Settings.SoftwareID, Me.txtUserID.Text, Me.txtUserKey.Text) Then
            ' A rejected key leaves My.Settings untouched and the dialog open, with focus back on
            ' the key box for another try.
            MessageBox.Show(Me.lblUserKey.Text + " が正しくありません。" _
             , "認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.txtUserKey.Select()
            Exit Sub
        End If

        ' ユーザー登録
        My.Settings.UserID = Me.txtUserID.Text
        My.Settings.UserKey = Me.txtUserKey.Text

        ' ダイアログ戻り値
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ' 未入力チェック
    Private Function IsBlank(ByVal lbl As Label, ByVal txt As TextBox) As Boolean

        If txt.Text <> "" Then Return False

        MessageBox.Show(lbl.Text + " が入力されていません。" _
         , "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        txt.Select()
        Return True

    End Function

End Class
