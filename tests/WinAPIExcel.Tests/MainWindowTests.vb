''' <summary>The main window's jobs, run through its controls on the shipped database.</summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Sets the form's combos in the order a user would; cbProc is set last and only when given,
    ''' since for Declarations the list stays empty until a procedure type is chosen.
    ''' </summary>
    Private Shared Sub Choose(main As frmMain, platform As String, type As String, Optional proc As String = Nothing)
        main.cbPlatform.SelectedItem = platform
        main.cbType.SelectedItem = type
        If proc IsNot Nothing Then main.cbProc.SelectedItem = proc
    End Sub

    ''' <summary>
    ''' Casts to ListBox because ListBoxControl shadows Items with a wrapper that has no Count;
    ''' GetItemText(index) then gives each row's shown text, so a bound list yields names such as
    ''' "RECT" rather than the bound row objects.
    ''' </summary>
    Private Shared Function Listed(main As frmMain) As String()
        Return Enumerable.Range(0, CType(main.lbAPIViewer, ListBox).Items.Count).Select(Function(index) main.lbAPIViewer.GetItemText(index)).ToArray()
    End Function

    ''' <summary>
    ''' The add button reads the platform, type, procedure, declare and condition settings as they
    ''' stand at the click, so callers set those before calling this.
    ''' </summary>
    Private Shared Sub AddApi(main As frmMain, name As String)
        SelectApi(main, name)
        main.sbAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub Load_FillsThePlatformTypeAndProcedureLists()
        WithMain(Sub(main)
                     Assert.Equal({"x86", "x64"}, main.cbPlatform.Items.Cast(Of String)())
                     Assert.Equal({"Constants", "Declarations", "Types"}, main.cbType.Items.Cast(Of String)())
                     Assert.Equal({"Functions", "Subs"}, main.cbProc.Items.Cast(Of String)())
                     ' At start no type is chosen, so cbProc stays disabled until Declarations is
                     ' picked.
                     Assert.False(main.cbProc.Enabled)
                     Assert.Equal("WinAPI for MS Excel", main.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Browse_ListsTheNamesOfTheChosenTable()
        WithMain(Sub(main)
                     ' Each choice replaces the list with the chosen table: six x64 types, then
                     ' the x86 constants, whose 13 names are all distinct.
                     Choose(main, "x64", "Types")
                     Assert.Equal({"MSG", "POINTAPI", "RECT", "SIZE", "SYSTEMTIME", "WINDOWPLACEMENT"}, Listed(main))
                     Choose(main, "x86", "Constants")
                     Assert.Equal(13, Listed(main).Distinct().Count())
                     Assert.Contains("WM_CLOSE", Listed(main))
                 End Sub)
    End Sub

    <Fact>
    Public Sub Browse_WithAnEmptyDatabaseFileShowsTheErrorInsteadOfFailing()
        ' The database file lies in a db folder beside the test assembly; it is moved aside so the
        ' form has to run against a file without its tables.
        Dim dbFile = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(frmMain).Assembly.CodeBase).LocalPath), "db", "api.db")
        IO.File.Move(dbFile, dbFile & ".kept")
        Try
            WithMain(Sub(main)
                         ' The failure surfaces as one shown message naming the missing table
                         ' constant32, the one read for x86 Constants, and no exception escapes.
                         Dim shown = Answering(Sub() Choose(main, "x86", "Constants"))
                         Assert.Contains("no such table: constant32", Assert.Single(shown))
                     End Sub)
        Finally
            ' Opening the missing path may leave an empty api.db behind; File.Move would fail onto
            ' an existing file, so it is deleted first, and File.Delete does nothing when no file
            ' is there.
            IO.File.Delete(dbFile)
            IO.File.Move(dbFile & ".kept", dbFile)
        End Try
    End Sub

    <Fact>
    Public Sub Browse_DeclarationsWaitForTheTypeOfProcedureAndFilterOnIt()
        WithMain(Sub(main)
                     ' Declarations enables cbProc but lists nothing until a procedure type is
                     ' picked; each type then filters the same table, Sleep being a Sub and
                     ' FindWindow a Function.
                     Choose(main, "x86", "Declarations")
                     Assert.True(main.cbProc.Enabled)
                     Assert.Empty(Listed(main))
                     main.cbProc.SelectedItem = "Subs"
                     Assert.Equal({"CopyMemory", "GetLocalTime", "Sleep", "keybd_event", "mouse_event"}, Listed(main))
                     main.cbProc.SelectedItem = "Functions"
                     Assert.Contains("FindWindow", Listed(main))
                     Assert.DoesNotContain("Sleep", Listed(main))
                     ' Leaving Declarations disables cbProc and clears its choice, so a stale
                     ' procedure type is not carried into another table.
                     main.cbType.SelectedItem = "Types"
                     Assert.False(main.cbProc.Enabled)
                     Assert.Equal(-1, main.cbProc.SelectedIndex)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Select_ShowsTheCodeOfThePlatformsTable()
        WithMain(Sub(main)
                     Choose(main, "x64", "Declarations", "Subs")
                     SelectApi(main, "CopyMemory")
                     ' The selection is mirrored in mGeneral.stselectedAPI as well as shown in the
                     ' preview.
                     Assert.Equal("CopyMemory", mGeneral.stselectedAPI)
                     ' x64 code comes from its own table: PtrSafe and LongPtr here, against Long
                     ' for the x86 row checked below.
                     Assert.Equal("Declare PtrSafe Sub CopyMemory Lib ""kernel32"" Alias ""RtlMoveMemory"" (Destination As Any, Source As Any, ByVal Length As LongPtr)", main.rtPreview.Text)
                     ' Changing the platform empties the preview until a name is selected again
                     ' from the new table.
                     main.cbPlatform.SelectedItem = "x86"
                     Assert.Equal(String.Empty, main.rtPreview.Text)
                     SelectApi(main, "CopyMemory")
                     Assert.EndsWith("ByVal Length As Long)", main.rtPreview.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Search_NarrowsTheListAndDropsTheSelection()
        WithMain(Sub(main)
                     Choose(main, "x86", "Constants")
                     SelectApi(main, "WM_CLOSE")
                     ' The list keeps names starting with the text: "sw_" matches the SW_ names
                     ' because a DataView LIKE ignores case by default and treats _ as a plain
                     ' character; the selection and preview are dropped on each search.
                     main.scAPI.Text = "sw_"
                     Assert.Equal({"SW_HIDE", "SW_SHOWMAXIMIZED", "SW_SHOWNORMAL"}, Listed(main))
                     Assert.Equal(-1, main.lbAPIViewer.SelectedIndex)
                     Assert.Equal(String.Empty, main.rtPreview.Text)
                     ' "[*" is bracketed to the literal pattern [[][*]*, so it matches no name
                     ' instead of raising a filter syntax error; empty text removes the filter and
                     ' brings back all 13.
                     main.scAPI.Text = "[*"
                     Assert.Empty(Listed(main))
                     main.scAPI.Text = String.Empty
                     Assert.Equal(13, Listed(main).Length)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Conditions_StayExclusiveWithOneAlwaysChecked()
        WithMain(Sub(main)
                     ' The boxes act as a set: checking Win64 or VBA7 unchecks NoConditions and
                     ' each other, Else may stay with one of them, NoConditions clears all others,
                     ' and unchecking the only checked box is undone.
                     main.ceWin64.Checked = True
                     Assert.False(main.ceNoConditions.Checked)
                     main.ceWin64.Checked = False
                     Assert.True(main.ceWin64.Checked)
                     main.ceVBA7.Checked = True
                     Assert.False(main.ceWin64.Checked)
                     main.ceElse.Checked = True
                     main.ceNoConditions.Checked = True
                     Assert.False(main.ceVBA7.Checked Or main.ceElse.Checked)
                     main.ceNoConditions.Checked = False
                     Assert.True(main.ceNoConditions.Checked)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Add_PutsTheNameWithItsSettingsIntoSelectedApis()
        WithMain(Sub(main)
                     Choose(main, "x64", "Types")
                     ' Index 1 of rgDeclare is the Private choice, stored as "Private" in the row.
                     main.rgDeclare.SelectedIndex = 1
                     main.ceWin64.Checked = True
                     main.ceElse.Checked = True
                     AddApi(main, "RECT")
                     ' The row holds nine cells in this order: name, previewed code, platform,
                     ' type, procedure type (empty for Types), declare scope, the Win64 or VBA7
                     ' condition, then "No" and "Else" for these settings.
                     Dim cells = main.DGView.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(cell) CStr(cell.Value))
                     Assert.Equal({"RECT", main.rtPreview.Text, "x64", "Types", "", "Private", "Win64", "No", "Else"}, cells)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Add_WarnsAndAddsNothingForADeclarationWithoutTypeOfProcedure()
        WithMain(Sub(main)
                     Choose(main, "x86", "Declarations", "Subs")
                     SelectApi(main, "Sleep")
                     ' Reset leaves cbProc with no choice while the Sleep selection stays, so the
                     ' add check must catch a declaration without procedure type.
                     main.cbProc.Reset()
                     Dim shown = Answering(Sub() main.sbAdd.PerformClick())
                     Assert.Contains("The type of procedure must also be selected.", Assert.Single(shown))
                     Assert.Equal(0, main.DGView.RowCount)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Remove_DeletesTheSelectedRowAndWarnsWhenNoneIsSelected()
        WithMain(Sub(main)
                     Choose(main, "x86", "Constants")
                     AddApi(main, "WM_CLOSE")
                     AddApi(main, "SW_HIDE")
                     ' With no row selected, Remove shows one warning and keeps both rows;
                     ' selecting row 0 then removes WM_CLOSE only.
                     main.DGView.ClearSelection()
                     Dim shown = Answering(Sub() main.sbRemove.PerformClick())
                     Assert.Contains("You must select the row", Assert.Single(shown))
                     Assert.Equal(2, main.DGView.RowCount)
                     main.DGView.Rows(0).Selected = True
                     main.sbRemove.PerformClick()
                     Assert.Equal("SW_HIDE", Assert.Single(main.DGView.Rows.Cast(Of DataGridViewRow)()).Cells(0).Value)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ClearList_EmptiesTheListsAndSetsTheChoicesBack()
        WithMain(Sub(main)
                     Choose(main, "x86", "Declarations", "Functions")
                     main.rgDeclare.SelectedIndex = 1
                     main.ceVBA7.Checked = True
                     AddApi(main, "FindWindow")
                     ' Clearing also restores every choice: combos to no selection, rgDeclare to
                     ' its first item, cbProc disabled and NoConditions checked.
                     main.sbClearList.PerformClick()
                     Assert.Equal(0, main.DGView.RowCount)
                     Assert.Equal(0, CType(main.lbAPIViewer, ListBox).Items.Count)
                     Assert.Equal({-1, -1, -1, 0}, {main.cbPlatform.SelectedIndex, main.cbType.SelectedIndex, main.cbProc.SelectedIndex, main.rgDeclare.SelectedIndex})
                     Assert.False(main.cbProc.Enabled)
                     Assert.True(main.ceNoConditions.Checked)
                     Assert.Equal(String.Empty, main.rtPreview.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Preview_ShowsTheGeneratedCode()
        WithMain(Sub(main)
                     ' With an empty grid Preview only warns; once a row exists it shows the
                     ' generated code in a message and keeps the row, unlike Export.
                     Assert.Contains("No item(s) selected!", Assert.Single(Answering(Sub() main.sbPreview.PerformClick())))
                     Choose(main, "x64", "Declarations", "Subs")
                     main.ceWin64.Checked = True
                     AddApi(main, "Sleep")
                     Dim shown = Assert.Single(Answering(Sub() main.sbPreview.PerformClick()))
                     Assert.StartsWith("Preview of Output", shown)
                     ' vbCr is stripped so the check holds whether the message joins lines with
                     ' CRLF or LF.
                     Assert.Contains("#If Win64 Then" & vbLf & vbTab & "Public Declare PtrSafe Sub Sleep", shown.Replace(vbCr, ""))
                     Assert.Equal(1, main.DGView.RowCount)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Export_CopiesTheCodeToTheClipboardAndClearsTheList()
        WithMain(Sub(main)
                     ' Export copies the code, reports it in one message and then empties the
                     ' grid; the copied text begins with a line break before the first
                     ' declaration.
                     Assert.Contains("No item(s) selected!", Assert.Single(Answering(Sub() main.sbCopy.PerformClick())))
                     Choose(main, "x86", "Constants")
                     AddApi(main, "WM_CLOSE")
                     Dim shown = Answering(Sub() main.sbCopy.PerformClick())
                     Assert.Contains("Code has been copied to the clipboard.", Assert.Single(shown))
                     Assert.Equal(vbLf & "Public Const WM_CLOSE As Long = &H10", Clipboard.GetText().Replace(vbCr, ""))
                     Assert.Equal(0, main.DGView.RowCount)
                 End Sub)
    End Sub

    Private Shared Function Generated(main As frmMain) As String
        ' Export_APIs is run with an empty string and its code read back from rtHidden, CRs
        ' removed, so expectations can be joined with vbLf.
        main.Export_APIs(String.Empty)
        Return main.rtHidden.Text.Replace(vbCr, "")
    End Function

    <Fact>
    Public Sub ExportApis_WritesEachConditionGroupInItsOwnBlock()
        WithMain(Sub(main)
                     ' Condition boxes stay as set between adds: WM_CLOSE gets none, SW_HIDE gets
                     ' Win64, and checking VBA7 swaps Win64 out for SW_SHOWNORMAL; conditioned
                     ' groups come first, each in its own #If block after a leading empty line,
                     ' and unconditioned code comes last.
                     Choose(main, "x86", "Constants")
                     AddApi(main, "WM_CLOSE")
                     main.ceWin64.Checked = True
                     AddApi(main, "SW_HIDE")
                     main.ceVBA7.Checked = True
                     AddApi(main, "SW_SHOWNORMAL")
                     Assert.Equal(String.Join(vbLf, "", "#If Win64 Then", vbTab & "Public Const SW_HIDE As Long = 0", "#End If",
                                              "#If VBA7 Then", vbTab & "Public Const SW_SHOWNORMAL As Long = 1", "#End If",
                                              "Public Const WM_CLOSE As Long = &H10"), Generated(main))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ExportApis_WithElseSplitsEachBlockByPlatformAndStillWritesNoConditions()
        WithMain(Sub(main)
                     ' With Else, x64 rows fill a block's #If part and x86 rows its #Else part:
                     ' WM_CLOSE (x64) and SW_HIDE (x86) share the Win64 block, while
                     ' SW_SHOWNORMAL, x86 only, leaves the VBA7 block's #If part empty; VK_RETURN,
                     ' added under NoConditions, still comes last without a block.
                     Choose(main, "x64", "Constants")
                     main.ceWin64.Checked = True
                     main.ceElse.Checked = True
                     AddApi(main, "WM_CLOSE")
                     main.cbPlatform.SelectedItem = "x86"
                     AddApi(main, "SW_HIDE")
                     main.ceVBA7.Checked = True
                     AddApi(main, "SW_SHOWNORMAL")
                     main.ceNoConditions.Checked = True
                     AddApi(main, "VK_RETURN")
                     Assert.Equal(String.Join(vbLf, "", "#If Win64 Then", vbTab & "Public Const WM_CLOSE As Long = &H10",
                                              "#Else", vbTab & "Public Const SW_HIDE As Long = 0", "#End If",
                                              "#If VBA7 Then", "#Else", vbTab & "Public Const SW_SHOWNORMAL As Long = 1", "#End If",
                                              "Public Const VK_RETURN As Long = &HD"), Generated(main))
                 End Sub)
    End Sub

    <Theory>
    <InlineData("sbClose")>
    <InlineData("Exit")>
    Public Sub CloseAndExit_CloseTheDatabaseAndTheWindow(button As String)
        WithMain(Sub(main)
                     ' Both the close button and the ribbon's Exit button must close without any
                     ' message, dispose the form and set the private sqliteConn field, read by
                     ' reflection, back to Nothing.
                     Dim shown = Answering(Sub()
                                               If button = "sbClose" Then main.sbClose.PerformClick() Else RibbonButton(main.RibbonControl1, button).PerformClick()
                                           End Sub)
                     Assert.Empty(shown)
                     Assert.True(main.IsDisposed)
                     Assert.Null(GetType(frmMain).GetField("sqliteConn", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(main))
                 End Sub)
    End Sub

End Class
