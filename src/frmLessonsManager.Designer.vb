<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLessonsManager
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Friend WithEvents ToolStripContainer As System.Windows.Forms.ToolStripContainer
    Friend WithEvents TreeNodeImageList As System.Windows.Forms.ImageList

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLessonsManager))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.stlblLesson = New System.Windows.Forms.ToolStripStatusLabel
        Me.stlblNumEnotites = New System.Windows.Forms.ToolStripStatusLabel
        Me.stlblTotalHours = New System.Windows.Forms.ToolStripStatusLabel
        Me.TreeNodeImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.tbStandard = New System.Windows.Forms.ToolStrip
        Me.btnStandardNew = New System.Windows.Forms.ToolStripButton
        Me.btnImportFromFile = New System.Windows.Forms.ToolStripButton
        Me.btnExportToFile = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.mnuMainMenu = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileImportFromFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileExportToFile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileSaveChanges = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrintPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditUndo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditRedo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditCut = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewToolBar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewStatusBar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewFolders = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TreeView = New System.Windows.Forms.TreeView
        Me.mnuContextTreeView = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuContextTreeViewNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuContextTreeViewImport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuContextTreeViewExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuContextTreeViewEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuContextTreeViewDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripContainer = New System.Windows.Forms.ToolStripContainer
        Me.SplitContainer = New System.Windows.Forms.SplitContainer
        Me.txtEditLesson = New System.Windows.Forms.RichTextBox
        Me.mnuContextRichTextBox = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuContextCut = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuContextCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuContextPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuContextSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ListView = New System.Windows.Forms.ListView
        Me.tbImportToolStrip = New System.Windows.Forms.ToolStrip
        Me.LabelName = New System.Windows.Forms.ToolStripLabel
        Me.txtNameOfLesson = New System.Windows.Forms.ToolStripTextBox
        Me.btnImportFile = New System.Windows.Forms.ToolStripButton
        Me.btnCancelImportFile = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip.SuspendLayout()
        Me.tbStandard.SuspendLayout()
        Me.mnuMainMenu.SuspendLayout()
        Me.mnuContextTreeView.SuspendLayout()
        Me.ToolStripContainer.BottomToolStripPanel.SuspendLayout()
        Me.ToolStripContainer.ContentPanel.SuspendLayout()
        Me.ToolStripContainer.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer.SuspendLayout()
        Me.SplitContainer.Panel1.SuspendLayout()
        Me.SplitContainer.Panel2.SuspendLayout()
        Me.SplitContainer.SuspendLayout()
        Me.mnuContextRichTextBox.SuspendLayout()
        Me.tbImportToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus, Me.stlblLesson, Me.stlblNumEnotites, Me.stlblTotalHours})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 0)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.ShowItemToolTips = True
        Me.StatusStrip.Size = New System.Drawing.Size(632, 24)
        Me.StatusStrip.TabIndex = 6
        Me.StatusStrip.Text = "StatusStrip"
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(453, 19)
        Me.lblStatus.Spring = True
        Me.lblStatus.Text = "Διαχείριση μαθημάτων"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stlblLesson
        '
        Me.stlblLesson.AutoToolTip = True
        Me.stlblLesson.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.stlblLesson.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.stlblLesson.Name = "stlblLesson"
        Me.stlblLesson.Size = New System.Drawing.Size(57, 19)
        Me.stlblLesson.Text = "Μάθημα"
        Me.stlblLesson.ToolTipText = "Το επιλεγμένο μάθημα"
        '
        'stlblNumEnotites
        '
        Me.stlblNumEnotites.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.stlblNumEnotites.Name = "stlblNumEnotites"
        Me.stlblNumEnotites.Size = New System.Drawing.Size(63, 19)
        Me.stlblNumEnotites.Text = "Ενότητες:"
        '
        'stlblTotalHours
        '
        Me.stlblTotalHours.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.stlblTotalHours.Name = "stlblTotalHours"
        Me.stlblTotalHours.Size = New System.Drawing.Size(44, 19)
        Me.stlblTotalHours.Text = "Ώρες:"
        '
        'TreeNodeImageList
        '
        Me.TreeNodeImageList.ImageStream = CType(resources.GetObject("TreeNodeImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TreeNodeImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.TreeNodeImageList.Images.SetKeyName(0, "ClosedFolder")
        Me.TreeNodeImageList.Images.SetKeyName(1, "OpenFolder")
        '
        'tbStandard
        '
        Me.tbStandard.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.tbStandard.Dock = System.Windows.Forms.DockStyle.None
        Me.tbStandard.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.tbStandard.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnStandardNew, Me.btnImportFromFile, Me.btnExportToFile, Me.ToolStripSeparator8, Me.PrintToolStripButton, Me.toolStripSeparator, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolStripSeparator7, Me.HelpToolStripButton})
        Me.tbStandard.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.tbStandard.Location = New System.Drawing.Point(3, 24)
        Me.tbStandard.Name = "tbStandard"
        Me.tbStandard.Size = New System.Drawing.Size(480, 23)
        Me.tbStandard.TabIndex = 0
        Me.tbStandard.Text = "ToolStrip1"
        '
        'btnStandardNew
        '
        Me.btnStandardNew.Image = CType(resources.GetObject("btnStandardNew.Image"), System.Drawing.Image)
        Me.btnStandardNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnStandardNew.Name = "btnStandardNew"
        Me.btnStandardNew.Size = New System.Drawing.Size(89, 20)
        Me.btnStandardNew.Text = "Δημιουργία"
        Me.btnStandardNew.ToolTipText = "Δημιουργία νέου αρχείου μαθήματος"
        '
        'btnImportFromFile
        '
        Me.btnImportFromFile.Image = My.Resources.Resources.folder_load
        Me.btnImportFromFile.ImageTransparentColor = System.Drawing.Color.White
        Me.btnImportFromFile.Name = "btnImportFromFile"
        Me.btnImportFromFile.Size = New System.Drawing.Size(87, 20)
        Me.btnImportFromFile.Text = "από αρχείο"
        Me.btnImportFromFile.ToolTipText = "Εισαγωγή μαθήματος από αρχείο"
        '
        'btnExportToFile
        '
        Me.btnExportToFile.Image = My.Resources.Resources.folder_close
        Me.btnExportToFile.ImageTransparentColor = System.Drawing.Color.White
        Me.btnExportToFile.Name = "btnExportToFile"
        Me.btnExportToFile.Size = New System.Drawing.Size(79, 20)
        Me.btnExportToFile.Text = "σε αρχείο"
        Me.btnExportToFile.ToolTipText = "Εξαγωγή μαθήματος σε αρχείο"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 23)
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.Enabled = False
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(83, 20)
        Me.PrintToolStripButton.Text = "Εκτύπωση"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 23)
        Me.toolStripSeparator.Visible = False
        '
        'CutToolStripButton
        '
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.CutToolStripButton.Text = "C&ut"
        Me.CutToolStripButton.Visible = False
        '
        'CopyToolStripButton
        '
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.CopyToolStripButton.Text = "&Copy"
        Me.CopyToolStripButton.Visible = False
        '
        'PasteToolStripButton
        '
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Image = CType(resources.GetObject("PasteToolStripButton.Image"), System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.PasteToolStripButton.Text = "&Paste"
        Me.PasteToolStripButton.Visible = False
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(6, 23)
        Me.toolStripSeparator7.Visible = False
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.HelpToolStripButton.Text = "He&lp"
        Me.HelpToolStripButton.Visible = False
        '
        'mnuMainMenu
        '
        Me.mnuMainMenu.Dock = System.Windows.Forms.DockStyle.None
        Me.mnuMainMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.mnuMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuView, Me.mnuTools, Me.mnuHelp})
        Me.mnuMainMenu.Location = New System.Drawing.Point(0, 0)
        Me.mnuMainMenu.Name = "mnuMainMenu"
        Me.mnuMainMenu.Size = New System.Drawing.Size(632, 24)
        Me.mnuMainMenu.TabIndex = 0
        Me.mnuMainMenu.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileNew, Me.mnuFileImportFromFile, Me.mnuFileExportToFile, Me.ToolStripSeparator1, Me.mnuFileSaveChanges, Me.ToolStripSeparator2, Me.mnuPrint, Me.mnuPrintPreview, Me.ToolStripSeparator3, Me.mnuFileClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(55, 20)
        Me.mnuFile.Text = "&Αρχεία"
        '
        'mnuFileNew
        '
        Me.mnuFileNew.Image = CType(resources.GetObject("mnuFileNew.Image"), System.Drawing.Image)
        Me.mnuFileNew.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuFileNew.Name = "mnuFileNew"
        Me.mnuFileNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuFileNew.Size = New System.Drawing.Size(249, 22)
        Me.mnuFileNew.Text = "&Δημιουργία"
        '
        'mnuFileImportFromFile
        '
        Me.mnuFileImportFromFile.Image = My.Resources.Resources.folder_load
        Me.mnuFileImportFromFile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuFileImportFromFile.Name = "mnuFileImportFromFile"
        Me.mnuFileImportFromFile.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuFileImportFromFile.Size = New System.Drawing.Size(249, 22)
        Me.mnuFileImportFromFile.Text = "&Εισαγωγή από αρχείο ..."
        '
        'mnuFileExportToFile
        '
        Me.mnuFileExportToFile.Image = My.Resources.Resources.folder_close
        Me.mnuFileExportToFile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuFileExportToFile.Name = "mnuFileExportToFile"
        Me.mnuFileExportToFile.Size = New System.Drawing.Size(249, 22)
        Me.mnuFileExportToFile.Text = "Εξαγωγή σε αρχείο ..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(246, 6)
        '
        'mnuFileSaveChanges
        '
        Me.mnuFileSaveChanges.Image = CType(resources.GetObject("mnuFileSaveChanges.Image"), System.Drawing.Image)
        Me.mnuFileSaveChanges.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuFileSaveChanges.Name = "mnuFileSaveChanges"
        Me.mnuFileSaveChanges.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuFileSaveChanges.Size = New System.Drawing.Size(249, 22)
        Me.mnuFileSaveChanges.Text = "&Αποθήκευση αλλαγών"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(246, 6)
        '
        'mnuPrint
        '
        Me.mnuPrint.Enabled = False
        Me.mnuPrint.Image = CType(resources.GetObject("mnuPrint.Image"), System.Drawing.Image)
        Me.mnuPrint.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPrint.Size = New System.Drawing.Size(249, 22)
        Me.mnuPrint.Text = "Εκτύπωση"
        '
        'mnuPrintPreview
        '
        Me.mnuPrintPreview.Enabled = False
        Me.mnuPrintPreview.Image = CType(resources.GetObject("mnuPrintPreview.Image"), System.Drawing.Image)
        Me.mnuPrintPreview.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuPrintPreview.Name = "mnuPrintPreview"
        Me.mnuPrintPreview.Size = New System.Drawing.Size(249, 22)
        Me.mnuPrintPreview.Text = "Προεπισκόπηση"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(246, 6)
        '
        'mnuFileClose
        '
        Me.mnuFileClose.Name = "mnuFileClose"
        Me.mnuFileClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.mnuFileClose.Size = New System.Drawing.Size(249, 22)
        Me.mnuFileClose.Text = "&Κλείσιμο"
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditUndo, Me.mnuEditRedo, Me.ToolStripSeparator4, Me.mnuEditCut, Me.mnuEditCopy, Me.mnuEditPaste, Me.ToolStripSeparator5, Me.mnuEditSelectAll})
        Me.mnuEdit.Enabled = False
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(90, 20)
        Me.mnuEdit.Text = "&Επεξεργασία"
        '
        'mnuEditUndo
        '
        Me.mnuEditUndo.Image = CType(resources.GetObject("mnuEditUndo.Image"), System.Drawing.Image)
        Me.mnuEditUndo.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuEditUndo.Name = "mnuEditUndo"
        Me.mnuEditUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.mnuEditUndo.Size = New System.Drawing.Size(195, 22)
        Me.mnuEditUndo.Text = "&Αναίρεση"
        '
        'mnuEditRedo
        '
        Me.mnuEditRedo.Image = CType(resources.GetObject("mnuEditRedo.Image"), System.Drawing.Image)
        Me.mnuEditRedo.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuEditRedo.Name = "mnuEditRedo"
        Me.mnuEditRedo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.mnuEditRedo.Size = New System.Drawing.Size(195, 22)
        Me.mnuEditRedo.Text = "&Επανάληψη"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(192, 6)
        '
        'mnuEditCut
        '
        Me.mnuEditCut.Image = CType(resources.GetObject("mnuEditCut.Image"), System.Drawing.Image)
        Me.mnuEditCut.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuEditCut.Name = "mnuEditCut"
        Me.mnuEditCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuEditCut.Size = New System.Drawing.Size(195, 22)
        Me.mnuEditCut.Text = "Αποκοπή"
        '
        'mnuEditCopy
        '
        Me.mnuEditCopy.Image = CType(resources.GetObject("mnuEditCopy.Image"), System.Drawing.Image)
        Me.mnuEditCopy.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuEditCopy.Name = "mnuEditCopy"
        Me.mnuEditCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuEditCopy.Size = New System.Drawing.Size(195, 22)
        Me.mnuEditCopy.Text = "Αντιγραφή"
        '
        'mnuEditPaste
        '
        Me.mnuEditPaste.Image = CType(resources.GetObject("mnuEditPaste.Image"), System.Drawing.Image)
        Me.mnuEditPaste.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuEditPaste.Name = "mnuEditPaste"
        Me.mnuEditPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuEditPaste.Size = New System.Drawing.Size(195, 22)
        Me.mnuEditPaste.Text = "Επικόλληση"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(192, 6)
        '
        'mnuEditSelectAll
        '
        Me.mnuEditSelectAll.Name = "mnuEditSelectAll"
        Me.mnuEditSelectAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuEditSelectAll.Size = New System.Drawing.Size(195, 22)
        Me.mnuEditSelectAll.Text = "Επιλογή Όλων"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewToolBar, Me.mnuViewStatusBar, Me.mnuViewFolders})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(72, 20)
        Me.mnuView.Text = "Ε&μφάνιση"
        '
        'mnuViewToolBar
        '
        Me.mnuViewToolBar.Checked = True
        Me.mnuViewToolBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewToolBar.Name = "mnuViewToolBar"
        Me.mnuViewToolBar.Size = New System.Drawing.Size(187, 22)
        Me.mnuViewToolBar.Text = "Εργαλειοθήκη"
        '
        'mnuViewStatusBar
        '
        Me.mnuViewStatusBar.Checked = True
        Me.mnuViewStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewStatusBar.Name = "mnuViewStatusBar"
        Me.mnuViewStatusBar.Size = New System.Drawing.Size(187, 22)
        Me.mnuViewStatusBar.Text = "Γραμμή κατάστασης"
        '
        'mnuViewFolders
        '
        Me.mnuViewFolders.Checked = True
        Me.mnuViewFolders.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewFolders.Name = "mnuViewFolders"
        Me.mnuViewFolders.Size = New System.Drawing.Size(187, 22)
        Me.mnuViewFolders.Text = "&Folders"
        Me.mnuViewFolders.Visible = False
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(49, 20)
        Me.mnuTools.Text = "&Tools"
        Me.mnuTools.Visible = False
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator6, Me.AboutToolStripMenuItem})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(45, 20)
        Me.mnuHelp.Text = "&Help"
        Me.mnuHelp.Visible = False
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Image = CType(resources.GetObject("SearchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(169, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'TreeView
        '
        Me.TreeView.ContextMenuStrip = Me.mnuContextTreeView
        Me.TreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView.HideSelection = False
        Me.TreeView.ImageIndex = 0
        Me.TreeView.ImageList = Me.TreeNodeImageList
        Me.TreeView.Location = New System.Drawing.Point(0, 0)
        Me.TreeView.Name = "TreeView"
        Me.TreeView.SelectedImageIndex = 1
        Me.TreeView.ShowLines = False
        Me.TreeView.Size = New System.Drawing.Size(211, 357)
        Me.TreeView.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.TreeView, "Επιλογή μαθήματος")
        '
        'mnuContextTreeView
        '
        Me.mnuContextTreeView.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.mnuContextTreeView.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContextTreeViewNew, Me.mnuContextTreeViewImport, Me.mnuContextTreeViewExport, Me.ToolStripSeparator9, Me.mnuContextTreeViewEdit, Me.ToolStripSeparator10, Me.mnuContextTreeViewDelete})
        Me.mnuContextTreeView.Name = "mnuContextTreeView"
        Me.mnuContextTreeView.Size = New System.Drawing.Size(209, 126)
        '
        'mnuContextTreeViewNew
        '
        Me.mnuContextTreeViewNew.Name = "mnuContextTreeViewNew"
        Me.mnuContextTreeViewNew.Size = New System.Drawing.Size(208, 22)
        Me.mnuContextTreeViewNew.Text = "Δημιουργία"
        '
        'mnuContextTreeViewImport
        '
        Me.mnuContextTreeViewImport.Image = My.Resources.Resources.folder_load
        Me.mnuContextTreeViewImport.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuContextTreeViewImport.Name = "mnuContextTreeViewImport"
        Me.mnuContextTreeViewImport.Size = New System.Drawing.Size(208, 22)
        Me.mnuContextTreeViewImport.Text = "Εισαγωγή από αρχείο ..."
        '
        'mnuContextTreeViewExport
        '
        Me.mnuContextTreeViewExport.Image = My.Resources.Resources.folder_close
        Me.mnuContextTreeViewExport.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuContextTreeViewExport.Name = "mnuContextTreeViewExport"
        Me.mnuContextTreeViewExport.Size = New System.Drawing.Size(208, 22)
        Me.mnuContextTreeViewExport.Text = "Εξαγωγή σε αρχείο ..."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(205, 6)
        '
        'mnuContextTreeViewEdit
        '
        Me.mnuContextTreeViewEdit.Name = "mnuContextTreeViewEdit"
        Me.mnuContextTreeViewEdit.Size = New System.Drawing.Size(208, 22)
        Me.mnuContextTreeViewEdit.Text = "Επεξεργασία"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(205, 6)
        '
        'mnuContextTreeViewDelete
        '
        Me.mnuContextTreeViewDelete.Image = My.Resources.Resources.X_ico
        Me.mnuContextTreeViewDelete.Name = "mnuContextTreeViewDelete"
        Me.mnuContextTreeViewDelete.Size = New System.Drawing.Size(208, 22)
        Me.mnuContextTreeViewDelete.Text = "Διαγραφή"
        '
        'ToolStripContainer
        '
        '
        'ToolStripContainer.BottomToolStripPanel
        '
        Me.ToolStripContainer.BottomToolStripPanel.Controls.Add(Me.StatusStrip)
        '
        'ToolStripContainer.ContentPanel
        '
        Me.ToolStripContainer.ContentPanel.Controls.Add(Me.SplitContainer)
        Me.ToolStripContainer.ContentPanel.Size = New System.Drawing.Size(632, 357)
        Me.ToolStripContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer.Name = "ToolStripContainer"
        Me.ToolStripContainer.Size = New System.Drawing.Size(632, 453)
        Me.ToolStripContainer.TabIndex = 7
        Me.ToolStripContainer.Text = "ToolStripContainer1"
        '
        'ToolStripContainer.TopToolStripPanel
        '
        Me.ToolStripContainer.TopToolStripPanel.Controls.Add(Me.mnuMainMenu)
        Me.ToolStripContainer.TopToolStripPanel.Controls.Add(Me.tbStandard)
        Me.ToolStripContainer.TopToolStripPanel.Controls.Add(Me.tbImportToolStrip)
        '
        'SplitContainer
        '
        Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer.Name = "SplitContainer"
        '
        'SplitContainer.Panel1
        '
        Me.SplitContainer.Panel1.Controls.Add(Me.TreeView)
        '
        'SplitContainer.Panel2
        '
        Me.SplitContainer.Panel2.Controls.Add(Me.txtEditLesson)
        Me.SplitContainer.Panel2.Controls.Add(Me.ListView)
        Me.SplitContainer.Size = New System.Drawing.Size(632, 357)
        Me.SplitContainer.SplitterDistance = 211
        Me.SplitContainer.TabIndex = 0
        Me.SplitContainer.Text = "SplitContainer1"
        '
        'txtEditLesson
        '
        Me.txtEditLesson.ContextMenuStrip = Me.mnuContextRichTextBox
        Me.txtEditLesson.DetectUrls = False
        Me.txtEditLesson.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtEditLesson.Location = New System.Drawing.Point(42, 13)
        Me.txtEditLesson.Name = "txtEditLesson"
        Me.txtEditLesson.Size = New System.Drawing.Size(301, 58)
        Me.txtEditLesson.TabIndex = 2
        Me.txtEditLesson.Text = ""
        '
        'mnuContextRichTextBox
        '
        Me.mnuContextRichTextBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContextCut, Me.mnuContextCopy, Me.mnuContextPaste, Me.ToolStripSeparator11, Me.mnuContextSelectAll})
        Me.mnuContextRichTextBox.Name = "mnuContextRichTextBox"
        Me.mnuContextRichTextBox.Size = New System.Drawing.Size(156, 98)
        '
        'mnuContextCut
        '
        Me.mnuContextCut.Name = "mnuContextCut"
        Me.mnuContextCut.Size = New System.Drawing.Size(155, 22)
        Me.mnuContextCut.Text = "Αποκοπή"
        '
        'mnuContextCopy
        '
        Me.mnuContextCopy.Name = "mnuContextCopy"
        Me.mnuContextCopy.Size = New System.Drawing.Size(155, 22)
        Me.mnuContextCopy.Text = "Αντιγραφή"
        '
        'mnuContextPaste
        '
        Me.mnuContextPaste.Name = "mnuContextPaste"
        Me.mnuContextPaste.Size = New System.Drawing.Size(155, 22)
        Me.mnuContextPaste.Text = "Επικόλληση"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(152, 6)
        '
        'mnuContextSelectAll
        '
        Me.mnuContextSelectAll.Name = "mnuContextSelectAll"
        Me.mnuContextSelectAll.Size = New System.Drawing.Size(155, 22)
        Me.mnuContextSelectAll.Text = "Επιλογή Όλων"
        '
        'ListView
        '
        Me.ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView.Location = New System.Drawing.Point(0, 0)
        Me.ListView.Name = "ListView"
        Me.ListView.Size = New System.Drawing.Size(417, 357)
        Me.ListView.TabIndex = 0
        Me.ListView.UseCompatibleStateImageBehavior = False
        Me.ListView.View = System.Windows.Forms.View.Details
        '
        'tbImportToolStrip
        '
        Me.tbImportToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.tbImportToolStrip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.tbImportToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LabelName, Me.txtNameOfLesson, Me.btnImportFile, Me.btnCancelImportFile})
        Me.tbImportToolStrip.Location = New System.Drawing.Point(3, 47)
        Me.tbImportToolStrip.Name = "tbImportToolStrip"
        Me.tbImportToolStrip.Size = New System.Drawing.Size(412, 25)
        Me.tbImportToolStrip.TabIndex = 1
        '
        'LabelName
        '
        Me.LabelName.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(109, 22)
        Me.LabelName.Text = "Όνομα μαθήματος:"
        '
        'txtNameOfLesson
        '
        Me.txtNameOfLesson.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNameOfLesson.Name = "txtNameOfLesson"
        Me.txtNameOfLesson.Size = New System.Drawing.Size(130, 25)
        '
        'btnImportFile
        '
        Me.btnImportFile.Image = My.Resources.Resources.document_checked
        Me.btnImportFile.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.btnImportFile.Name = "btnImportFile"
        Me.btnImportFile.Size = New System.Drawing.Size(82, 22)
        Me.btnImportFile.Text = "Εισαγωγή"
        Me.btnImportFile.ToolTipText = "Εισαγωγή του αρχείου"
        '
        'btnCancelImportFile
        '
        Me.btnCancelImportFile.Image = My.Resources.Resources.document_delete
        Me.btnCancelImportFile.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.btnCancelImportFile.Name = "btnCancelImportFile"
        Me.btnCancelImportFile.Size = New System.Drawing.Size(77, 22)
        Me.btnCancelImportFile.Text = "Ακύρωση"
        Me.btnCancelImportFile.ToolTipText = "Ακύρωση εισαγωγής του αρχείου"
        '
        'frmLessonsManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.ToolStripContainer)
        Me.Name = "frmLessonsManager"
        Me.Text = "frmLessonsManager"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.tbStandard.ResumeLayout(False)
        Me.tbStandard.PerformLayout()
        Me.mnuMainMenu.ResumeLayout(False)
        Me.mnuMainMenu.PerformLayout()
        Me.mnuContextTreeView.ResumeLayout(False)
        Me.ToolStripContainer.BottomToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer.BottomToolStripPanel.PerformLayout()
        Me.ToolStripContainer.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer.ResumeLayout(False)
        Me.ToolStripContainer.PerformLayout()
        Me.SplitContainer.Panel1.ResumeLayout(False)
        Me.SplitContainer.Panel2.ResumeLayout(False)
        Me.SplitContainer.ResumeLayout(False)
        Me.mnuContextRichTextBox.ResumeLayout(False)
        Me.tbImportToolStrip.ResumeLayout(False)
        Me.tbImportToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbStandard As System.Windows.Forms.ToolStrip
    Friend WithEvents mnuMainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImportFromFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileSaveChanges As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExportToFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditUndo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditRedo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewToolBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewStatusBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewFolders As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents TreeView As System.Windows.Forms.TreeView
    Friend WithEvents ListView As System.Windows.Forms.ListView
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents btnStandardNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnImportFromFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExportToFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbImportToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents stlblLesson As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stlblNumEnotites As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stlblTotalHours As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtEditLesson As System.Windows.Forms.RichTextBox
    Friend WithEvents txtNameOfLesson As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnImportFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancelImportFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuContextTreeView As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuContextTreeViewNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContextTreeViewImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContextTreeViewExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuContextTreeViewDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContextTreeViewEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuContextRichTextBox As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuContextCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContextCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContextPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuContextSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelName As System.Windows.Forms.ToolStripLabel
End Class
