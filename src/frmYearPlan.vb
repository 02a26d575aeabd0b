''' <summary>
''' Shows a school-year calendar in a grid. There is one column per month from September of the
''' first year to June of the second, and one row per weekday position. Each date is coloured and
''' given a tooltip according to its day kind. On load the form builds the in-memory m_dates table,
''' Dates_Calc fills it with one row per classified day, and FillGrid lays the months out by looking
''' each date up in that table, so the two must run in that order. A picture box on the form
''' separately paints a fixed rectangle and the bytes of its region data.
''' </summary>
Public Class frmYearPlan
    ''' <summary>
    ''' Read once when the form instance is created, so later configuration changes are not seen by
    ''' this form; Year1 supplies September to December and Year2 January to June.
    ''' </summary>
    Private inYear1 As Int16 = frmMain.ConfigGen.Year1
    Private inYear2 As Int16 = frmMain.ConfigGen.Year2
    Private m_dates As New DataTable

    Private Sub Dates_Calc()
        Dim icounter As Int16 = 1
        Dim cntdaysYear As Int16
        Dim daysYear As Int16
        Dim i, d As Int16
        Dim tmpDt As DateTime
        Dim sKind As String
        Dim sColor As String = ""
        cntdaysYear = 0
        d = 0
        m_dates.Clear()

        ' The date strings are day/month/year, so this spans 1 September of the first year to 30
        ' June of the second; the loop runs to daysYear inclusive so 30 June itself is classified.
        daysYear = DateDiff("d", CDate("1/9/" & inYear1), CDate("30/6/" & inYear2))
        For i = 0 To daysYear
            tmpDt = DateAdd("d", i, DateTime.Parse("1/9/" & inYear1))
            ' ConfigOptions.DayKind gives each day its kind and colour; green and cyan days are
            ' working days.
            sKind = frmMain.ConfigGen.DayKind(tmpDt, sColor)
            ' Days whose kind is an empty string get no row, so FillGrid leaves their cells
            ' uncoloured and without a tooltip.
            If sKind <> "" Then Call Add2DB(tmpDt, sKind, sColor)
            If sColor = "green" Or sColor = "cyan" Then d += 1
            If sKind = "ok" Then
                cntdaysYear += 1
                icounter += 1
            End If
        Next
    End Sub

    Private Sub Add2DB(ByVal sDt As DateTime, ByVal str As String, ByVal clr As String)
        Dim dr As DataRow
        ' Rows.Add with no values appends a row at once, with id filled by the auto-increment, and
        ' the remaining fields are then set on that row.
        dr = m_dates.Rows.Add()
        dr("dates") = sDt
        dr("descript") = str
        dr("color") = clr
        dr = Nothing
    End Sub

    Private Sub FillGrid()
        Dim i, rc, cc As Int16
        Dim cc1, cntDays As Int16
        Dim dRows() As DataRow
        Dim strColor As String

        ' Row i stands for weekday i Mod 7 + 1, Monday being 1, so every seventh row repeats the
        ' same weekday.
        dgView.Rows.Add(36)
        dgView.Columns(1).Width = dgView.Width / 10

        Me.Text = "Σχολ. έτος : " & frmMain.ConfigGen.SchoolYear
        'Τοποθέτηση των ημερών στην πρώτη στήλη
        For i = 0 To dgView.Rows.Count - 1
            rc = i Mod 7 + 1
            dgView.Rows(i).Cells(0).Value = Choose(rc, "Δευ", "Τρί", "Τετ", "Πέμ", "Παρ", "Σάβ", "Κυρ")
            ' Saturday and Sunday labels are greyed.
            If rc = 6 Or rc = 7 Then dgView.Rows(i).Cells(0).Style.BackColor = Color.Gray
        Next

        'Φόρτωση των ημερομηνιών με χρώμα σύμφωνα με την κατάσταση της ημέρας
        For cc = 1 To 10
            Select Case cc
                Case 1 To 4
                    rc = cc + 8            'Μήνας προς εξέταση
                    ' cc1 is the weekday of the month's first day with Monday = 1, so day n lands
                    ' in row cc1 - 1 + n - 1, which carries the same weekday label; a month
                    ' starting on a Wednesday (cc1 = 3) puts day 1 in row 2, labelled Τετ since 2
                    ' Mod 7 + 1 = 3.
                    cc1 = Weekday(CDate("1/" & rc & "/" & inYear1), vbMonday)
                    For cntDays = 0 To DateTime.DaysInMonth(inYear1, rc) - 1
                        ' DataTable filter date literals are read as month/day/year, unlike the
                        ' CDate strings, and match only a stored value at midnight, which is what
                        ' Dates_Calc stores; if several rows share the date only the first is
                        ' used.
                        dRows = m_dates.Select("[dates] = #" & rc & "/" & cntDays + 1 & "/" & inYear1 & "#")
                        dgView.Rows(cc1 - 1 + cntDays).Cells(cc).Value = cntDays + 1
                        If dRows.Length > 0 Then
                            dgView.Rows(cc1 - 1 + cntDays).Cells(cc).ToolTipText = dRows(0)("descript").ToString
                            strColor = dRows(0)("color").ToString
                            ' Only these four colour names are mapped; any other value keeps the
                            ' cell's default background but still sets the tooltip.
                            If strColor = "green" Then
                                dgView.Rows(cc1 - 1 + cntDays).Cells(cc).Style.BackColor = Color.Green
                            ElseIf strColor = "gray" Then
                                dgView.Rows(cc1 - 1 + cntDays).Cells(cc).Style.BackColor = Color.Gray
                            ElseIf strColor = "red" Then
                                dgView.Rows(cc1 - 1 + cntDays).Cells(cc).Style.BackColor = Color.Red
                            ElseIf strColor = "cyan" Then
                                dgView.Rows(cc1 - 1 + cntDays).Cells(cc).Style.BackColor = Color.Cyan
                            End If
                        End If
                    Next
                Case 5 To 10
                    ' Columns 5 to 10 are months 1 to 6 of the second year, placed by the same
                    ' weekday rule as above.
                    rc = cc - 4
                    cc1 = Weekday(CDate("1/" & rc & "/" & inYear2), vbMonday)
                    For cntDays = 0 To DateTime.DaysInMonth(inYear2, rc) - 1
                        dRows = m_dates.Select("[dates] = #" & rc & "/" & cntDays + 1 & "/" & inYear2 & "#")
                        dgView.Rows(cc1 - 1 + cntDays).Cells(cc).Value = cntDays + 1
                        If dRows.Length > 0 Then
                            dgView.Rows(cc1 - 1 + cntDays).Cells(cc).ToolTipText = dRows(0)("descript").ToString
                            strColor = dRows(0)("color").ToString
                            If strColor = "green" Then
                                dgView.Rows(cc1 - 1 + cntDays).Cells(cc).Style.BackColor = Color.Green
                            ElseIf strColor = "gray" Then
                                dgView.Rows(cc1 - 1 + cntDays).Cells(cc).Style.BackColor = Color.Gray
                            ElseIf strColor = "red" Then
                                dgView.Rows(cc1 - 1 + cntDays).Cells(cc).Style.BackColor = Color.Red
                            ElseIf strColor = "cyan" Then
                                dgView.Rows(cc1 - 1 + cntDays).Cells(cc).Style.BackColor = Color.Cyan
                            End If
                        End If
                    Next
            End Select
        Next
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmYearPlan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        m_dates.TableName = "Dates"
        m_dates.Columns.Add("id", GetType(Integer))
        m_dates.Columns("id").AutoIncrement = True
        m_dates.Columns.Add("dates", GetType(DateTime))
        m_dates.Columns.Add("descript", GetType(String))
        m_dates.Columns.Add("color", GetType(String))

        '---- define a primary key ----
        Dim pk(1) As DataColumn
        pk(0) = m_dates.Columns("id")
        ' The key is the auto-increment id, not the date, so the table itself does not reject
        ' repeated dates.
        m_dates.PrimaryKey = pk

        ' Dates_Calc must fill m_dates before FillGrid looks dates up in it.
        Call Dates_Calc()
        Call FillGrid()
    End Sub

    Private Sub subSetupPicBox()

    End Sub

    Public Sub GetRegionDataExample(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Create a region from a rectangle.
        Dim rect1 As New Rectangle(20, 20, 100, 200)

        ' Draw the rectangle.
        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, rect1)

        ' Create and initialize a region object.
        Dim myRegion As New Region(rect1)

        Dim myRegionData As Drawing2D.RegionData
        Dim myArraySize As Integer

        ' Get the region data for the region.
        myRegionData = myRegion.GetRegionData()
        myRegion.Dispose()

        ' Get the length of the array for the RegionData object. 
        myArraySize = myRegionData.Data.Length

        ' Display the region data.
        DisplayRegionData(e, myArraySize, myRegionData)
    End Sub

    Public Sub DisplayRegionData(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal len As Integer, ByVal dat As Drawing2D.RegionData)
        ' Display the contents of the array in the form. 
        ' Set the location for the display.
        Dim xStart As Single = 20
        Dim yStart As Single = 140

        ' Set the font type and size.
        Dim myFont As New Font("Arial", 8)

        ' Create a brush object.
        Dim myBrush As New SolidBrush(Color.Black)
        e.Graphics.DrawString("myRegionData = ", myFont, myBrush, New PointF(xStart, yStart))
        yStart = 160
        Dim x As Integer
        ' Values are drawn 30 pixels apart from x = 20, and the wrap test runs before drawing, so
        ' a line holds ten values (x = 20 to 290) before moving down 20 pixels.
        For x = 0 To len - 1
            If xStart > 300 Then
                yStart += 20
                xStart = 20
            End If
            e.Graphics.DrawString(dat.Data(x).ToString(), myFont, myBrush, New PointF(xStart, yStart))
            xStart += 30
        Next x
        myFont.Dispose()
        myBrush.Dispose()
    End Sub

    Private Sub picBox_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picBox.Paint
        ' The rectangle and its region bytes are rebuilt and redrawn on every repaint of the
        ' picture box.
        Call GetRegionDataExample(e)
    End Sub

    Private Sub lstView_DrawSubItem(sender As Object, e As DrawListViewSubItemEventArgs)
        e.DrawBackground()
    End Sub

    Private Sub dgView_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgView.Resize
        For i As Int16 = 1 To 10
            ' Each of the ten month columns gets a tenth of the grid width less 10 pixels; the
            ' day-name column 0 is not resized here.
            dgView.Columns(i).Width = dgView.Width / 10 - 10
        Next
    End Sub
End Class
