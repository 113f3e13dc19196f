''' <summary>
''' Drives Form1 the way the program does: on its own STA thread, with each dialog it opens
''' answered from a Windows Forms timer the way a user would answer it.
''' </summary>
Module Ui
    Public Const LicenceKey As String = "HKEY_CURRENT_USER\Software\GT\L2A\1"

    ''' <summary>
    ''' Runs body on a new STA thread and fails the test with whatever body threw.
    ''' </summary>
    Sub OnUiThread(body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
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

    Function Press(button As String) As Action(Of Form)
        Return Sub(dialog) AllControls(dialog).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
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
