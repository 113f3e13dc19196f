' Lets the user pick a batch of files, then writes a copy of each to a new path made by appending
' the extension chosen in ComboBox1, either beside the source or in one chosen folder.
' Button2_Click walks lst one file at a time. For each file it sets source_path and export_path,
' starts one of two BackgroundWorkers, and pumps messages until that worker's RunWorkerCompleted
' sets bgw_complete. BobMarlies selects the mode. While it is True, BackgroundWorker1 copies only
' the first lim lines and preview text cannot be selected. Once a code matching an entry of lcls
' is found in the registry or typed in, BackgroundWorker2 copies whole files. lst and ListBox1 are
' kept in step index for index, so every handler that reads a selected index gets the matching
' path.
Imports System.IO
Imports Microsoft.Win32

''' <summary>
''' Single form that holds the file list, the batch state and the license state. Most fields are
''' used only on the UI thread. The exceptions are source_path, export_path, BobMarlies, lim and the
''' trial counters, which the workers also read or write while Button2_Click waits.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Line count of the file BackgroundWorker1 is copying. It is taken from File.ReadAllLines
    ''' before the copy loop and is the divisor for the per-file percent in pr.
    ''' </summary>
    Dim mx As Int64
    ''' <summary>
    ''' Lines read so far from the current file in trial mode. Button2_Click resets it to 0, and so
    ''' does each BackgroundWorker1 run. It is compared with lim to stop the copy.
    ''' </summary>
    Dim cr As Int64 = 0
    ''' <summary>
    ''' Per-file percent that BackgroundWorker1 computes from cr and mx and passes to
    ''' ReportProgress. BackgroundWorker2 declares its own local pr, so it never touches this field.
    ''' </summary>
    Dim pr As Integer = 0
    ''' <summary>
    ''' Path of the file the running worker reads. Button2_Click sets it from lst just before
    ''' RunWorkerAsync. The progress and completion handlers also read it to name the file in Label2
    ''' and in error messages.
    ''' </summary>
    Dim source_path As String
    ''' <summary>
    ''' Destination path for the file being processed. It follows the same hand-off rule as
    ''' source_path.
    ''' </summary>
    Dim export_path As String

    ''' <summary>
    ''' Full paths of the imported files. Entry i always belongs to ListBox1.Items(i), which may
    ''' show a shortened name, so every add, remove and clear is done to both collections in the
    ''' same handler.
    ''' </summary>
    Dim lst As New List(Of String)
    ''' <summary>
    ''' 1-based number of the file being processed, shown by BackgroundWorker1_ProgressChanged.
    ''' Button2_Click resets it to 0 and adds one at the top of each pass, so the first file shows
    ''' as #1.
    ''' </summary>
    Dim file_number As Integer = 0
    ''' <summary>
    ''' Set False before each worker starts and True by either RunWorkerCompleted handler.
    ''' Button2_Click's wait loop polls it to know it may move on to the next file.
    ''' </summary>
    Dim bgw_complete As Boolean = False
    ''' <summary>
    ''' True means trial mode. The title shows TRIAL, Button2_Click uses the line-limited
    ''' BackgroundWorker1, and RichTextBox1 selections are collapsed. Form1_Load, makebobreal and
    ''' the Activation menu are the places that change it.
    ''' </summary>
    Dim BobMarlies As Boolean = True
    Dim trial As Boolean = True
    ''' <summary>
    ''' prog and ver are joined into the window title, with TRIAL placed between them while in trial
    ''' mode.
    ''' </summary>
    Dim prog As String = "DATAtoASCII"
    Dim ver As String = "v1.0.0"
    ''' <summary>
    ''' Maximum number of lines BackgroundWorker1 writes per file in trial mode; the trial message
    ''' box also quotes it. With lim at 25, a 100-line file yields a 25-line output and a 10-line
    ''' file is copied whole.
    ''' </summary>
    Dim lim As Integer = 25
    ''' <summary>
    ''' Filled by MakeL with the accepted codes. checkbob searches it, so it must be filled before
    ''' any license check runs, or every check returns False.
    ''' </summary>
    Dim lcls As New List(Of String)
    ''' <summary>
    ''' Extensions added in Form1_Load. They drive both the open-dialog filter in LoadDocuments and
    ''' the ComboBox1 choices for the appended output extension.
    ''' </summary>
    Dim inputlst As New List(Of String)
    Dim exportlst As New List(Of String)

    ''' <summary>
    ''' Files whose worker has finished in the current batch. Button2_Click divides it by lst.Count
    ''' to get total_percent and resets it to 0 at the start of each batch.
    ''' </summary>
    Dim files_done As Integer = 0
    ''' <summary>
    ''' Whole-batch percent shown in Label5 and ProgressBar1. Only Button2_Click writes it; the
    ''' progress handlers only read it, so the bar moves once per file and not once per line.
    ''' </summary>
    Dim total_percent As Integer = 0

    ''' <summary>
    ''' The import button and the Open menu item both go through LoadDocuments, so the two ways of
    ''' importing behave the same.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        LoadDocuments()
    End Sub

    ''' <summary>
    ''' Shows a multi-select open dialog, then appends each chosen path to lst and a display form of
    ''' it to ListBox1, keeping the two in step. Earlier imports stay in the list. There is no
    ''' duplicate check, so picking the same file twice lists it twice, and it is processed twice in
    ''' the next batch.
    ''' </summary>
    Private Sub LoadDocuments()
        Dim ofd As New OpenFileDialog()
        Dim file_list As String

        ofd.Title = "Open File Dialog"

        Try
            ' Starts in the folder of the last imported path held in TextBox1. If GetDirectoryName
            ' throws on that text, the Catch opens the dialog at the drive root instead.
            ofd.InitialDirectory = System.IO.Path.GetDirectoryName(TextBox1.Text)
        Catch ex As Exception
            ofd.InitialDirectory = "C:\"
        End Try

        ' Multiselect lets one dialog add several files, and FileNames then returns all of them in
        ' the loop below.
        ofd.Multiselect = True
        file_list = ""
        ' The filter string is built as description|pattern pairs. With only asc and csv in
        ' inputlst it would read 'Compatable Files (*.asc) (*.csv) |*.asc; *.csv; |ASC files
        ' (*.asc)|*.asc|CSV files (*.csv)|*.csv|All files (*.*)|*.*'. That gives a combined entry,
        ' one entry per extension, and a catch-all.
        file_list = "Compatable Files "
        For i As Integer = 0 To inputlst.Count - 1
            file_list = file_list & "(*." & inputlst(i).ToLower & ") "
        Next
        file_list = file_list & "|"
        For i As Integer = 0 To inputlst.Count - 1
            file_list = file_list & "*." & inputlst(i).ToLower & "; "
        Next
        file_list = file_list & "|"
        For i As Integer = 0 To inputlst.Count - 1
            ' Each extension adds one complete pair ending in a bar, and the All files pair below
            ' closes the string with no trailing bar. The Filter setter throws on an unbalanced
            ' string, so the pairs must stay whole if this is edited.
            file_list = file_list & inputlst(i).ToUpper & " files (*." & inputlst(i).ToLower & ")|*." & inputlst(i).ToLower & "|"
        Next
        file_list = file_list & "All files (*.*)|*.*"
        ofd.Filter = file_list
        ' FilterIndex is 1-based, so 1 selects the combined Compatable Files entry and the dialog
        ' first shows every supported extension at once.
        ofd.FilterIndex = 1
        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing here does not change how relative paths resolve elsewhere.
        ofd.RestoreDirectory = True

        If ofd.ShowDialog() = DialogResult.OK Then
            For Each file_name As String In ofd.FileNames
                ' TextBox1 ends up holding the last chosen path, which seeds InitialDirectory on
                ' the next import.
                TextBox1.Text = file_name

                ' lst receives the full path at the same index the ListBox row receives below.
                lst.Add(file_name)

                ' Long paths are shown as the first 10 characters, then ' ... ', then the last 31.
                ' For a 50-character path, Mid(name, 20, 31) takes characters 20 to 50, so the end
                ' of the file name stays visible. Paths of 45 characters or fewer are shown whole.
                If (Len(file_name) > 45) Then
                    ListBox1.Items.Add(Mid(file_name, 1, 10) & " ... " & Mid(file_name, Len(file_name) - 30, 31))
                Else
                    ListBox1.Items.Add(file_name)
                End If
            Next
        End If

    End Sub

    Public Sub sleep()
        Threading.Thread.Sleep(1000)
    End Sub

    ''' <summary>
    ''' Runs the batch. It resets the counters, may ask for an export folder, and disables the
    ''' controls that would change lst. Each file is then handed to a worker in turn, with a
    ''' message-pumping wait until that worker completes. The handler returns only after the whole
    ''' batch is done, so this call stays on the stack while DoEvents services the rest of the UI.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        'Start Converting
        file_number = 0
        cr = 0
        pr = 0
        files_done = 0
        total_percent = 0
        Dim export_location As String = ""


        ' An empty list ends the handler here, before any control is disabled, so nothing needs
        ' restoring.
        If lst.Count <= 0 Then
            MsgBox("Please make sure to import a file first.")
            Exit Sub
        Else
            'Continue
        End If

        Dim FBD As FolderBrowserDialog
        ' RadioButton1 selects a single export folder for the whole batch. The folder is asked for
        ' once, before the loop, and the dialog starts at the first file's folder.
        If RadioButton1.Checked = True Then
            FBD = New FolderBrowserDialog
            Try
                ' lst(0) exists because of the count check above. Any exception from the dialog
                ' lands in the Catch, which returns before controls are disabled, so a failure
                ' here leaves the form usable.
                FBD.SelectedPath = Path.GetDirectoryName(Me.lst.Item(0))
                If FBD.ShowDialog = Windows.Forms.DialogResult.OK Then
                    export_location = FBD.SelectedPath
                Else
                    ' Cancelling the folder dialog aborts the batch rather than falling back to
                    ' the source folders.
                    MsgBox("For custom export location please select a folder to continue.")
                    Exit Sub
                End If

            Catch ex As Exception
                MsgBox("Please make sure something is imported first.")
                Exit Sub
            End Try

        End If


        ' CheckState converts to Boolean, so Checked and Indeterminate both become True. chk_state
        ' keeps the user's preview choice so it can be put back once the loop ends.
        Dim chk_state As Boolean = CheckBox1.CheckState
        ' Setting Checked raises CheckBox1_CheckedChanged, which reselects the current row and
        ' clears the preview at once. With preview off, selecting each row during the loop does
        ' not load every file into RichTextBox1.
        CheckBox1.Checked = False
        ' Convert, Delete Item and both Clear Lists are off until the loop ends, because DoEvents
        ' below would run them while a worker is busy and the loop still reads lst.
        Button2.Enabled = False
        Button3.Enabled = False
        Button5.Enabled = False
        ClearListToolStripMenuItem.Enabled = False
        ' Me.Update repaints now, before the blocking loop starts, so the disabled buttons are
        ' drawn disabled.
        Me.Update()

        ' The For bound is evaluated once, so the loop visits exactly the files present when the
        ' batch starts.
        For i As Integer = 0 To lst.Count - 1
            file_number = file_number + 1

            ' Selecting the row highlights the file being processed. With preview off,
            ' SelectedIndexChanged only resets Label3.
            ListBox1.SelectedIndex = i

            ' Cleared before the worker starts, so a True left from the previous file cannot end
            ' this file's wait early.
            bgw_complete = False

            ' files_done counts the files already finished, so the first file shows 0%. Assigning
            ' the Double to an Integer rounds to the nearest even value. Example: 1 of 3 done gives
            ' 33.33, shown as 33; 2 of 3 gives 66.67, shown as 67.
            total_percent = (files_done / lst.Count) * 100

            Label5.Text = total_percent & "% Total Complete"
            ' Each Update repaints its control immediately. The UI thread is busy in this loop, so
            ' normal painting would otherwise wait for the next DoEvents.
            Label5.Update()
            ProgressBar1.Value = total_percent
            ProgressBar1.Update()

            ' The workers read source_path and export_path from their own thread. Both fields must be
            ' set before RunWorkerAsync is called and left alone until bgw_complete is True.
            source_path = lst(i)

            If RadioButton1.Checked = True Then
                ' Custom folder: the folder, a backslash, the source file name, a dot, then the
                ' chosen extension. For C:\data\a.csv with txt chosen and D:\out picked, this
                ' gives D:\out\a.csv.txt. The source extension is kept and the new one is
                ' appended.
                export_path = export_location & "\" & Path.GetFileName(lst(i)) & "." & ComboBox1.Text
            Else
                ' The output sits next to the source: C:\data\a.csv becomes C:\data\a.csv.txt.
                ' Because a suffix is always appended, the export path never equals the source
                ' path, so the source is not overwritten.
                export_path = lst(i) & "." & ComboBox1.Text
            End If

            ' With a license, BackgroundWorker2 copies the file byte for byte with no line limit.
            ' In trial mode, BackgroundWorker1 copies it line by line and stops at lim lines. Both
            ' write to the same export_path.
            If BobMarlies = False Then
                ' RunWorkerAsync throws if the worker is still busy. The wait below makes sure it
                ' has finished before the next pass starts it again.
                BackgroundWorker2.RunWorkerAsync()

                ' j goes down by one and back up in each pass, so it stays at 1 and j > 6 / 2 (1 >
                ' 3) stays False. The loop ends only through the bgw_complete exit and has no
                ' timeout.
                Dim j As Integer = 1

                Do
                    ' DoEvents is what lets the worker's ProgressChanged and RunWorkerCompleted
                    ' events run. Both are raised on this UI thread, so without it bgw_complete
                    ' would never turn True and the loop would never exit.
                    Application.DoEvents()
                    If bgw_complete = True Then
                        Exit Do
                    End If
                    ' The 100 ms sleep keeps the poll from using a full core. It also means the UI
                    ' handles input only about ten times a second during a batch.
                    Threading.Thread.Sleep(100)
                    j = j - 1
                    j = j + 1
                Loop Until j > 6 / 2

                ' Counted after the wait, so files_done includes only files whose worker has
                ' completed.
                files_done = files_done + 1

            Else

                ' Same start-and-wait pattern as the licensed branch, using the line-limited
                ' worker.
                BackgroundWorker1.RunWorkerAsync()

                Dim j As Integer = 1

                Do
                    ' The exit again depends on BackgroundWorker1_RunWorkerCompleted running
                    ' inside this DoEvents call.
                    Application.DoEvents()
                    If bgw_complete = True Then
                        Exit Do
                    End If
                    Threading.Thread.Sleep(100)
                    j = j - 1
                    j = j + 1
                Loop Until j > 6 / 2

                files_done = files_done + 1

            End If
        Next
        ' Re-enabled only after the last file, mirroring the disable step before the loop.
        Button2.Enabled = True
        Button3.Enabled = True
        Button5.Enabled = True
        ClearListToolStripMenuItem.Enabled = True

        ' Putting the saved state back fires CheckedChanged again. If preview was on, this reloads
        ' the preview of the last selected file.
        CheckBox1.Checked = chk_state

        ' The final 100% is set here directly because total_percent inside the loop tops out at
        ' (n-1)/n. For 4 files, the last in-loop value is 75.
        Label5.Text = "100% Total Complete"
        ProgressBar1.Value = 100
        ' Label2 last showed the current file name from the trial progress handler; it is replaced
        ' once the whole batch is done.
        Label2.Text = "Completed and Exported to Source"
        Me.Update()

        ' MsgBox blocks until it is dismissed, so the bar stays at 100 until the user closes the
        ' box and is then reset to 0.
        MsgBox("All files converted and exported to source locations.")

        ProgressBar1.Value = 0
        Me.Update()

    End Sub

    ''' <summary>
    ''' Sets up the extension lists and the progress range, then fills lcls and checks the stored
    ''' code. The order matters: MakeL must run before validatebob, because checkbob compares
    ''' against lcls and would find nothing in an empty list.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This list drives both the open filter and the output choices, so adding an extension
        ' here adds it to both.
        inputlst.Add("asc")
        inputlst.Add("csv")
        inputlst.Add("igs")
        inputlst.Add("las")
        inputlst.Add("rtf")
        inputlst.Add("step")
        inputlst.Add("stl")
        inputlst.Add("stp")
        inputlst.Add("txt")
        inputlst.Add("wrl")
        inputlst.Add("x_t")
        inputlst.Add("xyz")

        With ComboBox1.Items
            For i As Integer = 0 To inputlst.Count - 1
                .Add(inputlst(i))
            Next
        End With
        ' Index 1 is the second item added, csv, so by default output names end in .csv.
        ComboBox1.SelectedIndex = 1

        ' The range 0 to 100 matches total_percent, which is a whole-batch percentage.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0

        MakeL()
        ' validatebob reads the value saved for the current user, so a code activated earlier on
        ' this account switches the form to licensed mode at startup.
        Dim lb_v_res As Boolean = validatebob()

        If lb_v_res = True Then
            BobMarlies = False
        End If

        If trial = False Then
            Me.Close()
        End If

        ' In trial mode, the title says so and the purchase prompt appears on every start.
        If BobMarlies = True Then
            Me.Text = prog & " " & "TRIAL" & " " & ver
            BobMarlies_true()
        Else
            ' Licensed mode gets the plain title and no prompt.
            Me.Text = prog & " " & ver
        End If

    End Sub

    ''' <summary>
    ''' Modal Yes/No prompt shown at start in trial mode. The text is built from lim, so changing
    ''' the limit also changes the wording. Yes opens the purchase page through the shell's default
    ''' handler; No does nothing further.
    ''' </summary>
    Private Sub BobMarlies_true()
        Dim res As Integer = MsgBox("You are currently running the trial version of this software. " &
                                    "This version is limited to " & lim & " lines of data." & vbCrLf & vbCrLf &
                                    "If you have a license code please input it under " &
                                    "'Menu> Help> Activation'." & vbCrLf & vbCrLf &
                                    "Would you like to be transfered to our purchase page?", _
                                    MsgBoxStyle.YesNo)

        If res = vbYes Then
            Process.Start("www.vendor.example/datatoascii")
        End If
    End Sub

    ''' <summary>
    ''' Runs on a pool thread and handles trial mode. It copies the source line by line into memory
    ''' and writes the result in one go at the end. An exception closes both files and goes on to
    ''' RunWorkerCompleted, which reports it, and the batch moves on to the next file.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Both start as Nothing so the Finally block can tell which of them were actually opened.
        Dim objReader As StreamReader = Nothing
        Dim export_file As StreamWriter = Nothing

        Try
            ' File.OpenRead shares the file for reading, so File.ReadAllLines below can open it a
            ' second time to count lines while this reader holds it.
            objReader = New StreamReader(File.OpenRead(source_path))

            ' mx is the total line count, read in full only to get the divisor for pr. An empty
            ' file gives 0, but then Peek is already negative, so the loop body and its division
            ' never run.
            mx = File.ReadAllLines(source_path).Length
            ' Reset for each file, so the percentages and the trial limit count from this file's
            ' first line.
            cr = 0
            pr = 0

            ' An older output is deleted first. If the target is locked, Delete throws, and
            ' RunWorkerCompleted reports the error and lets the batch continue.
            If File.Exists(export_path) Then
                File.Delete(export_path)
            End If
            ' StreamWriter(path) writes UTF-8 without a byte order mark, so the output encoding
            ' can differ from the source's.
            export_file = New StreamWriter(export_path)
            ' The output is built entirely in memory and written once after the loop, so nothing
            ' reaches export_path until reading has stopped.
            Dim write_cont As String = String.Empty

            ' Peek returns -1 at the end of the stream, which ends the loop; it does not consume a
            ' character.
            Do Until objReader.Peek() < 0
                cr = cr + 1

                ' ReadLine strips the line ending, whether it is CR LF, LF or CR.
                Dim line_text As String = objReader.ReadLine()
                ' Each line is rejoined with a bare LF. Windows CR LF endings become LF, and a
                ' final LF is added even when the source's last line had none. Two lines a and b
                ' come out as a, LF, b, LF.
                write_cont = write_cont & line_text & vbLf

                ' Per-line percent of the file. Math.Round with no mode rounds halves to even: cr
                ' 1 of mx 8 is 12.5, which becomes 12, while 3 of 8 is 37.5, which becomes 38.
                pr = Math.Round((cr / mx) * 100, 0)
                ' One report per line read. ReportProgress throws unless the worker's
                ' WorkerReportsProgress is True. The handler ignores the value and only repaints
                ' the labels.
                BackgroundWorker1.ReportProgress(pr)

                ' The check follows the append, so the line that makes cr reach lim is still
                ' written. With lim at 25, exactly 25 lines are kept; shorter files end at Peek
                ' instead.
                If BobMarlies = True Then
                    If cr >= lim Then
                        Exit Do
                    End If
                End If
            Loop

            ' The reader is closed before writing. The second Close in Finally is harmless because
            ' closing a stream again does nothing.
            objReader.Close()

            ' One Write of the whole buffer; Close then flushes the buffered text to the file.
            export_file.Write(write_cont)
            export_file.Close()

        Finally
            ' Runs on success and on failure, so a failed read or write does not leave the source
            ' or the output open for the next file or the next batch.
            If objReader IsNot Nothing Then objReader.Close()
            If export_file IsNot Nothing Then export_file.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Raised on the UI thread once per line read. It does not use e.ProgressPercentage. Label2
    ''' names the current file and its number, and Label5 and ProgressBar1 show the whole-batch
    ''' figure, which changes only between files.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(sender As System.Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        Try
            ' source_path does not change until this file's worker has completed, so the name
            ' shown matches the file being read.
            Label2.Text = "Currently converting #" & file_number & " - '" & Path.GetFileName(source_path) & "'."
        Catch ex As Exception
            Label2.Text = "Currently converting #" & file_number & " - '" & Path.GetFileName(source_path) & "'."
        End Try

        ' total_percent is the batch figure computed before the worker started; repeating it here
        ' only repaints it during long files.
        Label5.Text = total_percent & "% Total Complete"
        Label5.Update()
        ProgressBar1.Value = total_percent
        ProgressBar1.Update()

        Label2.Update()

    End Sub


    ''' <summary>
    ''' This is what ends Button2's wait loop. It runs for every file, and names the file when
    ''' DoWork failed.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        bgw_complete = True
        ' e.Error carries any exception DoWork threw. source_path still names this file because
        ' Button2_Click has not yet moved on.
        If e.Error IsNot Nothing Then MsgBox("Could not convert '" & Path.GetFileName(source_path) & "': " & e.Error.Message)

    End Sub

    ''' <summary>
    ''' The ListBox and lst are cleared together. If a row was selected, the preview handler runs
    ''' with index -1 and its Catch leaves the preview empty.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ListBox1.Items.Clear()
        lst.Clear()
    End Sub

    ''' <summary>
    ''' Same import path as Button1.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        LoadDocuments()
    End Sub

    ''' <summary>
    ''' Same effect as Button3. Button2_Click disables this item during a batch, for the same reason
    ''' it disables the buttons.
    ''' </summary>
    Private Sub ClearListToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ClearListToolStripMenuItem.Click
        ListBox1.Items.Clear()
        lst.Clear()
    End Sub

    Private Sub SupportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        MsgBox("Please send all support questions to 'support@vendor.example'.")
    End Sub

    ''' <summary>
    ''' Opens the folder of the selected file. The ListBox index is used directly on lst, which
    ''' holds the full path behind the possibly shortened display text.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim idx As Integer = ListBox1.SelectedIndex
        If idx < 0 Then
            MsgBox("Please select an item from the listbox to open a directory.")
            Exit Sub
        Else
            'Continue
        End If

        ' Process.Start with a folder path opens that folder in the shell's file browser.
        Process.Start(System.IO.Path.GetDirectoryName(lst(idx)))


    End Sub

    ''' <summary>
    ''' Rebuilds the preview for the current row. With CheckBox1 off, only the label changes. With
    ''' it on, the file is loaded as plain text. Any failure lands in the Catch and leaves an empty
    ''' preview; that includes index -1 after the list is cleared, and a file that has since been
    ''' removed.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ' ReadOnly is set each time, so the preview cannot be edited whatever state it was left
        ' in.
        RichTextBox1.ReadOnly = True
        RichTextBox1.Text = ""

        Label3.Text = "Document Preview:"

        If CheckBox1.Checked = True Then
            Label3.Text = "Document Preview: Loading Document..."
            Label3.Update()

            Dim idx As Integer = ListBox1.SelectedIndex
            Try
                ' PlainText makes LoadFile read the file as text instead of parsing it as RTF, so
                ' an .rtf file is shown with its markup visible.
                RichTextBox1.LoadFile(lst(idx), RichTextBoxStreamType.PlainText)
                Label3.Text = "Document Preview: " & Path.GetFileName(lst(idx))
            Catch ex As Exception
                RichTextBox1.Text = ""
                Label3.Text = "Document Preview:"
            End Try
        Else
            Label3.Text = "Document Preview Disabled:"
        End If
    End Sub

    ''' <summary>
    ''' Appends the fixed list of accepted codes to lcls. It adds without clearing, so a second call
    ''' would duplicate every entry; checkbob would still work, only slower. Form1_Load calls it
    ''' once, before validatebob.
    ''' </summary>
    Public Sub MakeL()
        lcls.Add("LA86YA6Z8E")
        lcls.Add("LAFF7YFX4E")
        lcls.Add("LAR4UYE762")
        lcls.Add("LACAR7NRNY")
        lcls.Add("LAZ9NPX3ZJ")
        lcls.Add("LAKYANKCZ6")
        lcls.Add("LA668YTYJT")
        lcls.Add("LAR3673JTN")
        lcls.Add("LA4RT7RU49")
        lcls.Add("LAPZPFZECY")
        lcls.Add("LAKXMP7PYT")
        lcls.Add("LA64JZF97F")
        lcls.Add("LAMXA39PM7")
        lcls.Add("LA8U8AH9X3")
        lcls.Add("LA336KPUFP")
        lcls.Add("LAEPTUN6FA")
        lcls.Add("LA2NP4NR2Y")
        lcls.Add("LAMXCCX39U")
        lcls.Add("LA7T9M4MUP")
        lcls.Add("LA3R7X374A")
        lcls.Add("LANZ46ARN8")
        lcls.Add("LA2MR493NK")
        lcls.Add("LAKKNCHMZH")
        lcls.Add("LAFRKMFYH4")
        lcls.Add("LA3PHXPJTZ")
        lcls.Add("LANNEEY4AX")
        lcls.Add("LA9UANXNMH")
        lcls.Add("LAUT8Y686E")
        lcls.Add("LAFFXY4J7R")
        lcls.Add("LA3NT6A4PM")
        lcls.Add("LANMPE9E2J")
        lcls.Add("LA8JMNJ2J6")
        lcls.Add("LAURJYRKU3")
        lcls.Add("LAPPF7P6EN")
        lcls.Add("LAAMCFYPNJ")
        lcls.Add("LAXU9P798F")
        lcls.Add("LA4ETU274N")
        lcls.Add("LAZAP4ZTEK")
        lcls.Add("LAKJMC8CY7")
        lcls.Add("LA7HJMFY83")
        lcls.Add("LAREFUEHRZ")
        lcls.Add("LACMC4M33K")
        lcls.Add("LA8K9CXCKH")
        lcls.Add("LAKHYCUNMU")
        lcls.Add("LA6FUMT96P")
        lcls.Add("LARERX2UFM")
        lcls.Add("LAMKN69EZ8")
        lcls.Add("LA8JMNHZ96")
        lcls.Add("LAUHJYFJTR")
        lcls.Add("LAEN67PU4M")
        lcls.Add("LA2M4EYFNJ")
        lcls.Add("LAXJ2NX2Y6")
        lcls.Add("LAHRYY4KH3")
        lcls.Add("LA3PU7C6RN")
        lcls.Add("LANMRFKP3J")
        lcls.Add("LAJUNPJ2K7")
        lcls.Add("LA6TKZTKX3")
        lcls.Add("LARPHH27EZ")
        lcls.Add("LAAYERZRPK")
        lcls.Add("LAYXA27A8F")
        lcls.Add("LATT89FXJ4")
        lcls.Add("LA6RX8E7TP")
        lcls.Add("LAPPTHCH4M")
        lcls.Add("LAAMPRK3M8")
        lcls.Add("LAYUM2UNY4")
        lcls.Add("LATTJ9T8FR")
        lcls.Add("LACPFJ2TRM")
        lcls.Add("LAZYCT9C9J")
        lcls.Add("LAKX9AHNK6")
        lcls.Add("LAFT7KF8U2")
        lcls.Add("LA324TNUEN")
        lcls.Add("LAMZ23YENJ")
        lcls.Add("LA8XYAXZ8F")
        lcls.Add("LAU4UK4JJ3")
        lcls.Add("LAP2RUCU3Y")
        lcls.Add("LAA8N4KECK")
        lcls.Add("LAX7KCJZXF")
        lcls.Add("LAH4HMRK7C")
        lcls.Add("LACAEX26PZ")
        lcls.Add("LAZ9AE8P2U")
        lcls.Add("LAJ78N79JH")
        lcls.Add("LA6EXXEKUC")
        lcls.Add("LARCT6N6C9")
        lcls.Add("LAM9PEMRNX")
        lcls.Add("LA8HMNUA7R")
        lcls.Add("LATFKY4XHE")
        lcls.Add("LAECH7AFR9")
        lcls.Add("LA9KEF9RAY")
        lcls.Add("LAXJAPHAKT")
        lcls.Add("LAFF88RY6P")
        lcls.Add("LA3N6HPHFA")
        lcls.Add("LANM3RY3Z7")
        lcls.Add("LA99PPXC2K")
        lcls.Add("LAUHMZ6YJF")
        lcls.Add("LAFFJ848UA")
        lcls.Add("LA3CFHATCZ")
        lcls.Add("LANKCRKENU")
        lcls.Add("LAJH92JZ7H")
        lcls.Add("LA4F79RJHC")
        lcls.Add("LAPN4JZ428")
        lcls.Add("LAAK238EAX")
        lcls.Add("LA7JY97ZKR")
        lcls.Add("LATRUJEJ6E")
        lcls.Add("LACNRTN6E9")
        lcls.Add("LAZMN3MPZ7")
        lcls.Add("LAKUKAU98T")
        lcls.Add("LAFRHK3KTN")
        lcls.Add("LA2ZEUA63A")
        lcls.Add("LAMYA49PM7")
        lcls.Add("LA8U8CHAY4")
        lcls.Add("LA436MRXFP")
        lcls.Add("LAP236ZFRK")
        lcls.Add("LA9YZCY298")
        lcls.Add("LAX6MM6AK4")
        lcls.Add("LAH4JXEX42")
        lcls.Add("LAC2F6CFEM")
        lcls.Add("LAY8CEK3YH")
        lcls.Add("LAE26JNH4Z")
        lcls.Add("LA2Z3TY3CX")
        lcls.Add("LAX7Z2XCYH")
        lcls.Add("LAF4X94Y7E")
        lcls.Add("LA33TTAHR9")
        lcls.Add("LAN9P3A32Y")
        lcls.Add("LA97MAJNKT")
        lcls.Add("LA46JKR8UE")
        lcls.Add("LAPCFU2TEA")
        lcls.Add("LAA9C4Z4N7")
        lcls.Add("LAY8AC7N8U")
        lcls.Add("LAJF8ME8HP")
        lcls.Add("LACC6XET3A")
        lcls.Add("LAZA34MEA8")
        lcls.Add("LAKJZCUZX4")
        lcls.Add("LA7FXX497R")
        lcls.Add("LA3ET63UFM")
        lcls.Add("LAMMPE9E28")
        lcls.Add("LAUHJYHKU2")
        lcls.Add("LAFPF7P64N")
        lcls.Add("LA9MCFYFNJ")
        lcls.Add("LAXU9P62Y6")
        lcls.Add("LAHR7Y6KH3")
        lcls.Add("LA4P47C6RY")
        lcls.Add("LAZY2FKPAK")
        lcls.Add("LAJUYZUAKF")
        lcls.Add("LAXJKZJMXT")
        lcls.Add("LAHR88RY6P")
        lcls.Add("LA3N6HZHPK")
        lcls.Add("LAYM3RZ3Z8")
        lcls.Add("LAJUZ27MJ4")
        lcls.Add("LA6RX9E7TP")
        lcls.Add("LARPTHMT4M")
        lcls.Add("LAKYPRM4N8")
        lcls.Add("LA7UM2UNY6")
        lcls.Add("LATTJJ38H2")
        lcls.Add("LAE2FT2TRM")
        lcls.Add("LA2YC39CAJ")
        lcls.Add("LAUX9AHZK6")
        lcls.Add("LAF47KPJ63")
        lcls.Add("LA324UPUEY")
        lcls.Add("LANZ24YEZJ")
        lcls.Add("LA87YC6Z8F")
        lcls.Add("LA44UK4JT3")
        lcls.Add("LAP3TUC63Z")
        lcls.Add("LAA8P4KPMU")
        lcls.Add("LAY7MMT2XF")
        lcls.Add("LAR6JXTK7C")
        lcls.Add("LACAF626RZ")
        lcls.Add("LAZ9CE8P2X")
        lcls.Add("LAK89N79KR")
        lcls.Add("LA6E7YFXUE")
        lcls.Add("LAR4UXEY62")
        lcls.Add("LACAR6MHEM")
        lcls.Add("LAZ8NEK3ZJ")
        lcls.Add("LAJ7KNUM8E")
        lcls.Add("LAEEHY37T2")
        lcls.Add("LA2AEF9R3Y")
        lcls.Add("LAM9AP9CMJ")
        lcls.Add("LA8HZZHNXF")
        lcls.Add("LATEX8P8FA")
        lcls.Add("LANCTHNTPY")
        lcls.Add("LA9KPRYC9U")
        lcls.Add("LAXHMZ6YJF")
        lcls.Add("LAHFJ8CJUC")
        lcls.Add("LAAMFHCUCZ")
        lcls.Add("LAYKCRKENX")
        lcls.Add("LAJJ99TZ8R")
        lcls.Add("LA6P7JRJHC")
        lcls.Add("LAPN4T2439")
        lcls.Add("LAKM238NAX")
        lcls.Add("LA7TYAF9XT")
        lcls.Add("LATRUKFK6N")
        lcls.Add("LAEPRUN6P9")
        lcls.Add("LAZXN3XPZ7")
        lcls.Add("LAUUKAU9JT")
        lcls.Add("LA7J8AUKJE")
        lcls.Add("LATP6K364A")
        lcls.Add("LACN349HCY")
        lcls.Add("LA8KZC83NU")
        lcls.Add("LAUTXMHM7F")
        lcls.Add("LAFRTXP7HC")
        lcls.Add("LA2NP6NR28")
        lcls.Add("LAMXNCYAAU")
        lcls.Add("LAHUKM6MUR")
        lcls.Add("LA43HXC86C")
        lcls.Add("LAPZE6ATP9")
        lcls.Add("LA9YAEKCZ6")
        lcls.Add("LA648NTYJR")
        lcls.Add("LAR3672HTN")
        lcls.Add("LAC23FZ4C9")
        lcls.Add("LAZ7PP8EM7")
        lcls.Add("LAJ6MZFZ73")
        lcls.Add("LAE4J8EJFN")
        lcls.Add("LA29FFN42K")
        lcls.Add("LAM8CPXN97")
        lcls.Add("LA779Z48K4")
        lcls.Add("LA3C783K4P")
        lcls.Add("LA9YP4YR27")
        lcls.Add("LAXXMM6AJ4")
        lcls.Add("LAH3JX4XUP")
        lcls.Add("LA32F6CFEM")
        lcls.Add("LAYZCEK2N8")
        lcls.Add("LAJ69NTM84")
        lcls.Add("LA647YRYH2")
        lcls.Add("LAP3462H3M")
        lcls.Add("LAA82E83AJ")
        lcls.Add("LA77YN7MX6")
        lcls.Add("LAT6UYF762")
        lcls.Add("LAEAR7NTPY")
        lcls.Add("LAZ9NPX4ZJ")
        lcls.Add("LAU8KZUN9F")
        lcls.Add("LAFEH848T3")
        lcls.Add("LA3CEHAT4Z")
        lcls.Add("LAM9CR9CMU")
        lcls.Add("LA8H92JYYF")
        lcls.Add("LAU7XZHZ74")
        lcls.Add("LAFCU8PKHP")
        lcls.Add("LA3ARHN62K")
        lcls.Add("LAM9NRYPAH")
        lcls.Add("LAHFK269X4")
        lcls.Add("LA4EHJCU62")
        lcls.Add("LAPCETAEPM")
        lcls.Add("LA9J33KPZH")
        lcls.Add("LAXHZATAJE")
        lcls.Add("LARFXJRXT2")
        lcls.Add("LACMTT2FCY")
        lcls.Add("LAZKP382MJ")
        lcls.Add("LAJJMAFKYF")
        lcls.Add("LAEPJKEXF3")
        lcls.Add("LA2NFUNHRY")
        lcls.Add("LAMMCCX39U")
        lcls.Add("LA7T9MUMKF")
        lcls.Add("LATR7X474C")
        lcls.Add("LANP46AREZ")
        lcls.Add("LAKKNC8CZH")
        lcls.Add("LA7HKMHZH4")
        lcls.Add("LATPHXPJTZ")
        lcls.Add("LANNE6N4AM")
        lcls.Add("LA9KAEXNMH")
        lcls.Add("LAUT8N687E")
        lcls.Add("LAFR67CJF2")
        lcls.Add("LAAN3FA6RY")
        lcls.Add("LAYXZPKP9J")
        lcls.Add("LAJUXZT9KE")
        lcls.Add("LA4RT7RU4A")
        lcls.Add("LAPZPFZEEY")
        lcls.Add("LAKYMP8PYU")
        lcls.Add("LA74JZF98F")
        lcls.Add("LAR3F8EXRA")
        lcls.Add("LAC2CHMF38")
        lcls.Add("LA87ARX2KU")
        lcls.Add("LAKXY2UAMF")
        lcls.Add("LA6TU9TX64")
        lcls.Add("LAR2HH27FZ")
        lcls.Add("LACZER9RZX")
        lcls.Add("LA8XA28C9H")
        lcls.Add("LAU499FYTE")
        lcls.Add("LAE37JPH42")
        lcls.Add("LA2Z4TY3CX")
        lcls.Add("LAX723XCYJ")
        lcls.Add("LAH6YA4Y8E")
        lcls.Add("LA33UUCJRA")
        lcls.Add("LAN9R4A43Y")
        lcls.Add("LA98NCJNKT")
        lcls.Add("LA66KKT8XF")
        lcls.Add("LARCHU2TEA")
        lcls.Add("LAAAE4Z4P8")
        lcls.Add("LAT4783J4P")
        lcls.Add("LAEA4H94EK")
        lcls.Add("LA982R9PY7")
        lcls.Add("LAU7Y2H984")
        lcls.Add("LAFEU8PURZ")
        lcls.Add("LA3ARRZ63M")
        lcls.Add("LAY9N2YPAH")
        lcls.Add("LAHHK969X6")
        lcls.Add("LA4EHJCX62")
        lcls.Add("LAPCETCFPX")
        lcls.Add("LAAKA3K2ZJ")
        lcls.Add("LA7H8ATAJE")
        lcls.Add("LARP6K3XT3")
        lcls.Add("LACN3U2FCY")
        lcls.Add("LAZKZ482MT")
        lcls.Add("LAUTXAFM7F")
        lcls.Add("LA6FJKFY73")
        lcls.Add("LAREFUEHRN")
        lcls.Add("LACM44MT2K")
        lcls.Add("LAZJ2CUCKF")
        lcls.Add("LATHYMUYX4")
        lcls.Add("LAEPUX3HEZ")
        lcls.Add("LA2MR694PM")
        lcls.Add("LAMKNEJNZH")
        lcls.Add("LAHTKMHZJ4")
        lcls.Add("LA3PHXPJT2")
        lcls.Add("LANNEEY4CX")
        lcls.Add("LA9XANYNMJ")
        lcls.Add("LAMJZNXZY6")
        lcls.Add("LAFHXY4K7R")
        lcls.Add("LA3PT7A6RN")
        lcls.Add("LANMPFAF2J")
        lcls.Add("LA9KMPJ2K6")
        lcls.Add("LAUTJZRKU3")
        lcls.Add("LAANEFZRNK")
        lcls.Add("LAYUAP7A8F")
        lcls.Add("LAJT88EMH4")
        lcls.Add("LACR6HE7TZ")
        lcls.Add("LAZY3RMRCK")
        lcls.Add("LAKXZ2UAMH")
        lcls.Add("LA7UX9TX7C")
        lcls.Add("LAR2TJ3HF2")
        lcls.Add("LACPFJ2JRM")
        lcls.Add("LAZYCR8428")
        lcls.Add("LAKU927NK6")
        lcls.Add("LA6T79F8U2")
        lcls.Add("LA224JNTEM")
        lcls.Add("LAMY23XCNJ")
        lcls.Add("LA8XYAXZ86")
        lcls.Add("LAU4KK49H3")
        lcls.Add("LAE2HUAU3Y")
        lcls.Add("LA9ZE49EAJ")
        lcls.Add("LAX7ACJZXF")
        lcls.Add("LAH48KRJ63")
        lcls.Add("LA436UZ6FZ")
        lcls.Add("LAJXNPK3M7")
        lcls.Add("LA6TKZTMX4")
        lcls.Add("LARRHH27FZ")
        lcls.Add("LACZERZRPK")
        lcls.Add("LAYXA28A9H")
        lcls.Add("LATU89FYJ4")
        lcls.Add("LAE26JNH42")
        lcls.Add("LA2Z3TNTCX")
        lcls.Add("LAMYZ3XCYH")
        lcls.Add("LA74X94Y7E")
        lcls.Add("LA33TJ3HR2")
        lcls.Add("LAN2PTA32Y")
        lcls.Add("LA97M3JNKT")
        lcls.Add("LAKX9AHPK6")
        lcls.Add("LAFU7KF9X3")
        lcls.Add("LA324UPUEN")
        lcls.Add("LANZ34YEPK")
        lcls.Add("LA9YZCXZ8F")
        lcls.Add("LAU4XM6JJ3")
        lcls.Add("LAP3TUCX3Z")
        lcls.Add("LAA9P4KFCK")
        lcls.Add("LAY7MCJ2YH")
        lcls.Add("LAH6JMTK7C")
        lcls.Add("LACCFX26RZ")
        lcls.Add("LAP246ZFRM")
        lcls.Add("LAAZ2EY2A8")
        lcls.Add("LAX6NN7CK6")
        lcls.Add("LAH4KYEY62")
        lcls.Add("LAC3H6CHEM")
        lcls.Add("LAZ8EEM3ZJ")
        lcls.Add("LAK7ANUM86")
        lcls.Add("LA668Y37J3")
        lcls.Add("LA2A672H3N")
        lcls.Add("LAM93F94CJ")
        lcls.Add("LA88ZZHNXF")
        lcls.Add("LAJ6MZ7ZYT")
        lcls.Add("LA64J8EJFN")
        lcls.Add("LA22FHN4RA")
        lcls.Add("LA879ZUZK4")
        lcls.Add("LAT4784K4P")
        lcls.Add("LAEA4HA6EM")
        lcls.Add("LA992R9PZ8")
        lcls.Add("LAX7Y2H984")
        lcls.Add("LAFEU9RUT2")
        lcls.Add("LA3CRTZ63M")
        lcls.Add("LAT6JXTK7C")
        lcls.Add("LAECF626R2")
        lcls.Add("LAZ9CE9R2X")
        lcls.Add("LAK89N8AKT")
        lcls.Add("LA7F7YFXUE")
        lcls.Add("LA3C47N7E9")
        lcls.Add("LAMK2FYRPY")
        lcls.Add("LA8JYPXA8T")
        lcls.Add("LAUFUZ4YJP")
        lcls.Add("LAPNR8CH3A")
        lcls.Add("LA2CEFAT4Y")
        lcls.Add("LAM9AP9CMK")
        lcls.Add("LA8HZZHNYF")
        lcls.Add("LAUFX8R8FC")
        lcls.Add("LAPCTHPTRZ")
        lcls.Add("LA9KPRYE9U")
        lcls.Add("LAXJM26ZKH")
        lcls.Add("LAHFJ9EJUC")
        lcls.Add("LACNFJCUEZ")
        lcls.Add("LAZKCTKENX")
        lcls.Add("LAJJ9AUZ8R")
        lcls.Add("LAXHY9J986")
        lcls.Add("LAHEUJRXT2")
        lcls.Add("LACCRTZF3M")
        lcls.Add("LAYKN382MJ")
        lcls.Add("LAJHMA7AXE")
        lcls.Add("LA6FJKEXF3")
        lcls.Add("LARNFUMFPY")
        lcls.Add("LAKKC4M39J")
        lcls.Add("LA7J9AUMKF")
        lcls.Add("LAJHYATYU3")
        lcls.Add("LA6EUU286P")
        lcls.Add("LAZCR42TEK")
        lcls.Add("LAKJNC8CZ7")
        lcls.Add("LA7HKMFY84")
        lcls.Add("LATFHXEJTZ")
        lcls.Add("LACME6N43M")
        lcls.Add("LA8KAEXEMH")
        lcls.Add("LAUT8N4ZX4")
        lcls.Add("LAFP6X4JF2")
        lcls.Add("LAN9NRYPAH")
        lcls.Add("LAHHK269X6")
        lcls.Add("LA4EHJEX62")
        lcls.Add("LAPCETCFPM")
        lcls.Add("LAAK33KRZJ")
        lcls.Add("LARFXKTXT3")
        lcls.Add("LACNTU2FCY")
        lcls.Add("LAZKP482MJ")
        lcls.Add("LAA9C37CN7")
        lcls.Add("LA6H9A7N7T")
        lcls.Add("LARE7KE8HP")
        lcls.Add("LACC44MT3K")
        lcls.Add("LAZJ2CKCA7")
        lcls.Add("LAJHYMUYX4")
        lcls.Add("LAEFUX3H6P")
        lcls.Add("LAMKNE9EZH")
        lcls.Add("LAY9AC8P9U")
        lcls.Add("LAJF8MF9JR")
        lcls.Add("LAEE6XEU4C")
        lcls.Add("LA2C36NEC8")
        lcls.Add("LAMJZEXZY6")
        lcls.Add("LA7HXY4A7R")
        lcls.Add("LA3ET73XHN")
        lcls.Add("LANMPFAF29")
        lcls.Add("LA2ACF9R3X")
        lcls.Add("LA7F7YFXXE")
        lcls.Add("LA3E47P7EA")
        lcls.Add("LANK3FYTPY")
        lcls.Add("LA9JZPXC8T")
        lcls.Add("LAUHXZ6YJP")
        lcls.Add("LAPNT8CH3A")
        lcls.Add("LAAMPRK3C8")
        lcls.Add("LAREFXEHRP")
        lcls.Add("LACM44MT3K")
        lcls.Add("LAZK2CXCKH")
        lcls.Add("LAUHYMUZX4")
        lcls.Add("LAFPUX3JEZ")
        lcls.Add("LA2NR6A4PM")
        lcls.Add("LAMKPEJNZH")
        lcls.Add("LAHTMNHZJ6")
        lcls.Add("LA4RJYPJT2")
        lcls.Add("LAEE77PU4M")
        lcls.Add("LA2M4ENFC9")
        lcls.Add("LAMK2NX2Y6")
        lcls.Add("LAHHYY4K8T")
        lcls.Add("LANMRFAF3J")
        lcls.Add("LA9KNPJ2K7")
        lcls.Add("LAXTKZTMX3")
        lcls.Add("LAFF8ZHY6E")
        lcls.Add("LA3E68PHFA")
        lcls.Add("LANM3FY3Z7")
        lcls.Add("LA9JZZ7C9U")
        lcls.Add("LA6HX86YJP")
        lcls.Add("LAPPTHCH4A")
        lcls.Add("LAAMPRK4C8")
        lcls.Add("LAYKM2KNY4")
        lcls.Add("LA9J92JZYH")
        lcls.Add("LA4F79R9HC")
        lcls.Add("LAPN4JZURZ")
        lcls.Add("LAAK2TZEAX")
        lcls.Add("LAYJY27ZKR")
        lcls.Add("LATRU9EJ6E")
        lcls.Add("LAZMN3MPZX")
        lcls.Add("LA7FYYFMUE")
        lcls.Add("LATCU7N7E9")
        lcls.Add("LAMARFNRPY")
        lcls.Add("LA8JNPXA8T")
        lcls.Add("LAUFKZ4YJF")
        lcls.Add("LAFEH8CHTA")
        lcls.Add("LAAMEFATCY")
        lcls.Add("LAXJAPJCMU")
        lcls.Add("LA88ZZHNYF")
        lcls.Add("LAUFX8H873")
        lcls.Add("LAFCTHPTRZ")
        lcls.Add("LA9APRYE2K")
        lcls.Add("LAHFJ969UC")
        lcls.Add("LA4EFJCUEZ")
        lcls.Add("LAX8Y2J986")
        lcls.Add("LAHEU9RXT2")
        lcls.Add("LA3CTTZ73M")
        lcls.Add("LAYAP3ZRCJ")
        lcls.Add("LAJHMA7AX6")
        lcls.Add("LA6FJKEX73")
        lcls.Add("LAREFUCFRY")
        lcls.Add("LA3A4UCRR9")
        lcls.Add("LAY923K497")
        lcls.Add("LAJHYATNKT")
        lcls.Add("LA6EUKR86P")
        lcls.Add("LAPCRU2TEK")
        lcls.Add("LAFEHZ48T3")
        lcls.Add("LA3CFHAT4Z")
        lcls.Add("LANACR9CMK")
        lcls.Add("LA8HZ2JNYF")
        lcls.Add("LAUFY8R9HC")
        lcls.Add("LAPCUHPURZ")
        lcls.Add("LAAKRRYEAX")
        lcls.Add("LAM9ERYPA8")
        lcls.Add("LA87A269K4")
        lcls.Add("LA4E894K6R")
        lcls.Add("LAPC6JA6FM")
        lcls.Add("LA9933KRZJ")
        lcls.Add("LAXHZAJA96")
        lcls.Add("LAHFXKRXT2")
        lcls.Add("LA44JJP7UE")
        lcls.Add("LANAFTZRC9")
        lcls.Add("LA99C3Y3N6")
        lcls.Add("LAX79A6M7T")
        lcls.Add("LAHE7KE8HN")
        lcls.Add("LACA4UCT2A")
        lcls.Add("LAY924KCA7")
        lcls.Add("LA98N3JNKT")
        lcls.Add("LAX6KKTZXF")
        lcls.Add("LAR4HURJ6A")
        lcls.Add("LAAAE4Z4PZ")
        lcls.Add("LAY8AC7PZU")
        lcls.Add("LAJ78M79JP")
        lcls.Add("LAR2RH2FEZ")
        lcls.Add("LAMYNR8RZU")
        lcls.Add("LA76K2HA8H")
        lcls.Add("LAT4H9FXTC")
        lcls.Add("LAE2EJNF38")
        lcls.Add("LA98ARX3MX")
        lcls.Add("LAKXZ2XCMH")
        lcls.Add("LA7UX9UY76")
        lcls.Add("LAT3JJ38H2")
        lcls.Add("LAEZFT9T2X")
        lcls.Add("LA9YC39CAJ")
        lcls.Add("LAU69AHYUE")
        lcls.Add("LA7TYAF9XR")
        lcls.Add("LATRUKPU6N")
        lcls.Add("LANZRTN6P9")
        lcls.Add("LA8XN3XPZ7")
        lcls.Add("LAUUKK49J3")
        lcls.Add("LAF3HU4UTN")
        lcls.Add("LARP6U364A")
        lcls.Add("LAMN349RCY")
        lcls.Add("LA8UZCHAYU")
        lcls.Add("LAUTXMHM7P")
        lcls.Add("LAFRTXP7RA")
        lcls.Add("LA2YP4YR28")
        lcls.Add("LAXXMCXAKU")
        lcls.Add("LACNEHZRPK")
        lcls.Add("LAYXAR8A9H")
        lcls.Add("LAJU89FMJ4")
        lcls.Add("LAER6JE8U2")
        lcls.Add("LA2Z3TNTCM")
        lcls.Add("LAMYZ3XCNH")
        lcls.Add("LAYKM2KNY6")
        lcls.Add("LAJTJ9T88R")
        lcls.Add("LAERFJ3JRN")
        lcls.Add("LA2YCT9439")
        lcls.Add("LAKX938PK6")
        lcls.Add("LAYJY372MT")
        lcls.Add("LATRUAFK6E")
        lcls.Add("LAEPRUN6F9")
        lcls.Add("LAZMN4MPZY")
        lcls.Add("LAKUAAX29T")
        lcls.Add("LAYJZAUAJF")
        lcls.Add("LATFXKTYU3")
        lcls.Add("LACNTU2HCY")
        lcls.Add("LAZMP493NK")
        lcls.Add("LAKJMCHMYF")
        lcls.Add("LA3PHXNHRZ")
        lcls.Add("LA8822JNYF")
        lcls.Add("LAUFY9H984")
        lcls.Add("LAFEUHPURZ")
        lcls.Add("LAAARRZE3M")
        lcls.Add("LAYJN27ZKH")
        lcls.Add("LAHHK969XE")
        lcls.Add("LAU6894K6R")
        lcls.Add("LAFC6JC6FM")
        lcls.Add("LAA93TARZ9")
        lcls.Add("LAX8Z3JA96")
        lcls.Add("LAHFXARXT2")
        lcls.Add("LAU4JJRYUE")
        lcls.Add("LAP3FTPH49")
        lcls.Add("LA99C3Y3NX")
        lcls.Add("LAX79A6MYT")
        lcls.Add("LAH67K68HN")
        lcls.Add("LA4C4UCTRA")
        lcls.Add("LAN2RUAU3Y")
        lcls.Add("LA98N4JEAJ")
        lcls.Add("LAX6KAJZXF")
        lcls.Add("LAH4HKRJ6A")
        lcls.Add("LA779PUZKT")
        lcls.Add("LAT4783JUP")
        lcls.Add("LAE34H36EA")
        lcls.Add("LA29RR9FN8")
        lcls.Add("LAK7N2H284")
        lcls.Add("LAF6K9FKHP")
        lcls.Add("LAT388FXTC")
        lcls.Add("LAE26HNF3Z")
        lcls.Add("LAZZ3RX2CX")
        lcls.Add("LAU6Z2UAXH")
        lcls.Add("LAF4X94Y7C")
        lcls.Add("LATRJJ38F2")
        lcls.Add("LACZFT2TRM")
        lcls.Add("LAZYC38C9H")
        lcls.Add("LAUU9AHYK6")
        lcls.Add("LAF37JPH42")
        lcls.Add("LARRUJEJ6N")
        lcls.Add("LACNRTM6N9")
        lcls.Add("LAZXN3XPZ6")
        lcls.Add("LAUUKAU9HT")
        lcls.Add("LAFRHK3UTN")
        lcls.Add("LAMK2FY2Y7")
        lcls.Add("LA8JYZ6A8T")
        lcls.Add("LA4FU84XHN")
        lcls.Add("LAPNRFAH3A")
        lcls.Add("LA9MNPK3A7")
        lcls.Add("LAM9AP9CMU")
        lcls.Add("LA8H8ZHYXF")
        lcls.Add("LA4E68P8FA")
        lcls.Add("LANM3HZTRZ")
        lcls.Add("LA2APHN42K")
        lcls.Add("LAM8MRXN9F")
        lcls.Add("LAHFJZ49U4")
        lcls.Add("LA3EFHCU6Z")
        lcls.Add("LANACRAENM")
        lcls.Add("LA29RR9FP8")
        lcls.Add("LAM7N2H284")
        lcls.Add("LAF6K9HKJR")
        lcls.Add("LA3CHJP63M")
        lcls.Add("LAN9ETYRC9")
        lcls.Add("LA647X27H2")
        lcls.Add("LAZA462H2M")
        lcls.Add("LAK82E83AJ")
        lcls.Add("LA77YYFMXE")
        lcls.Add("LATCU7E762")
        lcls.Add("LA43H7EHEN")
        lcls.Add("LAZ2EFM3P9")
        lcls.Add("LAK7APUN96")
        lcls.Add("LA768ZTZJ3")
        lcls.Add("LAHTXYT9UE")
        lcls.Add("LA42T72U4A")
        lcls.Add("LAZZPFZENY")
        lcls.Add("LAKXMP7ZYT")
        lcls.Add("LAHT78EKH3")
        lcls.Add("LACP4HC7TZ")
        lcls.Add("LAZY2RKRAK")
        lcls.Add("LAKXYZUAMF")
        lcls.Add("LA6TU8TX6C")
        lcls.Add("LAUR7M4YX4")
        lcls.Add("LAEP4X3JEZ")
        lcls.Add("LA2N2694PX")
        lcls.Add("LAXUZEJN8H")
        lcls.Add("LA8JKNHZ94")
        lcls.Add("LATFHYFJTR")
        lcls.Add("LAEN66PU4M")
        lcls.Add("LA2M3EYEMJ")
        lcls.Add("LAXJZNX2Y6")
        lcls.Add("LA7HMNUA7R")
        lcls.Add("LATFJY4XHE")
        lcls.Add("LAECF7AFR9")
        lcls.Add("LAFF88RX6N")
        lcls.Add("LATEX7F863")
        lcls.Add("LAEATFNTPY")
        lcls.Add("LA99PPXCZJ")
        lcls.Add("LAFEJ848UA")
        lcls.Add("LAY89C7N8T")
        lcls.Add("LAHF7ME8HP")
        lcls.Add("LACC6UET3A")
        lcls.Add("LA7FXX396R")
        lcls.Add("LA2ET63UFM")
        lcls.Add("LACAF626PZ")
        lcls.Add("LA6E7YFXUC")
        lcls.Add("LA2C47N7E9")
        lcls.Add("LAMK2EXRNX")
        lcls.Add("LA9JPPYC9U")
        lcls.Add("LAFFJ8CHUC")
        lcls.Add("LAAMFHAUCZ")
        lcls.Add("LAYKCRKENU")
        lcls.Add("LA9922JPYH")
        lcls.Add("LAFEUJRUR2")
        lcls.Add("LAACRTZE3M")
        lcls.Add("LA647XRYH2")
        lcls.Add("LAT4UYF762")
        lcls.Add("LAEAR7NRPY")
        lcls.Add("LAU7KZUN9F")
        lcls.Add("LA768ZUZJT")
        lcls.Add("LAT4683JUN")
        lcls.Add("LAC23F24CK")
        lcls.Add("LAZ8ZP8NN7")
        lcls.Add("LAKYMP8PYT")
        lcls.Add("LA879RX2KU")
        lcls.Add("LAU6794KXR")
        lcls.Add("LA6TU8TX64")
        lcls.Add("LAU489FYTC")
        lcls.Add("LAE36JPH42")
        lcls.Add("LAH6YA4Y7E")
        lcls.Add("LAYYNN7CM6")
        lcls.Add("LAJ6KY7YXT")
        lcls.Add("LA63H7EJFN")
        lcls.Add("LA22EFM4P9")
        lcls.Add("LAAZ3FKE2Y")
        lcls.Add("LAYXZPKP9T")
        lcls.Add("LAJUXZT9UF")
        lcls.Add("LAANCFZPNK")
        lcls.Add("LAYU9P7A8F")
        lcls.Add("LAJT88EMH3")
        lcls.Add("LAZY3RMRAK")
        lcls.Add("LAYKM2JMX4")
        lcls.Add("LAHRJ9T77P")
        lcls.Add("LACPFH2JRM")
        lcls.Add("LARETX3UFM")
        lcls.Add("LAMMP69E28")
        lcls.Add("LAUHJYHKUR")
        lcls.Add("LAFP77PX4N")
        lcls.Add("LARCU7N7E9")
        lcls.Add("LAMARFMRNX")
        lcls.Add("LA8HNNXA8T")
        lcls.Add("LAUFKY4XHE")
        lcls.Add("LA668Y37J2")
        lcls.Add("LATEX8F873")
        lcls.Add("LAECTHNTPZ")
        lcls.Add("LA99PRYC2K")
        lcls.Add("LA779ZUZK4")
        lcls.Add("LAT4783K4P")
        lcls.Add("LAEA4HA6EK")
        lcls.Add("LA64XM6KT4")
        lcls.Add("LAP3TXC64Z")
        lcls.Add("LAA9P6KPMU")
        lcls.Add("LAY7MNU2YH")
        lcls.Add("LAJX9MJAY4")
        lcls.Add("LA447XRXHP")
        lcls.Add("LAAZ2EZ3AH")
        lcls.Add("LANXNEYCAX")
        lcls.Add("LAHUKN6NXR")
        lcls.Add("LA43HYC86C")
        lcls.Add("LAPZE6CTP9")
        lcls.Add("LA3N36A4PX")
        lcls.Add("LAXXZEJN9J")
        lcls.Add("LAHTXYR9JE")
        lcls.Add("LA4RT7RU42")
        lcls.Add("LARFXKRXT3")
        lcls.Add("LAKJMAFMYF")
        lcls.Add("LA6F9A7N7T")
        lcls.Add("LARE7KE8HN")
        lcls.Add("LACC44MT2K")
        lcls.Add("LA98NCKNKU")
        lcls.Add("LA67KMT8XF")
        lcls.Add("LARCHX2TEA")
        lcls.Add("LACAE4Z6P8")
        lcls.Add("LANZ34ZFZK")
        lcls.Add("LA97ZC729H")
        lcls.Add("LA66XM6KU4")
        lcls.Add("LAR3TXC64Z")
        lcls.Add("LA76K2FKHR")
        lcls.Add("LAT3HJPXTC")
        lcls.Add("LAN2ERNF38")
        lcls.Add("LAZZ3RMRCM")
        lcls.Add("LAKXZ2UCMH")
        lcls.Add("LA7UX9UY7C")
        lcls.Add("LAJTJ9T87R")
        lcls.Add("LAZYCT9428")
        lcls.Add("LAKX938NK6")
        lcls.Add("LA7T79F8U2")
        lcls.Add("LARRU9EJ6E")
        lcls.Add("LAKUAAU28T")
        lcls.Add("LA7R8K3KTN")
        lcls.Add("LAMARFNRNY")
        lcls.Add("LAUFKZ4YJE")
        lcls.Add("LAM93F94CK")
        lcls.Add("LAUFX8F873")
        lcls.Add("LAECTHPTRZ")
        lcls.Add("LA23FHN4RA")
        lcls.Add("LAM8CRXPA8")
        lcls.Add("LA8792U2K4")
        lcls.Add("LAU6784K6P")
        lcls.Add("LA63U83X6C")
        lcls.Add("LA22RH2FPZ")
        lcls.Add("LAMYNR92ZU")
        lcls.Add("LA32FXCFCM")
        lcls.Add("LANZCEKRN8")
        lcls.Add("LAJX9NJAY4")
        lcls.Add("LAXUYMHN8H")
        lcls.Add("LAFRUXR8HC")
        lcls.Add("LA3PR6PT39")
        lcls.Add("LANYNEYCAX")
        lcls.Add("LA9KAEXEMH")
        lcls.Add("LAUT8N6ZX6")
        lcls.Add("LAFR6Y4JF2")
        lcls.Add("LATETX3UFM")
        lcls.Add("LANMP69F29")
        lcls.Add("LA8KMNJ296")
        lcls.Add("LAUHJYHKUT")
        lcls.Add("LA3ATTAHR9")
        lcls.Add("LAN9P3K396")
        lcls.Add("LA8YC39CAJ")
        lcls.Add("LAF37KPJ62")
        lcls.Add("LA324UZ4EY")
        lcls.Add("LAMZRTN6P9")
        lcls.Add("LAF3HU3UTN")
        lcls.Add("LA3ZE4AECK")
        lcls.Add("LAMN349PCY")
        lcls.Add("LARRH8R7FP")
        lcls.Add("LAANPRM4E8")
        lcls.Add("LAERFJ3JRM")
        lcls.Add("LAPN4J2UT2")
        lcls.Add("LAAM2TZEAX")
        lcls.Add("LA6FHKEX72")
        lcls.Add("LAPCETCFPN")
        lcls.Add("LAAK33KR2J")
        lcls.Add("LAE3H7EHFN")
        lcls.Add("LAZ9EFM4ZJ")
        lcls.Add("LAK8APUN97")
        lcls.Add("LAYXZPUZ9T")
        lcls.Add("LAT4XZT9UE")
        lcls.Add("LAC2T72U4A")
        lcls.Add("LAZZPP9EN7")
        lcls.Add("LAAYCPZPNK")
        lcls.Add("LAYU9Z7A8F")
        lcls.Add("LATT78EXH3")
        lcls.Add("LA4RU8C7TP")
        lcls.Add("LAPNRHCH3K")
        lcls.Add("LAAMNRK3M7")
        lcls.Add("LARNFUNHRZ")
        lcls.Add("LAMMC4M3AK")
        lcls.Add("LA8K9CXMKF")
        lcls.Add("LAJHYCUYX4")
        lcls.Add("LA6FUX386P")
        lcls.Add("LA2CR62UFM")
        lcls.Add("LACAE6Z6PZ")
        lcls.Add("LAY9AC8P2U")
        lcls.Add("LAJ78M79JR")
        lcls.Add("LAX6XM6KK4")
        lcls.Add("LAR3TXCX4Z")
        lcls.Add("LAC9P6MFEM")
        lcls.Add("LAKU927NJ4")
        lcls.Add("LA2Z4JNTCM")
        lcls.Add("LACNRTM4E9")
        lcls.Add("LAZMN3KNYX")
        lcls.Add("LAJT9AUZ8R")
        lcls.Add("LAXHY9T9HE")
        lcls.Add("LAREUJRXT2")
        lcls.Add("LACMRTZFAX")
        lcls.Add("LANAETZRC9")
        lcls.Add("LA98A37AM6")
        lcls.Add("LA6F8A6M7T")
        lcls.Add("LATEU7F763")
        lcls.Add("LAEARFNTPY")
        lcls.Add("LAZ2EFM4P9")
        lcls.Add("LA768ZUZJ3")
        lcls.Add("LAJUXZT9UE")
        lcls.Add("LAKYMP8ZYU")
        lcls.Add("LAYU9P798F")
        lcls.Add("LAHT78EMH3")
        lcls.Add("LA7HJMFY84")
        lcls.Add("LAREHXEHRZ")
        lcls.Add("LACME6N33K")
        lcls.Add("LAZA24M4A8")
        lcls.Add("LAKHZCUPMU")
        lcls.Add("LA7FXMT96P")
        lcls.Add("LAH6HMRK7C")
        lcls.Add("LACAFX26PZ")
        lcls.Add("LAK89N79JH")
        lcls.Add("LAX6MM7AK4")
        lcls.Add("LAC2F6CHEM")
        lcls.Add("LAT489FYTC")
        lcls.Add("LAE36JNH42")
        lcls.Add("LAX7Z3XCYH")
        lcls.Add("LAE2FT3TRN")
        lcls.Add("LA2YC39EAJ")
        lcls.Add("LAXX9AHZK6")
        lcls.Add("LA7UYAF9XT")
        lcls.Add("LAZYN4XPZ7")
        lcls.Add("LAFTJK4XTP")
        lcls.Add("LATP6K374A")
        lcls.Add("LA8M2C93NU")
        lcls.Add("LAFEJ848T3")
        lcls.Add("LANACR9CNU")
        lcls.Add("LA8H92JZYF")
        lcls.Add("LAU7YZH274")
        lcls.Add("LAFEU8PKHP")
        lcls.Add("LAT3H8EXRA")
        lcls.Add("LAC2EHNF38")
        lcls.Add("LA87ARX2MU")
        lcls.Add("LA7UX9TX64")
        lcls.Add("LAR2JJ37FZ")
        lcls.Add("LACZFR9T2X")
        lcls.Add("LA4R7X486C")
        lcls.Add("LANZ46ATN8")
        lcls.Add("LA2NR694PM")
        lcls.Add("LAHTKNHZJ4")
        lcls.Add("LA4PHYPJT2")
        lcls.Add("LAEE66NU4M")
        lcls.Add("LA2M3ENEC9")
        lcls.Add("LAC9PEMPNX")
        lcls.Add("LA78MNUAYH")
        lcls.Add("LATFJY3XHE")
        lcls.Add("LAMYZ3XCYJ")
        lcls.Add("LA76YA4Y7E")
        lcls.Add("LA33UK4HR2")
        lcls.Add("LAERFJ3TRN")
        lcls.Add("LA2YET9EAJ")
        lcls.Add("LAAM238FAX")
        lcls.Add("LA7KYA72MT")
        lcls.Add("LATRXKFK6E")
        lcls.Add("LAPCEUCFPY")
        lcls.Add("LAAKC3K22J")
        lcls.Add("LA3E47P7E9")
        lcls.Add("LANK2FYRPY")
        lcls.Add("LAZ9NFM3ZJ")
        lcls.Add("LAK7KPUN9F")
        lcls.Add("LA3CEHAT4Y")
        lcls.Add("LAC23F24CA")
        lcls.Add("LAZ8PP8EN7")
        lcls.Add("LAAXCP8PYT")
        lcls.Add("LA7U9Z798F")
        lcls.Add("LAR378EURA")
        lcls.Add("LAZKP483NK")
        lcls.Add("LAFRJKFYH3")
        lcls.Add("LAZK2CMCA7")
        lcls.Add("LAKHYMUYX4")
        lcls.Add("LA67KMT9XF")
        lcls.Add("LARCHX2UFC")
        lcls.Add("LACAE626P8")
        lcls.Add("LAN234ZF2K")
        lcls.Add("LA22RH2FNZ")
        lcls.Add("LAMYNR82ZU")
        lcls.Add("LA76K2HKJR")
        lcls.Add("LAER6JE7TZ")
        lcls.Add("LA2Z3RMTCM")
        lcls.Add("LAAMPRM4C8")
        lcls.Add("LA6F79R9HC")
        lcls.Add("LAPN4J2UR2")
        lcls.Add("LAJ6JNTK7C")
        lcls.Add("LAECFX27R2")
        lcls.Add("LAZACE9R3X")
        lcls.Add("LAAZ2EZ3A9")
        lcls.Add("LAY7NN7CM6")
        lcls.Add("LA9UAN6NXR")
        lcls.Add("LA4T8Y686E")
        lcls.Add("LAP267CTP9")
        lcls.Add("LA3NT7A4PM")
        lcls.Add("LANMPEJP2J")
        lcls.Add("LACNHJCUE2")
        lcls.Add("LAZMETMFPX")
        lcls.Add("LAA933KRZJ")
        lcls.Add("LACCTU2F4N")
        lcls.Add("LAPAFTZRC9")
        lcls.Add("LA99C3Y3N7")
        lcls.Add("LA44UK4JR3")
        lcls.Add("LAN2RUA43Y")
        lcls.Add("LA98N4JNKU")
        lcls.Add("LAHR78EKH3")
        lcls.Add("LACP4HC6RY")
        lcls.Add("LANNRFAF3A")
        lcls.Add("LA9KNPK3A7")
        lcls.Add("LAM9AP9CMT")
        lcls.Add("LANM3HZTPY")
        lcls.Add("LA29PFN42K")
        lcls.Add("LAM8MPXN9F")
        lcls.Add("LAAAEUZ4PY")
        lcls.Add("LAY8AC7NZU")
        lcls.Add("LA9YZCXZ97")
        lcls.Add("LAU4MM6AJ4")
        lcls.Add("LAF3JXCX4Z")
        lcls.Add("LA3R7U374A")
        lcls.Add("LANY449RN8")
        lcls.Add("LAZMR493NK")
        lcls.Add("LAKJNCHMYF")
        lcls.Add("LA3C783J4P")
        lcls.Add("LANA4HA4EK")
        lcls.Add("LA9822JPYH")
        lcls.Add("LAK7N282ZU")
        lcls.Add("LA76K8FKHP")
        lcls.Add("LATT88EXJ4")
        lcls.Add("LAC26HNF3Z")
        lcls.Add("LAPNTHCH3K")
        lcls.Add("LAYUM2TMY4")
        lcls.Add("LA8K9CXMKH")
        lcls.Add("LAUR8M486C")
        lcls.Add("LA6FUX396P")
        lcls.Add("LA2ER62UFM")
        lcls.Add("LACAE626PZ")
        lcls.Add("LAJ78N79JR")
        lcls.Add("LA6E7XEUUC")
        lcls.Add("LAR4TXEX42")
        lcls.Add("LAC9P6MHEM")
        lcls.Add("LAJU827NJ4")
        lcls.Add("LA6T69E8U2")
        lcls.Add("LARPT9EJ4C")
        lcls.Add("LACNPTM4E8")
        lcls.Add("LA9J22JPZH")
        lcls.Add("LAH6K9HKJR")
        lcls.Add("LA3CHJP73M")
        lcls.Add("LANAETYRC9")
        lcls.Add("LA647Y37H2")
        lcls.Add("LA2A462H3M")
        lcls.Add("LAAZR6ZT39")
        lcls.Add("LAUT8Y687E")
        lcls.Add("LAPR67CTF2")
        lcls.Add("LAAY3FKE2X")
        lcls.Add("LANMPE9F2J")
        lcls.Add("LA8JMNJ2K6")
        lcls.Add("LAFC6JC7FN")
        lcls.Add("LAAA3TAR29")
        lcls.Add("LANZPT932X")
        lcls.Add("LA87M3JMKT")
        lcls.Add("LA324UNUEN")
        lcls.Add("LAMZ23YEPJ")
        lcls.Add("LA2ZEUA64A")
        lcls.Add("LAT489FXTC")
        lcls.Add("LA66JKR8UE")
        lcls.Add("LANZ24YEZK")
        lcls.Add("LA87ZC6Z8F")
        lcls.Add("LAFTHK4UTP")
        lcls.Add("LA3ZFUAFCK")
        lcls.Add("LA8MZC83NU")
        lcls.Add("LAFRUXP7HC")
        lcls.Add("LANACR9CMU")
        lcls.Add("LAU7YZHZ74")
        lcls.Add("LA3ARHN62M")
        lcls.Add("LAU6894KXR")
        lcls.Add("LAR2HJ37FZ")
        lcls.Add("LA8U9M6MUR")
        lcls.Add("LA4R7X476C")
        lcls.Add("LAXT8Y697E")
        lcls.Add("LA3PT7C6RN")
        lcls.Add("LA9KMPJ2K7")
        lcls.Add("LAKH9PHAKT")
        lcls.Add("LAFF7YFX6E")
        lcls.Add("LAN2RTA42Y")
        lcls.Add("LA97N3JNKT")
        lcls.Add("LAFU8KH9X3")
        lcls.Add("LA326UPUEN")
        lcls.Add("LAEPRUN6FA")
        lcls.Add("LAZMP4MPZ7")
        lcls.Add("LAAKA3K22J")
        lcls.Add("LA7J8AUAJF")
        lcls.Add("LAAMNRK3C7")
        lcls.Add("LAZMCTKENX")
        lcls.Add("LA9922KPZH")
        lcls.Add("LA86K9HMJR")
        lcls.Add("LA34HJP7TC")
        lcls.Add("LAXUYNJN8R")
        lcls.Add("LAHTUYR8TE")
        lcls.Add("LATPHXPJT2")
        lcls.Add("LANNE6N4CM")
        lcls.Add("LA2C36NEC9")
        lcls.Add("LAMJZEX2Y6")
        lcls.Add("LAY8MNU3YH")
        lcls.Add("LAT6JYTM8E")
        lcls.Add("LA98A3X3MX")
        lcls.Add("LAU7896MYR")
        lcls.Add("LA7UX9UY7E")
        lcls.Add("LAT3TJ3HF2")
        lcls.Add("LAEPFJ2JRM")
        lcls.Add("LAZYCT9429")
        lcls.Add("LATRU9EK6E")
        lcls.Add("LAZACE9R2X")
        lcls.Add("LAK89N8AKJ")
        lcls.Add("LAY7NN7CK6")
        lcls.Add("LAJ4KYEY62")
        lcls.Add("LAAY3FKCZX")
        lcls.Add("LAHTMNJ2J6")
        lcls.Add("LAKJAAU28T")
        lcls.Add("LACCTT2F4N")
        lcls.Add("LA43UK4JR3")
        lcls.Add("LA98N4JNKT")
        lcls.Add("LACP4FC6RY")
        lcls.Add("LA9KNPJ3A7")
        lcls.Add("LA3E68P8FA")
        lcls.Add("LAECT8NJFN")
        lcls.Add("LAF4HKRJ6A")
        lcls.Add("LAA9EUZ4PY")
        lcls.Add("LAU4MM69J3")
        lcls.Add("LA7T9K4MTP")
        lcls.Add("LA3P7U374A")
        lcls.Add("LAENTU2HCY")
        lcls.Add("LA769Z48J3")
        lcls.Add("LAE3U82U4A")
        lcls.Add("LAZZRR9EN7")
        lcls.Add("LAAYCPZRNK")
        lcls.Add("LAYUAZ7A8F")
        lcls.Add("LAJJYZ6M8T")
        lcls.Add("LA4RU8E7TP")
        lcls.Add("LAKJMC8CYF")
        lcls.Add("LAX89A7N8T")
        lcls.Add("LAHE7KE8HP")
        lcls.Add("LAP2RUA43Y")
        lcls.Add("LA98N4KNMU")
        lcls.Add("LAMYACJPM7")
        lcls.Add("LAHU8MHAY4")
        lcls.Add("LAPNRHCH3A")
        lcls.Add("LAAMNRK3C8")
        lcls.Add("LAM9AR9CMU")
        lcls.Add("LA8H8ZHYYF")
        lcls.Add("LAFCT8PJHP")
        lcls.Add("LA2APHN62K")
        lcls.Add("LACZCHMF38")
        lcls.Add("LAN234ZFRK")
        lcls.Add("LAH4JXEX4Z")
        lcls.Add("LA3R7X476C")
        lcls.Add("LA9X2EJCZX")
        lcls.Add("LAMKNCHNZH")
        lcls.Add("LATF8MF9JR")
        lcls.Add("LA2K3EMEC8")
        lcls.Add("LA76K9HKJR")
        lcls.Add("LATU89FXJ4")
        lcls.Add("LA2Z3TMTCX")
        lcls.Add("LAANPRM4N8")
        lcls.Add("LAYUM2UNY6")
        lcls.Add("LAJJ92JZ8H")
        lcls.Add("LA6F79RJHC")
        lcls.Add("LAKJZEUZX6")
        lcls.Add("LAY7MMU2YH")
        lcls.Add("LACCF626R2")
        lcls.Add("LAY7YN7MK6")
        lcls.Add("LAAYAEKCZ6")
        lcls.Add("LAERJKFYH3")
        lcls.Add("LAMKNE8EZH")
        lcls.Add("LA2A36NEC8")
        lcls.Add("LAFEU9RUR2")
        lcls.Add("LAY9N3YPAH")
        lcls.Add("LA98A2X3MX")
        lcls.Add("LA324JNUEN")
        lcls.Add("LAFP77PX6N")
        lcls.Add("LA768Y38J3")
        lcls.Add("LA2C673J4N")
        lcls.Add("LAZZPP8EN7")
        lcls.Add("LAE2HU3UTN")
        lcls.Add("LA2ZE49EAK")
        lcls.Add("LAMM339PCY")
        lcls.Add("LA8UZAH9XT")
        lcls.Add("LAJJMA7AYF")
        lcls.Add("LARNFUNHRY")
        lcls.Add("LAJHYCTYU3")
        lcls.Add("LAR2FFNURA")
        lcls.Add("LAMZCPME27")
        lcls.Add("LAYY2PKPAJ")
        lcls.Add("LA9KNPJ2A7")
        lcls.Add("LAXJKZHMX3")
        lcls.Add("LA7F8ZHYXE")
        lcls.Add("LAJFYATNKT")
        lcls.Add("LA6EUKR84N")
        lcls.Add("LAF4FKPJ6A")
        lcls.Add("LA324KPUEN")
        lcls.Add("LANZ24YEPJ")
        lcls.Add("LAZMN3MPZY")
        lcls.Add("LAKUAAU29T")
        lcls.Add("LATEU7P7EA")
        lcls.Add("LA768Z48J3")
        lcls.Add("LAPPFFZ6EY")
        lcls.Add("LAAYCPZPNJ")
        lcls.Add("LA8UZCHAYT")
        lcls.Add("LAKJMA7CYF")
        lcls.Add("LA6HJKFYH3")
        lcls.Add("LACC4UCT3A")
        lcls.Add("LAJXYZUAMF")
        lcls.Add("LAXJKZJMX4")
        lcls.Add("LANM3HZTPZ")
        lcls.Add("LA9KZRYC9U")
        lcls.Add("LAJ78M79JF")
        lcls.Add("LA6EXXEKTC")
        lcls.Add("LAA2F6AFCK")
        lcls.Add("LANY44ARN8")
        lcls.Add("LA9X2CJAYU")
        lcls.Add("LAKKNCHMZF")
        lcls.Add("LANA4HA6EK")
        lcls.Add("LA2ZRR9FN8")
        lcls.Add("LATT88FXJ4")
        lcls.Add("LAZZ3RMRCX")
        lcls.Add("LATRJ9T8FR")
        lcls.Add("LA8KACXNKH")
        lcls.Add("LAUT8M486C")
        lcls.Add("LA7FXX396P")
        lcls.Add("LAK89N79JR")
        lcls.Add("LAX6YM7KK4")
        lcls.Add("LAR4UXEX42")
        lcls.Add("LAZXCR8428")
        lcls.Add("LAXJY27ZKR")
        lcls.Add("LARPU9EJ4C")
        lcls.Add("LA4EFJCU62")
        lcls.Add("LAE34J36EC")
        lcls.Add("LAM8N2J286")
        lcls.Add("LAY8CEK2YH")
        lcls.Add("LA9X2EJCZU")
        lcls.Add("LAXUYNTY8R")
        lcls.Add("LAFTKMHZJ4")
        lcls.Add("LATF8MF9JP")
        lcls.Add("LAEE66NU3M")
        lcls.Add("LAM7N282ZU")
        lcls.Add("LAAMPRM4M8")
        lcls.Add("LAJJ92JZ7H")
        lcls.Add("LAKJZEUZX4")
        lcls.Add("LA7FXY497R")
        lcls.Add("LACCF626RZ")
        lcls.Add("LAY6YN7MK6")
        lcls.Add("LARFXKRXT2")
        lcls.Add("LA6F9A6N7T")
        lcls.Add("LA98NCJNKU")
        lcls.Add("LA66KMT8XF")
        lcls.Add("LA992R9PY8")
        lcls.Add("LAKYNR82ZU")
        lcls.Add("LAYXAP7A8F")
        lcls.Add("LAJT88FMJ4")
        lcls.Add("LAZA36M6C8")
        lcls.Add("LAKJZEXPMU")
        lcls.Add("LAY7MCK2YH")
        lcls.Add("LA9X9CJAY4")
        lcls.Add("LA447MRXHP")
        lcls.Add("LAYKM2JMXU")
        lcls.Add("LAHR89TY7P")
        lcls.Add("LAPCTHPURZ")
        lcls.Add("LA2AFHN62K")
        lcls.Add("LAM9CRYPA8")
        lcls.Add("LAZY2RX2AU")
        lcls.Add("LAU6Y2UAXF")
        lcls.Add("LA2NFUNHRZ")
        lcls.Add("LAZK2CMCA8")
        lcls.Add("LAA8NCKNMU")
        lcls.Add("LAH48MRK74")
        lcls.Add("LA436XRXFZ")
        lcls.Add("LAJUYZUAUF")
        lcls.Add("LARRH8R7EP")
        lcls.Add("LANM3HZ3Z8")
        lcls.Add("LA9KZ27C9U")
        lcls.Add("LAX8MZXN9F")
        lcls.Add("LAFF6UPUFP")
        lcls.Add("LANZ34ZFPK")
        lcls.Add("LA2NP4NR27")
        lcls.Add("LAMXMCXA9U")
        lcls.Add("LA7J9CUCKF")
        lcls.Add("LAJHYCTNKT")
        lcls.Add("LA29PFM42K")
        lcls.Add("LAK8MPXN9F")
        lcls.Add("LA769PUZJT")
        lcls.Add("LA6TU8RU43")
        lcls.Add("LAPZFH26EY")
        lcls.Add("LA3N4FZFNK")
        lcls.Add("LAJ7MAJNKT")
        lcls.Add("LA6EJKR84P")
        lcls.Add("LAF47KRJ63")
        lcls.Add("LANZRUN6P9")
        lcls.Add("LA9XN4XPZ7")
        lcls.Add("LAKKAAU29T")
        lcls.Add("LA3M4FNFE9")
        lcls.Add("LAMK2PY2Z7")
        lcls.Add("LA89NPXAZJ")
        lcls.Add("LAK7APUM86")
        lcls.Add("LAXXZNJN9T")
        lcls.Add("LAHTXYT9TE")
        lcls.Add("LAPMETMFPY")
        lcls.Add("LAAA3TARZ9")
        lcls.Add("LAY8Z3JA96")
        lcls.Add("LA87M3HMJT")
        lcls.Add("LAKU9AHNK6")
        lcls.Add("LAFT7JF8U2")
        lcls.Add("LAXUZNJN9H")
        lcls.Add("LAUHJYFJU2")
        lcls.Add("LAENF7P64M")
        lcls.Add("LA2C46N7C9")
        lcls.Add("LAC9R6MHEM")
        lcls.Add("LAZ8NEK3YH")
        lcls.Add("LA6R8K3KTN")
        lcls.Add("LA9X2EJAYU")
        lcls.Add("LAMKNC8CZH")
        lcls.Add("LAPN4JZ429")
        lcls.Add("LAERTUP7HA")
        lcls.Add("LAUHYMUYX4")
        lcls.Add("LA6FKMT86P")
        lcls.Add("LACZ4HMF3Y")
        lcls.Add("LACNPRM4N8")
        lcls.Add("LA6F79TJHC")
        lcls.Add("LAKJZEXZX6")
        lcls.Add("LAT6JYTK7C")
        lcls.Add("LA447XRXHR")
        lcls.Add("LAP2462HRM")
        lcls.Add("LA3PR6PT38")
        lcls.Add("LA3ARHP63M")
        lcls.Add("LAJHK262MX")
        lcls.Add("LAU6894MXR")
        lcls.Add("LA7UX9UY74")
        lcls.Add("LAMXEEY3AU")
        lcls.Add("LA8UAN6NXR")
        lcls.Add("LAUHZMUZX4")
        lcls.Add("LA7FKMT96P")
        lcls.Add("LAREHX3UFC")
        lcls.Add("LA436X26FZ")
        lcls.Add("LAKXNRK3M8")
        lcls.Add("LAHH88TY7P")
        lcls.Add("LA4P6HRHFC")
        lcls.Add("LAFCTHPURZ")
        lcls.Add("LA23FHN6RA")
        lcls.Add("LAH48MRK73")
        lcls.Add("LA436XPXFZ")
        lcls.Add("LAEPTUP7RA")
        lcls.Add("LAMMC4M39K")
        lcls.Add("LAJHYCUYU4")
        lcls.Add("LAR3FHNURA")
        lcls.Add("LAYY2PKPAK")
        lcls.Add("LA8F8ZHYXF")
        lcls.Add("LAY923K4A7")
        lcls.Add("LAX6KAHZUE")
        lcls.Add("LA326KPUEN")
        lcls.Add("LAZMP4MPZY")
        lcls.Add("LA7FYZHMXE")
        lcls.Add("LATEU7P8EA")
        lcls.Add("LAE3H7EJFN")
        lcls.Add("LAP267CUP9")
        lcls.Add("LA3NT7A6RN")
        lcls.Add("LAJHK9EKXE")
        lcls.Add("LACPHJEXF2")
        lcls.Add("LAPC6JC7FM")
        lcls.Add("LA33TTAHP9")
        lcls.Add("LAN8P3932X")
        lcls.Add("LAZYC38C9J")
        lcls.Add("LAZ9CE9R9X")
        lcls.Add("LAKH9NHAKR")
        lcls.Add("LA77YN7MU6")
        lcls.Add("LAHUKN6YXR")
        lcls.Add("LAZYCR8C9H")
        lcls.Add("LAKU99HNK6")
        lcls.Add("LA6JY97ZKR")
        lcls.Add("LAHFK969U4")
        lcls.Add("LAE36J36EM")
        lcls.Add("LAMXNEYAAU")
        lcls.Add("LAHUKM6NUR")
        lcls.Add("LAUR8M4ZX4")
        lcls.Add("LAMKP69EZ8")
        lcls.Add("LA6EXXFKUC")
        lcls.Add("LA8HNNUA7T")
        lcls.Add("LAA9E4Z4N7")
        lcls.Add("LA44XK4JT3")
        lcls.Add("LA3ZEUAFCK")
        lcls.Add("LA8JYZ6C8T")
        lcls.Add("LAFCT8PKHP")
        lcls.Add("LAJ79NTM86")
        lcls.Add("LAR3UYR8TC")
        lcls.Add("LAPR67CUF2")
        lcls.Add("LAURJZRKU3")
        lcls.Add("LAY923KC97")
        lcls.Add("LAU6JKRZUE")
        lcls.Add("LANZ24YEPK")
        lcls.Add("LAKUKAU99T")
        lcls.Add("LAAMCFYFNJ")
        lcls.Add("LAYU9P72Z7")
        lcls.Add("LAUFX8R8FA")
        lcls.Add("LAE4J8FJHP")
        lcls.Add("LA2AFHN42K")
        lcls.Add("LAUTXMRX7P")
        lcls.Add("LAZK2CKCA7")
        lcls.Add("LA98NCKNMU")
        lcls.Add("LA76K2HKHR")
        lcls.Add("LAJT89FMJ4")
        lcls.Add("LAPPTHCH4C")
        lcls.Add("LAY8AC8PZU")
        lcls.Add("LA6E6XEUTC")
        lcls.Add("LAP3TXCX4Z")
        lcls.Add("LA32FXA74A")
        lcls.Add("LAEN4U3HEZ")
        lcls.Add("LAPNT8CH4A")
        lcls.Add("LA8H22JNYF")
        lcls.Add("LAK7MZHZ74")
        lcls.Add("LAF4J8FKHP")
        lcls.Add("LAR378EXRA")
        lcls.Add("LAZMP483NK")
        lcls.Add("LAA9C48CN7")
        lcls.Add("LAY823YEZJ")
        lcls.Add("LAH6YA6Z8F")
        lcls.Add("LART78EUH3")
        lcls.Add("LA4PU8C6RN")
        lcls.Add("LAPNRFAF3K")
        lcls.Add("LA2AEFATAY")
        lcls.Add("LAC93F94CJ")
        lcls.Add("LA2ZEUAEAK")
        lcls.Add("LACM349FCY")
        lcls.Add("LAZAP3ZRCJ")
        lcls.Add("LAY924K4A7")
        lcls.Add("LAECT7NJFN")
        lcls.Add("LAR2F7CURA")
        lcls.Add("LA3P47C6RY")
        lcls.Add("LAYX2FKP9J")
        lcls.Add("LAH67K47FE")
        lcls.Add("LAT3JJ48H2")
        lcls.Add("LA6R7J3JRN")
        lcls.Add("LA2N4T2639")
        lcls.Add("LAAMRTZFAX")
        lcls.Add("LATEJY3XHC")
        lcls.Add("LAJ4KY6YXR")
        lcls.Add("LA43H7EHFN")
        lcls.Add("LAYJN372MH")
        lcls.Add("LA98A2X2M6")
        lcls.Add("LAU6896M6R")
        lcls.Add("LA74X94Y7C")
        lcls.Add("LAMY23YENJ")
        lcls.Add("LAJXMP7PYT")
        lcls.Add("LA6TU8TX63")
        lcls.Add("LAYM3RY3Z8")
        lcls.Add("LATRUKEK6N")
        lcls.Add("LAEPRTN6P9")
        lcls.Add("LAKJAPHAKT")
        lcls.Add("LAT6UYF763")
        lcls.Add("LA63HYEJFN")
        lcls.Add("LAFR67CKF2")
        lcls.Add("LA7JYA7ZKR")
        lcls.Add("LATRUKEK6E")
        lcls.Add("LAPCETCFPY")
        lcls.Add("LA3A3TARP9")
        lcls.Add("LAMZPT9T2X")
        lcls.Add("LANMP69E29")
        lcls.Add("LA8JMNJ296")
        lcls.Add("LAK89N8AKH")
        lcls.Add("LACZFT9T2X")
        lcls.Add("LAZM4RZ428")
        lcls.Add("LAKU227NK6")
        lcls.Add("LAXJM27ZKH")
        lcls.Add("LA879269K4")
        lcls.Add("LAP2TXP7RC")
        lcls.Add("LAKHYMUZX4")
        lcls.Add("LAREHX2UFC")
        lcls.Add("LAJUYZUAXF")
        lcls.Add("LAR4HXRJ6A")
        lcls.Add("LA436UPUFP")
        lcls.Add("LACMC4M32K")
        lcls.Add("LANM3FYTPY")
        lcls.Add("LAAZCFME27")
        lcls.Add("LAJUYZT9KF")
        lcls.Add("LARCFUCFPN")
        lcls.Add("LAN9P3K397")
        lcls.Add("LAU69AHZUE")
        lcls.Add("LA4RJYRKU3")
        lcls.Add("LAFF77PX6N")
        lcls.Add("LACARFNRNY")
        lcls.Add("LAZZEFM3P9")
        lcls.Add("LA7TYAF8UR")
        lcls.Add("LA4EHJEXE2")
        lcls.Add("LAFC6JC7FM")
        lcls.Add("LA32TJ3HP2")
        lcls.Add("LAHUKM6YUR")
        lcls.Add("LAFP66AJEZ")
        lcls.Add("LA2ET62UFM")
        lcls.Add("LAKXY2UAMH")
        lcls.Add("LAXJK2JMX4")
        lcls.Add("LA4F68R8FC")
        lcls.Add("LAH4HMRJ6A")
        lcls.Add("LA436KPXFP")
        lcls.Add("LAEPTUP7FA")
        lcls.Add("LAYJ2CUCKF")
        lcls.Add("LAE4J8EJFP")
        lcls.Add("LAR278EURA")
        lcls.Add("LA4PU7C6RN")
        lcls.Add("LANNRFKP3K")
        lcls.Add("LAXJAPJCMT")
        lcls.Add("LAAA44MR2J")
        lcls.Add("LAN9R3A42Y")
        lcls.Add("LAUUMAX9JT")
        lcls.Add("LAU8MZXN9F")
        lcls.Add("LAT4683JUP")
        lcls.Add("LA74KZFA8F")
        lcls.Add("LA9YZEY298")
        lcls.Add("LAMXCCX3AU")
        lcls.Add("LAZK2CXCKF")
        lcls.Add("LAJ8NCKNMU")
        lcls.Add("LACZ4HMF3Z")
        lcls.Add("LAPNRFMR3K")
        lcls.Add("LA9MEFATAY")
        lcls.Add("LAUEX8F873")
        lcls.Add("LA336UPUFZ")
        lcls.Add("LAEPTUN6PA")
        lcls.Add("LARNFUNFRY")
        lcls.Add("LA87ZP8NX7")
        lcls.Add("LAJXMN7ZYT")
        lcls.Add("LA64JYEJFN")
        lcls.Add("LAHR77CKH3")
        lcls.Add("LA3FU74XHN")
        lcls.Add("LAJHKA7AX6")
        lcls.Add("LAX78A6MYR")
        lcls.Add("LAZYCT9439")
        lcls.Add("LA7HXNU97R")
        lcls.Add("LAJ6JNTM8E")
        lcls.Add("LA647MRYHR")
        lcls.Add("LA3PR6PT3Z")
        lcls.Add("LAJT99TZ7R")
        lcls.Add("LAUFY9R9HC")
        lcls.Add("LAF6K8FKHP")
        lcls.Add("LAT388EXTC")
        lcls.Add("LA7H9C7N8U")
        lcls.Add("LAJ6YC6Z8F")
        lcls.Add("LAF3HU4UTP")
        lcls.Add("LAXU9Z798F")
        lcls.Add("LAHJYZ6K8T")
        lcls.Add("LAUFKZ4XHE")
        lcls.Add("LAFEH738TA")
        lcls.Add("LAR3673J3N")
        lcls.Add("LA2ZEUAECK")
        lcls.Add("LACN349FCY")
        lcls.Add("LAZAP4ZRCJ")
        lcls.Add("LA99C3Y3NY")
        lcls.Add("LAC23FZ3CJ")
        lcls.Add("LANYPFZECX")
        lcls.Add("LA9MCEYFMJ")
        lcls.Add("LAMJ2EXRNX")
        lcls.Add("LAU4J9FYTC")
        lcls.Add("LAYKN3KNYX")
        lcls.Add("LATEJY3XHE")
        lcls.Add("LAJ6KY6YXR")
        lcls.Add("LAYJN372MJ")
        lcls.Add("LA98A3X3M6")
        lcls.Add("LAKXZ2XCXH")
        lcls.Add("LAEPFJ2TRM")
        lcls.Add("LAUT8N486C")
        lcls.Add("LAXU9P72Y7")
        lcls.Add("LA8HYNXA8T")
        lcls.Add("LAK7KNUM8E")
        lcls.Add("LA2P6U364A")
        lcls.Add("LAHFJ848UC")
        lcls.Add("LAYXAR7A8F")
        lcls.Add("LA2CR42TEK")
        lcls.Add("LAX6XM6KJ4")
        lcls.Add("LAFTJM4MUP")
        lcls.Add("LAYXAP73Z7")
        lcls.Add("LA8JZPXC8T")
        lcls.Add("LAK8KPUN9F")
        lcls.Add("LAC23H24CA")
        lcls.Add("LA7T8K4KTP")
        lcls.Add("LA4EJKR84N")
        lcls.Add("LAF37KPJ63")
        lcls.Add("LAYXZNTZ9T")
        lcls.Add("LAR4XYT9TE")
        lcls.Add("LAUH9NHAKR")
        lcls.Add("LAFF77PX4N")
        lcls.Add("LARCU7E762")
        lcls.Add("LAKK228NAX")
        lcls.Add("LAHHK969XC")
        lcls.Add("LAZ8NNU3ZJ")
        lcls.Add("LAJYANKCZ6")
        lcls.Add("LAXUYNJN8H")
        lcls.Add("LAHTXYR8JE")
        lcls.Add("LATFHYFJT2")
        lcls.Add("LAR2RH2FFZ")
        lcls.Add("LACNEH2HPK")
        lcls.Add("LAXHX26ZKR")
        lcls.Add("LAMKN48CZ8")
        lcls.Add("LA9YZCY297")
        lcls.Add("LAMUCCX39U")
        lcls.Add("LA76K9FKHP")
        lcls.Add("LAUTYMHM7P")
        lcls.Add("LA7HKMFYH4")
        lcls.Add("LACC6UCT3A")
        lcls.Add("LAP3RUC43Z")
        lcls.Add("LAHT88EMH3")
        lcls.Add("LA4HU84YJP")
        lcls.Add("LAJ78M79JH")
        lcls.Add("LA9XANYNMH")
        lcls.Add("LAHEUJRUT2")
        lcls.Add("LA98A3Y3M6")
        lcls.Add("LAMYZ2XCYH")
        lcls.Add("LAUT8N686E")
        lcls.Add("LA3ET73UFM")
        lcls.Add("LA2P6U363A")
        lcls.Add("LA99C37AN7")
        lcls.Add("LAM93F93CJ")
        lcls.Add("LAYYPP8EM7")
        lcls.Add("LA9XCPYPMJ")
        lcls.Add("LAMJ2NX2Y6")
        lcls.Add("LA44JJP7TC")
        lcls.Add("LA2Z4TNTCX")
        lcls.Add("LACNPTM4N9")
        lcls.Add("LANKCRKENX")
        lcls.Add("LA2A36MEC8")
        lcls.Add("LAA9P6MPNX")
        lcls.Add("LA9M2E93NU")
        lcls.Add("LAHFJ849U4")
        lcls.Add("LAT4784KUP")
        lcls.Add("LA6TU8TX6A")
        lcls.Add("LAHPH8R76P")
        lcls.Add("LA7J9AUCKF")
        lcls.Add("LAU6JAHZUE")
        lcls.Add("LA7U7AF9X3")
        lcls.Add("LANMP7AF29")
        lcls.Add("LAK89P8AKJ")
        lcls.Add("LAJ6KYFY63")
        lcls.Add("LA6T8Y687E")
        lcls.Add("LAKX238NK6")
        lcls.Add("LAHHK9EKXE")
        lcls.Add("LA8UANXNMH")
        lcls.Add("LAKJZNUZX4")
        lcls.Add("LA77MMU9YH")
        lcls.Add("LAH69MTK74")
        lcls.Add("LAZY2RMRAU")
        lcls.Add("LAXTKZTMX4")
        lcls.Add("LAHH8ZHY7F")
        lcls.Add("LAU6XZF873")
        lcls.Add("LA3ZEUAECK")
        lcls.Add("LAA9C3Y4NY")
        lcls.Add("LAC23F24CJ")
        lcls.Add("LAXU9N62Y6")
        lcls.Add("LA8HYNUA8T")
        lcls.Add("LAE3FJPH49")
        lcls.Add("LA2Z4JNTEM")
        lcls.Add("LAPCETAENM")
        lcls.Add("LAM9PEMPNX")
        lcls.Add("LAJ69NTM86")
        lcls.Add("LA9XANXNMH")
        lcls.Add("LA34HJP6TC")
        lcls.Add("LAAMPRM4N8")
        lcls.Add("LA8KAEXNMH")
        lcls.Add("LARCRU2TEK")
        lcls.Add("LA7U9Z7A8F")
        lcls.Add("LAHTYZ6MH3")
        lcls.Add("LAUHKZ4YJF")
        lcls.Add("LA7T8KUKJE")
        lcls.Add("LAHFXKTXU3")
        lcls.Add("LA668YTYJ3")
        lcls.Add("LAHTXYR8TE")
        lcls.Add("LAKH9NH9KR")
        lcls.Add("LARRUJEJ6C")
        lcls.Add("LAPCETAEPX")
        lcls.Add("LANZC6ATN8")
        lcls.Add("LA2M2694PX")
        lcls.Add("LAHFJ269U4")
        lcls.Add("LAU6794KXP")
        lcls.Add("LACZER9RZU")
        lcls.Add("LATHYMTYU3")
        lcls.Add("LA6EKKT86P")
        lcls.Add("LA336UZ4FY")
        lcls.Add("LANZTUN6PA")
        lcls.Add("LAXJAPHAMT")
        lcls.Add("LA77ZZHMXE")
        lcls.Add("LAJ6MY7ZXT")
        lcls.Add("LAKM238PAX")
        lcls.Add("LA98A2X3M6")
        lcls.Add("LA74JZFA8F")
        lcls.Add("LAHT7Z6MH3")
        lcls.Add("LA3CEFAT4Y")
        lcls.Add("LAH67K68HE")
        lcls.Add("LA9ZE49EAK")
        lcls.Add("LAMX349PM7")
        lcls.Add("LA8T9MUMKF")
        lcls.Add("LAECTHPTPZ")
        lcls.Add("LARR77EUH3")
        lcls.Add("LARNFUMFRY")
        lcls.Add("LAAA4UCR29")
        lcls.Add("LAN2PTA42Y")
        lcls.Add("LA2YCT9EAJ")
        lcls.Add("LAECF737R2")
        lcls.Add("LAR3472HTM")
        lcls.Add("LAYJY37ZKR")
        lcls.Add("LAJHK26AX6")
        lcls.Add("LAU6896MXR")
        lcls.Add("LATFHXFJTP")
        lcls.Add("LA4CXXEKTC")
        lcls.Add("LAA2F4AFCK")
        lcls.Add("LAT378EXRA")
        lcls.Add("LAAMEHATCY")
        lcls.Add("LAH68MTK74")
        lcls.Add("LA2YP6YR28")
        lcls.Add("LAKHYCUYX4")
        lcls.Add("LA2APRY42K")
        lcls.Add("LAMZCRME27")
        lcls.Add("LAXJKZJMX3")
        lcls.Add("LAU4UK4JH3")
        lcls.Add("LAERHK3KTN")
        lcls.Add("LARP6J2XT2")
        lcls.Add("LA7HYNUA7R")
        lcls.Add("LAJ7JNTM8E")
        lcls.Add("LA647NTYHR")
        lcls.Add("LAHTUYR8JC")
        lcls.Add("LAE34H36EC")
        lcls.Add("LACYER8RZU")
        lcls.Add("LA6RX9E8UP")
        lcls.Add("LAFRKMFZH4")
        lcls.Add("LA64XXEKTC")
        lcls.Add("LAF3JX4XUP")
        lcls.Add("LANM3PY3Z7")
        lcls.Add("LA882R9PY7")
        lcls.Add("LAKYNP82YU")
        lcls.Add("LAFRTXP7HA")
        lcls.Add("LAUR7M4ZX4")
        lcls.Add("LAUFJYFJTR")
        lcls.Add("LA29RTAFP8")
        lcls.Add("LA6TX9F8UR")
        lcls.Add("LAJJ99UZ8R")
        lcls.Add("LA2M3EMEC8")
        lcls.Add("LAA9PEMPNX")
        lcls.Add("LANN46AREZ")
        lcls.Add("LAXHM26YJF")
        lcls.Add("LA9M2C93NU")
        lcls.Add("LATFHXEHTZ")
        lcls.Add("LA4C6XEUTA")
        lcls.Add("LAANEFZHNK")
        lcls.Add("LAAZE4AECK")
        lcls.Add("LAMY349PM7")
        lcls.Add("LAZKP483NJ")
        lcls.Add("LA6H9A7N8T")
        lcls.Add("LA3N4FNFE9")
        lcls.Add("LA87MAHMJR")
        lcls.Add("LAUU99HYK6")
        lcls.Add("LA7TY9F8UR")
        lcls.Add("LAHFK969XC")
        lcls.Add("LAP246ZF2M")
        lcls.Add("LARPHXNHRZ")
        lcls.Add("LAZA24MEA8")
        lcls.Add("LA64JZFJHP")
        lcls.Add("LAHRH8R76P")
        lcls.Add("LAP2RUAU3Y")
        lcls.Add("LA8U8CH9X3")
        lcls.Add("LAUTXAFK7F")
        lcls.Add("LAM9AP8AMJ")
        lcls.Add("LAY7PP8CM6")
        lcls.Add("LA9XCN7PXT")
        lcls.Add("LAH6K9HMJR")
        lcls.Add("LAX7Z3XCYJ")
        lcls.Add("LAKJZNXZY6")
        lcls.Add("LA78MNU9YH")
        lcls.Add("LAJ69NTK74")
        lcls.Add("LARPTHCH4M")
        lcls.Add("LA88A2X2MX")
        lcls.Add("LA3PR6NR38")
        lcls.Add("LA4C4UCTTA")
        lcls.Add("LAKYNP8PYU")
        lcls.Add("LAYU9P73Z7")
        lcls.Add("LA8JYPXC8T")
        lcls.Add("LAA9CTY4NY")
        lcls.Add("LA2C673J3N")
        lcls.Add("LAC2T72U49")
        lcls.Add("LAFE77PX4N")
        lcls.Add("LAXHZ9JA86")
        lcls.Add("LAUU89FYJ4")
        lcls.Add("LA6TX9E8UR")
        lcls.Add("LAP236ZF2K")
        lcls.Add("LAHUJM6XUR")
        lcls.Add("LAUR7M476C")
        lcls.Add("LA29PRY42K")
        lcls.Add("LA779ZUZKU")
        lcls.Add("LAREFUEHRY")
        lcls.Add("LAT3UK4JH2")
        lcls.Add("LAERHJ3JRN")
        lcls.Add("LAXT8N6ZY6")
        lcls.Add("LAYKM2KNYX")
        lcls.Add("LAF6K9HKHR")
        lcls.Add("LAUUYMRX8P")
        lcls.Add("LA3PHXPHTZ")
        lcls.Add("LA44XXEJTA")
        lcls.Add("LAAYERZRNK")
        lcls.Add("LANK3PY3Z7")
        lcls.Add("LA99NPXCZJ")
        lcls.Add("LA324UNUEY")
        lcls.Add("LACNRTN6P9")
        lcls.Add("LAJUKN6YXR")
        lcls.Add("LAUT8N486E")
        lcls.Add("LAF46J36FM")
        lcls.Add("LAR2TJ3FFZ")
        lcls.Add("LAX7KCJ2XF")
        lcls.Add("LA879Z49K4")
        lcls.Add("LA6TKZTMX3")
        lcls.Add("LAYJ2CKCA7")
        lcls.Add("LAXTKZRKU3")
        lcls.Add("LAFF8YFX6E")
        lcls.Add("LAT3TJ3HH2")
        lcls.Add("LAJUKN6NXR")
        lcls.Add("LAKJZEUPMU")
        lcls.Add("LAJ6JMTK7C")
        lcls.Add("LAPPT8CH4A")
        lcls.Add("LANACR9CNK")
        lcls.Add("LAZ8RR9EN7")
        lcls.Add("LATFXKTXU3")
        lcls.Add("LA4EJKR74N")
        lcls.Add("LANMPFKP2J")
        lcls.Add("LA9KCE9RAX")
        lcls.Add("LATEU7E762")
        lcls.Add("LA324TNTEY")
        lcls.Add("LA4EHJCUE2")
        lcls.Add("LAA82E83AH")
        lcls.Add("LAYXNEYCKX")
        lcls.Add("LAFCT8PURZ")
        lcls.Add("LAR3FHNXRA")
        lcls.Add("LAZY2RMRAK")
        lcls.Add("LAY89A7NZT")
        lcls.Add("LAJ79NUM86")
        lcls.Add("LAE2FT3TRM")
        lcls.Add("LA2NR6NR28")
        lcls.Add("LA9J33KRZH")
        lcls.Add("LAU499FYUE")
        lcls.Add("LAPPH7P6EN")
        lcls.Add("LA3E47PFEA")
        lcls.Add("LA2YCT9CAJ")
        lcls.Add("LAAM238EAX")
        lcls.Add("LAU7896MXR")
        lcls.Add("LAUT8M4ZX4")
        lcls.Add("LA7FXMT97R")
        lcls.Add("LAZZ3HMRCK")
        lcls.Add("LAYKM2JMYU")
        lcls.Add("LA4CUUCJTA")
        lcls.Add("LAF3HUCU3Y")
        lcls.Add("LA4RJYRKU2")
        lcls.Add("LA9YZCY29F")
        lcls.Add("LANM3HYTPY")
        lcls.Add("LAPCFUZTEA")
        lcls.Add("LA3N4FPFE9")
        lcls.Add("LACARFNRPY")
        lcls.Add("LA224TNTEY")
        lcls.Add("LACNRTM4N9")
        lcls.Add("LAYXNEYCKU")
        lcls.Add("LA8KACXNMH")
        lcls.Add("LA8U8CH9Y3")
        lcls.Add("LANNR7AF39")
        lcls.Add("LA7HKMFZH4")
        lcls.Add("LAJF8MF9JP")
        lcls.Add("LAZZRF2ENY")
        lcls.Add("LAP3RUCU3Z")
        lcls.Add("LA3ZEUA64A")
        lcls.Add("LA4ETKR74N")
        lcls.Add("LA668NTYJT")
        lcls.Add("LA3ATTAHP9")
        lcls.Add("LAZN4RZ428")
        lcls.Add("LAXJN27ZKH")
        lcls.Add("LAZ936ZF2K")
        lcls.Add("LAMMCCX3AU")
        lcls.Add("LAK6MZ7ZYT")
        lcls.Add("LAXU9Z797F")
        lcls.Add("LAHHYZ6K8T")
        lcls.Add("LA98C3Y3N6")
        lcls.Add("LAMY23XCYJ")
        lcls.Add("LAYXN3UNY6")
        lcls.Add("LAR4UXE742")
        lcls.Add("LA42FXCHEM")
        lcls.Add("LA6HX96YJP")
        lcls.Add("LA8J9CUCKF")
        lcls.Add("LAJHYCUNKU")
        lcls.Add("LA436KPUFP")
        lcls.Add("LAXJKZHKXT")
        lcls.Add("LAY7NP8CM6")
        lcls.Add("LA6R8J3KTN")
        lcls.Add("LAF4XA4Y7E")
        lcls.Add("LAAY3FKE2Y")
        lcls.Add("LAECF627R9")
        lcls.Add("LAKXZ2XCYH")
        lcls.Add("LAFEU9PUR2")
        lcls.Add("LAHX9MJAY4")
        lcls.Add("LAUTYMHM7F")
        lcls.Add("LAE34H24CK")
        lcls.Add("LAPAPUZRCJ")
        lcls.Add("LA324JNTEN")
        lcls.Add("LACNRTM6E9")
        lcls.Add("LAY6NN7CK6")
        lcls.Add("LAZK3CXEMH")
        lcls.Add("LACNFJCUE2")
        lcls.Add("LAE3U83X6C")
        lcls.Add("LACZER2RPK")
        lcls.Add("LANM3HY3Z8")
        lcls.Add("LA29PPY42K")
        lcls.Add("LATTXKFK7E")
        lcls.Add("LAH67K47HN")
        lcls.Add("LAT3UK4HH2")
        lcls.Add("LAJXKN7NXT")
        lcls.Add("LAKJZEXPNX")
        lcls.Add("LAY8MEK2YH")
        lcls.Add("LAXHXZ6YJP")
        lcls.Add("LAHFJZ48U4")
        lcls.Add("LAT4783KUP")
        lcls.Add("LA2NP4MP2Y")
        lcls.Add("LAAK34MR2J")
        lcls.Add("LA9XAN7NXT")
        lcls.Add("LAXJZNXZY6")
        lcls.Add("LAU6Z2UCXH")
        lcls.Add("LA7UM2UNY4")
        lcls.Add("LA8822JPYH")
        lcls.Add("LATR7U374A")
        lcls.Add("LAEEUU2H4N")
        lcls.Add("LAK7APUN97")
        lcls.Add("LAYXZPJP9T")
        lcls.Add("LAKH9NHAKT")
        lcls.Add("LAPN4J2429")
        lcls.Add("LA3ARTZ63M")
        lcls.Add("LAREFXEHRZ")
        lcls.Add("LAREFUEHRP")
        lcls.Add("LA4CUUCJRA")
        lcls.Add("LA9ZE4AEAK")
        lcls.Add("LA8HNPXA8T")
        lcls.Add("LAR3XYR8TE")
        lcls.Add("LA4RJYPJU2")
        lcls.Add("LA6R8JTKHE")
        lcls.Add("LA86K9HKJR")
        lcls.Add("LATPHYPJT2")
        lcls.Add("LA647YTYHR")
        lcls.Add("LAYHZATAJE")
        lcls.Add("LAC3H7EHFN")
        lcls.Add("LAFRXY4JF2")
        lcls.Add("LATEJX3UFC")
        lcls.Add("LAZY3RX2AU")
        lcls.Add("LAKXNRK3M7")
        lcls.Add("LA44UUEJTA")
        lcls.Add("LA88NPXAZJ")
        lcls.Add("LA8JMNHZJ6")
        lcls.Add("LA33TJ3HP2")
        lcls.Add("LAZYCT8C9H")
        lcls.Add("LAM9AP8CMJ")
        lcls.Add("LAJTAAU28R")
        lcls.Add("LAXHZ9TAJE")
        lcls.Add("LAK8APXN97")
        lcls.Add("LAA9C4Z4NY")
        lcls.Add("LA7J8AUAJE")
        lcls.Add("LAMK2FYRNY")
        lcls.Add("LAXXZEJN9H")
        lcls.Add("LARCHX2UFA")
        lcls.Add("LAYY2PKPAU")
        lcls.Add("LAXTKZTKX3")
        lcls.Add("LA77ZP8MX6")
        lcls.Add("LAERHJ3URN")
        lcls.Add("LA3CRTZ73M")
        lcls.Add("LAN2ETNH49")
        lcls.Add("LAXUYMHM8H")
        lcls.Add("LA7HKMFZ84")
        lcls.Add("LAA9EUZ4NY")
        lcls.Add("LA8KCE9RAX")
        lcls.Add("LA32TTAHP9")
        lcls.Add("LAPN4RZ428")
        lcls.Add("LAMJAPJCMU")
        lcls.Add("LAKJMC7CY7")
        lcls.Add("LAX79A7NYT")
        lcls.Add("LAZMN3MPZ6")
        lcls.Add("LA9YAEJCZ6")
        lcls.Add("LA8XA28A9H")
        lcls.Add("LA2MR693NK")
        lcls.Add("LAAAE48EP8")
        lcls.Add("LAJUNPJ3K7")
        lcls.Add("LA87ZZHNXF")
        lcls.Add("LAXXAAHZK6")
        lcls.Add("LA7UYAH9XT")
        lcls.Add("LAHTUYR8TC")
        lcls.Add("LA98A2X2MX")
        lcls.Add("LAZYCT8428")
        lcls.Add("LA8X9CJAY4")
        lcls.Add("LAUTYCHM8F")
        lcls.Add("LAM9CRXPA8")
        lcls.Add("LAPNRHMR3K")
        lcls.Add("LA7H9A7N8T")
        lcls.Add("LAF2HU3UTN")
        lcls.Add("LAMK2PX2Y6")
        lcls.Add("LA88NNXAZJ")
        lcls.Add("LA9Y3EKCZX")
        lcls.Add("LAHFK969UC")
        lcls.Add("LAKXY2UAXF")
        lcls.Add("LAZ924KCA7")
        lcls.Add("LA98N4KNKU")
        lcls.Add("LA8HYZ6A8T")
        lcls.Add("LAU7KYUM8E")
        lcls.Add("LACNPTM4E9")
        lcls.Add("LANACTAENX")
        lcls.Add("LA3NR6NR28")
        lcls.Add("LAF46J36EC")
        lcls.Add("LAPNRFKR3K")
        lcls.Add("LA9KEFATAY")
        lcls.Add("LATTKK48H2")
        lcls.Add("LAYKP382MJ")
        lcls.Add("LATRHYPJT2")
        lcls.Add("LAR4TXE64Z")
        lcls.Add("LAYXAR8A8H")
        lcls.Add("LA9JZ27C9U")
        lcls.Add("LAHU8KH9X3")
        lcls.Add("LAAKC4M32J")
        lcls.Add("LAT6UYFY63")
        lcls.Add("LA63HYE87E")
        lcls.Add("LAE2EJNH49")
        lcls.Add("LA2Z3HMTCM")
        lcls.Add("LA3CFHAU4Z")
        lcls.Add("LAJ78M68JF")
        lcls.Add("LAKUACX29T")
        lcls.Add("LA29EFM4ZJ")
        lcls.Add("LAJUMPJ2K6")
        lcls.Add("LAUH9NHAKT")
        lcls.Add("LA447XRXH2")
        lcls.Add("LAFRUXP7RC")
        lcls.Add("LAMKARJCMU")
        lcls.Add("LA88ZP8NY7")
        lcls.Add("LAX89A7NZT")
        lcls.Add("LAFFJ8CJUC")
        lcls.Add("LA32F6CFCM")
        lcls.Add("LAEEUX3H6P")
        lcls.Add("LAZZRH2ENY")
        lcls.Add("LAPNTHCH3A")
        lcls.Add("LATP6K3XU3")
        lcls.Add("LAK7KPUM8E")
        lcls.Add("LAHTXYT9JE")
        lcls.Add("LAM8P3J396")
        lcls.Add("LA8YC38C9H")
        lcls.Add("LAFPUX3JE2")
        lcls.Add("LAP2TXP7RA")
        lcls.Add("LANMCTKENX")
        lcls.Add("LAMZNR92ZU")
        lcls.Add("LATR7M474C")
        lcls.Add("LA6EUX386P")
        lcls.Add("LAM9AP8AMT")
        lcls.Add("LAY7ZP8NM6")
        lcls.Add("LAPM3HZ428")
        lcls.Add("LATFHXEHRZ")
        lcls.Add("LAHT7Z6KH3")
        lcls.Add("LA668NTYJR")
        lcls.Add("LAJJMAFMYF")
        lcls.Add("LAH6YA6Z8E")
        lcls.Add("LANNEFZ4CX")
        lcls.Add("LAC9PEMRNX")
        lcls.Add("LARPTJEJ4M")
        lcls.Add("LAX8Y2J984")
        lcls.Add("LAKKNC8CZ7")
        lcls.Add("LAXJKZHKX3")
        lcls.Add("LAY9Z3K397")
        lcls.Add("LA7T7AF9X3")
        lcls.Add("LAECFX37R2")
        lcls.Add("LAP3462HRM")
        lcls.Add("LA8H22JPYH")
        lcls.Add("LAAYCP8PYU")
        lcls.Add("LAYK2PY3Z7")
        lcls.Add("LA7T8KUKJF")
        lcls.Add("LAMZPT932X")
        lcls.Add("LAZ9AE8P2X")
        lcls.Add("LAHRH8R77P")
        lcls.Add("LAU7XZHZ73")
        lcls.Add("LA2ZEUA639")
        lcls.Add("LACM3T2FCY")
        lcls.Add("LAXUZEJN9H")
        lcls.Add("LA6EXYFKUC")
        lcls.Add("LAYM3RZ328")
        lcls.Add("LAUTXKPX7P")
        lcls.Add("LAEPJKEYF3")
        lcls.Add("LAH6YA6Y8E")
        lcls.Add("LAYYPP8CM6")
        lcls.Add("LAMJZNX2Y6")
        lcls.Add("LA3EFHCUEZ")
        lcls.Add("LA97ZC729F")
        lcls.Add("LAXUMCXAJU")
        lcls.Add("LAY923KCA7")
        lcls.Add("LAXU9N697E")
        lcls.Add("LA8HYY4A7R")
        lcls.Add("LA2Z3TMTCM")
        lcls.Add("LA3CFHCU4Z")
        lcls.Add("LAFEJZ48T3")
        lcls.Add("LA4RT8RU43")
        lcls.Add("LAPMETMFPX")
        lcls.Add("LAEP66AJEZ")
        lcls.Add("LA8XYAUY86")
        lcls.Add("LA3NT7A6RM")
        lcls.Add("LAT4UYEY62")
        lcls.Add("LA8JKNHZJ4")
        lcls.Add("LA2A36M6C8")
        lcls.Add("LAA9P6MFCK")
        lcls.Add("LAEN4U2HEZ")
        lcls.Add("LA768PUZJT")
        lcls.Add("LA4RT7RU43")
        lcls.Add("LAHTMNH2J6")
        lcls.Add("LA76YYFMUE")
        lcls.Add("LA4P7JRJHC")
        lcls.Add("LA74J8FKHP")
        lcls.Add("LA6E6XEUUC")
        lcls.Add("LAPAT6M6C8")
        lcls.Add("LAYJN37ZKH")
        lcls.Add("LAZYCT8C9J")
        lcls.Add("LAFP66CJF2")
        lcls.Add("LAR4UXEY42")
        lcls.Add("LAJTAAU28T")
        lcls.Add("LACMTTZFCY")
        lcls.Add("LAKYZ2XCYH")
        lcls.Add("LAZA36MEC8")
        lcls.Add("LA32FUAFCK")
        lcls.Add("LAEN449HCY")
        lcls.Add("LAKZCPME27")
        lcls.Add("LA9KMPJ2A6")
        lcls.Add("LANZPT9T2X")
        lcls.Add("LAUUYCHM8F")
        lcls.Add("LA8HZZJNYF")
        lcls.Add("LAEEH737TA")
        lcls.Add("LAFC6JA6EM")
        lcls.Add("LA22TH3FPZ")
        lcls.Add("LA8J9CUMKF")
        lcls.Add("LANMEEY4AX")
        lcls.Add("LAYXAZ7A8F")
        lcls.Add("LAJJZZ6M8U")
        lcls.Add("LAZACE9RAX")
        lcls.Add("LAT4UYE762")
        lcls.Add("LAAK228EAX")
        lcls.Add("LAM2ERNF38")
        lcls.Add("LAU4XM6KJ3")
        lcls.Add("LAFTJK4KTP")
        lcls.Add("LA7T8K4KTN")
        lcls.Add("LARFXKTXU3")
        lcls.Add("LA324TY4EY")
        lcls.Add("LA4RJYRJU2")
        lcls.Add("LA66YYFKUC")
        lcls.Add("LA4P7HRJFC")
        lcls.Add("LA64JZFJFP")
        lcls.Add("LAN3FTPH49")
        lcls.Add("LAYKM3KNY6")
        lcls.Add("LA42FXC76C")
        lcls.Add("LAEP4X3HEZ")
        lcls.Add("LAFFJZ48U4")
        lcls.Add("LA3AUUCJRA")
        lcls.Add("LA647X37H2")
        lcls.Add("LA22RR9FN8")
        lcls.Add("LAAMPRK4M8")
        lcls.Add("LATPHXPHTZ")
        lcls.Add("LA44XK6JT3")
        lcls.Add("LA3E47PHEA")
        lcls.Add("LA63HYEHFN")
        lcls.Add("LATRUJEK6E")
        lcls.Add("LAPAPTZRCJ")
        lcls.Add("LAA9CTY3NY")
        lcls.Add("LAXUMCXAJT")
        lcls.Add("LATR7K374A")
        lcls.Add("LAR2FFMURA")
        lcls.Add("LA3FT73XHN")
        lcls.Add("LA647MRXHR")
        lcls.Add("LAYX2FKPAJ")
        lcls.Add("LAH67K47HE")
        lcls.Add("LAJT99TZ8R")
        lcls.Add("LARAT6M6C8")
        lcls.Add("LAUUYMRY8R")
        lcls.Add("LAJJZZ7M9U")
        lcls.Add("LA4F78R8FC")
        lcls.Add("LARR67CUF2")
        lcls.Add("LA98C3Y3M6")
        lcls.Add("LACNPTM4N8")
        lcls.Add("LA7J9AUCJF")
        lcls.Add("LA97M3JCAJ")
        lcls.Add("LATFTY3XHN")
        lcls.Add("LAECFY37R2")
        lcls.Add("LAFTUXR8HC")
        lcls.Add("LANACRAENK")
        lcls.Add("LAPZHH26EY")
        lcls.Add("LAN9P3K497")
        lcls.Add("LA9YC39EAJ")
        lcls.Add("LAJ69MTK74")
        lcls.Add("LAAMFHATCZ")
        lcls.Add("LAE3U82U6A")
        lcls.Add("LA87MAJMKT")
        lcls.Add("LAFHXY4J7R")
        lcls.Add("LA647XRXH2")
        lcls.Add("LAYUM2UMY4")
        lcls.Add("LA882P9NY7")
        lcls.Add("LA7J8AUMJF")
        lcls.Add("LA97M3JMKT")
        lcls.Add("LAAN3FA4PX")
        lcls.Add("LAK89N8AKR")
        lcls.Add("LA3ARHN63M")
        lcls.Add("LA8X8CHAY4")
        lcls.Add("LAKJM48CY7")
        lcls.Add("LAHUXYT9JE")
        lcls.Add("LAC3H7CHEM")
        lcls.Add("LA4E794K6P")
        lcls.Add("LAM8CRXPA7")
        lcls.Add("LAZY2PKPAU")
        lcls.Add("LA2AEF9RAY")
        lcls.Add("LAUTKAU9HT")
        lcls.Add("LAX8Z2JA96")
        lcls.Add("LA42FXCFEM")
        lcls.Add("LA2CR62TEK")
        lcls.Add("LAZY2PKRAK")
        lcls.Add("LA2AEF9T3Y")
        lcls.Add("LA8XYAUY8E")
        lcls.Add("LA9J92JZZH")
        lcls.Add("LAHUJM6MUR")
        lcls.Add("LA6FUMT86P")
        lcls.Add("LA779PUZKU")
        lcls.Add("LAT3KK48H2")
        lcls.Add("LAP3UXR8TC")
        lcls.Add("LANA4HA6EM")
        lcls.Add("LARRHH27EZ")
        lcls.Add("LAJJZ27M9U")
        lcls.Add("LAPCHU2TEA")
        lcls.Add("LAFF8YHX6E")
        lcls.Add("LAJXKN7YXT")
        lcls.Add("LAXT8N687E")
        lcls.Add("LAER6HE7TZ")
        lcls.Add("LAMUMCXA9U")
        lcls.Add("LAMMEEY3AU")
        lcls.Add("LAPAR4C43Z")
        lcls.Add("LAFEH737TA")
        lcls.Add("LA6H8ATKJE")
        lcls.Add("LAXUZNJN8H")
        lcls.Add("LA293RAPP8")
        lcls.Add("LACPEH2HPM")
        lcls.Add("LAE3U83X6A")
        lcls.Add("LAKKACX29T")
        lcls.Add("LAN9P3A32X")
        lcls.Add("LA98N4KECK")
        lcls.Add("LAERTUP7FA")
        lcls.Add("LAC23F24C9")
        lcls.Add("LA2M4FYFNJ")
        lcls.Add("LAH6M9HMJR")
        lcls.Add("LAJUZ27NJ4")
        lcls.Add("LAH68MRK74")
        lcls.Add("LAKJMAHMYF")
        lcls.Add("LAAAE4Z4PY")
        lcls.Add("LA2NP4MP27")
        lcls.Add("LANK2FYTPY")
        lcls.Add("LAP2E7CTP9")
        lcls.Add("LAN9NTYRCJ")
        lcls.Add("LANYEEY4AX")
        lcls.Add("LAZK3EXEMH")
        lcls.Add("LAAZF4AFCK")
        lcls.Add("LA9JNPXC8U")
        lcls.Add("LAHK9CXMKF")
        lcls.Add("LAMZCRMF38")
        lcls.Add("LAPNRHAH3A")
        lcls.Add("LAT3UK4JH3")
        lcls.Add("LAECHY37T2")
        lcls.Add("LAEN66NU4M")
        lcls.Add("LAE26JNF3Z")
        lcls.Add("LACAE48EP8")
        lcls.Add("LAY834YFZK")
        lcls.Add("LA2NFUNFRY")
        lcls.Add("LA77YYHMXE")
        lcls.Add("LANMPE9E29")
        lcls.Add("LAECTHNTPY")
        lcls.Add("LACC4UCT2A")
        lcls.Add("LAERHK3UTN")
        lcls.Add("LAT7JYTM8E")
        lcls.Add("LA4EFJCU6Z")
        lcls.Add("LACNEHZHPK")
        lcls.Add("LA6EUKT86P")
        lcls.Add("LA7U8AH9X3")
        lcls.Add("LAECHY37R2")
        lcls.Add("LAFTKMHZH4")
        lcls.Add("LAJ7ZC729F")
        lcls.Add("LAPPHH26EY")
        lcls.Add("LA63H7EHFN")
        lcls.Add("LA3ZR6ZT38")
        lcls.Add("LACC6XEU3A")
        lcls.Add("LAANEFZRPK")
        lcls.Add("LAZKZ483NU")
        lcls.Add("LA768NTZJT")
        lcls.Add("LA29TTAFP8")
        lcls.Add("LA4P6H2HPM")
        lcls.Add("LAAZE4AFCK")
        lcls.Add("LAFRJMFYH3")
        lcls.Add("LAPNFFZ6CY")
        lcls.Add("LAM8P3932X")
        lcls.Add("LAPM4RZ428")
        lcls.Add("LAHTJM4XUP")
        lcls.Add("LAECT8PTRZ")
        lcls.Add("LAAKC4M32K")
        lcls.Add("LAN2RTAT2Y")
        lcls.Add("LAY8MEK3YH")
        lcls.Add("LARPT8CJ4C")
        lcls.Add("LA7XA27A8F")
        lcls.Add("LAF48KRJ63")
        lcls.Add("LA9KCF9RAX")
        lcls.Add("LAZA34MEC8")
        lcls.Add("LAJT88EMJ4")
        lcls.Add("LATTJ9T8HR")
        lcls.Add("LA7HXY497R")
        lcls.Add("LANACRAENU")
        lcls.Add("LAPZRH2FEZ")
        lcls.Add("LATP6K3YU3")
        lcls.Add("LAU6JAHYUE")
        lcls.Add("LA3AHHP63M")
        lcls.Add("LA87A2X2K4")
        lcls.Add("LAXUK2TMX4")
        lcls.Add("LAFTHK4UTN")
        lcls.Add("LAHFXATXU3")
        lcls.Add("LAPZEEMTP9")
        lcls.Add("LAMKPE9E28")
        lcls.Add("LAR2TJ3HFZ")
        lcls.Add("LAZKZ382MT")
        lcls.Add("LAFN77PX4N")
        lcls.Add("LA6FKMT96P")
        lcls.Add("LAUTXKRX7P")
        lcls.Add("LAXU9Y697E")
        lcls.Add("LA647YRYHR")
        lcls.Add("LAKUMCXA9T")
        lcls.Add("LAY923K397")
        lcls.Add("LA7HXNUA7R")
        lcls.Add("LA9X9EJAY4")
        lcls.Add("LAFFJZ48U3")
        lcls.Add("LAAK44MR2J")
        lcls.Add("LAE2FTAT2Y")
        lcls.Add("LAUJZNXZX6")
        lcls.Add("LAY7CCK2YH")
        lcls.Add("LAE3U83U6A")
        lcls.Add("LAYJZAKA96")
        lcls.Add("LAXT8Y687E")
        lcls.Add("LA882R9NY7")
        lcls.Add("LA7J8AUKJF")
        lcls.Add("LAFP67CJF2")
        lcls.Add("LAH6JMRK7C")
        lcls.Add("LAKJM37CY7")
        lcls.Add("LA8YC28C9H")
        lcls.Add("LAAKPRYE9U")
        lcls.Add("LA8XZCHAYU")
        lcls.Add("LA2A673J3N")
        lcls.Add("LAKK238NAX")
        lcls.Add("LAREJX3UFC")
        lcls.Add("LA2ZP6YR28")
        lcls.Add("LAZ924K4A7")
        lcls.Add("LA2ZEU9639")
        lcls.Add("LAZ8NEM3ZJ")
        lcls.Add("LA2N36A4PX")
        lcls.Add("LAT6784KXP")
        lcls.Add("LANNRFKP3J")
        lcls.Add("LAM93F83AJ")
        lcls.Add("LA9922JPZH")
        lcls.Add("LAU6KKRZUE")
        lcls.Add("LAYXZPJP9J")
        lcls.Add("LAPN4J2URZ")
        lcls.Add("LAY9N3YRCJ")
        lcls.Add("LAXUYNHN8H")
        lcls.Add("LAPZRH2FEY")
        lcls.Add("LA2YCT9639")
        lcls.Add("LA3CRJP63M")
        lcls.Add("LA2M2493NU")
        lcls.Add("LAFP88RX6N")
        lcls.Add("LACAEUZ4PZ")
        lcls.Add("LAKKCCX29T")
        lcls.Add("LA7FXX397R")
        lcls.Add("LATTXKPU7P")
        lcls.Add("LA22FFM4P9")
        lcls.Add("LAJHKA7AXE")
        lcls.Add("LA3ZR6ZT39")
        lcls.Add("LAEE6XEU3C")
        lcls.Add("LAANEHZRPK")
        lcls.Add("LAECT7NTPY")
        lcls.Add("LAJHKA6AX6")
        lcls.Add("LA7HKMHZ84")
        lcls.Add("LA7H9C7N8T")
        lcls.Add("LAAXCPYPNJ")
        lcls.Add("LA76YN7MU4")
        lcls.Add("LA3ARRY63M")
        lcls.Add("LACR4HC7TZ")
        lcls.Add("LAMY23XENJ")
        lcls.Add("LAMXNEYCAU")
        lcls.Add("LA8UZCH9XT")
        lcls.Add("LAEEH7AFT9")
        lcls.Add("LAPC4JA6EM")
        lcls.Add("LATR7X476C")
        lcls.Add("LA9KNPJ3K7")
        lcls.Add("LAC93F93CJ")
        lcls.Add("LAX7Y2J984")
        lcls.Add("LATR7M476C")
        lcls.Add("LAX7KMTZXF")
        lcls.Add("LAECH737R2")
        lcls.Add("LANACRAENX")
        lcls.Add("LAHTJM4MUP")
        lcls.Add("LAX6KAHZXF")
        lcls.Add("LATFUY4XHN")
        lcls.Add("LAANPRM4C8")
        lcls.Add("LAF6K9FKHR")
        lcls.Add("LAKKNCHNZH")
        lcls.Add("LAT4YZT9UF")
        lcls.Add("LAR3F8EURA")
        lcls.Add("LAZ8CEK3YJ")
        lcls.Add("LACCTTZF3M")
        lcls.Add("LAXUYMHN8R")
        lcls.Add("LAY8AC7P8U")
        lcls.Add("LAMJAPJCMT")
        lcls.Add("LAYYPFZCMX")
        lcls.Add("LA6H79TJHC")
        lcls.Add("LAT4HJPXTC")
        lcls.Add("LACAE4Z4PZ")
        lcls.Add("LAY7YN7MM6")
        lcls.Add("LA6H79T9HE")
        lcls.Add("LA76K2HA9H")
        lcls.Add("LA9JPRYC9U")
        lcls.Add("LAJHKAFKXE")
        lcls.Add("LAN9ERYPA8")
        lcls.Add("LA33UUCJR9")
        lcls.Add("LA2M4FNFC9")
        lcls.Add("LA42F6CHEM")
        lcls.Add("LAJKZ27M9U")
        lcls.Add("LATTXKFK7P")
        lcls.Add("LA86YA4Y8E")
        lcls.Add("LA9MAEYNMJ")
        lcls.Add("LAZ9EFM3ZJ")
        lcls.Add("LAMMPEJN2J")
        lcls.Add("LAKH9NF9JR")
        lcls.Add("LAYY2FKPAK")
        lcls.Add("LA2N4T2439")
        lcls.Add("LAFEJ848TA")
        lcls.Add("LAPNEUMFPY")
        lcls.Add("LAN2ETNF38")
        lcls.Add("LAAK2RZEAX")
        lcls.Add("LACAFX26RZ")
        lcls.Add("LAM9AR9CMK")
        lcls.Add("LA3M4FYFNJ")
        lcls.Add("LAH7MAHMJR")
        lcls.Add("LA64J8FJHP")
        lcls.Add("LA44JKR7UE")
        lcls.Add("LAMKPE9EZH")
        lcls.Add("LA98N3JEAJ")
        lcls.Add("LA4R48C7TZ")
        lcls.Add("LAZM3RZ428")
        lcls.Add("LAUUKK49H3")
        lcls.Add("LA2M4FNFE9")
        lcls.Add("LA42H6CHEM")
        lcls.Add("LAUTXKFM7P")
        lcls.Add("LA9MCFYPNJ")
        lcls.Add("LA42HXCHEM")
        lcls.Add("LAX8M2XN9F")
        lcls.Add("LAUTXKFM7F")
        lcls.Add("LAX79A6NYT")
        lcls.Add("LA4RT7PT49")
        lcls.Add("LA6T79E8U2")
        lcls.Add("LA3R7X374C")
        lcls.Add("LAN9CR9CMU")
        lcls.Add("LAFPF7P66N")
        lcls.Add("LAX8Z3J396")
        lcls.Add("LA8JMNH296")
        lcls.Add("LAU6YZUAXF")
        lcls.Add("LA44UUCJRA")
        lcls.Add("LA9XCPYPNJ")
        lcls.Add("LAC9REMRNX")
        lcls.Add("LAU6794K6P")
        lcls.Add("LAX6KMTZXF")
        lcls.Add("LA4FU74XHN")
        lcls.Add("LA7UXAUY7E")
        lcls.Add("LAJHYCUNKT")
        lcls.Add("LAHR7Y4KF2")
        lcls.Add("LA2Z3JNTCM")
        lcls.Add("LAHR7Z6KH3")
        lcls.Add("LA76K2FKHP")
        lcls.Add("LAAYAFKE27")
        lcls.Add("LA9JNPXC8T")
        lcls.Add("LA437XRXHZ")
        lcls.Add("LA4RT7PU49")
        lcls.Add("LA6E7YFUUC")
        lcls.Add("LAH3JXEX4Z")
        lcls.Add("LAJ8NCJNKT")
        lcls.Add("LAHRYY6KH3")
        lcls.Add("LAJ7ANUM86")
        lcls.Add("LACNFHCUEZ")
        lcls.Add("LA9YP4YR28")
        lcls.Add("LA43UUCJRA")
        lcls.Add("LA9XCNYPMJ")
        lcls.Add("LA32FXAFCM")
        lcls.Add("LA6EUU386P")
        lcls.Add("LANMRFAF39")
        lcls.Add("LAP3462HTM")
        lcls.Add("LANACR9ENK")
        lcls.Add("LAZMETMFPY")
        lcls.Add("LA77YYFMUE")
        lcls.Add("LAFEUJPURZ")
        lcls.Add("LAJJZZ6M8T")
        lcls.Add("LAPAFUZTEA")
        lcls.Add("LATRUJEJ6N")
        lcls.Add("LANME6N4AM")
        lcls.Add("LA74JZFKHP")
        lcls.Add("LAU6JKRYUE")
        lcls.Add("LAMMPE9E29")
        lcls.Add("LAAZ2EY2AH")
        lcls.Add("LAZ82R9PN8")
        lcls.Add("LATETY3UFM")
        lcls.Add("LAZ8PP9EN7")
        lcls.Add("LAY824YEZJ")
        lcls.Add("LAH4KY6YXR")
        lcls.Add("LA33HHN6TC")
        lcls.Add("LAA9C4Y4N7")
        lcls.Add("LAZ9CE8R9X")
        lcls.Add("LA3ZR6ZR38")
        lcls.Add("LA8JKNHZ96")
        lcls.Add("LAR2HH27EZ")
        lcls.Add("LAY834ZFZK")
        lcls.Add("LACA44MT2K")
        lcls.Add("LAAZ3FME2Y")
        lcls.Add("LA8XZCXZ8F")
        lcls.Add("LANNFFZ4CX")
        lcls.Add("LACZER2RPM")
        lcls.Add("LA32FXCFEM")
        lcls.Add("LA7F8ZHYXF")
        lcls.Add("LA88A269M6")
        lcls.Add("LAKXPRK3M8")
        lcls.Add("LAJ7ZC6Z8F")
        lcls.Add("LA7H8ATKJE")
        lcls.Add("LA87M3JMJT")
        lcls.Add("LAP236ZFRM")
        lcls.Add("LA2MR694PK")
        lcls.Add("LAZY2PU2AU")
        lcls.Add("LAE2HT3URN")
        lcls.Add("LAZZEEK3N8")
        lcls.Add("LAZ9AE8P9U")
        lcls.Add("LA8KZA82MT")
        lcls.Add("LATFHXFJT2")
        lcls.Add("LATFHXFJTR")
        lcls.Add("LAAYER8RZU")
    End Sub

    ''' <summary>
    ''' Activates a typed code, and checkbob decides whether it matches. On a match, the code is
    ''' saved exactly as typed, dashes included; validatebob accepts that form later because
    ''' checkbob strips the dashes again. Licensed mode is switched on for this session even when
    ''' the registry write fails, as the message in the Catch says.
    ''' </summary>
    Public Sub makebobreal(ByVal XXX As String)
        Dim b As Boolean = checkbob(XXX)

        If b = True Then
            'Continue
            Try
                ' Makes sure the key exists before the value is written.
                Set_Reg_default()
                ' The value is stored under the current user's hive, so activation applies to this
                ' Windows account only; another account still starts in trial mode.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\GT\L2A\1", "LIB", XXX)
                MsgBox("Your license has been validated and saved.")
            Catch ex As Exception
                MsgBox("There was an error setting your license file. Your license is correct, however you do not have " &
                        "the administrative rights to access your REG files to save your license. Upon reopening your " &
                        "applciation will be in trial mode.")
            End Try

            ' With BobMarlies False, the next Button2 batch uses BackgroundWorker2 and
            ' RichTextBox1 selections are left alone.
            BobMarlies = False
            Me.Text = prog & " " & ver
            Me.Update()
        Else
            MsgBox("Your license number was not found in our database. Please double check the license and try again.")
        End If

    End Sub

    ''' <summary>
    ''' Returns True when the code, with every dash removed, equals an entry of lcls exactly, case
    ''' included. Example: ABCDE-12345 is compared as ABCDE12345, while lowercase input or
    ''' surrounding spaces do not match. No return type is declared, so it returns Object, which
    ''' callers convert back to Boolean.
    ''' </summary>
    Public Function checkbob(ByVal xxx As String)
        xxx = xxx.Replace("-", "")

        Dim fclse As Boolean = False

        ' Linear search that stops at the first match. If lcls is empty, the loop body never runs
        ' and the result is False.
        For i As Integer = 0 To lcls.Count - 1
            If lcls(i) = xxx Then
                fclse = True
                Exit For
            End If
        Next
        Return fclse

    End Function

    ''' <summary>
    ''' Reads the code stored for the current user and checks it. Set_Reg_default runs first, so
    ''' that on a first start the key and a default value exist before GetValue reads them.
    ''' </summary>
    Public Function validatebob()
        Set_Reg_default()
        ' GetValue returns Object, which is converted to String here. The third argument is what
        ' GetValue returns when the key exists but has no LIB value.
        Dim badass As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\GT\L2A\1", "LIB", Nothing)
        Dim fclse As Boolean = checkbob(badass)
        Return fclse
    End Function

    ''' <summary>
    ''' Writes a default LIB value when the key is absent and leaves an existing key alone, so a
    ''' saved code survives later starts. Every exception is swallowed, so a registry failure here
    ''' never stops startup or activation.
    ''' </summary>
    Public Sub Set_Reg_default()
        Try
            ' OpenSubKey returns Nothing when the key does not exist, which is the only case where
            ' the default gets written.
            If Registry.CurrentUser.OpenSubKey("Software\GT\L2A\1") Is Nothing Then
                ' Whatever value ends up stored is then checked by checkbob like any typed code.
                My.Computer.Registry.CurrentUser.CreateSubKey("HKEY_CURRENT_USER\Software\GT\L2A\1")
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\GT\L2A\1", "LIB", "TTTTTTTTTT")
                'Continue
            Else
                'Continue
            End If
        Catch ex As Exception
            'Continue
        End Try
    End Sub

    ''' <summary>
    ''' The same menu item activates in trial mode and offers deactivation in licensed mode.
    ''' </summary>
    Private Sub ActivationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ActivationToolStripMenuItem.Click
        Dim subkey As String
        If BobMarlies = True Then
            subkey = InputBox("Please enter your license code in the box below. Your license file should be 10 characters long. Example: '12345-ABCDE'.")
            ' InputBox returns an empty string on Cancel, so Cancel and an empty entry both just
            ' close the prompt.
            If subkey = "" Then
                Exit Sub
            End If
            makebobreal(subkey)
        Else
            ' Shows the stored code as it was saved, dashes included.
            Dim last As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\GT\L2A\1", "LIB", Nothing)
            Dim dact As String = InputBox("You currently are running under license number " & last & ". If you would like to deactivate this license please enter 'DEACTIVATE' in all caps into the box below.")
            ' The comparison is exact and case-sensitive. Anything other than DEACTIVATE,
            ' including Cancel, leaves the license in place.
            If dact = "DEACTIVATE" Then
                'end it
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\GT\L2A\1", "LIB", "TTTTTTTTTT")
                ' The old code is shown again so the user can keep it; after the reset above, the
                ' registry no longer holds it.
                MsgBox("You have been reset back to the trial version. Please keep " &
                       "your license number " & last & " for your records. You may activate it on a new machine.")
                ' Trial mode applies at once: the next batch uses BackgroundWorker1 and its line
                ' limit.
                BobMarlies = True
                Me.Text = prog & " " & "TRIAL" & " " & ver
                Me.Update()
            End If
        End If
    End Sub

    Private Sub nothin()
        'no code here
    End Sub

    ''' <summary>
    ''' Handles licensed mode. It copies the source unchanged under the new name, and overwrite is
    ''' True, so an existing output is replaced. Nothing catches errors here: an exception goes to
    ''' RunWorkerCompleted, which still sets bgw_complete and reports it, so the batch carries on.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork

        ' This local pr hides the field of the same name. Both reports send 1, and
        ' BackgroundWorker2_ProgressChanged ignores the value; the calls only make the UI repaint
        ' the overall figure before and after the copy.
        Dim pr As Integer = 1
        BackgroundWorker2.ReportProgress(pr)

        ' File.Copy duplicates the bytes. Unlike the trial path, line endings and encoding are
        ' kept and there is no line limit. It throws if the source is missing or the target folder
        ' does not exist.
        File.Copy(source_path, export_path, True)

        BackgroundWorker2.ReportProgress(pr)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread twice per file and shows only the whole-batch percent, so the bar does
    ''' not move during a single large copy.
    ''' </summary>
    Private Sub BackgroundWorker2_ProgressChanged(sender As System.Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker2.ProgressChanged

        Label5.Text = total_percent & "% Total Complete"
        Label5.Update()
        ProgressBar1.Value = total_percent
        ProgressBar1.Update()

    End Sub

    ''' <summary>
    ''' This sets the flag that Button2's wait loop checks. It is raised even when DoWork threw, and
    ''' then names the file.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        bgw_complete = True
        If e.Error IsNot Nothing Then MsgBox("Could not convert '" & Path.GetFileName(source_path) & "': " & e.Error.Message)

        ' Repaints the bar at once, because Button2_Click's loop is still holding the UI thread.
        ProgressBar1.Update()

    End Sub

    ''' <summary>
    ''' Makes the preview follow the checkbox. Setting the index to -1 and back makes
    ''' SelectedIndexChanged fire even though the row is unchanged. With nothing selected, both
    ''' assignments leave -1 and no event fires.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged

        Dim idx As Integer = ListBox1.SelectedIndex

        ListBox1.SelectedIndex = -1
        ListBox1.SelectedIndex = idx

    End Sub

    ''' <summary>
    ''' Removes the selected file from both lst and ListBox1, then selects the row that took its
    ''' place, or the new last row. Example: with three rows and the third selected, idx 2 is not
    ''' below the new count 2, so row 1 is selected. Removing the only row gives -1 and an empty
    ''' preview.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Dim idx As Integer = ListBox1.SelectedIndex
        If idx < 0 Then
            Exit Sub
        End If

        ' lst loses the entry first, so when removing the ListBox row raises SelectedIndexChanged,
        ' the two collections already line up again.
        lst.RemoveAt(idx)
        ListBox1.Items.RemoveAt(idx)

        If idx >= ListBox1.Items.Count Then
            idx = ListBox1.Items.Count - 1
        End If
        ListBox1.SelectedIndex = idx
        Me.Update()

    End Sub

    ''' <summary>
    ''' In trial mode, any selection collapses to the caret as soon as it is made, so preview text
    ''' cannot be selected and copied. Licensed mode leaves selections alone.
    ''' </summary>
    Private Sub RichTextBox1_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles RichTextBox1.SelectionChanged
        If BobMarlies = True Then
            RichTextBox1.SelectionLength = 0
        Else
            'Continue
        End If
    End Sub

End Class
