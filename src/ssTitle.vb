''' <summary>
''' Form whose load handler does nothing and which disposes itself once closed, freeing its
''' resources.
''' </summary>
Public NotInheritable Class ssTitle

    Private Sub ssTitle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ssTitle_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub
End Class
