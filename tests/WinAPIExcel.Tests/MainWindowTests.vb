Public Class MainWindowTests

    <Fact>
    Public Sub Load_FillsThePlatformTypeAndProcedureLists()
        WithMain(Sub(main)
                     Assert.Equal({"x86", "x64"}, main.cbPlatform.Items.Cast(Of String)())
                     Assert.Equal({"Constants", "Declarations", "Types"}, main.cbType.Items.Cast(Of String)())
                     Assert.Equal({"Functions", "Subs"}, main.cbProc.Items.Cast(Of String)())
                     Assert.False(main.cbProc.Enabled)
                     Assert.Equal("WinAPI for MS Excel", main.Text)
                 End Sub)
    End Sub

End Class
