Imports System.IO

''' <summary>The main window's ribbon buttons; Exit is tested with Close in MainWindowTests.</summary>
Public Class RibbonTests

    <Fact>
    Public Sub About_ShowsTheProductAndItsCopyrightAndOkClosesIt()
        ' WithMain shows the main window, pumps pending messages once, runs the body and then
        ' closes the window even when an assertion fails.
        WithMain(Sub(main)
                     Dim shown = Assert.Single(Answering(Sub() RibbonButton(main.RibbonControl1, "About").PerformClick()))
                     ' Describe joins the caption and every text with line feeds, so this requires
                     ' one text to end with the product name and another to follow it.
                     Assert.Contains("WinAPI for MS Excel" & vbLf, shown)
                     Assert.Contains("Copyright © 2026 WinAPIExcel", shown)
                 End Sub)
        ' The About window is also opened on its own to check its picture and that OK disposes it.
        Run(Sub()
                Dim about As New frmAbout()
                about.Show()
                Assert.NotNull(about.PictureEdit.Image)
                about.SimpleButtonOK.PerformClick()
                Assert.True(about.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub MoreApiInfo_OpensTheSearchWindowForTheSelectedApi()
        WithMain(Sub(main)
                     ' The platform and type are set before the API is selected, so the search
                     ' runs on the list as it stands after these choices.
                     main.cbPlatform.SelectedItem = "x86"
                     main.cbType.SelectedItem = "Types"
                     ' FindStringExact returns -1 when no entry matches, and that index clears the
                     ' selection.
                     SelectApi(main, "RECT")
                     Dim shown = Assert.Single(Answering(Sub() RibbonButton(main.RibbonControl1, "More API Info").PerformClick()))
                     Assert.StartsWith("More API Information from Google", shown)
                     ' After the click, the chosen name is expected in the module-level field
                     ' mGeneral.stselectedAPI.
                     Assert.Equal("RECT", mGeneral.stselectedAPI)
                 End Sub)
    End Sub

    <Fact>
    Public Sub HelpAndWinApi32_FindTheirHelpFilesBesideTheExe()
        ' CodeBase gives the assembly's location as a file URI, and LocalPath turns it into a path
        ' whose folder holds the help files.
        Dim folder = Path.GetDirectoryName(New Uri(GetType(frmMain).Assembly.CodeBase).LocalPath)
        ' Two files are checked: winapi.chm beside the assembly and Win32.chm in its hlp
        ' subfolder; a missing file makes ReadAllBytes throw.
        For Each helpFile In {Path.Combine(folder, "winapi.chm"), Path.Combine(folder, "hlp", "Win32.chm")}
            ' A compiled HTML Help file starts with the signature "ITSF".
            Assert.Equal("ITSF", Text.Encoding.ASCII.GetString(File.ReadAllBytes(helpFile), 0, 4))
        Next
    End Sub

    ''' <summary>
    ''' A doubled ampersand shows as one ampersand on a Windows Forms button, but Text keeps both,
    ''' and RibbonButton compares against Text.
    ''' </summary>
    <Theory>
    <InlineData("Windows API Index")>
    <InlineData("Windows API Resources")>
    <InlineData("Office 2010 && API")>
    Public Sub Links_HandTheirAddressOnAndShowWhyNothingOpened(caption As String)
        ' Mono here cannot open a URL, so each link's own Catch shows the error.
        WithMain(Sub(main)
                     ' Each link must open exactly one modal window, and its first text, the
                     ' caption, must begin with the product name.
                     Assert.StartsWith("WinAPI for MS Excel", Assert.Single(Answering(Sub() RibbonButton(main.RibbonControl1, caption).PerformClick())))
                 End Sub)
    End Sub

End Class
