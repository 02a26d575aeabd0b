Imports System.IO

''' <summary>The main window: start, school year, lessons and the calculation of the teaching dates.</summary>
Public Class MainWindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub ConfigOptionsReadsTheShippedFileWithEventsMovedToFriday()
        ' Built with no arguments, it reads the shipped configuration file.
        Dim config As New Global.LessonsCalendar.ConfigOptions
        Assert.Equal(2024S, config.Year1)
        Assert.Equal(2025S, config.Year2)
        Assert.Equal(#4/20/2025#, config.Pasxa)
        Assert.Equal(#9/11/2024#, config.StartYearLes)
        Assert.Equal(#6/13/2025#, config.EndYearLes)
        ' Each list holds dd/MM/yyyy dates, and each date is followed by a comma.
        Assert.Equal("06/12/2024,30/01/2025,", config.Argies)
        ' Sundays 27/10, 17/11 and 02/02 move to the Friday before; Monday 24/03 stays.
        Assert.Equal("25/10/2024,15/11/2024,31/01/2025,24/03/2025,", config.Events)
        Assert.Equal("14/03/2025,22/05/2025,", config.Ekdrom)
        Assert.Equal("11/10/2024,", config.Diafora)
    End Sub

    <Fact>
    Public Sub MainWindowStartsOnTheSchoolYearWithTheLessons()
        Dim frm = MainForm()
        Assert.Equal("Σχολ. Έτος: 2024-25", frm.ToolLabelSchoolYear.Text)
        Assert.Equal(#9/11/2024#, frm.txtDayFirst.Value.Date)
        Assert.Equal(#6/13/2025#, frm.txtDayLast.Value.Date)
        ' There is one item for each table of Lessons.xml, in file order.
        Assert.Equal({"Μαθηματικά", "Φυσική"}, frm.cboLessons.Items.Cast(Of String).ToArray())
        frm.cboLessons.SelectedItem = "Μαθηματικά"
        ' The lesson has three rows whose hours add up to 7; sEnotites repeats each unit once for
        ' each hour, so it holds 7 entries.
        Assert.Equal("Ενότητες: 3  Ώρες: 7", frm.lblTeachHours.Text)
        ' High enough for its text to be drawn.
        Assert.True(frm.lblTeachHours.ClientSize.Height >= frm.lblTeachHours.Font.Height)
        frm.txtDayFirst.Value = #1/2/2025#
        frm.mnuDatesSchYear.PerformClick()
        ' The school-year button's handler also serves this menu item and resets the pickers.
        Assert.Equal(#9/11/2024#, frm.txtDayFirst.Value.Date)
    End Sub

    ''' <summary>
    ''' 02/01 to 05/02/2025 on Thursdays and Fridays: Christmas to 07/01, the holiday 30/01, the
    ''' event of Sunday 02/02 held on Friday 31/01, and 16/01 excluded by ticking it.
    ''' </summary>
    Friend Shared Function Calculate(ByVal frm As Global.LessonsCalendar.frmMain) As String()
        frm.txtDayFirst.Value = #1/2/2025#
        frm.txtDayLast.Value = #2/5/2025#
        frm.cboLessons.SelectedItem = "Μαθηματικά"
        frm.chkDay5.Checked = True
        frm.chkDay6.Checked = True
        ' The first run builds the list. A tick counts only on the next run, which reads the
        ' ticked items into the excluded dates.
        frm.toolButtonCalc.PerformClick()
        frm.lstDates.SetItemChecked(frm.lstDates.Items.IndexOf("Πέμ 16/01/2025"), True)
        ' Substring(4) drops "Πέμ ", so CDate gets 16/01/2025.
        frm.mnuToolsCalc.PerformClick()
        Return {frm.lblTotalDays.Text, frm.lblErgasimes.Text, frm.lblDidaktikes.Text, frm.lblTotalHours.Text, frm.lblNoAcceptDays.Text}
    End Function

    ''' <summary>
    ''' 35 days run from 02/01 to 05/02. There are 19 teaching days: the weekdays from 08/01 to
    ''' 05/02, less 30/01 and 31/01. Six Thursdays and Fridays are listed, 1 is excluded and 5 are
    ''' active.
    ''' </summary>
    Friend Shared ReadOnly Counts As String() = {"Συνολικές: 35", "Εργάσιμες: 20", "Διδακτικές: 19", "Ενεργές: 5", "Απορριπτέες: 1"}
    Friend Shared ReadOnly Dates As String() = {"Πέμ 09/01/2025", "Παρ 10/01/2025", "Πέμ 16/01/2025", "Παρ 17/01/2025", "Πέμ 23/01/2025", "Παρ 24/01/2025"}

    <Fact>
    Public Sub CalculationCountsListsAndPairsTheTeachingDays()
        Dim frm = MainForm()
        Assert.Equal(Counts, Calculate(frm))
        Assert.Equal(Dates, frm.lstDates.Items.Cast(Of String).ToArray())
        Assert.Equal({"Πέμ 16/01/2025"}, frm.lstDates.CheckedItems.Cast(Of String).ToArray())
        ' Ακέραιοι takes 2 hours and Κλάσματα 3, and the excluded 16/01 takes none. AppendLine
        ' ends the text with a line break, hence the empty last line.
        Assert.Equal({"Πέμ 09/01/2025  Ακέραιοι αριθμοί", "Παρ 10/01/2025  Ακέραιοι αριθμοί", "Παρ 17/01/2025  Κλάσματα",
                      "Πέμ 23/01/2025  Κλάσματα", "Παρ 24/01/2025  Κλάσματα", ""}, frm.txtResults.Lines)
        ' All days from Monday to Friday; once the 7 hours are used the dates stand alone.
        frm.chkAllDays.Checked = True
        frm.toolButtonCalc.PerformClick()
        ' The weekdays from 08/01 to 05/02, less 30/01, 31/01 and the excluded 16/01, give 18.
        Assert.Equal("Ενεργές: 18", frm.lblTotalHours.Text)
        ' 08/01 is the first active day, so 17/01 is the seventh and takes the last hour.
        Assert.Equal("Παρ 17/01/2025  Δεκαδικοί αριθμοί", frm.txtResults.Lines(6))
        Assert.Equal("Δευ 20/01/2025", frm.txtResults.Lines(7))
    End Sub

    <Fact>
    Public Sub CalculationRefusesReversedDatesAndNoWeekday()
        Dim frm = MainForm()
        frm.txtDayFirst.Value = #2/5/2025#
        frm.txtDayLast.Value = #1/2/2025#
        frm.chkDay2.Checked = True
        ' The pickers are reversed, so the first check fails and AcceptDates stops there, showing
        ' one message.
        Dim seen = Answering(Sub() frm.toolButtonCalc.PerformClick(), Reply(DialogResult.OK))
        Assert.StartsWith("Δεν επιλέξατε σωστά ημερ/νία(-ες).", seen.Single())
        frm.txtDayLast.Value = #2/10/2025#
        ' With chkAllDays also unticked, chkDays 2 to 6 are all False and their sum is 0.
        frm.chkDay2.Checked = False
        seen = Answering(Sub() frm.toolButtonCalc.PerformClick(), Reply(DialogResult.OK))
        Assert.Equal("Δεν επιλέχτηκαν ημέρες διδασκαλίας του μαθήματος.", seen.Single())
        ' The calculation is refused before Calc_Dates runs, so nothing is counted or listed.
        Assert.Equal("Συνολικές: 0", frm.lblTotalDays.Text)
        Assert.Equal(0, frm.lstDates.Items.Count)
    End Sub
End Class
