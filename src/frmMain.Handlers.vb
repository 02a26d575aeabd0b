Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ' The next line of txtResults to print.
    Private iPrintLine As Integer

#Region " Windows Form Designer generated code "

#End Region

#Region "Form Handling"

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Show the school year, today's date and the lessons of Lessons.xml.
        statBarDate.Text = Format(Today, "dd/MM/yyyy")
        ShowSchoolYear()
        LoadLessons()
        ' My.Application turns the compatible text rendering off. Under Mono this label is then
        ' measured too low for its text, which is not drawn.
        lblTeachHours.UseCompatibleTextRendering = True
        ' The excluded dates of the book, one Date a row; the key lets a day be looked up.
        m_DropDatesTable.TableName = "ExceptionDates"
        m_DropDatesTable.Columns.Add("Date", GetType(Date))
        m_DropDatesTable.PrimaryKey = New DataColumn() {m_DropDatesTable.Columns(0)}
        ' Page setup, preview and print all work on the one document, so a page setup holds.
        PageSetupDialog1.Document = PrintDocument1
        PrintPreviewDialog1.Document = PrintDocument1
        PrintDialog1.Document = PrintDocument1
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not BookSaved() Then e.Cancel = True
    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click, toolButtonExit.Click
        Me.Close()
    End Sub

    Private Sub ShowSchoolYear()
        ToolLabelSchoolYear.Text = "Σχολ. Έτος: " & ConfigGen.SchoolYear
        btnSchoolYear_Click(Nothing, Nothing)
    End Sub

    Private Sub btnSchoolYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSchoolYear.Click, mnuDatesSchYear.Click
        ' The first and the last teaching day of the school year.
        txtDayFirst.Value = ConfigGen.StartYearLes
        txtDayLast.Value = ConfigGen.EndYearLes
    End Sub

    Private Sub LoadLessons()
        ' Each table of Lessons.xml is one lesson.
        m_DataSetLessons.Reset()
        m_DataSetLessons.ReadXml(Application.StartupPath & "\ApplConfig\Lessons.xml")
        cboLessons.Items.Clear()
        For Each tbl As DataTable In m_DataSetLessons.Tables
            cboLessons.Items.Add(tbl.TableName)
        Next
    End Sub

    Private Sub cboLessons_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLessons.SelectedValueChanged
        ' A unit stands in sEnotites once for each of its hours, in order.
        Dim lstEnotites As New List(Of String)
        Dim dr As DataRow
        Dim index As Short
        If cboLessons.SelectedIndex < 0 Then Exit Sub
        For Each dr In m_DataSetLessons.Tables(cboLessons.Text).Rows
            For index = 1 To Val(dr("Ώρες"))
                lstEnotites.Add(dr("Ενότητα").ToString)
            Next
        Next
        sEnotites = lstEnotites.ToArray
        lblTeachHours.Text = "Ενότητες: " & m_DataSetLessons.Tables(cboLessons.Text).Rows.Count & "  Ώρες: " & sEnotites.Length
    End Sub

    '  End Form Handling
#End Region

