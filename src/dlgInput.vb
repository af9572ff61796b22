''' <summary>
''' Asks for a setting name, prefilled by the constructor, and closes with OK only when the name is
''' non-empty and not already in the owner's cbConfigName list. Its Owner must be a frmMain, since
''' the OK handler casts to it. Cancel closes with a Cancel result.
''' </summary>
Public Class dlgInput
    Sub New(ByVal buf As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.txtName.Text = buf

    End Sub

    ' OK ボタン押下
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' When the button's click validates the text box first, Trim has already run, so a name of
        ' only spaces fails here as empty.
        If Me.txtName.Text = "" Then
            MessageBox.Show(Me.lblName.Text + " が入力されていません。" _
             , "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.txtName.Select()
            Exit Sub
        End If

        ' 設定名 存在チェック
        With DirectCast(Me.Owner, frmMain).cbConfigName
            For i As Integer = 0 To .Items.Count - 1
                ' A match equal to the selected item is allowed, so keeping the current name
                ' passes: with "A" selected, typing "A" is accepted, while typing a listed "B" is
                ' rejected.
                If .SelectedItem <> Me.txtName.Text _
                    And .Items(i) = Me.txtName.Text Then
                    MessageBox.Show(Me.txtName.Text + " は既に存在します。" _
                    , "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                    Me.txtName.Select()
                    Exit Sub
                End If
            Next i
        End With

        ' ダイアログ戻り値
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ' キャンセルボタン押下
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' ダイアログ戻り値
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ' 名称テキスト フォーカス取得
    Private Sub txtName_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.Enter
        Me.txtName.Select(0, Me.txtName.Text.Length)
    End Sub

    ' 名称テキスト 検証中
    Private Sub txtName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtName.Validating

        ' 前後空白除去
        Me.txtName.Text = Me.txtName.Text.Trim

    End Sub

End Class
