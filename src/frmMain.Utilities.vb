' Validates the user's date range and weekday selection before it is used, showing a critical
' message box and returning False at the first failed check. The picker values, the fields
' sFirstDate and sLastDate, and the chkDays entries for indexes 2 to 6 are checked in that order,
' and the shared Msg field holds each message.
Option Strict Off
Option Explicit On

Imports System
Imports VB = Microsoft.VisualBasic

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Utilities"
    Private Function AcceptDates() As Boolean
        ' Function purpose:
        '   This function checks the selected dates.
        ' Arguments:
        '   None.
        ' Returns:
        '   True when Dates are OK, other False.
        '-------------------------------------------
        Dim iChk As Integer
        Dim index As Short
        '
        If txtDayFirst.Value > txtDayLast.Value Then
            Msg = "Δεν επιλέξατε σωστά ημερ/νία(-ες)." & vbNewLine _
                & "Επιλέξτε από το Ημερολόγιο."
            MsgBox(Msg, MsgBoxStyle.Critical, frm_Title)
            Return False
        End If
        '
        If sFirstDate > sLastDate Then
            Msg = "Οι ημερ/νίες δόθηκαν ανάποδα." & vbNewLine _
                & "Επιλέξτε σωστά τις ημερ/νίες"
            MsgBox(Msg, MsgBoxStyle.Critical, frm_Title)
            ' Both pickers are reset to the same date, built from ConfigGen.Year1, so the next
            ' attempt starts from an equal pair.
            txtDayFirst.Value = CDate("11/09/" & ConfigGen.Year1)
            txtDayLast.Value = CDate("11/09/" & ConfigGen.Year1)
            Return False
        End If
        '
        iChk = 0
        ' Only indexes 2 through 6 are summed, and chkDay2 gets focus when none is set.
        For index = 2 To 6
            iChk = iChk + CInt(chkDays(index))
        Next index
        ' Only a total of exactly zero counts as no day selected.
        If iChk = 0 Then
            Msg = "Δεν επιλέχτηκαν ημέρες διδασκαλίας του μαθήματος."
            MsgBox(Msg, MsgBoxStyle.Critical, frm_Title)
            chkDay2.Focus()
            Return False
        End If

        Return True
    End Function

    '  End Utilities
#End Region
End Class
