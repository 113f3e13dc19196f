''' <summary>
''' Drives Form1 the way the program does: on its own STA thread, with each dialog it opens
''' answered from a Windows Forms timer the way a user would answer it.
''' </summary>
Module Ui
    Public Const LicenceKey As String = "HKEY_CURRENT_USER\Software\GT\L2A\1"

    ''' <summary>
    ''' One STA thread runs every test's UI, as the program has one UI thread: Mono's Windows Forms
    ''' posts background workers' completions to the thread that made the first control.
    ''' </summary>
    Private ReadOnly pending As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly uiThread As Thread = StartUiThread()

    Private Function StartUiThread() As Thread
        Dim worker As New Thread(Sub()
                                     For Each job In pending.GetConsumingEnumerable()
                                         job()
                                     Next
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.IsBackground = True
        worker.Start()
        Return worker
    End Function

    ''' <summary>
    ''' Runs body on the UI thread and fails the test with whatever body threw, or when a dialog
    ''' left unanswered keeps it waiting for a minute.
    ''' </summary>
    Sub OnUiThread(body As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        pending.Add(Sub()
                        Try
                            body()
                        Catch ex As Exception
                            failure = ex
                        Finally
                            done.Set()
                        End Try
                    End Sub)
        If Not done.Wait(60000) Then Throw New TimeoutException("UI thread still waiting")
        If failure IsNot Nothing Then Throw New Exception("UI thread failed", failure)
    End Sub

    ''' <summary>
    ''' Runs act; every dialog that opens meanwhile gets the next answer, in order. Returns what
    ''' each dialog said, and fails if fewer or more dialogs opened than answers were given.
    ''' </summary>
    Function Answering(act As Action, ParamArray answers As Action(Of Form)()) As List(Of String)
        Dim shown As New List(Of String)
        Dim answered As New List(Of Form)
        Dim timer As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                       If TypeOf dialog Is DATAtoASCII.Form1 OrElse answered.Contains(dialog) OrElse Not dialog.Visible Then Continue For
                                       answered.Add(dialog)
                                       Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       shown.Add(If(message Is Nothing, dialog.Text, CStr(message.GetValue(dialog))))
                                       If answered.Count <= answers.Length Then answers(answered.Count - 1)(dialog) Else dialog.Close()
                                       Exit For
                                   Next
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
        Assert.Equal(answers.Length, answered.Count)
        Return shown
    End Function

    ''' <summary>
    ''' Opens Form1 as the program starts it, answering No to the trial notice.
    ''' </summary>
    Function Opened() As DATAtoASCII.Form1
        Dim form As New DATAtoASCII.Form1
        Answering(Sub() form.Show(), Press("No"))
        Return form
    End Function

    ''' <summary>
    ''' Queues paths through Browse, picking them all at once in the open dialog.
    ''' </summary>
    Sub Queue(form As DATAtoASCII.Form1, ParamArray paths As String())
        Answering(Sub() form.Button1.PerformClick(), Enter(String.Join(" ", paths.Select(Function(p) """" & p & """")), "Open"))
    End Sub

    ''' <summary>
    ''' A new empty folder under the temporary folder.
    ''' </summary>
    Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "d2a-" & Guid.NewGuid().ToString("N").Substring(0, 8))).FullName
    End Function

    Function Press(button As String) As Action(Of Form)
        Return Sub(dialog) AllControls(dialog).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
    End Function

    ''' <summary>
    ''' Types text into the dialog's empty entry box (an input box's text box, a file dialog's file
    ''' name box), then presses button.
    ''' </summary>
    Function Enter(text As String, button As String) As Action(Of Form)
        Return Sub(dialog)
                   AllControls(dialog).First(Function(c) (TypeOf c Is TextBox OrElse c.GetType() Is GetType(ComboBox)) AndAlso c.Text = "").Text = text
                   Press(button)(dialog)
               End Sub
    End Function

    ''' <summary>
    ''' Answers a folder browser by opening its tree down to folder, clicking it and pressing OK.
    ''' </summary>
    Function Choose(folder As String) As Action(Of Form)
        Return Sub(dialog)
                   Dim tree = AllControls(dialog).OfType(Of TreeView).Single()
                   tree.SelectedNode = Reach(tree.Nodes(0).Nodes, folder)
                   Press("OK")(dialog)
               End Sub
    End Function

    Private Function Reach(nodes As TreeNodeCollection, folder As String) As TreeNode
        For Each node As TreeNode In nodes
            Dim real As String = node.GetType().GetProperty("RealPath", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(node)
            If real = folder Then Return node
            If real.Contains("://") OrElse folder.StartsWith(real.TrimEnd("/"c) & "/") Then
                node.Expand()
                Dim found = Reach(node.Nodes, folder)
                If found IsNot Nothing Then Return found
            End If
        Next
        Return Nothing
    End Function

    Iterator Function AllControls(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandchild In AllControls(child)
                Yield grandchild
            Next
        Next
    End Function
End Module
