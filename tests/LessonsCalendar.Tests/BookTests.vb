Imports System.IO

''' <summary>The book file (new, save, open), closing with an unsaved book, and printing.</summary>
Public Class BookTests
    Inherits ProgramTest

    <Fact>
    Public Sub SavedBookOpensAsItWasAndNewEmptiesIt()
        ' A name no other file in the temp folder shares; the file is deleted at the end.
        Dim sFile As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Dim frm = MainForm()
        MainWindowTests.Calculate(frm)
        ' Opening recalculates the dates but then puts back the saved text, so this edit shows
        ' that the text comes from the file.
        frm.txtResults.Text = frm.txtResults.Text.Replace("Κλάσματα", "Κλάσματα (επανάληψη)")
        Dim sText As String = frm.txtResults.Text
        ' A fresh window has no file name yet, so Save goes through Save As and its file dialog.
        Answering(Sub() frm.toolButtonSave.PerformClick(), ChooseFile(sFile))
        Assert.True(File.Exists(sFile))

        ' The save cleared the changed flag, so New asks nothing before it empties the book.
        frm.mnuFilesNew.PerformClick()
        Assert.Equal(0, frm.lstDates.Items.Count)
        Assert.Equal("", frm.txtResults.Text)
        Assert.Equal("Απορριπτέες: 0", frm.lblNoAcceptDays.Text)
        Assert.Equal(#9/11/2024#, frm.txtDayFirst.Value.Date)

        ' A new main window, as the program starts it, opens the book.
        frm.Dispose()
        Global.LessonsCalendar.My.MyProject.Forms.frmMain = Nothing
        frm = MainForm()
        Answering(Sub() frm.toolButtonOpen.PerformClick(), ChooseFile(sFile))
        Assert.Equal(#1/2/2025#, frm.txtDayFirst.Value.Date)
        Assert.Equal(#2/5/2025#, frm.txtDayLast.Value.Date)
        Assert.Equal("Μαθηματικά", frm.cboLessons.Text)
        ' The weekday boxes were saved as the digit string "56"; each box 2 to 6 is ticked when
        ' that string contains its digit.
        Assert.Equal({False, False, False, True, True}, {frm.chkDay2.Checked, frm.chkDay3.Checked, frm.chkDay4.Checked, frm.chkDay5.Checked, frm.chkDay6.Checked})
        Assert.Equal(MainWindowTests.Dates, frm.lstDates.Items.Cast(Of String).ToArray())
        ' The ExceptionDates table refills the excluded dates, so the recalculation ticks 16/01
        ' again.
        Assert.Equal({"Πέμ 16/01/2025"}, frm.lstDates.CheckedItems.Cast(Of String).ToArray())
        Assert.Equal(MainWindowTests.Counts, {frm.lblTotalDays.Text, frm.lblErgasimes.Text, frm.lblDidaktikes.Text, frm.lblTotalHours.Text, frm.lblNoAcceptDays.Text})
        Assert.Equal(sText, frm.txtResults.Text)
        ' Opened and not changed: closing asks nothing.
        Assert.Empty(Answering(Sub() frm.Close()))
        File.Delete(sFile)
    End Sub

    <Fact>
    Public Sub ClosingAnUnsavedBookAsksFirst()
        Dim frm = MainForm()
        frm.txtResults.Text = "Πέμ 09/01/2025"
        ' Cancel makes BookSaved return False, so FormClosing cancels the close.
        Dim seen = Answering(Sub() frm.mnuFileExit.PerformClick(), Reply(DialogResult.Cancel))
        Assert.Single(seen)
        Assert.True(frm.Visible)
        ' No has no case in BookSaved, which then returns True, so the form closes without saving.
        Answering(Sub() frm.toolButtonExit.PerformClick(), Reply(DialogResult.No))
        Assert.True(frm.IsDisposed OrElse Not frm.Visible)
    End Sub

    <Fact>
    Public Sub PrintingWritesEveryLineOnceOverSeveralPages()
        ' The test needs a default printer that writes PDF files into this folder.
        Dim sOut As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(sOut)
        Dim before = Directory.GetFiles(sOut)
        Dim frm = MainForm()
        ' There are more lines than one page holds, so iPrintLine must carry over from page to
        ' page.
        Dim sLines = Enumerable.Range(1, 120).Select(Function(i) "Γραμμή " & i.ToString("000")).ToArray()
        frm.txtResults.Lines = sLines
        ' A preview first, as a user would; the print still goes to the printer.
        Assert.Single(Answering(Sub() frm.mnuFilesPrintPreview.PerformClick()))
        Answering(Sub() frm.mnuFilesPrint.PerformClick(), Press("OK"))

        Dim sPdf As String = Nothing
        ' It looks every half second, for up to a minute, for a new PDF that is not empty.
        For i As Integer = 1 To 120
            sPdf = Directory.GetFiles(sOut, "*.pdf").Except(before).FirstOrDefault()
            If sPdf IsNot Nothing AndAlso New FileInfo(sPdf).Length > 0 Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.NotNull(sPdf)
        Threading.Thread.Sleep(1000)
        Dim words = Run("pdftotext", "-layout """ & sPdf & """ -").Split({" "c, vbLf(0), vbCr(0), vbFormFeed(0)}, StringSplitOptions.RemoveEmptyEntries)
        Dim numbers = words.Where(Function(w) w.Length = 3 AndAlso w.All(AddressOf Char.IsDigit)).ToArray()
        ' Substring(7) drops "Γραμμή ", leaving for example "001"; all 120 numbers in order means
        ' no line is lost or repeated at a page break.
        Assert.Equal(sLines.Select(Function(s) s.Substring(7)).ToArray(), numbers)
        Assert.Matches("Pages:\s+[2-9]", Run("pdfinfo", """" & sPdf & """"))
        File.Delete(sPdf)
    End Sub

    Private Shared Function Run(ByVal sCmd As String, ByVal sArgs As String) As String
        ' The output is read to the end before waiting, so a full pipe cannot stall the process.
        Using p = Process.Start(New ProcessStartInfo(sCmd, sArgs) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim s = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return s
        End Using
    End Function
End Class
