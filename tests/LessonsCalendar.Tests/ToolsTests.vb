Imports System.IO
Imports LessonsCalendar

''' <summary>The Tools menu's windows, each opened from the main window, and the help and text commands.</summary>
Public Class ToolsTests
    Inherits ProgramTest

    ''' <summary>
    ''' Picks a lesson under the tree's first root node by its exact text; First throws when no node
    ''' matches, so a missing lesson fails the test here rather than at a later assertion.
    ''' </summary>
    Private Shared Sub SelectLesson(ByVal les As frmLessonsManager, ByVal sLesson As String)
        les.TreeView.SelectedNode = les.TreeView.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = sLesson)
    End Sub

    <Fact>
    Public Sub LessonsManagerImportsDeletesExportsAndSaves()
        ' Both files get fresh GUID-named temp paths so runs never collide, and the import file
        ' sits alone in its own folder so that its name can be exactly the lesson name the box is
        ' expected to propose.
        Dim sExport As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".les")
        Dim sImport As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName, "Γεωμετρία.les")
        ' The two units give 2 + 1 = 3 hours, which is the "Ενότητες: 2 Ώρες: 3" the status labels
        ' must show for the imported lesson.
        File.WriteAllText(sImport, "Τρίγωνα#2" & vbLf & "Κύκλος" & vbLf)
        ' Filled inside the dialog callback, because the manager window is closed before the
        ' assertions below run.
        Dim status As String = ""
        Dim frm = MainForm()
        Answering(Sub() frm.mnuToolsLesExpl.PerformClick(),
                  Sub(dlg)
                      Dim les = CType(dlg, frmLessonsManager)
                      ' A lesson file of "unit#hours" lines, named after the lesson; a line with no '#' is one hour.
                      Answering(Sub() les.mnuFileImportFromFile.PerformClick(), ChooseFile(sImport))
                      ' The name box proposes the file's name, on its item where it can be clicked, and takes another.
                      Dim box As Control = les.txtNameOfLesson.Control
                      Assert.Equal("Γεωμετρία", box.Text)
                      Assert.Equal(les.txtNameOfLesson.Bounds.Left, box.Left)
                      Assert.True(box.Width > 0)
                      ' The hosted box must start at its toolbar item's left edge with a real
                      ' width, and the import button must not be pushed onto the overflow, or
                      ' neither could be reached by a user.
                      Assert.False(les.btnImportFile.IsOnOverflow)
                      box.Text = "Γεωμετρία Α"
                      les.btnImportFile.PerformClick()
                      ' The lesson is registered under the edited name, so it is looked up as
                      ' "Γεωμετρία Α" and not by the file's name.
                      SelectLesson(les, "Γεωμετρία Α")
                      status = les.stlblNumEnotites.Text & " " & les.stlblTotalHours.Text
                      SelectLesson(les, "Μαθηματικά")
                      ' The exported file is checked after the window closes: three units of 2, 3
                      ' and 2 hours, written with CRLF line ends although the imported file used
                      ' LF.
                      Answering(Sub() les.btnExportToFile.PerformClick(), ChooseFile(sExport))
                      SelectLesson(les, "Φυσική")
                      ' Answering Yes to the confirmation removes Φυσική, which is why the main
                      ' window later lists only two lessons.
                      Answering(Sub() les.mnuContextTreeViewDelete.PerformClick(), Reply(DialogResult.Yes))
                      ' Saving first leaves no unsaved changes, so closing raises no question and
                      ' needs no responder.
                      les.mnuFileSaveChanges.PerformClick()
                      les.mnuFileClose.PerformClick()
                  End Sub)
        ' The manager's two labels are joined here with one space; the main window's label
        ' separates the same figures with two spaces.
        Assert.Equal("Ενότητες: 2 Ώρες: 3", status)
        Assert.Equal("Ακέραιοι αριθμοί#2" & vbCrLf & "Κλάσματα#3" & vbCrLf & "Δεκαδικοί αριθμοί#2" & vbCrLf, File.ReadAllText(sExport))
        ' The main window lists the lessons as saved, without a restart.
        Assert.Equal({"Γεωμετρία Α", "Μαθηματικά"}, frm.cboLessons.Items.Cast(Of String).ToArray())
        frm.cboLessons.SelectedItem = "Γεωμετρία Α"
        Assert.Equal("Ενότητες: 2  Ώρες: 3", frm.lblTeachHours.Text)
        File.Delete(sExport)
        Directory.Delete(Path.GetDirectoryName(sImport), True)
    End Sub

    <Fact>
    Public Sub LessonsManagerEditorKeepsItsTextAndRefusesWhatItCannotStore()
        ' Keeps, in order, the message texts each Answering call returns, so both the count and
        ' the order of the four messages are checked at the end.
        Dim seen As New List(Of String)
        Dim frm = MainForm()
        Answering(Sub() frm.mnuToolsLesExpl.PerformClick(),
                  Sub(dlg)
                      Dim les = CType(dlg, frmLessonsManager)
                      les.mnuFileNew.PerformClick()
                      ' Ctrl+X in the editor, as a key press reaches the window's menus, cuts; it does not close the window.
                      les.txtEditLesson.Text = "Μονάδα#x"
                      les.txtEditLesson.SelectAll()
                      ' ProcessCmdKey is protected on Control, so it is reached by reflection; a
                      ' WM_KEYDOWN (&H100) message with Ctrl+X takes the same route a real key
                      ' press does.
                      Dim cmdKey = GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                      cmdKey.Invoke(les.txtEditLesson, {Message.Create(les.txtEditLesson.Handle, &H100, IntPtr.Zero, IntPtr.Zero), Keys.Control Or Keys.X})
                      Assert.True(les.Visible)
                      Assert.Equal("", les.txtEditLesson.Text)
                      les.txtEditLesson.Text = "Μονάδα#x"
                      ' An empty name is refused.
                      les.txtNameOfLesson.Text = ""
                      ' The only message expected here is the name prompt, checked as the first
                      ' one seen.
                      seen.AddRange(Answering(Sub() les.btnImportFile.PerformClick(), Reply(DialogResult.OK)))
                      ' Hours that are not a number count as none.
                      les.txtNameOfLesson.Text = "Ανάγνωση"
                      ' No responder is supplied, so importing "Μονάδα#x" must succeed silently,
                      ' counting 0 hours for "x".
                      les.btnImportFile.PerformClick()
                      SelectLesson(les, "Ανάγνωση")
                      Assert.Equal("Ώρες: 0", les.stlblTotalHours.Text)
                      ' A file that can't be written: Save and closing say so, and the changes stay.
                      Using locked As New FileStream(Path.Combine(ConfigDir, "Lessons.xml"), FileMode.Open, FileAccess.Read, FileShare.None)
                          ' FileShare.None keeps Lessons.xml locked, so saving shows one error;
                          ' closing then asks about unsaved changes (answered Yes) and shows the
                          ' same error again, giving the second to fourth messages.
                          seen.AddRange(Answering(Sub() les.mnuFileSaveChanges.PerformClick(), Reply(DialogResult.OK)))
                          seen.AddRange(Answering(Sub() les.mnuFileClose.PerformClick(), Reply(DialogResult.Yes), Reply(DialogResult.OK)))
                      End Using
                      Assert.True(les.Visible)
                      ' With the lock released, saving succeeds and closing asks nothing, so the
                      ' count stays at four.
                      les.mnuFileSaveChanges.PerformClick()
                      les.mnuFileClose.PerformClick()
                  End Sub)
        Assert.Equal(4, seen.Count)
        Assert.Equal("Πληκτρολογήστε το όνομα του μαθήματος.", seen(0))
        ' The file is named by its path below the program folder, starting "\ApplConfig\".
        Assert.StartsWith("Παρουσιάστηκε πρόβλημα με το αρχείο: \ApplConfig\Lessons.xml", seen(1))
        Assert.StartsWith("Υπάρχουν αλλαγές που δεν έχουν αποθηκευτεί.", seen(2))
        Assert.StartsWith("Παρουσιάστηκε πρόβλημα με το αρχείο: \ApplConfig\Lessons.xml", seen(3))
        frm.cboLessons.SelectedItem = "Ανάγνωση"
        ' Ανάγνωση holds its single unit with the non-numeric hours stored as 0.
        Assert.Equal("Ενότητες: 1  Ώρες: 0", frm.lblTeachHours.Text)
    End Sub

    <Fact>
    Public Sub OptionsRefuseABadDateAndOkWritesWhatTheMainWindowReads()
        Dim refused As New List(Of String)
        Dim frm = MainForm()
        Answering(Sub() frm.mnuToolsOptions.PerformClick(),
                  Sub(dlg)
                      Dim opt = CType(dlg, frmOptions)
                      opt.txtSchYear.Text = "2025-26"
                      ' A start with no day is refused with a message.
                      opt.txtStartSchYear.Text = "  /09"
                      ' ValidateChildren runs the start date's validation, which reports the blank
                      ' day; the text must then be corrected before OK.
                      refused.AddRange(Answering(Sub() opt.ValidateChildren(), Reply(DialogResult.OK)))
                      opt.txtStartSchYear.Text = "11/09"
                      opt.TabControl1.SelectedTab = opt.TabPage2
                      opt.cboFiles.SelectedItem = "Αργίες"
                      opt.txtDescription.Text = "Πολιούχος"
                      ' May has no 32nd day, so Add is refused with the second message; 05/05
                      ' below is accepted silently.
                      opt.txtDate.Text = "32/05"
                      refused.AddRange(Answering(Sub() opt.Add_Button.PerformClick(), Reply(DialogResult.OK)))
                      opt.txtDate.Text = "05/05"
                      opt.Add_Button.PerformClick()
                      ' OK writes the settings; the main window shows the new school year and
                      ' first day without being reopened.
                      opt.OK_Button.PerformClick()
                  End Sub)
        Assert.Equal(2, refused.Count)
        Assert.StartsWith("Παρουσιάστηκε πρόβλημα με την ημερ/νία:   /09", refused(0))
        Assert.StartsWith("Η ημερ/νία που δώσατε δεν ήταν σωστή.", refused(1))
        Assert.Equal("Σχολ. Έτος: 2025-26", frm.ToolLabelSchoolYear.Text)
        ' With school year "2025-26", "11/09" resolves to 11 September 2025 and the holiday 05/05
        ' to 5 May 2026: the first and the second calendar year of the school year.
        Assert.Equal(#9/11/2025#, frm.txtDayFirst.Value.Date)
        ' A new ConfigOptions reads the saved holidays back; the added date follows the two
        ' already listed, each entry ending in a comma.
        Assert.Equal("06/12/2025,30/01/2026,05/05/2026,", New ConfigOptions().Argies)
    End Sub

    <Fact>
    Public Sub YearPlanColoursHolidayAndMovedEvent()
        Dim frm = MainForm()
        frm.mnuToolsYearPlan.PerformClick()
        ' Single fails if the menu opened no plan window or more than one.
        Dim plan = Application.OpenForms.OfType(Of frmYearPlan).Single()
        ' Column 5 is January 2025, column 3 November 2024.
        Dim dayCell = Function(col As Integer, day As Integer) plan.dgView.Rows.Cast(Of DataGridViewRow).
            Select(Function(r) r.Cells(col)).First(Function(c) c.Value IsNot Nothing AndAlso CInt(c.Value) = day)
        ' 30 January is a holiday and 31 January and 15 November are events, each with its own
        ' colour, while 29 January is a plain day marked "ok" in green.
        Assert.Equal({"Αργία", "Red"}, {dayCell(5, 30).ToolTipText, dayCell(5, 30).Style.BackColor.Name})
        Assert.Equal({"Εκδήλωση", "Cyan"}, {dayCell(5, 31).ToolTipText, dayCell(5, 31).Style.BackColor.Name})
        Assert.Equal({"Εκδήλωση", "Cyan"}, {dayCell(3, 15).ToolTipText, dayCell(3, 15).Style.BackColor.Name})
        Assert.Equal({"ok", "Green"}, {dayCell(5, 29).ToolTipText, dayCell(5, 29).Style.BackColor.Name})
    End Sub

    <Fact>
    Public Sub ResultsTextCutPasteAndDelete()
        Dim frm = MainForm()
        frm.txtResults.Text = "Δευ 16/09/2024  Κλάσματα"
        ' "Δευ 16/09/2024  " is 16 characters long, so this selects exactly the 8 letters of
        ' "Κλάσματα".
        frm.txtResults.Select(16, 8)
        frm.mnuRTextCut.PerformClick()
        Assert.Equal("Δευ 16/09/2024  ", frm.txtResults.Text)
        frm.txtResults.Select(0, 4)
        ' Deleting "Δευ " must leave the clipboard alone, so the paste below still brings back the
        ' cut word.
        frm.mnuRTextDel.PerformClick()
        Assert.Equal("16/09/2024  ", frm.txtResults.Text)
        frm.txtResults.Select(frm.txtResults.TextLength, 0)
        frm.toolsTextPaste.PerformClick()
        Assert.Equal("16/09/2024  Κλάσματα", frm.txtResults.Text)
    End Sub

    <Fact>
    Public Sub StatusBarTellsTheHighlightedMenuItem()
        Dim frm = MainForm()
        frm.mnuFiles.ShowDropDown()
        frm.mnuFilesNew.Select()
        ' The drop-down is refreshed after each selection, before the status bar is read.
        frm.mnuFiles.DropDown.Refresh()
        Assert.Equal("Νέο βιβλίο", frm.statBarHelp.Text)
        frm.mnuFileExit.Select()
        frm.mnuFiles.DropDown.Refresh()
        Assert.Equal("Έξοδος από το Πρόγραμμα", frm.statBarHelp.Text)
        ' Closes the drop-down, so no menu is left open when the test's windows are disposed.
        frm.mnuFiles.HideDropDown()
    End Sub
End Class
