''' <summary>
''' Runs a Google search for the value in mGeneral.stselectedAPI in an embedded web browser when the
''' form loads, after setting the window title. That value is placed into the query string by
''' String.Format. BarButtonItem2 and BarButtonItem3 step back or forward through the browser
''' history only when the browser reports it can, and BarButtonItem1 closes the form. After each
''' page finishes loading, lbHost shows the host of the current URL.
''' </summary>
Public Class frmGoogle

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Me.Close()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        If WebBrowser.CanGoBack = True Then
            WebBrowser.GoBack()
        End If
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        If WebBrowser.CanGoForward = True Then
            WebBrowser.GoForward()
        End If
    End Sub
    Private Sub frmGoogle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "More API Information from Google"

        Try
            WebBrowser.Navigate(String.Format("http://www.google.com/search?hl=en&q={0}&btnG=Google+Search", mGeneral.stselectedAPI))
        Catch ex As Exception

        End Try

    End Sub

    Private Sub WebBrowser_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser.DocumentCompleted
        lbHost.Text = WebBrowser.Url.Host
    End Sub

End Class
