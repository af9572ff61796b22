Public NotInheritable Class dlgAbout

    Private Sub dlgAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' アプリケーションのタイトル
        Me.lblProductName.Text = My.Application.Info.ProductName

        ' バージョン情報テキスト書式変換
        Me.lblVersion.Text = String.Format(Me.lblVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        ' バージョン情報の表示形式
        Me.lblVersion.Left = Me.lblProductName.Left + Me.lblProductName.Width + 10

        ' 著作権情報
        Me.lblCopyright.Text = My.Application.Info.Copyright

        ' 会社名
        Me.lblCompanyName.Text = My.Application.Info.CompanyName

        ' URL 表示
        Me.txtURL.Text = My.Settings.URL
        ' ユーザー ID 表示
        Me.txtUserID.Text = My.Settings.UserID
        ' ユーザー登録ボタン制御
        Me.btnUserEntry.Enabled = (My.Settings.UserKey = "")

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Close()

    End Sub

    Private Sub TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtURL.Enter, txtUserID.Enter

        Dim txt As System.Windows.Forms.TextBox = DirectCast(sender, System.Windows.Forms.TextBox)

        ' Selects the whole text when either box gets focus, so the URL or user ID can be copied
        ' in one step.
        txt.Select(0, txt.Text.Length)

    End Sub

    Private Sub btnUserEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserEntry.Click
        Dim dlg As New dlgLicenceKey
        dlg.ShowDialog()
        dlg.Dispose()
        ' Checks again after the modal dialog returns, so a key saved while it was open disables
        ' the button.
        Me.btnUserEntry.Enabled = (My.Settings.UserKey = "")
    End Sub

    Private Sub btnExpandedEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dlg As New dlgLicenceKey
        dlg.ShowDialog()
        Me.btnUserEntry.Enabled = (My.Settings.UserKey = "")
    End Sub

End Class
