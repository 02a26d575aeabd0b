' Declares the main form's working state and the controls it owns, and releases the designer's
' component container when the form is disposed. The data holders are DataSet and DataTable fields
' created by field initializers, so they exist before the constructor body calls
' InitializeComponent. Each control is a Friend WithEvents field that stays Nothing until
' InitializeComponent assigns it, and that assignment attaches any handler declared with Handles
' on it. Dispose frees the component container first and then passes control to the base Form,
' which disposes the form's child controls.
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds Nothing until assigned, so code reading it before a file is chosen must allow for a
    ''' missing name.
    ''' </summary>
    Private sFileName As String
    ''' <summary>
    ''' Created at construction and never reassigned here, so the reference is not Nothing when the
    ''' form starts. Its tables begin empty.
    ''' </summary>
    Private m_DataSetLessons As New DataSet
    Private m_BookDataSet As New DataSet
    ''' <summary>
    ''' Starts as an empty table with no columns. Columns must be added or loaded before rows can be
    ''' filled.
    ''' </summary>
    Private m_ConfigTable As New DataTable
    Private m_DropDatesTable As New DataTable
    Private m_dt_dates As New DataTable
    ''' <summary>
    ''' Public and created with New at construction, so code outside the form can read or change the
    ''' same options object the form uses.
    ''' </summary>
    Public ConfigGen As New ConfigOptions
    ''' <summary>
    ''' Defaults to False until some code sets it.
    ''' </summary>
    Private bBookChange As Boolean
    ''' <summary>
    ''' Declared As Date despite the name, so it defaults to Date.MinValue (1 January 0001) rather
    ''' than to an empty string until a value is stored.
    ''' </summary>
    Private sFirstDate As Date
    Private sLastDate As Date
    ''' <summary>
    ''' An unassigned dynamic array is Nothing, so calling Length or indexing into it throws until
    ''' it is created with ReDim or assigned.
    ''' </summary>
    Private sEnotites() As String
    ''' <summary>
    ''' Short fields range from -32768 to 32767 and default to 0, so counts stored here must stay
    ''' inside that range.
    ''' </summary>
    Private iADid As Short
    Private iAAcc As Short
    ''' <summary>
    ''' VB array bounds are inclusive, so (7) gives eight slots, indices 0 through 7, each False at
    ''' start.
    ''' </summary>
    Private chkDays(7) As Boolean
    ''' <summary>
    ''' Also a Short. Adding past 32767 raises an overflow error while integer overflow checks are
    ''' on.
    ''' </summary>
    Private iTotalDays As Short
    Private Msg As String
    ''' <summary>
    ''' A compile-time constant, so its text cannot be changed at run time and is inlined wherever
    ''' it is used.
    ''' </summary>
    Private Const frm_Title As String = "Ημερολόγιο μαθημάτων"

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, because those fields are
    ''' Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so components is read only when disposing is True and the
        ' container exists. When disposing is False, the finalizer path, managed objects are left
        ' untouched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether disposing is True or False, so the base Form always gets to release its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach the control. WithEvents lets methods bind
    ''' to its events with Handles, and reassigning the field moves those bindings to the new
    ''' object.
    ''' </summary>
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents statBar As System.Windows.Forms.StatusStrip
    Friend WithEvents statBarHelp As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents toolsMain As System.Windows.Forms.ToolStrip
    Friend WithEvents toolButtonCalc As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolButtonExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents panResults As System.Windows.Forms.Panel
    Friend WithEvents grpDates As System.Windows.Forms.GroupBox
    Friend WithEvents mnuFiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFilesOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFilesSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFilesSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFilesPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFilesSep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpLessons As System.Windows.Forms.GroupBox
    Friend WithEvents grpDays As System.Windows.Forms.GroupBox
    Friend WithEvents statBarCopyright As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statBarDate As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' A DateTimePicker's Value is always a DateTime within MinDate and MaxDate, so it never
    ''' reports an empty date.
    ''' </summary>
    Friend WithEvents txtDayLast As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtDayFirst As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' SelectedIndex is -1 when no item is chosen, and SelectedItem is then Nothing.
    ''' </summary>
    Friend WithEvents cboLessons As System.Windows.Forms.ComboBox
    Friend WithEvents chkAllDays As System.Windows.Forms.CheckBox
    Friend WithEvents chkDay6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDay5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDay4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDay3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDay2 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents mnuDates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpContents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDidaktikes As System.Windows.Forms.Label
    Friend WithEvents lblTeachHours As System.Windows.Forms.Label
    Friend WithEvents lblNoAcceptDays As System.Windows.Forms.Label
    Friend WithEvents lblErgasimes As System.Windows.Forms.Label
    Friend WithEvents lblTotalDays As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents mnuDatesSchYear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuToolsOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDatesNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsSep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFilesSep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFilesPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDatesSep1 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Kept as fields, so one instance serves every showing and keeps properties such as FileName
    ''' between uses unless code resets them.
    ''' </summary>
    Friend WithEvents dlgSaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents dlgOpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblTotalHours As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The page setup, print and preview dialogs act on a PrintDocument only through their Document
    ''' property. Declaring them together does not link them.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' Pages are produced in the PrintPage event, and HasMorePages decides whether another page
    ''' follows.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents mnuFilesPageSetup As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip appears only for a control whose ContextMenuStrip property refers to it,
    ''' or when code shows it.
    ''' </summary>
    Friend WithEvents mnuRText As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuRTextSelAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageList As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Checked state is kept apart from selection, so CheckedItems and SelectedItems can differ.
    ''' </summary>
    Friend WithEvents lstDates As System.Windows.Forms.CheckedListBox
    Friend WithEvents TabPageText As System.Windows.Forms.TabPage
    ''' <summary>
    ''' RichTextBox has its own Cut, Copy, Paste, Undo and SelectAll methods. Paste and Cut work
    ''' through the system clipboard.
    ''' </summary>
    Friend WithEvents txtResults As System.Windows.Forms.RichTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuDatesYearPlan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsLesExpl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents mnuRTextSep4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRTextCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRTextCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRTextPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRTextUndo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRTextSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRTextSep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRTextDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFilesNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolsText As System.Windows.Forms.ToolStrip
    Friend WithEvents toolsTextNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolsTextOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolsTextSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolsTextPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolsTextCut As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolsTextCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolsTextPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolsTextHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuFilesSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolButtonNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolButtonOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolButtonHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSchoolYear As System.Windows.Forms.Button
    Friend WithEvents ToolLabelSchoolYear As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Like every WithEvents control above, this item raises no handled events until
    ''' InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents mnuToolsYearPlan As System.Windows.Forms.ToolStripMenuItem

End Class
