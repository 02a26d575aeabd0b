Imports System.IO.Path

''' <summary>
''' Form that shows every lesson in Lessons.xml. Each lesson is a DataTable of units and hours,
''' shown in a tree with a list view, and edited as "name#hours" text in a separate editor mode.
''' </summary>
Public Class frmLessonsManager

    ''' <summary>
    ''' Holds one table per lesson. The table name is both the tree node text and the lookup key.
    ''' </summary>
    Private m_LesSet As New DataSet
    Private sLessonName As String
    Private sLesNameNoExt As String
    Private bLesSetChange As Boolean = False
    Private Const cFormName As String = "Διαχείρηση μαθημάτων"

#Region "Form Handling "


    Private Sub frmLessonsManager_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' If the data-set (Lessons.xml) has changes
        ' then check with user to see if he wants to
        ' save changes before closing the form.

        If bLesSetChange = True Or m_LesSet.HasChanges = True Then
            Dim res As DialogResult
            res = MessageBox.Show("Υπάρχουν αλλαγές που δεν έχουν αποθηκευτεί." & vbCrLf & "Θέλετε να αποθηκευθούν πριν κλείσει το παράθυρο;", "Επιβεβαίωση αποθήκευσης", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If res = DialogResult.Cancel Then
                ' Cancelling the event keeps the form open with its changes still in memory.
                e.Cancel = True
                Exit Sub
            ElseIf res = DialogResult.Yes Then
                ' Saved as Save does. If the file can't be written, its message shows and the form
                ' stays open with the changes.
                mnuFileSaveChanges_Click(Nothing, Nothing)
                If bLesSetChange Or m_LesSet.HasChanges Then
                    e.Cancel = True
                    Exit Sub
                End If
                m_LesSet.Dispose()
            End If
        Else
            m_LesSet.Dispose()
        End If
    End Sub

    Private Sub frmLessonsManager_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Load and initialize form's 
        ' layout, configurations etc.

        Me.Text = cFormName

        ' read Dataset from .xml file
        m_LesSet.Clear()
        m_LesSet.ReadXml(Application.StartupPath & "\ApplConfig\Lessons.xml")
        ' Rows read from the file count as added until accepted. Accepting here means an unedited
        ' data set does not trigger the save prompt on close.
        m_LesSet.AcceptChanges()

        ' initialize listview columns 
        ListView.Columns.Clear()
        SetUpListViewColumns()

        ' load and initilaize treeview folders 
        TreeView.Nodes.Clear()
        LoadTree()

        ' Mono sizes the top panel for one row, while it holds the menu and the two tool strips
        ' one under the other.
        ToolStripContainer.TopToolStripPanel.MinimumSize = New Size(0, tbImportToolStrip.Bottom)

        ' set non-visible objects
        txtEditLesson.Visible = False
        ' The import strip and Save stay hidden or disabled until an edit starts or a change is
        ' made.
        tbImportToolStrip.Hide()
        mnuFileSaveChanges.Enabled = False
        mnuEdit.Enabled = False

    End Sub

    Private Sub LoadTree()

        ' Load treeview folders from 
        ' tables(lessons names) in m_LesSet
        ' Dataset(data-set).

        Dim LesTable As New DataTable

        ' The root node carries the data set name, and each lesson is a child at level 1. The
        ' "Level > 0" checks in this form therefore mean a lesson is selected.
        Dim nRoot As TreeNode = TreeView.Nodes.Add(m_LesSet.DataSetName)

        For Each LesTable In m_LesSet.Tables
            nRoot.Nodes.Add(LesTable.TableName)
        Next
        LesTable.Dispose()

        ' Sorting orders the lessons by name under the single root.
        TreeView.Sort()
        TreeView.ExpandAll()
    End Sub

    Private Sub TreeView_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterSelect

        ' Evoke listview display updating
        ' and set context,dropdown menu items
        ' visibility, enable/disable 

        LoadListView()

        If TreeView.SelectedNode.Level > 0 Then
            mnuContextTreeViewDelete.Enabled = True
            mnuContextTreeViewEdit.Enabled = True
            mnuContextTreeViewExport.Enabled = True
            mnuFileExportToFile.Enabled = True
            btnExportToFile.Enabled = True
        Else
            mnuContextTreeViewDelete.Enabled = False
            mnuContextTreeViewEdit.Enabled = False
            mnuContextTreeViewExport.Enabled = False
            mnuFileExportToFile.Enabled = False
            btnExportToFile.Enabled = False
        End If
    End Sub

    Private Sub LoadListView()

        ' Perform necessary formating
        ' and update and actual listview 
        ' with treeview selected node (table).

        Dim dr As DataRow
        ' The totals are Short, so adding hours past 32767 overflows. Hours text that is not a
        ' number counts as 0.
        Dim NumOfEnot As Short = 0
        Dim NumOfHour As Short = 0
        ListView.Items.Clear()
        If TreeView.SelectedNode.Level > 0 Then
            Dim lst As ListViewItem
            ' Keeps the selected lesson name so that export offers it as the default file name.
            sLesNameNoExt = TreeView.SelectedNode.Text
            ' For example, rows ("A","2") and ("B","3") give "Ενότητες: 2" and "Ώρες: 5".
            For Each dr In m_LesSet.Tables(TreeView.SelectedNode.Text).Rows
                lst = ListView.Items.Add(dr(0))
                NumOfEnot += 1
                lst.SubItems.Add(dr(1))
                NumOfHour += Val(dr(1))
            Next
        End If
        lblStatus.Text = "Διαχείριση μαθημάτων"
        stlblLesson.Text = TreeView.SelectedNode.Text
        stlblNumEnotites.Text = "Ενότητες: " & NumOfEnot.ToString
        stlblTotalHours.Text = "Ώρες: " & NumOfHour.ToString
    End Sub

    Private Sub SetUpListViewColumns()
        ' Assign Colums Text and Width 
        ' for ListView.

        ListView.Columns.Add("Ενότητα", 300)
        ListView.Columns.Add("Ώρες")
    End Sub

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        ' close the form
        Me.Close()
    End Sub

    Private Sub mnuViewToolBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewToolBar.Click

        ' toggle main menu checked - enabled 
        ' properties to show/hide (toolstrip)
        ' toolbar for the application.


        mnuViewToolBar.Checked = Not mnuViewToolBar.Checked
        tbStandard.Visible = mnuViewToolBar.Checked
    End Sub

    Private Sub mnuViewStatusBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewStatusBar.Click

        ' toggle menu checked - enabled 
        ' layout properties to show/hide (in toolstrip container)
        ' status bar for the application.

        mnuViewStatusBar.Checked = Not mnuViewStatusBar.Checked
        StatusStrip.Visible = mnuViewStatusBar.Checked
    End Sub

    Private Sub ToggleFoldersVisible()

        ' When turning off (invisible) folders
        ' display, must collapse splitcontainer's
        ' panel1 which holds treeview for folders.

        mnuViewFolders.Checked = Not mnuViewFolders.Checked
        SplitContainer.Panel1Collapsed = Not mnuViewFolders.Checked

    End Sub


    Private Sub mnuViewFolders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewFolders.Click
        ToggleFoldersVisible()
    End Sub

#End Region

#Region "Lessons Import and Export Handling "

    Private Sub mnuFileImportFromFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileImportFromFile.Click, btnImportFromFile.Click, mnuContextTreeViewImport.Click

        ' Create and Show a dialog form 
        ' to open a requested lesson file,
        ' then load control with file content using RichTextBox method.
        ' Finally set control visibility and show an appropriate form.

        Dim frmMyOpenFileDialog As New OpenFileDialog
        With frmMyOpenFileDialog
            .Title = "Εισαγωγή μαθήματος"
            .InitialDirectory = Application.StartupPath & "\Lessons"
            .Filter = "Μάθημα (*.les)|*.les|Κείμενο (*.txt)|*.txt| Όλα τα αρχεία (*.*)|*.*"
            .ShowDialog(Me)
        End With

        Dim strReturnValue As String
        strReturnValue = frmMyOpenFileDialog.FileName

        ' A nonzero length means a file name was picked.
        If strReturnValue.Length Then

            ' Read as RichTextBox.LoadFile reads plain text on Windows (the system's encoding);
            ' Mono's LoadFile loses every letter outside ASCII.
            txtEditLesson.Text = System.IO.File.ReadAllText(strReturnValue, System.Text.Encoding.Default)

            ' set names - load control with data
            sLessonName = GetFileName(strReturnValue)
            ' The file name without its extension becomes the proposed lesson name, which is also
            ' the table name.
            sLesNameNoExt = GetFileNameWithoutExtension(strReturnValue)
            txtNameOfLesson.Text = sLesNameNoExt

            LoadEditRichTextBox()

        End If

    End Sub


    Private Sub LoadEditRichTextBox()

        ' set form's visibility
        ' so as when the user begins 
        ' editing a lesson file, forms
        ' are layd out properly.

        tbStandard.Hide()
        tbImportToolStrip.Show()
        ' Under Mono the name box's TextBox is left 0 px wide, so it can't be clicked, and the strip
        ' is sized without it, with Εισαγωγή and Ακύρωση in its overflow. The TextBox is put on its
        ' item before it is widened (widened first, X leaves it where it was), then the strip is sized.
        txtNameOfLesson.Control.Left = txtNameOfLesson.Bounds.Left
        txtNameOfLesson.Width = txtNameOfLesson.Width
        tbImportToolStrip.Width = tbImportToolStrip.PreferredSize.Width
        mnuEdit.Enabled = True
        ' Hides the tree so the editor fills the form. RestoreConfig shows it again.
        SplitContainer.Panel1Collapsed = True
        Me.Text = cFormName & " ( " & sLessonName & " )"
        txtEditLesson.Dock = DockStyle.Fill
        txtEditLesson.Visible = True
        lblStatus.Text = "Κειμενογράφος μαθήματος"
        ' The standard toolbar is hidden while editing. Toggling it here would show it beside the
        ' import strip, so the menu item is disabled until RestoreConfig.
        mnuViewToolBar.Enabled = False
        txtEditLesson.Focus()

    End Sub

    Private Sub RestoreConfig()

        ' set form's visibility
        ' so as when the user begins 
        ' browsing lesson treeview, forms
        ' are laid out properly.


        txtEditLesson.Visible = False
        txtEditLesson.Clear()
        tbImportToolStrip.Hide()
        tbStandard.Show()
        mnuEdit.Enabled = False
        SplitContainer.Panel1Collapsed = False
        Me.Text = cFormName
        lblStatus.Text = "Διαχείριση μαθημάτων"
        mnuViewToolBar.Enabled = True
        TreeView.Focus()

    End Sub

    Private Sub btnImportFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportFile.Click

        ' once a lesson file is loaded
        ' and ready for edit if the user chooses
        ' to import the file to use treeview,
        ' load data set and update treeview and listview
        ' to display the file.

        Dim LoadLesson(1) As String
        Dim result As DialogResult
        Try

            ' The name is the table's name, and a table can't be looked up by an empty name.
            If sLesNameNoExt = "" Then
                MessageBox.Show("Πληκτρολογήστε το όνομα του μαθήματος.", "Αδυναμία εισαγωγής", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If m_LesSet.Tables.Contains(sLesNameNoExt) Then
                result = MessageBox.Show("Το μάθημα '" & sLesNameNoExt & "' υπάρχει ήδη." & "Θέλετε να αντικατασταθεί;", "Επιβεβαίωση εισαγωγής", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
                ' Cancel keeps the editor open with its text. No leaves the existing lesson as it
                ' is and returns to the tree view.
                If result = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                ElseIf result = Windows.Forms.DialogResult.No Then
                    RestoreConfig()
                    Exit Sub
                End If
                ' Replacing a lesson means dropping the old table and adding a new one under the
                ' same name. Its rows are not merged.
                m_LesSet.Tables.Remove(sLesNameNoExt)
            End If

            m_LesSet.Tables.Add(sLesNameNoExt)
            ' Columns added by name only are String columns, so hours are kept as text and
            ' converted with Val only when totals are shown.
            m_LesSet.Tables(sLesNameNoExt).Columns.Add("Ενότητα")
            m_LesSet.Tables(sLesNameNoExt).Columns.Add("Ώρες")

            Dim LinesInData() As String = txtEditLesson.Lines
            Dim str As String
            Dim i As Integer
            Dim iPos As Short

            ' Each non-empty line is one unit, written as "name#hours". For example "Algebra # 3"
            ' gives unit "Algebra" and hours "3". Lines of zero length are skipped.
            For i = 0 To LinesInData.GetUpperBound(0)
                str = LinesInData(i)
                If str.Length Then
                    iPos = str.IndexOf("#")
                    If iPos = -1 Then
                        LoadLesson(0) = str.Trim
                        ' A line with no '#' counts as one hour. The Integer 1 is stored in the
                        ' String array as "1".
                        LoadLesson(1) = 1
                    Else
                        LoadLesson(0) = str.Substring(0, iPos).Trim
                        ' Everything after the first '#' becomes the hours text. So "A#2#x" gives
                        ' hours "2#x", which the totals count as 2.
                        LoadLesson(1) = str.Substring(iPos + 1, str.Length - (iPos + 1)).Trim
                    End If
                    m_LesSet.Tables(sLesNameNoExt).Rows.Add(LoadLesson)
                End If
            Next

            ' Set here as well as HasChanges, because the replaced table was removed and a removal
            ' is not recorded as a row change.
            bLesSetChange = True
            mnuFileSaveChanges.Enabled = True

            TreeView.Nodes.Clear()
            LoadTree()
            ' Runs after the loop because RestoreConfig clears txtEditLesson, which is where the
            ' lines were read from.
            RestoreConfig()

        Catch ex As ApplicationException
            MessageBox.Show("Παρουσιάστηκε πρόβλημα με το μάθημα: " & sLessonName & vbCrLf & ex.ToString, "Αδυναμία εισαγωγής", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub CancelImportFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelImportFile.Click

        RestoreConfig()

    End Sub

    Private Sub mnuFileExportToFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExportToFile.Click, btnExportToFile.Click, mnuContextTreeViewExport.Click

        ' Save the lesson text to a file
        ' chosen by the user.

        Dim frmMySaveFileDialog As New SaveFileDialog
        Try
            With frmMySaveFileDialog
                .Title = "Εξαγωγή μαθήματος σε αρχείο"
                ' The default file name is the last lesson selected or loaded.
                .FileName = sLesNameNoExt
                .InitialDirectory = Application.StartupPath & "\Lessons"
                .Filter = "Μάθημα (*.les)|*.les|Κείμενο (*.txt)|*.txt"
                If .ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
            End With
            Dim strReturnValue As String
            strReturnValue = frmMySaveFileDialog.FileName
            If strReturnValue.Length Then
                ' The editor saves its own text; from the tree the selected lesson is written, in
                ' the encoding that import reads.
                If txtEditLesson.Visible Then
                    System.IO.File.WriteAllText(strReturnValue, txtEditLesson.Text, System.Text.Encoding.Default)
                Else
                    System.IO.File.WriteAllText(strReturnValue, LessonText(TreeView.SelectedNode.Text), System.Text.Encoding.Default)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Παρουσιάστηκε πρόβλημα με το αρχείο: " & sLessonName & vbCrLf & ex.ToString, "Αδυναμία εξαγωγής", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#Region "Lessons Edit Handling "

    Private Sub txtNameOfLesson_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameOfLesson.TextChanged

        ' set title and lessonname variables
        ' as the user types changes in textbox

        sLesNameNoExt = txtNameOfLesson.Text
        ' The title keeps the loaded file name, while sLesNameNoExt follows the typed text and
        ' becomes the table name on import.
        Me.Text = "Διαχείρηση μαθημάτων ( " & sLessonName & " )"
    End Sub

    Private Sub mnuFileSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSaveChanges.Click

        ' save existing changes on data-set
        ' m_LesSet Data-set to Lessons.xml data-set file
        ' using WriteXml() method.

        Try

            If bLesSetChange = True Or m_LesSet.HasChanges = True Then

                ' The schema is written with the data so that ReadXml on load gets back the same
                ' tables and columns.
                m_LesSet.WriteXml(Application.StartupPath & "\ApplConfig\Lessons.xml", XmlWriteMode.WriteSchema)
                ' The flags are reset only after WriteXml returns. If the write throws, the data
                ' set stays marked as changed and save stays enabled.
                bLesSetChange = False
                m_LesSet.AcceptChanges()
                mnuFileSaveChanges.Enabled = False
            End If

        Catch ex As Exception
            MessageBox.Show("Παρουσιάστηκε πρόβλημα με το αρχείο: \ApplConfig\Lessons.xml" & vbCrLf & ex.ToString, "Αδυναμία αποθήκευσης", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    Private Sub mnuFileNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileNew.Click, btnStandardNew.Click, mnuContextTreeViewNew.Click

        ' set new data-set name (+macros)
        ' and finally evoke textbox ready
        ' for data entry.

        sLesNameNoExt = "Νέο μάθημα"
        sLessonName = sLesNameNoExt
        ' Only the proposed name is set here. No table exists until the user imports the text.
        txtNameOfLesson.Text = sLesNameNoExt
        LoadEditRichTextBox()


    End Sub

    Private Sub mnuContextTreeViewDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContextTreeViewDelete.Click

        ' delete selected dataset Lesson table 
        ' usinf Datatable object delete(remove) method
        ' the also remove relative treeview node with lesson name 
        ' and set variables so that tey denote changes in data-set.


        If TreeView.SelectedNode.Level > 0 Then
            sLesNameNoExt = TreeView.SelectedNode.Text
            Dim result As DialogResult
            result = MessageBox.Show("Είστε σίγουροι ότι θέλετε να διαγραφεί το μάθημα '" & sLesNameNoExt & "';", "Επιβεβαίωση διαγραφής", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If result = Windows.Forms.DialogResult.Yes Then
                ' The table is removed first, then its tree node, so the tree never shows a lesson
                ' that no longer exists in the data set.
                m_LesSet.Tables.Remove(sLesNameNoExt)
                TreeView.Nodes.Remove(TreeView.SelectedNode)
                ' Removing a whole table leaves no row changes behind, so HasChanges cannot report
                ' it. This flag is what makes save and the closing prompt see the deletion.
                bLesSetChange = True
                mnuFileSaveChanges.Enabled = True
            End If
        End If

    End Sub

    Private Sub mnuContextTreeViewEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContextTreeViewEdit.Click

        ' Initialize Textbox with corresponding 
        ' selected table Lessons data. Then call 
        ' the backbone method (LoadEditRichTextBox())
        ' to initialize and set form's visibility.


        txtEditLesson.Clear()
        If TreeView.SelectedNode.Level > 0 Then
            sLesNameNoExt = TreeView.SelectedNode.Text
            sLessonName = sLesNameNoExt
            txtEditLesson.Text = LessonText(sLesNameNoExt)
        End If
        txtNameOfLesson.Text = TreeView.SelectedNode.Text
        LoadEditRichTextBox()

    End Sub

    Private Function LessonText(ByVal sLesson As String) As String
        Dim dr As DataRow
        Dim StrImport As String = ""
        For Each dr In m_LesSet.Tables(sLesson).Rows
            ' Rebuilds the same "name#hours" text that btnImportFile_Click parses, so an
            ' edited lesson can be imported back unchanged.
            StrImport &= dr(0).ToString & "#"
            StrImport &= dr(1).ToString & vbCrLf
        Next
        Return StrImport
    End Function

    Private Sub mnuEditCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditCut.Click, mnuContextCut.Click

        ' Default richtext control method 
        ' cut to clipboard.
        txtEditLesson.Cut()

    End Sub

    Private Sub mnuEditCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditCopy.Click, mnuContextCopy.Click

        ' Default richtext control method 
        ' copy to clipboard.
        txtEditLesson.Copy()
    End Sub

    Private Sub mnuEditPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditPaste.Click, mnuContextPaste.Click

        ' Default richtext control method 
        ' paste from clipboard.
        ' As plain text: Mono's rich-text paste garbles Greek letters.
        txtEditLesson.Paste(DataFormats.GetFormat(DataFormats.UnicodeText))


    End Sub

    Private Sub mnuEditSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditSelectAll.Click, mnuContextSelectAll.Click

        ' Default richtext control method 
        ' select all content.
        txtEditLesson.SelectAll()

    End Sub

    Private Sub mnuEditUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditUndo.Click

        ' Default richtext control method 
        ' undo.
        txtEditLesson.Undo()

    End Sub

    Private Sub mnuEditRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditRedo.Click

        ' Default richtext control method 
        ' redo.
        txtEditLesson.Redo()


    End Sub

#End Region

End Class
