Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFiles = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFilesNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFilesOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFilesSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFilesSave = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFilesSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFilesSep2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFilesPageSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFilesPrintPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFilesPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFilesSep3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDates = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDatesNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDatesSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuDatesSchYear = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuDatesYearPlan = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolsCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolsSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuToolsLesExpl = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolsSep2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuToolsOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolsYearPlan = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpContents = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.statBar = New System.Windows.Forms.StatusStrip
        Me.statBarHelp = New System.Windows.Forms.ToolStripStatusLabel
        Me.statBarCopyright = New System.Windows.Forms.ToolStripStatusLabel
        Me.statBarDate = New System.Windows.Forms.ToolStripStatusLabel
        Me.toolsMain = New System.Windows.Forms.ToolStrip
        Me.toolButtonNew = New System.Windows.Forms.ToolStripButton
        Me.toolButtonOpen = New System.Windows.Forms.ToolStripButton
        Me.toolButtonSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.toolButtonCalc = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolLabelSchoolYear = New System.Windows.Forms.ToolStripLabel
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.toolButtonExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolButtonHelp = New System.Windows.Forms.ToolStripButton
        Me.panResults = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblTotalDays = New System.Windows.Forms.Label
        Me.lblErgasimes = New System.Windows.Forms.Label
        Me.lblDidaktikes = New System.Windows.Forms.Label
        Me.lblTotalHours = New System.Windows.Forms.Label
        Me.lblNoAcceptDays = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageList = New System.Windows.Forms.TabPage
        Me.lstDates = New System.Windows.Forms.CheckedListBox
        Me.TabPageText = New System.Windows.Forms.TabPage
        Me.toolsText = New System.Windows.Forms.ToolStrip
        Me.toolsTextNew = New System.Windows.Forms.ToolStripButton
        Me.toolsTextOpen = New System.Windows.Forms.ToolStripButton
        Me.toolsTextSave = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.toolsTextPrint = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.toolsTextCut = New System.Windows.Forms.ToolStripButton
        Me.toolsTextCopy = New System.Windows.Forms.ToolStripButton
        Me.toolsTextPaste = New System.Windows.Forms.ToolStripButton
        Me.toolsTextHelp = New System.Windows.Forms.ToolStripButton
        Me.txtResults = New System.Windows.Forms.RichTextBox
        Me.mnuRText = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuRTextUndo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRTextSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRTextCut = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRTextCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRTextPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRTextSep2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRTextDel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRTextSep4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRTextSelAll = New System.Windows.Forms.ToolStripMenuItem
        Me.lblTeachHours = New System.Windows.Forms.Label
        Me.grpDates = New System.Windows.Forms.GroupBox
        Me.btnSchoolYear = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDayLast = New System.Windows.Forms.DateTimePicker
        Me.txtDayFirst = New System.Windows.Forms.DateTimePicker
        Me.grpLessons = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboLessons = New System.Windows.Forms.ComboBox
        Me.grpDays = New System.Windows.Forms.GroupBox
        Me.chkDay6 = New System.Windows.Forms.CheckBox
        Me.chkDay5 = New System.Windows.Forms.CheckBox
        Me.chkDay4 = New System.Windows.Forms.CheckBox
        Me.chkDay3 = New System.Windows.Forms.CheckBox
        Me.chkDay2 = New System.Windows.Forms.CheckBox
        Me.chkAllDays = New System.Windows.Forms.CheckBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.dlgSaveFile = New System.Windows.Forms.SaveFileDialog
        Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.mnuMain.SuspendLayout()
        Me.statBar.SuspendLayout()
        Me.toolsMain.SuspendLayout()
        Me.panResults.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageList.SuspendLayout()
        Me.TabPageText.SuspendLayout()
        Me.toolsText.SuspendLayout()
        Me.mnuRText.SuspendLayout()
        Me.grpDates.SuspendLayout()
        Me.grpLessons.SuspendLayout()
        Me.grpDays.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFiles, Me.mnuDates, Me.mnuTools, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mnuMain.Size = New System.Drawing.Size(748, 24)
        Me.mnuMain.TabIndex = 6
        '
        'mnuFiles
        '
        Me.mnuFiles.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFilesNew, Me.mnuFilesOpen, Me.mnuFilesSep1, Me.mnuFilesSave, Me.mnuFilesSaveAs, Me.mnuFilesSep2, Me.mnuFilesPageSetup, Me.mnuFilesPrintPreview, Me.mnuFilesPrint, Me.mnuFilesSep3, Me.mnuFileExit})
        Me.mnuFiles.Name = "mnuFiles"
        Me.mnuFiles.Size = New System.Drawing.Size(51, 20)
        Me.mnuFiles.Text = "&Αρχεία"
        '
        'mnuFilesNew
        '
        Me.mnuFilesNew.Name = "mnuFilesNew"
        Me.mnuFilesNew.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.mnuFilesNew.Size = New System.Drawing.Size(213, 22)
        Me.mnuFilesNew.Text = "Νέο βιβλίο"
        '
        'mnuFilesOpen
        '
        Me.mnuFilesOpen.Name = "mnuFilesOpen"
        Me.mnuFilesOpen.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuFilesOpen.Size = New System.Drawing.Size(213, 22)
        Me.mnuFilesOpen.Text = "Άνοιγμα βιβλίου ..."
        '
        'mnuFilesSep1
        '
        Me.mnuFilesSep1.Name = "mnuFilesSep1"
        Me.mnuFilesSep1.Size = New System.Drawing.Size(210, 6)
        '
        'mnuFilesSave
        '
        Me.mnuFilesSave.Name = "mnuFilesSave"
        Me.mnuFilesSave.Size = New System.Drawing.Size(213, 22)
        Me.mnuFilesSave.Text = "Αποθήκευση βιβλίου ..."
        '
        'mnuFilesSaveAs
        '
        Me.mnuFilesSaveAs.Name = "mnuFilesSaveAs"
        Me.mnuFilesSaveAs.Size = New System.Drawing.Size(213, 22)
        Me.mnuFilesSaveAs.Text = "Αποθήκευση βιβλίου ως ..."
        '
        'mnuFilesSep2
        '
        Me.mnuFilesSep2.Name = "mnuFilesSep2"
        Me.mnuFilesSep2.Size = New System.Drawing.Size(210, 6)
        '
        'mnuFilesPageSetup
        '
        Me.mnuFilesPageSetup.Name = "mnuFilesPageSetup"
        Me.mnuFilesPageSetup.Size = New System.Drawing.Size(213, 22)
        Me.mnuFilesPageSetup.Text = "Διαμόρφωση σελίδας..."
        '
        'mnuFilesPrintPreview
        '
        Me.mnuFilesPrintPreview.Name = "mnuFilesPrintPreview"
        Me.mnuFilesPrintPreview.Size = New System.Drawing.Size(213, 22)
        Me.mnuFilesPrintPreview.Text = "Προεπισκόπηση..."
        '
        'mnuFilesPrint
        '
        Me.mnuFilesPrint.Name = "mnuFilesPrint"
        Me.mnuFilesPrint.Size = New System.Drawing.Size(213, 22)
        Me.mnuFilesPrint.Text = "Εκτύπωση..."
        '
        'mnuFilesSep3
        '
        Me.mnuFilesSep3.Name = "mnuFilesSep3"
        Me.mnuFilesSep3.Size = New System.Drawing.Size(210, 6)
        '
        'mnuFileExit
        '
        Me.mnuFileExit.AutoToolTip = True
        Me.mnuFileExit.Image = My.Resources.Resources.failed_lg_1_
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.mnuFileExit.Size = New System.Drawing.Size(213, 22)
        Me.mnuFileExit.Text = "Έξοδος"
        Me.mnuFileExit.ToolTipText = "Έξοδος από το Πρόγραμμα"
        '
        'mnuDates
        '
        Me.mnuDates.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDatesNew, Me.mnuDatesSep1, Me.mnuDatesSchYear, Me.ToolStripSeparator3, Me.mnuDatesYearPlan})
        Me.mnuDates.Name = "mnuDates"
        Me.mnuDates.Size = New System.Drawing.Size(79, 20)
        Me.mnuDates.Text = "&Ημερομηνίες"
        Me.mnuDates.Visible = False
        '
        'mnuDatesNew
        '
        Me.mnuDatesNew.Name = "mnuDatesNew"
        Me.mnuDatesNew.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuDatesNew.Size = New System.Drawing.Size(177, 22)
        Me.mnuDatesNew.Text = "&Αρχική"
        Me.mnuDatesNew.Visible = False
        '
        'mnuDatesSep1
        '
        Me.mnuDatesSep1.Name = "mnuDatesSep1"
        Me.mnuDatesSep1.Size = New System.Drawing.Size(174, 6)
        Me.mnuDatesSep1.Visible = False
        '
        'mnuDatesSchYear
        '
        Me.mnuDatesSchYear.Name = "mnuDatesSchYear"
        Me.mnuDatesSchYear.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.mnuDatesSchYear.Size = New System.Drawing.Size(177, 22)
        Me.mnuDatesSchYear.Text = "&Διδακτικό Έτος"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(174, 6)
        '
        'mnuDatesYearPlan
        '
        Me.mnuDatesYearPlan.Name = "mnuDatesYearPlan"
        Me.mnuDatesYearPlan.Size = New System.Drawing.Size(177, 22)
        Me.mnuDatesYearPlan.Text = "Ετήσιο Πλάνο"
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuToolsCalc, Me.mnuToolsSep1, Me.mnuToolsLesExpl, Me.mnuToolsYearPlan, Me.mnuToolsSep2, Me.mnuToolsOptions})
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(61, 20)
        Me.mnuTools.Text = "&Εργασίες"
        '
        'mnuToolsCalc
        '
        Me.mnuToolsCalc.Image = My.Resources.Resources.success_1
        Me.mnuToolsCalc.Name = "mnuToolsCalc"
        Me.mnuToolsCalc.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.mnuToolsCalc.Size = New System.Drawing.Size(210, 22)
        Me.mnuToolsCalc.Text = "&Υπολογισμός"
        '
        'mnuToolsSep1
        '
        Me.mnuToolsSep1.Name = "mnuToolsSep1"
        Me.mnuToolsSep1.Size = New System.Drawing.Size(207, 6)
        '
        'mnuToolsLesExpl
        '
        Me.mnuToolsLesExpl.Name = "mnuToolsLesExpl"
        Me.mnuToolsLesExpl.Size = New System.Drawing.Size(210, 22)
        Me.mnuToolsLesExpl.Text = "Διαχείρηση μαθημάτων ..."
        '
        'mnuToolsSep2
        '
        Me.mnuToolsSep2.Name = "mnuToolsSep2"
        Me.mnuToolsSep2.Size = New System.Drawing.Size(207, 6)
        '
        'mnuToolsOptions
        '
        Me.mnuToolsOptions.Name = "mnuToolsOptions"
        Me.mnuToolsOptions.Size = New System.Drawing.Size(210, 22)
        Me.mnuToolsOptions.Text = "&Επιλογές..."
        '
        'mnuToolsYearPlan
        '
        Me.mnuToolsYearPlan.Name = "mnuToolsYearPlan"
        Me.mnuToolsYearPlan.Size = New System.Drawing.Size(210, 22)
        Me.mnuToolsYearPlan.Text = "Ετήσιο Πλάνο ..."
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpContents, Me.mnuHelpSep1, Me.mnuHelpAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(56, 20)
        Me.mnuHelp.Text = "&Βοήθεια"
        '
        'mnuHelpContents
        '
        Me.mnuHelpContents.Name = "mnuHelpContents"
        Me.mnuHelpContents.Size = New System.Drawing.Size(145, 22)
        Me.mnuHelpContents.Text = "Περιεχόμενα"
        '
        'mnuHelpSep1
        '
        Me.mnuHelpSep1.Name = "mnuHelpSep1"
        Me.mnuHelpSep1.Size = New System.Drawing.Size(142, 6)
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(145, 22)
        Me.mnuHelpAbout.Text = "Σχετικά..."
        '
        'statBar
        '
        Me.statBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statBarHelp, Me.statBarCopyright, Me.statBarDate})
        Me.statBar.Location = New System.Drawing.Point(0, 494)
        Me.statBar.Name = "statBar"
        Me.statBar.Size = New System.Drawing.Size(748, 22)
        Me.statBar.TabIndex = 5
        '
        'statBarHelp
        '
        Me.statBarHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.statBarHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.statBarHelp.Name = "statBarHelp"
        Me.statBarHelp.Size = New System.Drawing.Size(516, 17)
        Me.statBarHelp.Spring = True
        Me.statBarHelp.Text = "Περιμένω εντολή..."
        Me.statBarHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statBarCopyright
        '
        Me.statBarCopyright.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.statBarCopyright.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.statBarCopyright.Name = "statBarCopyright"
        Me.statBarCopyright.Size = New System.Drawing.Size(164, 17)
        Me.statBarCopyright.Text = "© Νίκος Αλεξίου 2006-08"
        '
        'statBarDate
        '
        Me.statBarDate.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.statBarDate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.statBarDate.Name = "statBarDate"
        Me.statBarDate.Size = New System.Drawing.Size(53, 17)
        Me.statBarDate.Text = "Ημερ/νία"
        '
        'toolsMain
        '
        Me.toolsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolButtonNew, Me.toolButtonOpen, Me.toolButtonSave, Me.ToolStripSeparator1, Me.toolButtonCalc, Me.ToolStripSeparator2, Me.ToolLabelSchoolYear, Me.toolStripSeparator6, Me.toolButtonExit, Me.ToolStripSeparator7, Me.PrintToolStripButton, Me.toolStripSeparator5, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolButtonHelp})
        Me.toolsMain.Location = New System.Drawing.Point(0, 24)
        Me.toolsMain.Name = "toolsMain"
        Me.toolsMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.toolsMain.Size = New System.Drawing.Size(748, 25)
        Me.toolsMain.Stretch = True
        Me.toolsMain.TabIndex = 4
        '
        'toolButtonNew
        '
        Me.toolButtonNew.Image = CType(resources.GetObject("toolButtonNew.Image"), System.Drawing.Image)
        Me.toolButtonNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolButtonNew.Name = "toolButtonNew"
        Me.toolButtonNew.Size = New System.Drawing.Size(45, 22)
        Me.toolButtonNew.Text = "Νέο"
        Me.toolButtonNew.ToolTipText = "Νέο Βιβλίο"
        '
        'toolButtonOpen
        '
        Me.toolButtonOpen.Image = CType(resources.GetObject("toolButtonOpen.Image"), System.Drawing.Image)
        Me.toolButtonOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolButtonOpen.Name = "toolButtonOpen"
        Me.toolButtonOpen.Size = New System.Drawing.Size(67, 22)
        Me.toolButtonOpen.Text = "Άνοιγμα"
        Me.toolButtonOpen.ToolTipText = "Άνοιγμα Βιβλίου από αρχείο"
        '
        'toolButtonSave
        '
        Me.toolButtonSave.Image = CType(resources.GetObject("toolButtonSave.Image"), System.Drawing.Image)
        Me.toolButtonSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolButtonSave.Name = "toolButtonSave"
        Me.toolButtonSave.Size = New System.Drawing.Size(87, 22)
        Me.toolButtonSave.Text = "Αποθήκευση"
        Me.toolButtonSave.ToolTipText = "Αποθήκευση Βιβλίου"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'toolButtonCalc
        '
        Me.toolButtonCalc.Image = My.Resources.Resources.success_1
        Me.toolButtonCalc.Name = "toolButtonCalc"
        Me.toolButtonCalc.Size = New System.Drawing.Size(88, 22)
        Me.toolButtonCalc.Text = "Υπολογισμός"
        Me.toolButtonCalc.ToolTipText = "Υπολογισμός ημερ/νιών"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolLabelSchoolYear
        '
        Me.ToolLabelSchoolYear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolLabelSchoolYear.Name = "ToolLabelSchoolYear"
        Me.ToolLabelSchoolYear.Size = New System.Drawing.Size(109, 22)
        Me.ToolLabelSchoolYear.Text = "Σχολ. Έτος: 2008-09"
        '
        'toolStripSeparator6
        '
        Me.toolStripSeparator6.Name = "toolStripSeparator6"
        Me.toolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'toolButtonExit
        '
        Me.toolButtonExit.Image = My.Resources.Resources.failed_lg_1_
        Me.toolButtonExit.ImageTransparentColor = System.Drawing.Color.White
        Me.toolButtonExit.Name = "toolButtonExit"
        Me.toolButtonExit.Size = New System.Drawing.Size(63, 22)
        Me.toolButtonExit.Text = "Έξοδος"
        Me.toolButtonExit.ToolTipText = "Έξοδος από το Προγραμμα"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "&Print"
        Me.PrintToolStripButton.Visible = False
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        Me.toolStripSeparator5.Visible = False
        '
        'CutToolStripButton
        '
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CutToolStripButton.Text = "C&ut"
        Me.CutToolStripButton.Visible = False
        '
        'CopyToolStripButton
        '
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CopyToolStripButton.Text = "&Copy"
        Me.CopyToolStripButton.Visible = False
        '
        'PasteToolStripButton
        '
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Image = CType(resources.GetObject("PasteToolStripButton.Image"), System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PasteToolStripButton.Text = "&Paste"
        Me.PasteToolStripButton.Visible = False
        '
        'toolButtonHelp
        '
        Me.toolButtonHelp.Image = CType(resources.GetObject("toolButtonHelp.Image"), System.Drawing.Image)
        Me.toolButtonHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolButtonHelp.Name = "toolButtonHelp"
        Me.toolButtonHelp.Size = New System.Drawing.Size(64, 22)
        Me.toolButtonHelp.Text = "Βοήθεια"
        '
        'panResults
        '
        Me.panResults.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panResults.Controls.Add(Me.FlowLayoutPanel1)
        Me.panResults.Controls.Add(Me.TabControl1)
        Me.panResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.panResults.Location = New System.Drawing.Point(216, 53)
        Me.panResults.Margin = New System.Windows.Forms.Padding(1)
        Me.panResults.Name = "panResults"
        Me.panResults.Size = New System.Drawing.Size(528, 440)
        Me.panResults.TabIndex = 3
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblTotalDays)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblErgasimes)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblDidaktikes)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblTotalHours)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblNoAcceptDays)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(526, 48)
        Me.FlowLayoutPanel1.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(3, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "ΑΠΟΤΕΛΕΣΜΑΤΑ"
        '
        'lblTotalDays
        '
        Me.lblTotalDays.AutoSize = True
        Me.lblTotalDays.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTotalDays.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblTotalDays.Location = New System.Drawing.Point(122, 5)
        Me.lblTotalDays.MinimumSize = New System.Drawing.Size(0, 20)
        Me.lblTotalDays.Name = "lblTotalDays"
        Me.lblTotalDays.Size = New System.Drawing.Size(75, 20)
        Me.lblTotalDays.TabIndex = 4
        Me.lblTotalDays.Text = "Συνολικές: 0"
        Me.ToolTip1.SetToolTip(Me.lblTotalDays, "Το σύνολο των ημερών μεταξύ των δύο ημερ/νιών.")
        '
        'lblErgasimes
        '
        Me.lblErgasimes.AutoSize = True
        Me.lblErgasimes.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblErgasimes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblErgasimes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblErgasimes.Location = New System.Drawing.Point(203, 5)
        Me.lblErgasimes.MinimumSize = New System.Drawing.Size(0, 20)
        Me.lblErgasimes.Name = "lblErgasimes"
        Me.lblErgasimes.Size = New System.Drawing.Size(80, 20)
        Me.lblErgasimes.TabIndex = 3
        Me.lblErgasimes.Text = "Εργάσιμες: 0"
        Me.ToolTip1.SetToolTip(Me.lblErgasimes, "Οι εργάσιμες ημέρες (παρουσία στο σχολείο)  μεταξύ των δύο ημερ/νιών")
        '
        'lblDidaktikes
        '
        Me.lblDidaktikes.AutoSize = True
        Me.lblDidaktikes.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblDidaktikes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDidaktikes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblDidaktikes.Location = New System.Drawing.Point(289, 5)
        Me.lblDidaktikes.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblDidaktikes.MinimumSize = New System.Drawing.Size(0, 20)
        Me.lblDidaktikes.Name = "lblDidaktikes"
        Me.lblDidaktikes.Size = New System.Drawing.Size(78, 20)
        Me.lblDidaktikes.TabIndex = 0
        Me.lblDidaktikes.Text = "Διδακτικές: 0"
        Me.ToolTip1.SetToolTip(Me.lblDidaktikes, "Οι ημέρες που γίνεται διδασκαλία στο σχολείο")
        '
        'lblTotalHours
        '
        Me.lblTotalHours.AutoSize = True
        Me.lblTotalHours.BackColor = System.Drawing.Color.Lime
        Me.lblTotalHours.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblTotalHours.Location = New System.Drawing.Point(373, 5)
        Me.lblTotalHours.MinimumSize = New System.Drawing.Size(0, 20)
        Me.lblTotalHours.Name = "lblTotalHours"
        Me.lblTotalHours.Size = New System.Drawing.Size(67, 20)
        Me.lblTotalHours.TabIndex = 6
        Me.lblTotalHours.Text = "Ενεργές: 0"
        Me.ToolTip1.SetToolTip(Me.lblTotalHours, "Οι ημέρες που γίνεται διδασκαλία σύμφωνα με την επιλογή ημερών")
        '
        'lblNoAcceptDays
        '
        Me.lblNoAcceptDays.AutoSize = True
        Me.lblNoAcceptDays.BackColor = System.Drawing.Color.Red
        Me.lblNoAcceptDays.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNoAcceptDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblNoAcceptDays.Location = New System.Drawing.Point(3, 28)
        Me.lblNoAcceptDays.MinimumSize = New System.Drawing.Size(0, 20)
        Me.lblNoAcceptDays.Name = "lblNoAcceptDays"
        Me.lblNoAcceptDays.Size = New System.Drawing.Size(83, 20)
        Me.lblNoAcceptDays.TabIndex = 2
        Me.lblNoAcceptDays.Text = "Αποριπτέες: 0"
        Me.ToolTip1.SetToolTip(Me.lblNoAcceptDays, "Οι ημέρες που δεν έγινε η διδασκαλία στο συγκεκριμένο μάθημα")
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPageList)
        Me.TabControl1.Controls.Add(Me.TabPageText)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(1, 53)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(522, 382)
        Me.TabControl1.TabIndex = 8
        '
        'TabPageList
        '
        Me.TabPageList.Controls.Add(Me.lstDates)
        Me.TabPageList.Location = New System.Drawing.Point(4, 24)
        Me.TabPageList.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPageList.Name = "TabPageList"
        Me.TabPageList.Padding = New System.Windows.Forms.Padding(1)
        Me.TabPageList.Size = New System.Drawing.Size(514, 354)
        Me.TabPageList.TabIndex = 0
        Me.TabPageList.Text = "Ημερ/νίες σε λίστα"
        Me.TabPageList.ToolTipText = "Οι ημερ/νίες διδασκαλίας που υπολογίζονται"
        Me.TabPageList.UseVisualStyleBackColor = True
        '
        'lstDates
        '
        Me.lstDates.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstDates.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lstDates.ColumnWidth = 140
        Me.lstDates.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lstDates.FormattingEnabled = True
        Me.lstDates.Location = New System.Drawing.Point(4, 5)
        Me.lstDates.MultiColumn = True
        Me.lstDates.Name = "lstDates"
        Me.lstDates.Size = New System.Drawing.Size(506, 340)
        Me.lstDates.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.lstDates, "Επιλέξτε ημερ/νία από τη λίστα και  πατήστε  στο  τετραγωνάκι  για να την εξαιρέσ" & _
                "ετε από την κατάσταση.")
        '
        'TabPageText
        '
        Me.TabPageText.Controls.Add(Me.toolsText)
        Me.TabPageText.Controls.Add(Me.txtResults)
        Me.TabPageText.Location = New System.Drawing.Point(4, 24)
        Me.TabPageText.Name = "TabPageText"
        Me.TabPageText.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageText.Size = New System.Drawing.Size(514, 354)
        Me.TabPageText.TabIndex = 1
        Me.TabPageText.Text = "Ημερ/νίες σε κείμενο"
        Me.TabPageText.ToolTipText = "Οι ημερ/νίες και οι ενότητες"
        Me.TabPageText.UseVisualStyleBackColor = True
        '
        'toolsText
        '
        Me.toolsText.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.toolsText.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.toolsText.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolsTextNew, Me.toolsTextOpen, Me.toolsTextSave, Me.toolStripSeparator4, Me.toolsTextPrint, Me.toolStripSeparator, Me.toolsTextCut, Me.toolsTextCopy, Me.toolsTextPaste, Me.toolsTextHelp})
        Me.toolsText.Location = New System.Drawing.Point(3, 326)
        Me.toolsText.Name = "toolsText"
        Me.toolsText.Size = New System.Drawing.Size(508, 25)
        Me.toolsText.TabIndex = 1
        Me.toolsText.Text = "ToolStrip1"
        '
        'toolsTextNew
        '
        Me.toolsTextNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolsTextNew.Image = CType(resources.GetObject("toolsTextNew.Image"), System.Drawing.Image)
        Me.toolsTextNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolsTextNew.Name = "toolsTextNew"
        Me.toolsTextNew.Size = New System.Drawing.Size(23, 22)
        Me.toolsTextNew.Text = "&New"
        Me.toolsTextNew.Visible = False
        '
        'toolsTextOpen
        '
        Me.toolsTextOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolsTextOpen.Image = CType(resources.GetObject("toolsTextOpen.Image"), System.Drawing.Image)
        Me.toolsTextOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolsTextOpen.Name = "toolsTextOpen"
        Me.toolsTextOpen.Size = New System.Drawing.Size(23, 22)
        Me.toolsTextOpen.Text = "&Open"
        Me.toolsTextOpen.Visible = False
        '
        'toolsTextSave
        '
        Me.toolsTextSave.Image = CType(resources.GetObject("toolsTextSave.Image"), System.Drawing.Image)
        Me.toolsTextSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolsTextSave.Name = "toolsTextSave"
        Me.toolsTextSave.Size = New System.Drawing.Size(87, 22)
        Me.toolsTextSave.Text = "Αποθήκευση"
        Me.toolsTextSave.ToolTipText = "Αποθήκευση του κειμένου"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'toolsTextPrint
        '
        Me.toolsTextPrint.Image = CType(resources.GetObject("toolsTextPrint.Image"), System.Drawing.Image)
        Me.toolsTextPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolsTextPrint.Name = "toolsTextPrint"
        Me.toolsTextPrint.Size = New System.Drawing.Size(76, 22)
        Me.toolsTextPrint.Text = "Εκτύπωση"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'toolsTextCut
        '
        Me.toolsTextCut.Image = CType(resources.GetObject("toolsTextCut.Image"), System.Drawing.Image)
        Me.toolsTextCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolsTextCut.Name = "toolsTextCut"
        Me.toolsTextCut.Size = New System.Drawing.Size(70, 22)
        Me.toolsTextCut.Text = "Αποκοπή"
        '
        'toolsTextCopy
        '
        Me.toolsTextCopy.Image = CType(resources.GetObject("toolsTextCopy.Image"), System.Drawing.Image)
        Me.toolsTextCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolsTextCopy.Name = "toolsTextCopy"
        Me.toolsTextCopy.Size = New System.Drawing.Size(79, 22)
        Me.toolsTextCopy.Text = "Αντιγραφή"
        '
        'toolsTextPaste
        '
        Me.toolsTextPaste.Image = CType(resources.GetObject("toolsTextPaste.Image"), System.Drawing.Image)
        Me.toolsTextPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolsTextPaste.Name = "toolsTextPaste"
        Me.toolsTextPaste.Size = New System.Drawing.Size(83, 22)
        Me.toolsTextPaste.Text = "Επικόλληση"
        '
        'toolsTextHelp
        '
        Me.toolsTextHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolsTextHelp.Image = CType(resources.GetObject("toolsTextHelp.Image"), System.Drawing.Image)
        Me.toolsTextHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolsTextHelp.Name = "toolsTextHelp"
        Me.toolsTextHelp.Size = New System.Drawing.Size(23, 22)
        Me.toolsTextHelp.Text = "He&lp"
        Me.toolsTextHelp.Visible = False
        '
        'txtResults
        '
        Me.txtResults.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtResults.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtResults.ContextMenuStrip = Me.mnuRText
        Me.txtResults.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtResults.Location = New System.Drawing.Point(3, 3)
        Me.txtResults.Name = "txtResults"
        Me.txtResults.Size = New System.Drawing.Size(508, 320)
        Me.txtResults.TabIndex = 0
        Me.txtResults.Text = ""
        '
        'mnuRText
        '
        Me.mnuRText.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRTextUndo, Me.mnuRTextSep1, Me.mnuRTextCut, Me.mnuRTextCopy, Me.mnuRTextPaste, Me.mnuRTextSep2, Me.mnuRTextDel, Me.mnuRTextSep4, Me.mnuRTextSelAll})
        Me.mnuRText.Name = "mnuRText"
        Me.mnuRText.ShowImageMargin = False
        Me.mnuRText.Size = New System.Drawing.Size(170, 154)
        '
        'mnuRTextUndo
        '
        Me.mnuRTextUndo.Name = "mnuRTextUndo"
        Me.mnuRTextUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.mnuRTextUndo.Size = New System.Drawing.Size(169, 22)
        Me.mnuRTextUndo.Text = "Αναίρεση"
        '
        'mnuRTextSep1
        '
        Me.mnuRTextSep1.Name = "mnuRTextSep1"
        Me.mnuRTextSep1.Size = New System.Drawing.Size(166, 6)
        '
        'mnuRTextCut
        '
        Me.mnuRTextCut.Name = "mnuRTextCut"
        Me.mnuRTextCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuRTextCut.Size = New System.Drawing.Size(169, 22)
        Me.mnuRTextCut.Text = "Αποκοπή"
        '
        'mnuRTextCopy
        '
        Me.mnuRTextCopy.Name = "mnuRTextCopy"
        Me.mnuRTextCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuRTextCopy.Size = New System.Drawing.Size(169, 22)
        Me.mnuRTextCopy.Text = "Αντιγραφή"
        '
        'mnuRTextPaste
        '
        Me.mnuRTextPaste.Name = "mnuRTextPaste"
        Me.mnuRTextPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuRTextPaste.Size = New System.Drawing.Size(169, 22)
        Me.mnuRTextPaste.Text = "Επικόλληση"
        '
        'mnuRTextSep2
        '
        Me.mnuRTextSep2.Name = "mnuRTextSep2"
        Me.mnuRTextSep2.Size = New System.Drawing.Size(166, 6)
        '
        'mnuRTextDel
        '
        Me.mnuRTextDel.Name = "mnuRTextDel"
        Me.mnuRTextDel.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.mnuRTextDel.Size = New System.Drawing.Size(169, 22)
        Me.mnuRTextDel.Text = "Διαγραφή"
        '
        'mnuRTextSep4
        '
        Me.mnuRTextSep4.Name = "mnuRTextSep4"
        Me.mnuRTextSep4.Size = New System.Drawing.Size(166, 6)
        '
        'mnuRTextSelAll
        '
        Me.mnuRTextSelAll.Name = "mnuRTextSelAll"
        Me.mnuRTextSelAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuRTextSelAll.Size = New System.Drawing.Size(169, 22)
        Me.mnuRTextSelAll.Text = "Επιλογή Όλων"
        '
        'lblTeachHours
        '
        Me.lblTeachHours.AutoSize = True
        Me.lblTeachHours.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTeachHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblTeachHours.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTeachHours.Location = New System.Drawing.Point(6, 64)
        Me.lblTeachHours.Name = "lblTeachHours"
        Me.lblTeachHours.Size = New System.Drawing.Size(123, 17)
        Me.lblTeachHours.TabIndex = 1
        Me.lblTeachHours.Text = "Διδακτικά αντικείμενα"
        '
        'grpDates
        '
        Me.grpDates.Controls.Add(Me.btnSchoolYear)
        Me.grpDates.Controls.Add(Me.Label2)
        Me.grpDates.Controls.Add(Me.Label1)
        Me.grpDates.Controls.Add(Me.txtDayLast)
        Me.grpDates.Controls.Add(Me.txtDayFirst)
        Me.grpDates.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.grpDates.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.grpDates.Location = New System.Drawing.Point(6, 54)
        Me.grpDates.Name = "grpDates"
        Me.grpDates.Size = New System.Drawing.Size(200, 151)
        Me.grpDates.TabIndex = 0
        Me.grpDates.TabStop = False
        Me.grpDates.Text = "Ημερομηνίες"
        '
        'btnSchoolYear
        '
        Me.btnSchoolYear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSchoolYear.Location = New System.Drawing.Point(81, 106)
        Me.btnSchoolYear.Name = "btnSchoolYear"
        Me.btnSchoolYear.Size = New System.Drawing.Size(103, 30)
        Me.btnSchoolYear.TabIndex = 2
        Me.btnSchoolYear.Text = "Διδακτικό έτος"
        Me.btnSchoolYear.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(19, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Τελική :"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(19, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Αρχική :"
        '
        'txtDayLast
        '
        Me.txtDayLast.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtDayLast.Location = New System.Drawing.Point(81, 70)
        Me.txtDayLast.MaxDate = New Date(2098, 12, 31, 0, 0, 0, 0)
        Me.txtDayLast.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.txtDayLast.Name = "txtDayLast"
        Me.txtDayLast.Size = New System.Drawing.Size(103, 21)
        Me.txtDayLast.TabIndex = 1
        '
        'txtDayFirst
        '
        Me.txtDayFirst.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtDayFirst.Location = New System.Drawing.Point(81, 32)
        Me.txtDayFirst.MaxDate = New Date(2098, 12, 31, 0, 0, 0, 0)
        Me.txtDayFirst.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.txtDayFirst.Name = "txtDayFirst"
        Me.txtDayFirst.Size = New System.Drawing.Size(103, 21)
        Me.txtDayFirst.TabIndex = 0
        Me.txtDayFirst.Value = New Date(2008, 8, 20, 0, 0, 0, 0)
        '
        'grpLessons
        '
        Me.grpLessons.Controls.Add(Me.Label3)
        Me.grpLessons.Controls.Add(Me.cboLessons)
        Me.grpLessons.Controls.Add(Me.lblTeachHours)
        Me.grpLessons.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.grpLessons.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.grpLessons.Location = New System.Drawing.Point(6, 211)
        Me.grpLessons.Name = "grpLessons"
        Me.grpLessons.Size = New System.Drawing.Size(200, 92)
        Me.grpLessons.TabIndex = 1
        Me.grpLessons.TabStop = False
        Me.grpLessons.Text = "Μάθημα"
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(6, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 21)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Επιλογή:"
        Me.Label3.Visible = False
        '
        'cboLessons
        '
        Me.cboLessons.FormattingEnabled = True
        Me.cboLessons.Location = New System.Drawing.Point(6, 38)
        Me.cboLessons.Name = "cboLessons"
        Me.cboLessons.Size = New System.Drawing.Size(188, 23)
        Me.cboLessons.Sorted = True
        Me.cboLessons.TabIndex = 0
        '
        'grpDays
        '
        Me.grpDays.Controls.Add(Me.chkDay6)
        Me.grpDays.Controls.Add(Me.chkDay5)
        Me.grpDays.Controls.Add(Me.chkDay4)
        Me.grpDays.Controls.Add(Me.chkDay3)
        Me.grpDays.Controls.Add(Me.chkDay2)
        Me.grpDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.grpDays.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.grpDays.Location = New System.Drawing.Point(6, 309)
        Me.grpDays.Name = "grpDays"
        Me.grpDays.Size = New System.Drawing.Size(200, 141)
        Me.grpDays.TabIndex = 2
        Me.grpDays.TabStop = False
        Me.grpDays.Text = "Ημέρες διδασκαλίας"
        '
        'chkDay6
        '
        Me.chkDay6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDay6.Location = New System.Drawing.Point(19, 117)
        Me.chkDay6.Name = "chkDay6"
        Me.chkDay6.Size = New System.Drawing.Size(104, 18)
        Me.chkDay6.TabIndex = 4
        Me.chkDay6.Text = "Παρασκευή"
        Me.chkDay6.UseVisualStyleBackColor = True
        '
        'chkDay5
        '
        Me.chkDay5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDay5.Location = New System.Drawing.Point(19, 94)
        Me.chkDay5.Name = "chkDay5"
        Me.chkDay5.Size = New System.Drawing.Size(104, 18)
        Me.chkDay5.TabIndex = 3
        Me.chkDay5.Text = "Πέμπτη"
        Me.chkDay5.UseVisualStyleBackColor = True
        '
        'chkDay4
        '
        Me.chkDay4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDay4.Location = New System.Drawing.Point(19, 71)
        Me.chkDay4.Name = "chkDay4"
        Me.chkDay4.Size = New System.Drawing.Size(104, 18)
        Me.chkDay4.TabIndex = 2
        Me.chkDay4.Text = "Τετάρτη"
        Me.chkDay4.UseVisualStyleBackColor = True
        '
        'chkDay3
        '
        Me.chkDay3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDay3.Location = New System.Drawing.Point(19, 48)
        Me.chkDay3.Name = "chkDay3"
        Me.chkDay3.Size = New System.Drawing.Size(104, 18)
        Me.chkDay3.TabIndex = 1
        Me.chkDay3.Text = "Τρίτη"
        Me.chkDay3.UseVisualStyleBackColor = True
        '
        'chkDay2
        '
        Me.chkDay2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDay2.Location = New System.Drawing.Point(19, 25)
        Me.chkDay2.Name = "chkDay2"
        Me.chkDay2.Size = New System.Drawing.Size(104, 18)
        Me.chkDay2.TabIndex = 0
        Me.chkDay2.Text = "Δευτέρα"
        Me.chkDay2.UseVisualStyleBackColor = True
        '
        'chkAllDays
        '
        Me.chkAllDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.chkAllDays.Location = New System.Drawing.Point(25, 456)
        Me.chkAllDays.Name = "chkAllDays"
        Me.chkAllDays.Size = New System.Drawing.Size(144, 24)
        Me.chkAllDays.TabIndex = 0
        Me.chkAllDays.Text = "Όλες οι ημέρες"
        Me.chkAllDays.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'dlgSaveFile
        '
        Me.dlgSaveFile.DefaultExt = "xml"
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.DefaultExt = "xml"
        Me.dlgOpenFile.RestoreDirectory = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.PrintToFile = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Text = "Προεπισκόπηση αποτελεσμάτων"
        Me.PrintPreviewDialog1.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(748, 516)
        Me.Controls.Add(Me.grpDays)
        Me.Controls.Add(Me.chkAllDays)
        Me.Controls.Add(Me.grpLessons)
        Me.Controls.Add(Me.toolsMain)
        Me.Controls.Add(Me.grpDates)
        Me.Controls.Add(Me.panResults)
        Me.Controls.Add(Me.statBar)
        Me.Controls.Add(Me.mnuMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.mnuMain
        Me.MinimumSize = New System.Drawing.Size(650, 550)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = frm_Title
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.statBar.ResumeLayout(False)
        Me.statBar.PerformLayout()
        Me.toolsMain.ResumeLayout(False)
        Me.toolsMain.PerformLayout()
        Me.panResults.ResumeLayout(False)
        Me.panResults.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageList.ResumeLayout(False)
        Me.TabPageText.ResumeLayout(False)
        Me.TabPageText.PerformLayout()
        Me.toolsText.ResumeLayout(False)
        Me.toolsText.PerformLayout()
        Me.mnuRText.ResumeLayout(False)
        Me.grpDates.ResumeLayout(False)
        Me.grpLessons.ResumeLayout(False)
        Me.grpLessons.PerformLayout()
        Me.grpDays.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
