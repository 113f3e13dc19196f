Imports DATAtoASCII

''' <summary>
''' Each test runs its whole body through OnUiThread, so Form1 and every dialog it opens share the
''' single STA thread. Dialogs are answered by the Answering timer, which also asserts that exactly
''' as many dialogs opened as answers were given.
''' </summary>
Public Class Form1Tests
    <Fact>
    Sub Start_OpensInTrialModeAndSeedsTheLicenceValueOnce()
        OnUiThread(Sub()
                       ' Passing False lets the delete pass quietly when the key is absent, so the
                       ' form starts as on a first run with no stored licence value.
                       Registry.CurrentUser.DeleteSubKeyTree("Software\GT\L2A", False)
                       Dim form As New Form1
                       ' Only the trial notice is expected here, answered No; shown.Single() fails
                       ' if any other dialog appeared during Show.
                       Dim shown = Answering(Sub() form.Show(), Press("No"))

                       Assert.Contains("This version is limited to 25 lines of data.", shown.Single())
                       Assert.Equal("DATAtoASCII TRIAL v1.0.0", form.Text)
                       Assert.Equal({"asc", "csv", "igs", "las", "rtf", "step", "stl", "stp", "txt", "wrl", "x_t", "xyz"}, form.ComboBox1.Items.Cast(Of String))
                       Assert.Equal("csv", form.ComboBox1.Text)
                       ' On that first run the form wrote this value itself, since the key was
                       ' deleted just before it opened.
                       Assert.Equal("TTTTTTTTTT", Registry.GetValue(LicenceKey, "LIB", Nothing))
                       form.Close()

                       ' Overwriting the value and reopening the form checks that an existing
                       ' value is left alone rather than seeded again.
                       Registry.SetValue(LicenceKey, "LIB", "KEPT")
                       Opened().Close()
                       Assert.Equal("KEPT", Registry.GetValue(LicenceKey, "LIB", Nothing))
                   End Sub)
    End Sub

    <Fact>
    Sub AddFiles_QueuesPicksInOrderAndShortensPathsOver45Characters()
        OnUiThread(Sub()
                       Dim dir = NewFolder()
                       ' The path length comes out at exactly 45: dir plus one separator plus (40
                       ' - dir.Length) letters plus 4 for ".csv". For example, a 20-character dir
                       ' gives 20 + 1 + 20 + 4 = 45, so this path must stay whole.
                       Dim whole = Path.Combine(dir, New String("w"c, 45 - dir.Length - 5) & ".csv")
                       ' The same sum with 46 gives a 46-character path, one over the limit, so
                       ' its list entry is expected to be shortened.
                       Dim shortened = Path.Combine(dir, New String("s"c, 46 - dir.Length - 5) & ".txt")
                       IO.File.WriteAllText(whole, "")
                       IO.File.WriteAllText(shortened, "")
                       Dim form = Opened()

                       Queue(form, whole, shortened)
                       ' A 46-character path is shown as its first 10 characters, then " ... ",
                       ' then its text from index 15, which is its last 31 characters. The textbox
                       ' keeps the full last path picked.
                       Assert.Equal({whole, shortened.Substring(0, 10) & " ... " & shortened.Substring(46 - 31)}, form.ListBox1.Items.Cast(Of String))
                       Assert.Equal(shortened, form.TextBox1.Text)

                       ' Cancelling the open dialog from the menu must leave both queued entries
                       ' in place.
                       Answering(Sub() form.OpenToolStripMenuItem.PerformClick(), Press("Cancel"))
                       Assert.Equal(2, form.ListBox1.Items.Count)
                       form.Close()
                   End Sub)
    End Sub

    <Fact>
    Sub LivePreview_ShowsTheSelectedFileUntilSwitchedOffAndBlocksSelectionInTrial()
        OnUiThread(Sub()
                       Dim file = Path.Combine(NewFolder(), "scan.xyz")
                       IO.File.WriteAllText(file, "1 2 3" & vbLf & "4 5 6")
                       Dim form = Opened()
                       Queue(form, file)

                       ' Setting the selection in code fires the same change a click would, which
                       ' loads the file into the preview.
                       form.ListBox1.SelectedIndex = 0
                       Assert.Equal("1 2 3" & vbLf & "4 5 6", form.RichTextBox1.Text.TrimEnd())
                       Assert.Equal("Document Preview: scan.xyz", form.Label3.Text)
                       ' A mouse drag over the first five characters, then the button's release.
                       form.RichTextBox1.Select(0, 5)
                       ' OnMouseUp is protected, so reflection raises the button-release event
                       ' directly. The test then expects the trial to have undone the
                       ' five-character selection.
                       form.RichTextBox1.GetType().GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.RichTextBox1, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                       Assert.Equal(0, form.RichTextBox1.SelectionLength)

                       ' Unticking the preview box must empty the preview and change the label,
                       ' even though a file is still selected.
                       form.CheckBox1.Checked = False
                       Assert.Equal("", form.RichTextBox1.Text)
                       Assert.Equal("Document Preview Disabled:", form.Label3.Text)
                       form.Close()
                   End Sub)
    End Sub

    <Fact>
    Sub DeleteItem_RemovesTheSelectedEntryAndSelectsTheOneInItsPlace()
        OnUiThread(Sub()
                       Dim dir = NewFolder()
                       Dim files = {"a", "b", "c"}.Select(Function(name) Path.Combine(dir, name & ".txt")).ToArray()
                       For Each file In files
                           IO.File.WriteAllText(file, Path.GetFileName(file))
                       Next
                       Dim form = Opened()
                       Queue(form, files)

                       form.ListBox1.SelectedIndex = 1
                       ' The middle entry is removed, and the entry that slides into index 1 ("c")
                       ' becomes selected and previewed.
                       form.Button5.PerformClick()
                       Assert.Equal({files(0), files(2)}, form.ListBox1.Items.Cast(Of String))
                       Assert.Equal(1, form.ListBox1.SelectedIndex)
                       Assert.Equal("c.txt", form.RichTextBox1.Text.TrimEnd())

                       ' Index 1 is now the last entry. Removing it leaves one item, so the
                       ' selection falls back to index 0 and previews "a".
                       form.Button5.PerformClick()
                       Assert.Equal(0, form.ListBox1.SelectedIndex)
                       Assert.Equal("a.txt", form.RichTextBox1.Text.TrimEnd())

                       form.ListBox1.SelectedIndex = -1
                       ' With nothing selected, Delete Item must leave the queue unchanged.
                       form.Button5.PerformClick()
                       Assert.Equal({files(0)}, form.ListBox1.Items.Cast(Of String))
                       form.Close()
                   End Sub)
    End Sub

    <Fact>
    Sub ClearList_ByButtonAndMenu_EmptiesTheQueueSoConvertHasNothingToDo()
        OnUiThread(Sub()
                       Dim dir = NewFolder()
                       Dim file = Path.Combine(dir, "scan.csv")
                       IO.File.WriteAllText(file, "1,2,3")
                       Dim form = Opened()

                       ' The same steps run once for the Clear List button and once for the menu
                       ' item, reusing one file and one form.
                       For Each clear As Action In {Sub() form.Button3.PerformClick(), Sub() form.ClearListToolStripMenuItem.PerformClick()}
                           Queue(form, file)
                           clear()
                           Assert.Empty(form.ListBox1.Items)
                           ' Converting an empty queue must only show the reminder and must not
                           ' convert anything.
                           Dim shown = Answering(Sub() form.Button2.PerformClick(), Press("OK"))
                           Assert.Equal("Please make sure to import a file first.", shown.Single())
                       Next
                       ' Only the source file exists in the folder, so neither round wrote an
                       ' output beside it.
                       Assert.Equal({file}, Directory.GetFiles(dir))
                       form.Close()
                   End Sub)
    End Sub

    <Fact>
    Sub OpenDir_WithNothingSelected_AsksForASelection()
        OnUiThread(Sub()
                       Dim form = Opened()
                       Dim shown = Answering(Sub() form.Button4.PerformClick(), Press("OK"))
                       Assert.Equal("Please select an item from the listbox to open a directory.", shown.Single())
                       form.Close()
                   End Sub)
    End Sub

    <Fact>
    Sub Convert_ToSource_WritesEachFileBesideItCappedAt25LinesInTrial()
        OnUiThread(Sub()
                       Dim dir = NewFolder()
                       Dim longer = Path.Combine(dir, "long.csv")
                       Dim shorter = Path.Combine(dir, "short.csv")
                       ' Thirty lines such as "1;2" through "30;60" give five more than the trial
                       ' keeps.
                       Dim lines = Enumerable.Range(1, 30).Select(Function(i) i & ";" & i * 2).ToArray()
                       IO.File.WriteAllText(longer, String.Join(vbCrLf, lines) & vbCrLf)
                       IO.File.WriteAllText(shorter, "x1" & vbCrLf & "x2" & vbCrLf & "x3")
                       ' A stale 100-line output already sits at the target name, to show it is
                       ' replaced and not appended to.
                       IO.File.WriteAllText(longer & ".csv", String.Concat(Enumerable.Repeat("old" & vbLf, 100)))
                       Dim form = Opened()
                       Queue(form, longer, shorter)
                       ' While the first file converts, the user presses Convert, Delete Item and both Clear Lists.
                       Dim pressed As Boolean = False
                       Dim failure As Exception = Nothing
                       ' This handler acts on the first progress report only, while the worker is
                       ' still running. Any exception from pressing the controls is stored in
                       ' failure, because an exception raised inside the event would be hard to
                       ' tie to this test.
                       AddHandler form.BackgroundWorker1.ProgressChanged, Sub()
                                                                              If pressed Then Return
                                                                              pressed = True
                                                                              Try
                                                                                  form.Button2.PerformClick()
                                                                                  form.Button5.PerformClick()
                                                                                  form.Button3.PerformClick()
                                                                                  form.ClearListToolStripMenuItem.PerformClick()
                                                                              Catch ex As Exception
                                                                                  failure = ex
                                                                              End Try
                                                                          End Sub

                       ' A single answered dialog proves the Convert press made during the run did
                       ' not start a second batch or raise a second message.
                       Dim shown = Answering(Sub() form.Button2.PerformClick(), Press("OK"))
                       Assert.Equal("All files converted and exported to source locations.", shown.Single())
                       Assert.Null(failure)
                       Assert.Equal(2, form.ListBox1.Items.Count)
                       Assert.True(form.Button2.Enabled AndAlso form.Button3.Enabled AndAlso form.Button5.Enabled AndAlso form.ClearListToolStripMenuItem.Enabled)
                       ' Only the first 25 lines are written, each ending in LF, although the
                       ' input used CRLF.
                       Assert.Equal(String.Join(vbLf, lines.Take(25)) & vbLf, IO.File.ReadAllText(longer & ".csv"))
                       ' The last input line had no line ending, and the output still ends it with
                       ' LF.
                       Assert.Equal("x1" & vbLf & "x2" & vbLf & "x3" & vbLf, IO.File.ReadAllText(shorter & ".csv"))
                       Assert.Equal("100% Total Complete", form.Label5.Text)
                       Assert.Equal("Completed and Exported to Source", form.Label2.Text)
                       form.Close()
                   End Sub)
    End Sub

    <Fact>
    Sub Convert_CustomExport_WritesIntoThePickedFolderAndStopsWhenCancelled()
        OnUiThread(Sub()
                       Dim dir = NewFolder()
                       Dim target = Directory.CreateDirectory(Path.Combine(dir, "out")).FullName
                       Dim file = Path.Combine(dir, "scan.csv")
                       IO.File.WriteAllText(file, "1,2,3" & vbLf)
                       Dim form = Opened()
                       Queue(form, file)
                       form.RadioButton1.PerformClick()
                       form.ComboBox1.SelectedItem = "txt"

                       ' The first dialog, the folder picker, is cancelled, and the notice that
                       ' follows is the second entry in shown. The empty target shows the cancel
                       ' stopped the run before writing.
                       Dim shown = Answering(Sub() form.Button2.PerformClick(), Press("Cancel"), Press("OK"))
                       Assert.Equal("For custom export location please select a folder to continue.", shown(1))
                       Assert.Empty(Directory.GetFiles(target))

                       ' Choose expands the picker's tree down to the target folder and presses
                       ' OK. The final OK closes the completion message.
                       Answering(Sub() form.Button2.PerformClick(), Choose(target), Press("OK"))
                       Assert.Equal("1,2,3" & vbLf, IO.File.ReadAllText(Path.Combine(target, "scan.csv.txt")))
                       form.Close()
                   End Sub)
    End Sub

    <Fact>
    Sub QueuedFileGoneFromDisk_PreviewClearsAndTheBatchCarriesOn()
        OnUiThread(Sub()
                       Dim dir = NewFolder()
                       Dim gone = Path.Combine(dir, "gone.txt")
                       Dim kept = Path.Combine(dir, "kept.txt")
                       IO.File.WriteAllText(gone, "soon gone")
                       IO.File.WriteAllText(kept, "kept")
                       Dim form = Opened()
                       Queue(form, gone, kept)
                       ' The file is removed after it is queued, so the list still holds a path
                       ' that no longer exists.
                       IO.File.Delete(gone)

                       ' Previewing the missing file leaves the box empty and the label without a
                       ' file name, instead of failing.
                       form.ListBox1.SelectedIndex = 0
                       Assert.Equal("", form.RichTextBox1.Text)
                       Assert.Equal("Document Preview:", form.Label3.Text)

                       ' Two dialogs come up during this run and both are answered OK. The missing
                       ' file produces no output while the one after it is still converted.
                       Answering(Sub() form.Button2.PerformClick(), Press("OK"), Press("OK"))
                       Assert.False(IO.File.Exists(gone & ".csv"))
                       Assert.Equal("kept" & vbLf, IO.File.ReadAllText(kept & ".csv"))
                       form.Close()
                   End Sub)
    End Sub

    <Fact>
    Sub Activation_InTrial_RefusesAnUnknownCodeAndLeavesOnAnEmptyEntry()
        OnUiThread(Sub()
                       Dim form = Opened()
                       Dim stored = Registry.GetValue(LicenceKey, "LIB", Nothing)

                       ' The unknown code is typed into the input box's empty entry. The refusal
                       ' is the second dialog shown, after the input box itself.
                       Dim shown = Answering(Sub() form.ActivationToolStripMenuItem.PerformClick(), Enter("12345-ABCDE", "OK"), Press("OK"))
                       Assert.StartsWith("Your license number was not found in our database.", shown(1))
                       Assert.Equal("DATAtoASCII TRIAL v1.0.0", form.Text)
                       ' After a refused code, both the title and the stored licence value must be
                       ' unchanged.
                       Assert.Equal(stored, Registry.GetValue(LicenceKey, "LIB", Nothing))

                       ' Pressing OK with the entry left empty must close activation without any
                       ' further dialog, since Answering allows exactly one here.
                       Answering(Sub() form.ActivationToolStripMenuItem.PerformClick(), Press("OK"))
                       form.Close()
                   End Sub)
    End Sub

    <Fact>
    Sub Support_ShowsTheSupportAddress()
        OnUiThread(Sub()
                       Dim form = Opened()
                       ' The Support menu item is expected to show exactly one dialog, which
                       ' carries the support address text asserted on the next line.
                       Dim shown = Answering(Sub() form.SupportToolStripMenuItem.PerformClick(), Press("OK"))
                       Assert.Equal("Please send all support questions to 'support@vendor.example'.", shown.Single())
                       form.Close()
                   End Sub)
    End Sub
End Class