#Region "Calculation"

    Private Sub toolButtonCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolButtonCalc.Click, mnuToolsCalc.Click
        Dim sDate As String
        GetChoices()
        If Not AcceptDates() Then Exit Sub
        ' The ticked dates are excluded from the lesson; they stay ticked in the new list.
        m_DropDatesTable.Clear()
        For Each sDate In lstDates.CheckedItems
            m_DropDatesTable.Rows.Add(CDate(sDate.Substring(4)))
        Next
        Calc_Dates()
    End Sub

    Private Sub GetChoices()
        ' chkDays follows Weekday, which counts Sunday as 1, so Monday to Friday are 2 to 6.
        Dim index As Short
        For index = 2 To 6
            chkDays(index) = chkAllDays.Checked Or CType(grpDays.Controls("chkDay" & index), CheckBox).Checked
        Next
        sFirstDate = txtDayFirst.Value.Date
        sLastDate = txtDayLast.Value.Date
    End Sub

    Private Sub Calc_Dates()
        ' Lists the teaching days of the chosen weekdays from sFirstDate to sLastDate, pairs each
        ' one that is not excluded with the next unit of the lesson, and counts the days.
        Dim dDay As Date = sFirstDate
        Dim sDate As String
        Dim sKind As String
        Dim sColor As String = ""
        Dim bDrop As Boolean
        Dim iErgasimes As Short = 0
        Dim iDrop As Short = 0
        Dim sText As New System.Text.StringBuilder
        iTotalDays = 0
        iADid = 0
        iAAcc = 0
        lstDates.Items.Clear()
        Do While dDay <= sLastDate
            iTotalDays += 1
            sKind = ConfigGen.DayKind(dDay, sColor)
            If sColor = "green" Or sColor = "cyan" Then iErgasimes += 1
            If sKind = "ok" Then
                iADid += 1
                If chkDays(Weekday(dDay)) Then
                    sDate = Format(dDay, "ddd dd/MM/yyyy")
                    bDrop = m_DropDatesTable.Rows.Contains(dDay)
                    lstDates.Items.Add(sDate, bDrop)
                    If bDrop Then
                        iDrop += 1
                    Else
                        ' Once the lesson's hours have run out, the date stands alone.
                        If sEnotites IsNot Nothing AndAlso iAAcc < sEnotites.Length Then sDate &= "  " & sEnotites(iAAcc)
                        sText.AppendLine(sDate)
                        iAAcc += 1
                    End If
                End If
            End If
            dDay = dDay.AddDays(1)
        Loop
        txtResults.Text = sText.ToString
        ShowCounts(iErgasimes, iDrop)
    End Sub

    Private Sub ShowCounts(ByVal iErgasimes As Short, ByVal iDrop As Short)
        lblTotalDays.Text = "Συνολικές: " & iTotalDays
        lblErgasimes.Text = "Εργάσιμες: " & iErgasimes
        lblDidaktikes.Text = "Διδακτικές: " & iADid
        lblTotalHours.Text = "Ενεργές: " & iAAcc
        lblNoAcceptDays.Text = "Απορριπτέες: " & iDrop
    End Sub

    '  End Calculation
#End Region

