' Clicking Label4 shows CreateUser and clicking Label2 shows ForgotPwd; each handler opens that
' form first and then closes this one.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        CreateUser.Show()
        Me.Close()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        ForgotPwd.Show()
        Me.Close()
    End Sub
End Class
