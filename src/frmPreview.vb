''' <summary>
''' Shows text passed in through API_Code in rtPrev and lets the user copy it to the clipboard or
''' close the form. The sbBack/sbCopy buttons and the two bar items lead to the same two actions. A
''' successful copy empties the preview and closes the form.
''' </summary>
Public Class frmPreview

    Private Sub frmPreview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Preview of Output"

    End Sub

    Private Sub sbBack_Click(sender As Object, e As EventArgs) Handles sbBack.Click
        Me.Close()

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Me.Close()

    End Sub

    ''' <summary>
    ''' Replaces, rather than appends to, whatever the preview already holds.
    ''' </summary>
    Sub API_Code(rtText As String)
        rtPrev.Text = rtText

    End Sub

    Private Sub Copy_To_Clipboard()
        Try
            Clipboard.Clear()
            Clipboard.SetText(rtPrev.Text)

            MessageBox.Show("Code has been copied to the clipboard.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Reached only if clearing, copying and the message succeed; on any exception the
            ' catch leaves the text and form open.
            rtPrev.Clear()
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.ToString, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try

    End Sub

    Private Sub sbCopy_Click(sender As Object, e As EventArgs) Handles sbCopy.Click
        Copy_To_Clipboard()

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Copy_To_Clipboard()

    End Sub

End Class
