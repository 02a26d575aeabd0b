Option Explicit On 

Public Class ConfigOptions
    'variables
    Private s_UserName As String
    Private s_SchoolYear As String
    Private i_Year1, i_year2 As Short
    Private d_StartYearLes, d_EndYearLes As Date
    Private d_Pasxa As Date
    Private s_Argies, s_Events, s_Ekdrom, s_Diafora As String

    'constructors
    Public Sub New()
        MyBase.New()
        SetUp()
    End Sub

    'methods
    Public Sub Refresh()
        SetUp()
    End Sub

    'private methods
    Private Sub SetUp()
        'To be called either from constructor
        'or from Refresh method
        Dim dsConfig As New DataSet
        Dim trow As DataRow
        Dim tLine As String = ""
        Dim tDate1 As String = ""
        Dim tDates As String = ""
        Dim j As Short

        ' The GenConfig table must come before the date tables in the file, because their year
        ' suffixes come from i_Year1 and i_year2 set there.
        dsConfig.ReadXml(Application.StartupPath & "\ApplConfig\ConfigAppl.xml")
        For Each tbl As DataTable In dsConfig.Tables
            If tbl.TableName = "GenConfig" Then
                ' Only the first GenConfig row is read.
                trow = dsConfig.Tables("GenConfig").Rows(0)
                s_UserName = CStr(trow("cName"))
                s_SchoolYear = CStr(trow("cSchYear"))
                i_Year1 = CShort(s_SchoolYear.Substring(0, 4))
                i_year2 = i_Year1 + 1
                d_Pasxa = fCalcPasxa(i_year2)
                ' The file gives only day and month. The year is appended and the string is
                ' converted with the current culture's date format.
                d_StartYearLes = trow("cStartDate") & "/" & i_Year1.ToString()
                d_EndYearLes = trow("cEndDate") & "/" & i_year2.ToString()
            Else
                ' An empty table leaves its property holding the value from an earlier SetUp.
                If tbl.Rows.Count > 0 Then
                    For j = 0 To tbl.Rows.Count - 1
                        tLine = tbl.Rows(j).Item(0).ToString
                        ' Characters 3 and 4 are the month, which is made zero-based here.
                        ' September to December take the first year and January to June the
                        ' second. July and August are rejected and left out of the list.
                        Select Case CShort(tLine.Substring(3, 2)) - 1
                            Case 8 To 11
                                tDate1 = tLine & "/" & i_Year1
                            Case 0 To 5
                                tDate1 = tLine & "/" & i_year2
                            Case Else
                                MsgBox("Υπάρχει κάποιο λάθος στις ημερομηνίες του αρχείου : " & tbl.TableName, MsgBoxStyle.Exclamation, "ConfigAppl.Open")
                                Continue For
                        End Select
                        ' A Sunday moves back two days and a Saturday one day, so events
                        ' always land on Friday. The Saturday check runs after the Sunday one,
                        ' so a moved date is not shifted twice.
                        If tbl.TableName = "Εκδηλώσεις" Then
                            'set it to friday or saturday the 
                            'weekend before the events day
                            If Weekday(CDate(tDate1), FirstDayOfWeek.Sunday) = vbSunday Then tDate1 = Format(DateAdd("d", -2, tDate1), "dd/MM/yyyy")
                            If Weekday(CDate(tDate1), FirstDayOfWeek.Sunday) = vbSaturday Then tDate1 = Format(DateAdd("d", -1, tDate1), "dd/MM/yyyy")
                        End If
                        'concatenate the dates
                        tDates += tDate1 & ","
                    Next
                    'Assign the dates to the pubic variable
                    Select Case tbl.TableName
                        ' Each list is comma-terminated, e.g. "25/12/2023,01/01/2024,".
                        Case "Αργίες"
                            s_Argies = tDates
                        Case "Εκδηλώσεις"
                            s_Events = tDates
                        Case "Εκδρομές"
                            s_Ekdrom = tDates
                        Case "Διάφορα"
                            s_Diafora = tDates
                    End Select
                End If
                'restore to null for the next table
                tDates = ""
            End If
        Next
        dsConfig.Dispose()
    End Sub

    'properties
    Public Property EndYearLes() As Date
        Get
            Return d_EndYearLes
        End Get
        Set(ByVal Value As Date)
            d_EndYearLes = Value
        End Set
    End Property
    Public Property StartYearLes() As Date
        Get
            Return d_StartYearLes
        End Get
        Set(ByVal Value As Date)
            d_StartYearLes = Value
        End Set
    End Property

    Public Property UserName() As String
        Get
            Return s_UserName
        End Get
        Set(ByVal Value As String)
            s_UserName = Value
        End Set
    End Property

    Public Property SchoolYear() As String
        Get
            Return s_SchoolYear
        End Get
        Set(ByVal Value As String)
            ' This updates the years and Easter but not StartYearLes or EndYearLes.
            i_Year1 = CShort(Value.Substring(0, 4))
            i_year2 = i_Year1 + 1
            d_Pasxa = fCalcPasxa(i_year2)
            s_SchoolYear = Value
        End Set
    End Property
    Public ReadOnly Property Year1() As Short
        Get
            Return i_Year1
        End Get
    End Property
    Public ReadOnly Property Year2() As Short
        Get
            Return i_year2
        End Get
    End Property
    Public ReadOnly Property Pasxa() As Date
        Get
            Return d_Pasxa
        End Get
    End Property

    ''' <summary>
    ''' Returns the Orthodox Easter date for the given year. Example for 2024: (2022 Mod 19) *
    ''' 11 Mod 30 = 28, which is above 23, so the moon falls on 16 April; adding 13 days gives
    ''' Monday 29 April, and the next Sunday is 5 May.
    ''' </summary>
    Private Function fCalcPasxa(ByVal Year As Short) As Date
        'calculate first the full moon following the
        'vernal equinox and named as "ecclesiastic" moon
        Dim iTemp, iMineEc As Short
        Dim dEcDate, dPascha As Date

        iTemp = Year - 2
        iTemp = iTemp Mod 19
        iTemp = iTemp * 11
        iMineEc = iTemp Mod 30

        ' A moon value from 24 to 29 gives April 15 to 20. Otherwise the day counts from March
        ' 21 upward, and DateAdd rolls days past 31 over into April.
        iTemp = 44 - iMineEc
        'calculate the full moon day
        If iMineEc > 23 Then
            dEcDate = DateSerial(Year, 4, iTemp)
        Else ' may be in March
            dEcDate = DateAdd("d", iTemp - 1, DateSerial(Year, 3, 1))
        End If

        ' The final step always moves strictly past this date. If it is already a Sunday, 8 -
        ' 1 adds a whole week.
        dPascha = DateAdd("d", 13, dEcDate)
        ' Begin our search on the ecMoon day.
        Return DateAdd("d", 8 - Weekday(dPascha, FirstDayOfWeek.Sunday), dPascha)
    End Function

    ''' <summary>
    ''' The kind of one day as the year plan shows it, with its colour: "ok" (green) is a teaching
    ''' day, cyan a working day without teaching, red a holiday, gray a weekend. A day before
    ''' 1 September or after 30 June outside the teaching year has no kind and no colour ("").
    ''' </summary>
    Public Function DayKind(ByVal tmpDt As Date, ByRef sColor As String) As String
        ' The lists hold their dates as "dd/MM/yyyy", so a day is looked up in that form.
        Dim sDt As String = Format(tmpDt, "dd/MM/yyyy")
        sColor = "red"
        With tmpDt
            If Weekday(tmpDt) = vbSunday Or Weekday(tmpDt) = vbSaturday Then
                sColor = "gray"
                Return "ΣΚ"
                'Προετοιμασία
            ElseIf .CompareTo(d_StartYearLes) < 0 Then
                sColor = "cyan"
                If tmpDt >= DateSerial(i_Year1, 9, 1) Then Return "Προετοιμασία"
                sColor = ""
                Return ""
                'Κλείσιμο σχολ. έτους
            ElseIf .CompareTo(d_EndYearLes) > 0 Then
                sColor = "cyan"
                If tmpDt <= DateSerial(i_year2, 6, 30) Then Return "Κλείσιμο έτους"
                sColor = ""
                Return ""
                'Διακοπές Χριστουγέννων
            ElseIf .CompareTo(DateSerial(i_Year1, 12, 24)) >= 0 AndAlso .CompareTo(DateSerial(i_year2, 1, 7)) <= 0 Then
                Return "Διακοπές Χριστουγέννων"
                'Διακοπές Πάσχα
            ElseIf .CompareTo(DateAdd("d", -7, d_Pasxa)) >= 0 AndAlso .CompareTo(DateAdd("d", 7, d_Pasxa)) <= 0 Then
                Return "Διακοπές Πάσχα"
            ' Easter Sunday minus 48 days (6 weeks plus 6 days) is always a Monday. Plus
            ' 50 days below (7 weeks plus 1) is also a Monday.
            ElseIf .CompareTo(DateAdd("d", -48, d_Pasxa)) = 0 Then
                Return "Καθ.Δευτέρα"
            ElseIf .CompareTo(DateAdd("d", 50, d_Pasxa)) = 0 Then
                Return "Αγ.Πνεύματος"
            ElseIf .CompareTo(DateSerial(i_year2, 5, 1)) = 0 Then
                Return "Πρωτομαγιά"
            ElseIf .CompareTo(DateSerial(i_Year1, 10, 28)) = 0 Then
                Return "Εθν.Εορτή"
            ElseIf .CompareTo(DateSerial(i_year2, 3, 25)) = 0 Then
                Return "Εθν.Εορτή"
            ElseIf InStr(s_Argies, sDt) = 0 And InStr(s_Diafora, sDt) = 0 Then
                'Αν Εκδήλωση ή Εκδρομή
                If InStr(s_Events, sDt) = 0 And InStr(s_Ekdrom, sDt) = 0 Then
                    sColor = "green"
                    Return "ok"
                End If
                sColor = "cyan"
                If InStr(s_Ekdrom, sDt) = 0 Then Return "Εκδήλωση"
                Return "Εκδρομή"
            End If
        End With
        Return "Αργία"
    End Function

    Public Property Argies() As String
        Get
            Return s_Argies
        End Get
        Set(ByVal Value As String)
            s_Argies = Value
        End Set
    End Property

    Public Property Events() As String
        Get
            Return s_Events
        End Get
        Set(ByVal Value As String)
            s_Events = Value
        End Set
    End Property

    Public Property Ekdrom() As String
        Get
            Return s_Ekdrom
        End Get
        Set(ByVal Value As String)
            s_Ekdrom = Value
        End Set
    End Property

    Public Property Diafora() As String
        Get
            Return s_Diafora
        End Get
        Set(ByVal Value As String)
            s_Diafora = Value
        End Set
    End Property

End Class

Public Class ConfigBook
    Private d_f1Date, d_f2Date As Date
    Private d_excDates As Date()

    Public Property FirstDate() As Date
        Get
            Return d_f1Date
        End Get
        Set(ByVal Value As Date)
            d_f1Date = Value
        End Set
    End Property

    Public Property LastDate() As Date
        Get
            Return d_f2Date
        End Get
        Set(ByVal Value As Date)
            d_f2Date = Value
        End Set
    End Property

    Public Property ExceptionDates(ByVal i As Short) As Date
        Get
            Return d_excDates(i)
        End Get
        Set(ByVal Value As Date)
            ' Every set grows the array by one whatever i is, so i must be the next free
            ' index. A larger i throws, and reusing an index still adds an empty slot.
            If d_excDates Is Nothing Then
                ReDim d_excDates(0)
            Else
                ReDim Preserve d_excDates(UBound(d_excDates) + 1)
            End If
            d_excDates(i) = Value
        End Set
    End Property

End Class