#Region "Book Handling"

    Private Function BookSaved() As Boolean
        ' Asks to save an unsaved book; False means the user cancelled.
        If bBookChange Then
            Msg = "Το βιβλίο δεν έχει αποθηκευτεί." & vbNewLine & "Θέλετε να αποθηκευτεί;"
            Select Case MsgBox(Msg, MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation, frm_Title)
                Case MsgBoxResult.Yes
                    mnuFilesSave_Click(Nothing, Nothing)
                    Return Not bBookChange
                Case MsgBoxResult.Cancel
                    Return False
            End Select
        End If
        Return True
    End Function

    Private Sub txtResults_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtResults.TextChanged
        bBookChange = True
    End Sub

    Private Sub mnuFilesNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilesNew.Click, toolButtonNew.Click
        If Not BookSaved() Then Exit Sub
        lstDates.Items.Clear()
        txtResults.Clear()
        m_DropDatesTable.Clear()
        iTotalDays = 0
        iADid = 0
        iAAcc = 0
        ShowCounts(0, 0)
        sFileName = ""
        btnSchoolYear_Click(Nothing, Nothing)
        bBookChange = False
    End Sub

    Private Sub mnuFilesSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilesSave.Click, toolButtonSave.Click, toolsTextSave.Click
        ' A book with no file yet is saved as a new one.
        If sFileName = "" Then
            mnuFilesSaveAs_Click(sender, e)
        Else
            WriteBook()
        End If
    End Sub

    Private Sub mnuFilesSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilesSaveAs.Click
        dlgSaveFile.Filter = "Βιβλίο (*.xml)|*.xml"
        If dlgSaveFile.ShowDialog(Me) = DialogResult.OK Then
            sFileName = dlgSaveFile.FileName
            WriteBook()
        End If
    End Sub

    Private Sub WriteBook()
        ' The book holds the pickers, the lesson, the weekday boxes, the excluded dates and the
        ' results text as it stands.
        Dim oBook As New ConfigBook
        Dim tblDates As DataTable
        Dim sDays As String = ""
        Dim index As Short
        oBook.FirstDate = txtDayFirst.Value.Date
        oBook.LastDate = txtDayLast.Value.Date
        For index = 2 To 6
            If CType(grpDays.Controls("chkDay" & index), CheckBox).Checked Then sDays &= index
        Next

        m_BookDataSet.Reset()
        m_BookDataSet.DataSetName = "Book"
        m_ConfigTable = m_BookDataSet.Tables.Add("Config")
        m_ConfigTable.Columns.Add("FirstDate", GetType(Date))
        m_ConfigTable.Columns.Add("LastDate", GetType(Date))
        m_ConfigTable.Columns.Add("Lesson")
        m_ConfigTable.Columns.Add("Days")
        m_ConfigTable.Columns.Add("AllDays", GetType(Boolean))
        m_ConfigTable.Columns.Add("Text")
        m_ConfigTable.Rows.Add(oBook.FirstDate, oBook.LastDate, cboLessons.Text, sDays, chkAllDays.Checked, txtResults.Text)
        tblDates = m_BookDataSet.Tables.Add("ExceptionDates")
        tblDates.Columns.Add("Date", GetType(Date))
        For index = 0 To m_DropDatesTable.Rows.Count - 1
            oBook.ExceptionDates(index) = m_DropDatesTable.Rows(index)(0)
            tblDates.Rows.Add(oBook.ExceptionDates(index))
        Next
        m_BookDataSet.WriteXml(sFileName, XmlWriteMode.WriteSchema)
        bBookChange = False
    End Sub

    Private Sub mnuFilesOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilesOpen.Click, toolButtonOpen.Click
        Dim oBook As New ConfigBook
        Dim trow As DataRow
        Dim index As Short
        If Not BookSaved() Then Exit Sub
        dlgOpenFile.Filter = "Βιβλίο (*.xml)|*.xml"
        If dlgOpenFile.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        m_BookDataSet.Reset()
        m_BookDataSet.ReadXml(dlgOpenFile.FileName, XmlReadMode.ReadSchema)
        m_ConfigTable = m_BookDataSet.Tables("Config")
        trow = m_ConfigTable.Rows(0)
        oBook.FirstDate = trow("FirstDate")
        oBook.LastDate = trow("LastDate")
        m_DropDatesTable.Clear()
        For index = 0 To m_BookDataSet.Tables("ExceptionDates").Rows.Count - 1
            oBook.ExceptionDates(index) = m_BookDataSet.Tables("ExceptionDates").Rows(index)(0)
            m_DropDatesTable.Rows.Add(oBook.ExceptionDates(index))
        Next

        txtDayFirst.Value = oBook.FirstDate
        txtDayLast.Value = oBook.LastDate
        cboLessons.SelectedItem = trow("Lesson").ToString
        For index = 2 To 6
            CType(grpDays.Controls("chkDay" & index), CheckBox).Checked = trow("Days").ToString.Contains(CStr(index))
        Next
        chkAllDays.Checked = trow("AllDays")
        ' The list and the counts are worked out again; the text is the saved one, edits included.
        GetChoices()
        Calc_Dates()
        txtResults.Text = trow("Text").ToString
        sFileName = dlgOpenFile.FileName
        bBookChange = False
    End Sub

    '  End Book Handling
#End Region

#Region "Printing"

    Private Sub mnuFilesPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilesPageSetup.Click
        PageSetupDialog1.ShowDialog(Me)
    End Sub

    Private Sub mnuFilesPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilesPrintPreview.Click
        PrintPreviewDialog1.ShowDialog(Me)
    End Sub

    Private Sub mnuFilesPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilesPrint.Click, toolsTextPrint.Click
        ' Under Mono a preview leaves its own controller on the document; printing goes to the printer.
        PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
        If PrintDialog1.ShowDialog(Me) = DialogResult.OK Then PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        iPrintLine = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The lines of the results text in its font, inside the margins, a page at a time.
        Dim sLines() As String = txtResults.Lines
        ' The page is drawn in points; the margins come in hundredths of an inch.
        Dim yPos As Single = e.MarginBounds.Top * 0.72!
        Dim lineHeight As Single = txtResults.Font.GetHeight(72)
        e.Graphics.PageUnit = GraphicsUnit.Point
        Do While iPrintLine < sLines.Length AndAlso yPos + lineHeight <= e.MarginBounds.Bottom * 0.72!
            e.Graphics.DrawString(sLines(iPrintLine), txtResults.Font, Brushes.Black, e.MarginBounds.Left * 0.72!, yPos)
            yPos += lineHeight
            iPrintLine += 1
        Loop
        e.HasMorePages = iPrintLine < sLines.Length
    End Sub

    '  End Printing
