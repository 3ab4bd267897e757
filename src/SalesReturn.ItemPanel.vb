' Button3 shows Panel2 alone, hiding Panel1 and Panel3, runs LoadItem, then focuses TextBox24.
Partial Public Class SalesReturn
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel2 As Panel
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents Panel1 As Panel

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Panel2.Show()
        Panel1.Hide()
        Panel3.Hide()
        Call LoadItem()
        ' Focus succeeds only once Panel2 is visible, so it must follow Show.
        TextBox24.Focus()
    End Sub
End Class
