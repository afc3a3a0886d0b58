Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs window code as the program does, on an STA thread, and answers the modal windows that
''' open meanwhile, so that no test waits on a dialog.
''' </summary>
Friend Module Ui

    Friend Sub Run(action As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         action()
                                     Catch ex As Exception
                                         failure = ExceptionDispatchInfo.Capture(ex)
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.IsBackground = True
        worker.Start()
        ' A window left waiting on input fails the test instead of holding up the run.
        If Not worker.Join(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("A window is still waiting on input.")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Shows the program's main window, runs the action on it and closes it again.
    ''' </summary>
    Friend Sub WithMain(action As Action(Of frmMain))
        Run(Sub()
                Using main As New frmMain()
                    main.Show()
                    Application.DoEvents()
                    Try
                        action(main)
                    Finally
                        If Not main.IsDisposed Then main.Close()
                    End Try
                End Using
            End Sub)
    End Sub

    ''' <summary>
    ''' Runs the action and closes each modal window that it opens, once shown; returns what each
    ''' one showed: its caption, then every text in it (a message box's message too).
    ''' </summary>
    Friend Function Answering(action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using timer As New System.Windows.Forms.Timer() With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(form) form.Modal).ToList()
                                           shown.Add(Describe(dialog))
                                           dialog.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    ''' <summary>Selects the listed API with this name, as a click on it in Available APIs does.</summary>
    Friend Sub SelectApi(main As frmMain, name As String)
        main.lbAPIViewer.SelectedIndex = main.lbAPIViewer.FindStringExact(name)
    End Sub

    ''' <summary>The ribbon's button for the item with this caption.</summary>
    Friend Function RibbonButton(ribbon As Control, caption As String) As Button
        Return ribbon.Controls.OfType(Of Button)().Single(Function(button) button.Text = caption)
    End Function

    Private Function Describe(window As Control) As String
        ' Mono's message box draws its message itself and keeps it in this field.
        Dim message = window.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim texts As New List(Of String) From {window.Text, CStr(message?.GetValue(window))}
        texts.AddRange(window.Controls.Cast(Of Control)().Select(AddressOf Describe))
        Return String.Join(vbLf, texts.Where(Function(text) Not String.IsNullOrEmpty(text)))
    End Function

End Module
