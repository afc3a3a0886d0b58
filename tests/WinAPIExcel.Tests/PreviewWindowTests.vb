''' <summary>The Preview window that the main window's Preview opens, shown as it shows it.</summary>
Public Class PreviewWindowTests

    <Fact>
    Public Sub Export_CopiesTheCodeToTheClipboardAndCloses()
        ' Run executes the body on an STA thread, which the clipboard read below requires; a
        ' window still waiting on input after a minute fails the test.
        Run(Sub()
                Dim preview As New frmPreview()
                preview.API_Code("Public Const WM_CLOSE As Long = &H10")
                preview.Show()
                Assert.Equal("Preview of Output", preview.Text)
                ' Answering closes each modal window once it is shown, so PerformClick can return;
                ' Single then requires that exactly one window opened.
                Dim shown = Answering(Sub() preview.sbCopy.PerformClick())
                Assert.Contains("Code has been copied to the clipboard.", Assert.Single(shown))
                Assert.Equal("Public Const WM_CLOSE As Long = &H10", Clipboard.GetText())
                ' The form is not wrapped in Using, because the copy is expected to dispose it
                ' itself.
                Assert.True(preview.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub Export_OfAnEmptyPreviewShowsTheErrorAndStaysOpen()
        Run(Sub()
                ' Using disposes the form at the end, since an empty export is expected to leave
                ' it open.
                Using preview As New frmPreview()
                    preview.Show()
                    ' RibbonButton finds the item by its caption among the ribbon's Button
                    ' children; Single fails if none or several match.
                    Dim shown = Answering(Sub() RibbonButton(preview.RibbonControl, "Export").PerformClick())
                    Assert.DoesNotContain("Code has been copied", Assert.Single(shown))
                    Assert.True(preview.Visible)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Back_Closes()
        Run(Sub()
                ' No Using here, since Back is expected to dispose the form.
                Dim preview As New frmPreview()
                preview.Show()
                RibbonButton(preview.RibbonControl, "Back").PerformClick()
                Assert.True(preview.IsDisposed)
            End Sub)
    End Sub

End Class
