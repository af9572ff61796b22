''' <summary>
''' Button handlers of the main window; each modal dialog it opens is disposed once ShowDialog
''' returns.
''' </summary>
Public Class frmMain

    ' 入力ボタン押下
    Private Sub btnInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInput.Click

        Dim dlg As New dlgInput(Me.cbConfigName.Text)

        ' 新しい設定名は追加して選択、選択中の設定名のままなら変更なし
        If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK _
            AndAlso Not Me.cbConfigName.Items.Contains(dlg.txtName.Text) Then
            ' Items.Add returns the new item's index, so the added name is selected in one step; a
            ' name already listed, such as the prefilled selected one, adds nothing.
            Me.cbConfigName.SelectedIndex = Me.cbConfigName.Items.Add(dlg.txtName.Text)
        End If
        dlg.Dispose()

    End Sub

    ' ヘルプボタン押下
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        LoadHelp()

    End Sub

    ' バージョン情報ボタン押下
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click

        Dim dlg As New dlgAbout
        dlg.ShowDialog(Me)
        dlg.Dispose()

    End Sub

End Class