#End Region

#Region "Tools"

    Private Sub mnuToolsLesExpl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsLesExpl.Click
        Dim frm As New frmLessonsManager
        frm.ShowDialog(Me)
        ' The lessons manager may have saved Lessons.xml.
        LoadLessons()
    End Sub

    Private Sub mnuToolsOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsOptions.Click
        Dim frm As New frmOptions
        If frm.ShowDialog(Me) = DialogResult.OK Then
            ConfigGen.Refresh()
            ShowSchoolYear()
        End If
    End Sub

    Private Sub mnuToolsYearPlan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsYearPlan.Click, mnuDatesYearPlan.Click
        ' A new plan each time, as it reads ConfigGen when it is created.
        Dim frm As New frmYearPlan
        frm.Show()
    End Sub

    '  End Tools
#End Region

#Region "Help and Text Commands"

    Private Sub mnuHelpContents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpContents.Click, toolButtonHelp.Click
        Msg = "1. Δώστε την αρχική και την τελική ημερ/νία ή πατήστε «Διδακτικό έτος»." & vbNewLine _
            & "2. Επιλέξτε το μάθημα." & vbNewLine _
            & "3. Επιλέξτε τις ημέρες διδασκαλίας του μαθήματος." & vbNewLine _
            & "4. Πατήστε «Υπολογισμός» (F9)." & vbNewLine _
            & "5. Τσεκάρετε στη λίστα τις ημερ/νίες που εξαιρούνται και πατήστε ξανά «Υπολογισμός»." & vbNewLine _
            & "6. Αποθηκεύστε το βιβλίο ή εκτυπώστε τις ημερ/νίες από το μενού «Αρχεία»." & vbNewLine _
            & "Από το μενού «Εργασίες» αλλάζετε τις Επιλογές (σχολ. έτος, αργίες, εκδηλώσεις, εκδρομές)" & vbNewLine _
            & "και με τη «Διαχείρηση μαθημάτων» τα μαθήματα και τις ενότητές τους."
        MsgBox(Msg, MsgBoxStyle.Information, frm_Title)
    End Sub

    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        With My.Application.Info
            Msg = .Title & vbNewLine _
                & System.String.Format("Έκδοση {0}.{1:00}.{2}.{3}", .Version.Major, .Version.Minor, .Version.Build, .Version.Revision) & vbNewLine _
                & .Copyright
        End With
        MsgBox(Msg, MsgBoxStyle.Information, frm_Title)
    End Sub

    Private Sub mnuRTextUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRTextUndo.Click
        txtResults.Undo()
    End Sub

    Private Sub mnuRTextCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRTextCut.Click, toolsTextCut.Click
        txtResults.Cut()
    End Sub

    Private Sub mnuRTextCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRTextCopy.Click, toolsTextCopy.Click
        txtResults.Copy()
    End Sub

    Private Sub mnuRTextPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRTextPaste.Click, toolsTextPaste.Click
        ' As plain text: Mono's rich-text paste garbles Greek letters.
        txtResults.Paste(DataFormats.GetFormat(DataFormats.UnicodeText))
    End Sub

    Private Sub mnuRTextDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRTextDel.Click
        txtResults.SelectedText = ""
    End Sub

    Private Sub mnuRTextSelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRTextSelAll.Click
        txtResults.SelectAll()
    End Sub

    Private Sub TabPageText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPageText.Click
        txtResults.Focus()
    End Sub

    Private Sub mnuFilesNew_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles mnuFilesNew.Paint, mnuFilesOpen.Paint, mnuFileExit.Paint
        ' While an item is highlighted the status bar says what it does.
        Dim sHelp As String = sender.ToolTipText
        If sHelp = "" Then sHelp = sender.Text
        If sender.Selected Then
            statBarHelp.Text = sHelp
        ElseIf statBarHelp.Text = sHelp Then
            statBarHelp.Text = "Περιμένω εντολή..."
        End If
    End Sub

    '  End Help and Text Commands
#End Region
End Class
