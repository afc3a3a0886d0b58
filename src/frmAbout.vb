Public Class frmAbout

    Private Sub SimpleButtonOK_Click(sender As Object, e As EventArgs) Handles SimpleButtonOK.Click
        Me.Close()
    End Sub
    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.lcName.Text = My.Application.Info.ProductName
        Me.lcCopyright.Text = My.Application.Info.Copyright

    End Sub

End Class
