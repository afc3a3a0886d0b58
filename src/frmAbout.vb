Public Class frmAbout

    Private Sub SimpleButtonOK_Click(sender As Object, e As EventArgs) Handles SimpleButtonOK.Click
        Me.Close()
    End Sub
    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The dialog centres on the form that opened it.
        Me.StartPosition = FormStartPosition.CenterParent

        Me.lcName.Text = My.Application.Info.ProductName.ToString
        Me.lcCopyright.Text = My.Application.Info.Copyright.ToString

    End Sub

End Class
