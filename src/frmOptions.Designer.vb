<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtEndSchYear = New System.Windows.Forms.MaskedTextBox()
        Me.txtStartSchYear = New System.Windows.Forms.MaskedTextBox()
        Me.txtSchYear = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPasxa = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lblVFiles = New System.Windows.Forms.Label()
        Me.Del_Button = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Add_Button = New System.Windows.Forms.Button()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.txtDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lstVFiles = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cboFiles = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(183, 399)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(237, 44)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(13, 7)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(91, 30)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.OK_Button, "Εφαρμογή των αλλαγών")
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(132, 7)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(91, 30)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Άκυρο"
        Me.ToolTip1.SetToolTip(Me.Cancel_Button, "Κλείσιμο χωρίς να αποθηκευθούν οι αλλαγές")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(2, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(428, 392)
        Me.TabControl1.TabIndex = 18
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.txtEndSchYear)
        Me.TabPage1.Controls.Add(Me.txtStartSchYear)
        Me.TabPage1.Controls.Add(Me.txtSchYear)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.lblPasxa)
        Me.TabPage1.Controls.Add(Me.txtName)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(420, 364)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Γενικά"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 159)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 15)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Πάσχα : "
        '
        'txtEndSchYear
        '
        Me.txtEndSchYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtEndSchYear.Location = New System.Drawing.Point(143, 122)
        Me.txtEndSchYear.Mask = "00/00"
        Me.txtEndSchYear.Name = "txtEndSchYear"
        Me.txtEndSchYear.Size = New System.Drawing.Size(43, 21)
        Me.txtEndSchYear.TabIndex = 29
        Me.txtEndSchYear.Text = "1506"
        Me.ToolTip1.SetToolTip(Me.txtEndSchYear, "Το τέλος του διδακτικού έτους (διψήφιοι πχ 02/06 για 2 Ιουν)")
        '
        'txtStartSchYear
        '
        Me.txtStartSchYear.BeepOnError = True
        Me.txtStartSchYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtStartSchYear.Location = New System.Drawing.Point(143, 86)
        Me.txtStartSchYear.Mask = "00/00"
        Me.txtStartSchYear.Name = "txtStartSchYear"
        Me.txtStartSchYear.Size = New System.Drawing.Size(43, 21)
        Me.txtStartSchYear.TabIndex = 28
        Me.txtStartSchYear.Text = "1109"
        Me.ToolTip1.SetToolTip(Me.txtStartSchYear, "Η αρχή του διδακτικού έτους (διψήφιοι πχ 02/06 για 2 Ιουν)")
        '
        'txtSchYear
        '
        Me.txtSchYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtSchYear.Location = New System.Drawing.Point(143, 50)
        Me.txtSchYear.Mask = "0000-00"
        Me.txtSchYear.Name = "txtSchYear"
        Me.txtSchYear.Size = New System.Drawing.Size(60, 21)
        Me.txtSchYear.TabIndex = 27
        Me.txtSchYear.Text = "200708"
        Me.ToolTip1.SetToolTip(Me.txtSchYear, "Το σχολικό έτος (πχ 2005-06)")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Σχολ. Έτος : "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 15)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Τέλος Διδακτ. Έτους : "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 15)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Αρχή Διδακτ. Έτους : "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 15)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Όνομα χρήστη : "
        '
        'lblPasxa
        '
        Me.lblPasxa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPasxa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPasxa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPasxa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblPasxa.Location = New System.Drawing.Point(143, 158)
        Me.lblPasxa.Name = "lblPasxa"
        Me.lblPasxa.Size = New System.Drawing.Size(90, 20)
        Me.lblPasxa.TabIndex = 22
        Me.lblPasxa.Text = "Πάσχα"
        Me.ToolTip1.SetToolTip(Me.lblPasxa, "Η ημερ/νία του Πάσχα (αυτόματος υπολογισμός)")
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtName.Location = New System.Drawing.Point(143, 14)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(235, 21)
        Me.txtName.TabIndex = 18
        Me.txtName.Text = "Δημ. Σχολ."
        Me.ToolTip1.SetToolTip(Me.txtName, "Το όνομα του χρήστη ή το Σχολείο")
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lblVFiles)
        Me.TabPage2.Controls.Add(Me.Del_Button)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.lstVFiles)
        Me.TabPage2.Controls.Add(Me.cboFiles)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(420, 364)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Αρχεία ημερ/νιών"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lblVFiles
        '
        Me.lblVFiles.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblVFiles.Location = New System.Drawing.Point(21, 46)
        Me.lblVFiles.Name = "lblVFiles"
        Me.lblVFiles.Size = New System.Drawing.Size(288, 15)
        Me.lblVFiles.TabIndex = 9
        Me.lblVFiles.Text = "Καταχωρημένες ημερ/νίες"
        '
        'Del_Button
        '
        Me.Del_Button.Location = New System.Drawing.Point(312, 64)
        Me.Del_Button.Name = "Del_Button"
        Me.Del_Button.Size = New System.Drawing.Size(91, 30)
        Me.Del_Button.TabIndex = 5
        Me.Del_Button.Text = "Διαγραφή"
        Me.ToolTip1.SetToolTip(Me.Del_Button, "Διαγραφή του τσεκαρισμένου στοιχείου της λίστας")
        Me.Del_Button.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Add_Button)
        Me.GroupBox1.Controls.Add(Me.txtDescription)
        Me.GroupBox1.Controls.Add(Me.txtDate)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox1.Location = New System.Drawing.Point(23, 284)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(386, 73)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Προσθήκη Ημερ/νίας"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(11, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 15)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Περιγραφή : "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(11, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 15)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Ημερομηνία : "
        '
        'Add_Button
        '
        Me.Add_Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Add_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Add_Button.Location = New System.Drawing.Point(289, 11)
        Me.Add_Button.Name = "Add_Button"
        Me.Add_Button.Size = New System.Drawing.Size(91, 30)
        Me.Add_Button.TabIndex = 4
        Me.Add_Button.Text = "Προσθήκη"
        Me.ToolTip1.SetToolTip(Me.Add_Button, "Προσθήκη της ημερ/νίας και της περιγραφής της")
        Me.Add_Button.UseVisualStyleBackColor = True
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(95, 46)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(285, 21)
        Me.txtDescription.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txtDescription, "Περιγραφή για την ημερ/νία")
        '
        'txtDate
        '
        Me.txtDate.Location = New System.Drawing.Point(95, 21)
        Me.txtDate.Mask = "00/00"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(49, 21)
        Me.txtDate.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtDate, "Ημερ/νία για εξαίρεση (διψήφιοι πχ 02/06 για 2 Ιουν)")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(20, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 15)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Επιλέξτε αρχείο : "
        '
        'lstVFiles
        '
        Me.lstVFiles.CheckBoxes = True
        Me.lstVFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lstVFiles.GridLines = True
        Me.lstVFiles.Location = New System.Drawing.Point(23, 64)
        Me.lstVFiles.MultiSelect = False
        Me.lstVFiles.Name = "lstVFiles"
        Me.lstVFiles.Size = New System.Drawing.Size(286, 214)
        Me.lstVFiles.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.lstVFiles, "Αποθηκευμένες ημερ/νίες")
        Me.lstVFiles.UseCompatibleStateImageBehavior = False
        Me.lstVFiles.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Ημερ/νία"
        Me.ColumnHeader3.Width = 63
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Περιγραφή"
        Me.ColumnHeader4.Width = 200
        '
        'cboFiles
        '
        Me.cboFiles.FormattingEnabled = True
        Me.cboFiles.Location = New System.Drawing.Point(128, 14)
        Me.cboFiles.Name = "cboFiles"
        Me.cboFiles.Size = New System.Drawing.Size(156, 23)
        Me.cboFiles.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cboFiles, "Αρχεία ημερ/νιών")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmOptions
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(432, 447)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Επιλογές"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPasxa As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Add_Button As System.Windows.Forms.Button
    Friend WithEvents lstVFiles As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cboFiles As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtEndSchYear As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtStartSchYear As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtSchYear As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Del_Button As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblVFiles As System.Windows.Forms.Label

End Class
