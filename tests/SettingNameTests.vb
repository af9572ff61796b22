''' <summary>
''' Checks the setting-name flow between frmMain and dlgInput. EnterName answers the dialog from
''' inside its modal loop and returns the text it was opened with. That shows each opening starts
''' from the combo box's selected name. dlgInput's own refusals of blank and already listed names
''' are also checked, while the selected name is accepted.
''' </summary>
Public Class SettingNameTests

    ' Opens dlgInput from frmMain, enters name and presses OK; returns the name it was opened with.
    Private Function EnterName(ByVal frm As frmMain, ByVal name As String) As String
        Dim prefilled As String = Nothing
        ' Registered before the click because ShowDialog blocks until this handler presses OK.
        WhenShown(Sub(f)
                      Dim dlg As dlgInput = DirectCast(f, dlgInput)
                      prefilled = dlg.txtName.Text
                      dlg.txtName.Text = name
                      dlg.btnOK.PerformClick()
                  End Sub)
        frm.btnInput.PerformClick()
        Return prefilled
    End Function

    <Fact>
    Sub NewNameIsAddedAndSelectedKeptNameAddsNothing()
        Using frm As New frmMain
            frm.Show()
            Assert.Equal("", EnterName(frm, "Office"))
            Assert.Equal("Office", EnterName(frm, "Home"))
            ' Re-entering the selected name still returns OK, but Items.Contains is true, so the
            ' list stays at two items.
            Assert.Equal("Home", EnterName(frm, "Home"))

            Assert.Equal(New Object() {"Office", "Home"}, frm.cbConfigName.Items.Cast(Of Object)())
            Assert.Equal("Home", frm.cbConfigName.SelectedItem)
        End Using
    End Sub

    <Fact>
    Sub DialogRefusesBlankAndTakenNamesAndAcceptsTheSelectedOne()
        Using frm As New frmMain, dlg As New dlgInput("Home")
            frm.cbConfigName.Items.AddRange(New Object() {"Office", "Home"})
            frm.cbConfigName.SelectedItem = "Home"
            frm.Show()
            dlg.Show(frm)

            ' Spaces alone count as blank and are refused.
            dlg.txtName.Text = "   "
            dlg.txtName.Select()
            dlg.btnOK.Select()
            Assert.Equal("設定名 が入力されていません。", MessageOf(AddressOf dlg.btnOK.PerformClick))
            dlg.txtName.Text = "Office"
            Assert.Equal("Office は既に存在します。", MessageOf(AddressOf dlg.btnOK.PerformClick))
            ' After each refusal DialogResult stays None, so the dialog remains open.
            Assert.Equal(DialogResult.None, dlg.DialogResult)

            dlg.txtName.Text = "Home"
            dlg.btnOK.PerformClick()
            Assert.Equal(DialogResult.OK, dlg.DialogResult)
        End Using
    End Sub

End Class
