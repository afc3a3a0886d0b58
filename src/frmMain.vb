' Main window of a viewer for Windows API constants, declarations and types stored in a SQLite
' file in a "db" folder beside the executable. Load opens the one shared connection and fills the
' platform, type and procedure combos. Every combo change reruns GetWinAPI, which picks a table
' from the type and bitness and lists its names. Picking a name runs Get_Selected_API, which shows
' that entry's full text. sbAdd stores the entry and its scope and condition flags as a grid row,
' and Export_APIs turns the grid into #If Win64 / #If VBA7 blocks, either shown in a preview
' dialog or copied to the clipboard.
Imports System.Data.SQLite
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Text.RegularExpressions
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports System.IO


Public Class frmMain

    ''' <summary>
    ''' Start_DB opens this connection once, and GetWinAPI and Get_Selected_API both query it.
    ''' Close_DB sets it to Nothing, so no query may run after that call.
    ''' </summary>
    Dim sqliteConn As New SQLiteConnection

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' If the database cannot be opened, the combos stay empty and the form still opens.
            ' Start_DB has already shown its own message by then.
            If Start_DB() Then

                Me.StartPosition = FormStartPosition.CenterScreen
                Me.Text = My.Application.Info.Title
                ' The later assignment overrides the first, so the window uses the default
                ' location.
                Me.StartPosition = FormStartPosition.WindowsDefaultLocation

                'Platform
                With cbPlatform.Properties.Items
                    ' EndUpdate sits in Finally so the list is repainted even if an Add throws.
                    .BeginUpdate()
                    Try
                        .Add("x86")
                        .Add("x64")
                    Finally
                        .EndUpdate()
                    End Try
                End With
                ' With no platform selected, GetWinAPI returns at its platform check, so nothing
                ' is queried until the user picks one.
                cbPlatform.SelectedIndex = -1

                'APIType
                With cbType.Properties.Items
                    .BeginUpdate()
                    Try
                        .Add("Constants")
                        ' Index 1 ("Declarations") is tested by index in
                        ' cbType_SelectedIndexChanged and GetWinAPI, while other code compares the
                        ' text, so the order and spelling of these items must stay as they are.
                        .Add("Declarations")
                        .Add("Types")
                    Finally
                        .EndUpdate()
                    End Try
                End With
                With cbType
                    .SelectedIndex = -1
                End With

                'Type of Proc
                With cbProc.Properties.Items
                    .BeginUpdate()
                    Try
                        ' GetWinAPI maps "Functions" to TypeOfProc 'Function' and any other text
                        ' to 'Sub'.
                        .Add("Functions")
                        .Add("Subs")
                    Finally
                        .EndUpdate()
                    End Try
                End With
                With cbProc
                    .SelectedIndex = -1
                    ' The procedure kind only matters for declarations, so this combo stays
                    ' disabled until cbType index 1 is chosen.
                    .Enabled = False
                End With

                'Selected list
                DGView.MultiSelect = False

            Else
                MessageBox.Show("Unable to start the database!", _
                                        My.Application.Info.Title, _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, _
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        ' Both branches close the form. The result only tells whether Close_DB already showed an
        ' error message.
        If Close_DB() Then
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub sbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sbClose.Click
        If Close_DB() Then
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub sbClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sbClearList.Click
        Clear_All()
    End Sub

    Private Sub ceNoConditions_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceNoConditions.CheckedChanged
        ' Together with the Win64 and VBA7 handlers, this makes the three boxes act like radio
        ' buttons. Checking one clears the other two, and unchecking the only checked one turns it
        ' back on. Checking this box also clears Else, because an #Else needs a condition.
        If ceNoConditions.Checked = True Then
            ceWin64.Checked = False
            ceVBA7.Checked = False
            ceElse.Checked = False
        Else
            ' This also runs when another box's handler clears this one. That box is already
            ' checked by then, so the guard fails and nothing is reverted. For example, checking
            ' Win64 sets this box to False while ceWin64 is True.
            If ceWin64.Checked = False And ceVBA7.Checked = False Then
                ' Setting Checked to True raises this handler again, and the first branch then
                ' clears Win64, VBA7 and Else.
                ceNoConditions.Checked = True
                ceElse.Checked = False
            End If
        End If
    End Sub

    Private Sub ceWin64_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceWin64.CheckedChanged
        If ceWin64.Checked = True Then
            ceNoConditions.Checked = False
            ceVBA7.Checked = False
        Else
            ' The user cannot uncheck Win64 directly. It only goes off when No conditions or VBA7
            ' is checked.
            If ceNoConditions.Checked = False And ceVBA7.Checked = False Then
                ceWin64.Checked = True
            End If
        End If
    End Sub

    Private Sub ceVA7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceVBA7.CheckedChanged
        If ceVBA7.Checked = True Then
            ceNoConditions.Checked = False
            ceWin64.Checked = False
        Else
            ' As with Win64, VBA7 only turns off when another condition box takes its place.
            If ceNoConditions.Checked = False And ceWin64.Checked = False Then
                ceVBA7.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Else is not tied to the other boxes. sbAdd reads its state into the row's last column.
    ''' </summary>
    Private Sub ceElse_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceElse.CheckedChanged

    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Dim CurrentForm As New frmAbout
        ' The dialog is owned by a NativeWindow wrapping the process main window handle, which
        ' makes it modal to that window.
        Dim OForm As NativeWindow = New NativeWindow()
        Try
            OForm.AssignHandle(System.Diagnostics.Process.GetCurrentProcess.MainWindowHandle)
            CurrentForm.ShowDialog(OForm)
        Catch ex As Exception
            MessageBox.Show(ex.ToString, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            ' ReleaseHandle detaches the wrapper without destroying the window. The dialog is
            ' disposed here because a form shown with ShowDialog is not disposed when it closes.
            OForm.ReleaseHandle()
            CurrentForm.Dispose()
            CurrentForm = Nothing
        End Try
    End Sub

    Private Sub cbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbType.SelectedIndexChanged

        ' Leaving Declarations clears the procedure kind. If that changes cbProc's index,
        ' cbProc_SelectedIndexChanged also runs GetWinAPI.
        If cbType.SelectedIndex = 1 Then
            cbProc.Enabled = True
        Else
            With cbProc
                .Enabled = False
                .SelectedIndex = -1
            End With
        End If

        ' For Declarations, the list is reloaded only once a procedure kind is chosen. Until then
        ' it keeps its previous contents.
        If cbType.SelectedIndex = 1 Then
            If cbProc.SelectedIndex <> -1 Then
                GetWinAPI()
            End If
        Else
            GetWinAPI()
        End If

        ' Clearing the selection and the preview keeps an entry from the previous table out of
        ' view. Index -1 is ignored by lbAPIViewer_SelectedIndexChanged.
        lbAPIViewer.SelectedIndex = -1
        rtPreview.Text = String.Empty

    End Sub

    Private Sub cbPlatform_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPlatform.SelectedIndexChanged
        ' GetWinAPI itself returns early while the type is still unset.
        GetWinAPI()
        lbAPIViewer.SelectedIndex = -1
        rtPreview.Text = String.Empty
    End Sub

    Private Sub rgDeclare_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rgDeclare.SelectedIndexChanged
    End Sub

    Private Sub cbProc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbProc.SelectedIndexChanged
        GetWinAPI()
        lbAPIViewer.SelectedIndex = -1
        rtPreview.Text = String.Empty
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        Dim CurrentForm As New frmGoogle
        Dim OForm As NativeWindow = New NativeWindow()
        Try
            OForm.AssignHandle(System.Diagnostics.Process.GetCurrentProcess.MainWindowHandle)
            CurrentForm.ShowDialog(OForm)
        Catch ex As Exception
            MessageBox.Show(ex.ToString, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            OForm.ReleaseHandle()
            CurrentForm.Dispose()
            CurrentForm = Nothing
        End Try

    End Sub

    Private Sub lbAPIViewer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbAPIViewer.SelectedIndexChanged
        Try

            If lbAPIViewer.SelectedIndex > -1 Then
                ' The entry's shown text, its DisplayName, is kept in stselectedAPI, which
                ' Get_Selected_API binds as the query parameter.
                stselectedAPI = lbAPIViewer.GetItemText(lbAPIViewer.SelectedIndex)
                Get_Selected_API()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub scAPI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles scAPI.SelectedIndexChanged
        lbAPIViewer.SelectedIndex = -1
        rtPreview.Text = String.Empty
    End Sub

    Private Sub sbAdd_Click(sender As Object, e As EventArgs) Handles sbAdd.Click
        ' A declaration row needs a procedure kind, so adding one without it stops here.
        If cbType.Text = "Declarations" Then
            If cbProc.Text = "" Then
                MessageBox.Show("The type of procedure must also be selected.", My.Application.Info.Title, _
                       MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                cbProc.Reset()
                Exit Sub
            End If
        End If

        ' Nothing is added unless a name is selected in the list.
        If lbAPIViewer.SelectedIndex <> -1 Then

            Dim stPlatform As String = cbPlatform.Text
            Dim stType As String = cbType.Text
            Dim stProc As String = cbProc.Text
            ' The preview text is what the export writes as the declaration body.
            Dim stPreview As String = rtPreview.Text
            Dim st As String = lbAPIViewer.GetItemText(lbAPIViewer.SelectedIndex)

            Dim stDeclareScope As String = String.Empty
            Dim stCondition As String = String.Empty
            Dim stVBA7 As String = String.Empty
            Dim stElse As String = String.Empty

            ' Index 0 gives Public, and any other index gives Private.
            If rgDeclare.SelectedIndex = 0 Then
                stDeclareScope = "Public"
            Else
                stDeclareScope = "Private"
            End If

            ' The condition column holds "No" or "Win64", and it stays empty when VBA7 is the
            ' checked box. For example, with VBA7 checked the row gets "" here and "VBA7" in the
            ' next column.
            If ceNoConditions.Checked Then
                stCondition = "No"
            Else
                If ceWin64.Checked Then
                    stCondition = "Win64"
                End If
            End If

            If ceVBA7.Checked Then
                stVBA7 = "VBA7"
            Else
                stVBA7 = "No"
            End If

            If ceElse.Checked Then
                stElse = "Else"
            Else
                stElse = "No"
            End If

            ' Export_APIs reads these columns by index: 0 name, 1 declaration text, 2 platform, 3
            ' type, 4 procedure kind, 5 scope, 6 condition, 7 VBA7 flag, 8 Else flag. Changing
            ' this order breaks the export.
            DGView.Rows.Add(st, stPreview, stPlatform, stType, stProc, _
                            stDeclareScope, stCondition, stVBA7, stElse)

        End If

    End Sub

    Private Sub sbRemove_Click(sender As Object, e As EventArgs) Handles sbRemove.Click
        ' MultiSelect is off, so at most one row can be selected. A row counts as selected only
        ' when its header cell is clicked.
        If DGView.SelectedRows.Count > 0 Then
            DGView.Rows.Remove(DGView.SelectedRows(0))
        Else
            If DGView.RowCount > 0 Then
                MessageBox.Show("You must select the row, i e the left column, to remove it.", My.Application.Info.Title, _
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Dim sPath As String = System.Reflection.Assembly.GetExecutingAssembly().CodeBase

        Try
            ' CodeBase is a file URI, and Uri.LocalPath turns it into a file system path. The help
            ' file is looked up in the "hlp" folder under that directory.
            Dim stfile As String = IO.Path.GetDirectoryName(New Uri(sPath).LocalPath)
            Process.Start(IO.Path.Combine(stfile, "hlp", "Win32.chm"))
        Catch ex As Exception
            MessageBox.Show(ex.ToString, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the table name from the type and the bitness, then loads the FullName of the selected
    ''' DisplayName into the preview.
    ''' </summary>
    Private Sub Get_Selected_API()

        Dim stSQL As String = "SELECT FullName FROM "
        Dim stPlatform As String = String.Empty
        Dim stType As String = String.Empty

        ' Any platform text other than "x86" selects the 64-bit table.
        If cbPlatform.Text = "x86" Then
            stPlatform = "32"
        Else
            stPlatform = "64"
        End If

        If cbType.Text = "Constants" Then
            stType = "constant"
        ElseIf cbType.Text = "Declarations" Then
            stType = "declares"
        Else
            stType = "types"
        End If

        ' For example, x64 with Declarations gives "SELECT FullName FROM declares64 WHERE
        ' DisplayName = @DisplayName;". Only fixed strings go into the table name, and the name
        ' itself is passed as a parameter.
        stSQL = String.Format("{0}{1}{2} WHERE DisplayName = @DisplayName;", stSQL, stType, stPlatform)

        Try

            Dim objCmd As SQLiteCommand = sqliteConn.CreateCommand()
            objCmd.CommandText = stSQL
            objCmd.Parameters.AddWithValue("@DisplayName", stselectedAPI)

            Using reader As SQLiteDataReader = objCmd.ExecuteReader()

                ' If several rows share the DisplayName, the last one read stays in the preview.
                ' If none match, the preview keeps its previous text.
                While reader.Read
                    rtPreview.Text = reader.GetString(0)
                End While

                'Cleanup reader
                reader.Close()

            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, _
            MessageBoxButtons.OK, _
            MessageBoxIcon.Exclamation)
        End Try

    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        Try
            ' Opens a documentation page in the default browser and shows any failure in a message
            ' box.
            Process.Start("https://msdn.microsoft.com/en-us/library/windows/desktop/ff818516(v=vs.85).aspx")
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the list query from the three combos and binds the resulting DisplayName column to
    ''' lbAPIViewer.
    ''' </summary>
    Private Sub GetWinAPI()

        Dim stPlatform As String = cbPlatform.Text

        Dim stType As String = String.Empty
        Dim stSubType As String = String.Empty
        Dim stProc As String = String.Empty

        Dim stSQL As String = "SELECT ID, DisplayName FROM "

        'Type of API
        stType = cbType.Text

        'Platform
        If cbPlatform.SelectedIndex = -1 Then Exit Sub

        'Type of API
        If stType = String.Empty Then Exit Sub
        If stType = String.Empty AndAlso stProc <> String.Empty Then Exit Sub

        'Set Type of Declaration
        If stType = "Constants" Then
            stSubType = "constant"
        ElseIf stType = "Declarations" Then
            stSubType = "declares"
        Else
            stSubType = "types"
        End If

        'Set Platform
        If stPlatform = "x86" Then
            ' Type and bitness together give the table name. For example, Constants with x64 gives
            ' "constant64", and Types with x86 gives "types32".
            stSubType = stSubType & "32"
        Else
            stSubType = stSubType & "64"
        End If

        'Type of Procedure
        If cbType.SelectedIndex = 1 Then
            ' The TypeOfProc filter is set only for Declarations (cbType index 1).
            If cbProc.Text = "Functions" Then
                stProc = " WHERE TypeOfProc = 'Function'"
            Else
                stProc = " WHERE TypeOfProc = 'Sub'"
            End If
        End If

        'SQL Syntax
        If stSubType Like "constants*" Then
            stSQL = stSQL & stSubType
        ElseIf stSubType Like "types*" Then
            stSQL = stSQL & stSubType
        Else
            ' Only declaration tables get the TypeOfProc filter. For example, x86, Declarations
            ' and Functions give "SELECT ID, DisplayName FROM declares32 WHERE TypeOfProc =
            ' 'Function' GROUP BY DisplayName;".
            If stProc <> String.Empty Then
                stSQL = stSQL & stSubType & stProc
            Else
                stSQL = stSQL & stSubType
            End If
        End If

        ' Grouping shows each DisplayName once. Under SQLite rules, the ID in each group comes
        ' from one of that group's rows, and no particular row is guaranteed.
        stSQL = stSQL & " GROUP BY DisplayName;"

        ' The adapter uses the shared connection, which Start_DB has already opened.
        Dim sqlite_adapter As New SQLiteDataAdapter(stSQL, sqliteConn)
        Dim db As New DataSet
        Dim dt As DataTable = Nothing

        Try

            ' A missing table (an empty database file) fails here and is shown below.
            sqlite_adapter.Fill(db)
            dt = db.Tables(0)

            ' When the query returns no rows the list is emptied, so no name from the previous
            ' table can be picked.
            If dt.Rows.Count > 0 Then
                With lbAPIViewer
                    ' The list shows DisplayName, the same text that
                    ' lbAPIViewer_SelectedIndexChanged later passes to Get_Selected_API.
                    .DataSource = dt
                    .DisplayMember = "DisplayName"
                    .Update()
                End With
            Else
                lbAPIViewer.Items.Clear()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, _
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            If dt IsNot Nothing Then dt.Dispose()
            dt = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Opens the shared connection on the file returned by Pathway and returns False, after showing
    ''' the error, if that fails.
    ''' </summary>
    Private Function Start_DB() As Boolean
        Dim sqliteBuilder As New SQLiteConnectionStringBuilder()
        Dim strPathway As String

        strPathway = Pathway()

        Try
            With sqliteBuilder
                .DataSource = strPathway
                ' With FailIfMissing off, a missing file is created as an empty database, so
                ' opening succeeds. If Pathway fell back to "False", that text is used as a file
                ' name relative to the current directory.
                .FailIfMissing = False
                ' Commands on this connection wait up to 30 seconds for a locked database.
                .DefaultTimeout = 30
            End With

            With sqliteConn
                .ConnectionString = sqliteBuilder.ConnectionString
                .Open()
            End With

            Return True

        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, _
            MessageBoxButtons.OK, _
            MessageBoxIcon.Exclamation)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Closes the connection and drops the reference. Both callers close the form right after this
    ''' call, whatever it returns.
    ''' </summary>
    Private Function Close_DB() As Boolean
        Try
            sqliteConn.Close()
            sqliteConn = Nothing
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, _
            MessageBoxButtons.OK, _
            MessageBoxIcon.Exclamation)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Gives the database path as the executable's folder plus db\api.db. For example, an
    ''' executable in C:\App gives C:\App\db\api.db. On error it returns the text "False".
    ''' </summary>
    Private Function Pathway() As String

        Dim bPath As String = Nothing
        Dim sPath As String = Nothing
        Dim sFullPath As String = Nothing
        Dim sDbPath As String = IO.Path.Combine("db", "api.db")

        Try

            bPath = System.Reflection.Assembly.GetExecutingAssembly().CodeBase
            ' The exe's folder, read from the CodeBase URI, on Windows as on Mono.
            sPath = IO.Path.GetDirectoryName(New Uri(bPath).LocalPath)
            sFullPath = IO.Path.Combine(sPath, sDbPath)

            Return sFullPath

        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, _
            MessageBoxButtons.OK, _
            MessageBoxIcon.Exclamation)
            Return "False"
        End Try

    End Function

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        Try
            ' Opens a reference web site in the default browser.
            Process.Start("http://vbnet.mvps.org/")
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, _
                               MessageBoxButtons.OK, _
                               MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem13.ItemClick

    End Sub

    Private Sub sbCopy_Click(sender As Object, e As EventArgs) Handles sbCopy.Click
        ' "Export" copies the generated code to the clipboard and then resets the form.
        Export_APIs("Export")
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        Try
            Process.Start("https://msdn.microsoft.com/en-us/library/office/ee691831(v=office.14).aspx")
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try
    End Sub

    Private Sub sbPreview_Click(sender As Object, e As EventArgs) Handles sbPreview.Click
        ' "Preview" shows the generated code in a dialog and leaves the grid unchanged.
        Export_APIs("Preview")
    End Sub

    ''' <summary>
    ''' Rebuilds the code in rtHidden from every grid row, then previews it or copies it depending
    ''' on stFlag. rtHidden is cleared first, so each call starts from scratch.
    ''' </summary>
    Friend Sub Export_APIs(ByRef stFlag As String)

        Dim st As String = String.Empty

        rtHidden.Clear()

        Dim lIntWin64 As New List(Of Integer)
        Dim lIntVBA7 As New List(Of Integer)
        Dim lIntElse As New List(Of Integer)
        Dim lIntNoCond As New List(Of Integer)

        ' Counter follows DGView.Rows order, so each list holds row indexes that are used again
        ' below to read the cells.
        Dim Counter As Integer = 0

        For Each dgVRow As DataGridViewRow In DGView.Rows

            If dgVRow.Cells(8).Value.ToString = "Else" Then
                lIntElse.Add(Counter)
            End If

            ' A VBA7 row has an empty condition column, so it goes into neither the Win64 nor the
            ' no-condition list.
            If dgVRow.Cells(6).Value.ToString = "Win64" Then
                lIntWin64.Add(Counter)
            Else
                If dgVRow.Cells(6).Value.ToString = "No" Then
                    lIntNoCond.Add(Counter)
                End If
            End If

            If dgVRow.Cells(7).Value.ToString = "VBA7" Then
                lIntVBA7.Add(Counter)
            End If

            Counter = Counter + 1

        Next

        'Else Condition
        If lIntElse.Count > 0 Then
            'Win64
            If lIntWin64.Count > 0 Then

                st = vbNewLine & "#If Win64 Then"

                For Each iRow As Integer In lIntWin64
                    If DGView.Rows(iRow).Cells(2).Value.ToString = "x64" Then
                        ' Each line is the scope (cell 5), a space and the declaration text (cell
                        ' 1), on a new line and indented by a tab.
                        st = String.Format("{0}{1}{2} {3}", st, vbNewLine & vbTab, DGView.Rows(iRow).Cells(5).Value, DGView.Rows(iRow).Cells(1).Value)
                    End If
                Next

                st = String.Format("{0}{1}#Else", st, vbNewLine)

                For Each iRow As Integer In lIntWin64
                    If DGView.Rows(iRow).Cells(2).Value.ToString = "x86" Then
                        st = String.Format("{0}{1}{2} {3}", st, vbNewLine & vbTab, DGView.Rows(iRow).Cells(5).Value, DGView.Rows(iRow).Cells(1).Value)
                    End If
                Next

                st = String.Format("{0}{1}#End If", st, vbNewLine)

                ' Each block starts with a line break, so the output begins with an empty line.
                ' Blocks are appended in a fixed order: Win64, then VBA7, then rows without a
                ' condition.
                If rtHidden.Text = String.Empty Then
                    rtHidden.Text = st
                Else
                    rtHidden.Text = rtHidden.Text & st
                End If

            End If

                'VBA7
            If lIntVBA7.Count > 0 Then

                st = vbNewLine & "#If VBA7 Then"

                For Each iRow As Integer In lIntVBA7
                    If DGView.Rows(iRow).Cells(2).Value.ToString = "x64" Then
                        st = String.Format("{0}{1}{2} {3}", st, vbNewLine & vbTab, DGView.Rows(iRow).Cells(5).Value, DGView.Rows(iRow).Cells(1).Value)
                    End If
                Next

                st = String.Format("{0}{1}#Else", st, vbNewLine)

                For Each iRow As Integer In lIntVBA7
                    If DGView.Rows(iRow).Cells(2).Value.ToString = "x86" Then
                        st = String.Format("{0}{1}{2} {3}", st, vbNewLine & vbTab, DGView.Rows(iRow).Cells(5).Value, DGView.Rows(iRow).Cells(1).Value)
                    End If
                Next

                st = String.Format("{0}{1}#End If", st, vbNewLine)

                If rtHidden.Text = String.Empty Then
                    rtHidden.Text = st
                Else
                    rtHidden.Text = rtHidden.Text & st
                End If
            End If
        Else
            'If Else does not exist!

            'Win64
            If lIntWin64.Count > 0 Then

                ' Without any Else row, every Win64 row goes under #If, whatever its platform.
                st = vbNewLine & "#If Win64 Then"

                For Each iRow As Integer In lIntWin64
                    st = String.Format("{0}{1}{2} {3}", st, vbNewLine & vbTab, DGView.Rows(iRow).Cells(5).Value, DGView.Rows(iRow).Cells(1).Value)
                Next

                st = String.Format("{0}{1}#End If", st, vbNewLine)

                If rtHidden.Text = String.Empty Then
                    rtHidden.Text = st
                Else
                    rtHidden.Text = rtHidden.Text & st
                End If

            End If

                'VBA7
            If lIntVBA7.Count > 0 Then

                st = vbNewLine & "#If VBA7 Then"

                For Each iRow As Integer In lIntVBA7
                    st = String.Format("{0}{1}{2} {3}", st, vbNewLine & vbTab, DGView.Rows(iRow).Cells(5).Value, DGView.Rows(iRow).Cells(1).Value)
                Next

                st = String.Format("{0}{1}#End If", st, vbNewLine)

                If rtHidden.Text = String.Empty Then
                    rtHidden.Text = st
                Else
                    rtHidden.Text = rtHidden.Text & st
                End If

            End If

        End If

        'No Condition, written whether or not a row has Else
        If lIntNoCond.Count > 0 Then

                ' Rows without a condition come last, one per line and not indented.
                st = String.Empty
                For Each iRow As Integer In lIntNoCond
                    st = String.Format("{0}{1}{2} {3}", st, vbNewLine, DGView.Rows(iRow).Cells(5).Value, DGView.Rows(iRow).Cells(1).Value)
                Next

                If rtHidden.Text = String.Empty Then
                    rtHidden.Text = st
                Else
                    rtHidden.Text = rtHidden.Text & st
                End If

        End If

        If stFlag = "Preview" Then
            Dim CurrentForm As New frmPreview
            Dim OForm As NativeWindow = New NativeWindow()

            ' The text is built even for an empty grid, but the dialog only opens when there are
            ' rows.
            If DGView.RowCount > 0 Then

                Try
                    ' The code is handed to the preview form before ShowDialog, so it is already
                    ' in place when the dialog appears.
                    CurrentForm.API_Code(rtHidden.Text)
                    OForm.AssignHandle(System.Diagnostics.Process.GetCurrentProcess.MainWindowHandle)
                    CurrentForm.ShowDialog(OForm)
                Catch ex As Exception
                    MessageBox.Show(ex.ToString, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Finally
                    OForm.ReleaseHandle()
                    CurrentForm.Dispose()
                    CurrentForm = Nothing
                End Try
            Else
                MessageBox.Show("No item(s) selected!", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End If

        If stFlag = "Export" Then
            If DGView.RowCount > 0 Then
                Clipboard.Clear()
                Clipboard.SetText(rtHidden.Text)
                MessageBox.Show("Code has been copied to the clipboard.", My.Application.Info.Title, _
        MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' After a copy the whole form is reset, so the next export starts from an empty
                ' grid.
                Clear_All()
            Else
                MessageBox.Show("No item(s) selected!", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns the form to its starting state. Resetting the checkbox and combos raises their
    ''' handlers as well.
    ''' </summary>
    Protected Friend Sub Clear_All()

        DGView.Rows.Clear()
        rtPreview.Clear()
        rtHidden.Clear()

        ' This handler also clears Win64, VBA7 and Else.
        ceNoConditions.Checked = True
        ceElse.Checked = False

        rgDeclare.SelectedIndex = 0
        ' The platform is reset before the type. That way, the GetWinAPI calls raised by the type
        ' and procedure resets return at the platform check and query nothing.
        cbPlatform.SelectedIndex = -1
        cbType.SelectedIndex = -1

        With cbProc
            .SelectedIndex = -1
            .Enabled = False
        End With

        lbAPIViewer.Items.Clear()

    End Sub


    Private Sub bbHelp_ItemClick(sender As Object, e As ItemClickEventArgs) Handles bbHelp.ItemClick
        ' This help file is read from the executable's own folder, not from the "hlp" folder used
        ' by BarButtonItem6.
        Dim helpFile As String = IO.Path.Combine(IO.Directory.GetParent(System.Windows.Forms.Application.ExecutablePath).FullName, "winapi.chm")

        Try
            ' Process.Start opens the file with its associated viewer. A missing file is reported
            ' in a message box.
            Process.Start(helpFile)
        Catch ex As Exception
            MessageBox.Show(ex.ToString, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

End Class
