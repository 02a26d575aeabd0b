''' <summary>
''' The form edits an XML configuration file in the ApplConfig folder under the startup path. Load
''' reads the file and its schema into a DataSet, puts the first GenConfig row into four text boxes,
''' and lists every other table's name in a combo box; the chosen table's rows fill the list view.
''' Edits to the general fields and added or deleted date rows all set one flag. OK writes the text
''' boxes back to GenConfig, rewrites the file with its schema and calls Refresh, but only when that
''' flag is set. Validating handlers keep focus in a field until its year or day/month text is
''' acceptable.
''' </summary>
Public Class frmOptions

    ''' <summary>
    ''' Supplies the Pasxa label text when the form loads, and is refreshed after the file is
    ''' rewritten.
    ''' </summary>
    Private oOptions As New ConfigOptions
    Private m_ConfigDataSet As New DataSet
    ''' <summary>
    ''' Serves as the loop variable in Load, so afterwards it refers to the last table enumerated;
    ''' OK repoints it to GenConfig before writing.
    ''' </summary>
    Private m_ConfigTable As New DataTable

    ''' <summary>
    ''' Despite the comment, this flag is also set by adding and deleting date rows, so it marks any
    ''' unsaved change.
    ''' </summary>
    Private bChangeGenTab As Boolean = False 'Αν δεν αλλάξει ο χρήστης την Γενική Καρτέλα
    ''' <summary>
    ''' One buffer shared by every Validating handler to build its ErrorProvider message.
    ''' </summary>
    Private errorMsg As String 'το μήνυμα λάθους του EditProvider
    'Μηνύματα
    Private Msg As String = ""
    Private MsgTitle As String = "Μηνύματα Επιλογών"

    Public Sub Fill_List()
        Dim oDataRow As DataRow
        Dim oListViewitem As ListViewItem

        'Γεμίζω τον ListView με τα αποθηκευμένα στοιχεία των ημερ/νιών.
        lstVFiles.Items.Clear()
        ' The combo index is offset by one because Load adds every table except GenConfig in
        ' DataSet order. The mapping holds only while GenConfig is table 0; for example, combo
        ' entry 0 reads Tables(1).
        For Each oDataRow In m_ConfigDataSet.Tables(cboFiles.SelectedIndex + 1).Rows

            ' Prefixing "" turns a DBNull cell into an empty string, so Add accepts it.
            oListViewitem = lstVFiles.Items.Add("" & oDataRow.Item(0))
            oListViewitem.SubItems.Add("" & oDataRow.Item(1))
        Next

        lblVFiles.Text = "Καταχωρημένες ημερ/νίες για " & cboFiles.Text

    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        'Αν έχει αλλάξει κάτι αποθηκεύει τις αλλαγές στο xml
        If bChangeGenTab Then
            'Αποθηκεύει τδομένα της Γενικής Καρτέλας αν έχουν αλλάξει
            m_ConfigTable = m_ConfigDataSet.Tables("GenConfig")
            ' Columns are written by position 0 to 3, while Load reads them by name (cName,
            ' cSchYear, cStartDate, cEndDate), so the schema's column order must match.
            m_ConfigTable.Rows(0).Item(0) = txtName.Text
            m_ConfigTable.Rows(0).Item(1) = txtSchYear.Text
            m_ConfigTable.Rows(0).Item(2) = txtStartSchYear.Text
            m_ConfigTable.Rows(0).Item(3) = txtEndSchYear.Text

            m_ConfigDataSet.AcceptChanges()

            m_ConfigDataSet.WriteXml(Application.StartupPath & "\ApplConfig\ConfigAppl.xml", XmlWriteMode.WriteSchema)
            oOptions.Refresh()

        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs for OK, Cancel and any other close, after OK has already saved.
    ''' </summary>
    Private Sub frmOptions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        m_ConfigTable.Dispose()
        m_ConfigDataSet.Dispose()

    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'Διαβάζω το xml αρχείο
        m_ConfigDataSet.Clear()
        ' The preceding Clear empties existing rows so that reading the file again does not merge
        ' onto old data.
        m_ConfigDataSet.ReadXml(Application.StartupPath & "\ApplConfig\ConfigAppl.xml", XmlReadMode.ReadSchema)
        'Αποδέχομαι οποιαδήποτε ήδη κατέστη αλλαγή στο DataSet από τότε που φορτώθηκε
        m_ConfigDataSet.AcceptChanges()


        'Αρχικοποίηση tab Αρχείων Ημερ/νιών
        cboFiles.Items.Clear()

        For Each m_ConfigTable In m_ConfigDataSet.Tables

            If m_ConfigTable.TableName = "GenConfig" Then   'Η Γενική καρτέλα
                ' Filling these boxes raises the shared TextChanged handler, which sets the change
                ' flag.
                txtName.Text = m_ConfigTable.Rows(0).Item("cName")
                txtSchYear.Text = m_ConfigTable.Rows(0).Item("cSchYear")
                lblPasxa.Text = oOptions.Pasxa
                txtStartSchYear.Text = m_ConfigTable.Rows(0).Item("cStartDate")
                txtEndSchYear.Text = m_ConfigTable.Rows(0).Item("cEndDate")
            Else
                cboFiles.Items.Add(m_ConfigTable.TableName)
            End If
        Next
        ' Setting the index raises SelectedValueChanged, which fills the list. With no date tables
        ' the combo is empty and index 0 is out of range.
        cboFiles.SelectedIndex = 0
        ' Undoes the flag set while Load filled the general text boxes, so opening and pressing OK
        ' writes nothing.
        bChangeGenTab = False
    End Sub

    Private Sub Add_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add_Button.Click
        Dim newRow(1) As String 'Θα γεμίσει την μονή γραμμή που θα προστεθεί

        'Προσθήκη εγγραφών στο dataset
        If txtDate.Text = "" Or txtDescription.Text = "" Then
            Msg = "Συμπληρώστε και τα δύο πεδία με κείμενο."
            MessageBox.Show(Msg, MsgTitle, MessageBoxButtons.OK)
        ElseIf (txtDate.Text.Length <> 5) Then
            Msg = "Πληκτρολογήστε την ημερ/νία με τη μορφή ΗΗ/ΜΜ (πχ 03/06 )."
            MessageBox.Show(Msg, MsgTitle, MessageBoxButtons.OK)
        ElseIf Not IsDate(txtDate.Text + "/2008") Then
            Msg = "Η ημερ/νία που δώσατε δεν ήταν σωστή." & vbCrLf
            Msg = Msg + "Πληκτρολογήστε με τη μορφή ΗΗ/ΜΜ (πχ 03/06 )"
            MessageBox.Show(Msg, MsgTitle, MessageBoxButtons.OK)
        Else
            newRow(0) = txtDate.Text
            newRow(1) = txtDescription.Text
            ' The two array values fill columns 0 and 1 of the table named by the combo text.
            m_ConfigDataSet.Tables(cboFiles.Text).Rows.Add(newRow)

            'Γεμίζω τον ListView με τα αποθηκευμένα στοιχεία των ημερ/νιών.
            Fill_List()

            txtDate.Text = ""
            txtDescription.Text = ""

            If bChangeGenTab = False Then
                bChangeGenTab = True 'Για να ξέρω αν πρέπει να αποθηκεύσω στο xml αρχείο
            End If
            ' Clearing the boxes above already disables the button through txtDate_TextChanged;
            ' this line leaves it off either way.
            Add_Button.Enabled = False
        End If

    End Sub

    Private Sub Del_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Del_Button.Click
        Dim t As ListViewItem
        Dim m_RowSelected As DataRow
        Dim msg As String
        'Τσεκάρι και ζητάει επιβεβαίωση διαγραφής.Αν επιλέξει Yes τότε την διαγράφει

        For Each t In lstVFiles.Items
            If t.Checked Then
                ' The list item's index is used as the row position because Fill_List adds the
                ' rows in table order. Each checked item asks for its own confirmation.
                m_RowSelected = m_ConfigDataSet.Tables(cboFiles.Text).Rows(t.Index)
                msg = "Να διαγραφεί η ημερ/νία : " & m_RowSelected(0) & " - " & m_RowSelected(1)
                If MessageBox.Show(msg, "Επιβεβαίωση διαγραφής", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    m_ConfigDataSet.Tables(cboFiles.Text).Rows.RemoveAt(t.Index)
                    lstVFiles.Items.Remove(t)
                    bChangeGenTab = True
                End If

            End If

        Next
    End Sub

    Private Sub cboFiles_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFiles.SelectedValueChanged
        'Όταν αλλάξει η επιλογή του cboFiles την κάνω visible στο form.
        Fill_List()
    End Sub

    ''' <summary>
    ''' One handler serves all four general-tab fields, so any edit there marks the data for saving.
    ''' </summary>
    Private Sub txtName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged, txtSchYear.TextChanged, txtStartSchYear.TextChanged, txtEndSchYear.TextChanged
        If bChangeGenTab = False Then
            bChangeGenTab = True 'Για να ξέρω αν πρέπει να αποθηκεύσω στο xml αρχείο
        End If
    End Sub

    Private Sub txtDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDate.TextChanged, txtDescription.TextChanged
        ' This only gates the button on length and a non-empty description; Add_Button_Click still
        ' checks that the text is a real date.
        If txtDate.Text.Length = 5 And txtDescription.Text <> "" Then
            Add_Button.Enabled = True 'Όταν έχει βάλει και ημερ/νία και περιγραφή.
        Else
            Add_Button.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Validated follows only a Validating that did not cancel, so an error left by an earlier
    ''' failed attempt is cleared here.
    ''' </summary>
    Private Sub txtChangies_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.Validated, txtSchYear.Validated, txtStartSchYear.Validated, txtEndSchYear.Validated
        'Βγάζει το μήνυμα λάθους που μπορεί να υπάρχει στο ErrorProviderr
        ErrorProvider1.SetError(sender, "")
    End Sub

    Private Sub txtSchYear_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSchYear.Validating
        Dim firstYear As Short
        Dim secondYear As Short

        Try
            ' The expected form is YYYY-YY. For "2007-08", firstYear is 2007 and secondYear is
            ' CShort("2008") = 2008, which passes; "2007-09" fails because 2009 is not 2008. The
            ' second part is always prefixed with "20".
            If txtSchYear.Text.Length <> 7 Then
                e.Cancel = True
                txtSchYear.SelectAll()
                errorMsg = "Δεν πληκτρολογήθηκε σωστά το Σχολ. Έτος : " & txtSchYear.Text & vbCrLf
                errorMsg += "Πληκτρολογήστε με τη μορφή ΥΥΥΥ-ΥΥ (πχ 2007-08)"
                ErrorProvider1.SetError(txtSchYear, errorMsg)
            Else
                firstYear = CShort(Me.txtSchYear.Text.Substring(0, 4))
                secondYear = CShort("20" & Me.txtSchYear.Text.Substring(5, 2))

                If (firstYear >= secondYear) Or (secondYear <> firstYear + 1) Then
                    e.Cancel = True
                    txtSchYear.SelectAll()
                    errorMsg = "Δεν πληκτρολογήθηκαν διαδοχικά έτη" & vbCrLf
                    errorMsg += "στο Σχολ. Έτος : " & txtSchYear.Text
                    ErrorProvider1.SetError(txtSchYear, errorMsg)
                End If
            End If
        Catch ex As Exception
            ' Non-numeric year parts make CShort throw; they land here, and focus stays in the
            ' field.
            MessageBox.Show("Παρουσιάστηκε πρόβλημα με το : " & txtSchYear.Text & vbCrLf & ex.ToString, "Λάθος δεδομένα", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
            txtSchYear.SelectAll()
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves both the start and end boxes through the late-bound sender. Text that is
    ''' five characters long but not numeric, such as "ab/cd", makes CShort throw before IsDate
    ''' runs, so it goes to the Catch block.
    ''' </summary>
    Private Sub txtStartSchYear_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtStartSchYear.Validating, txtEndSchYear.Validating
        Dim firstMonth As Short
        Dim firstDay As Short

        Try
            If sender.Text.Length <> 5 Then
                e.Cancel = True
                sender.SelectAll()
                errorMsg = "Δεν πληκτρολογήθηκε σωστά η ημερ/νία : " & sender.Text & vbCrLf
                errorMsg += "Πληκτρολογήστε με τη μορφή ΗΗ/ΜΜ (πχ 03/06 )"
                ErrorProvider1.SetError(sender, errorMsg)
            Else
                firstDay = CShort(sender.Text.Substring(0, 2))
                firstMonth = CShort(sender.Text.Substring(3, 2))

                ' Appending "/2008", a leap year, lets "29/02" pass.
                If Not IsDate(sender.Text & "/2008") Then
                    e.Cancel = True
                    sender.SelectAll()
                    errorMsg = "Αυτό που πληκτρολογήθηκε δεν είναι ημερ/νία : " & sender.Text & vbCrLf
                    errorMsg += "Πληκτρολογήστε με τη μορφή ΗΗ/ΜΜ (πχ 03/06 )"
                    ErrorProvider1.SetError(sender, errorMsg)

                End If
            End If
        Catch e1 As System.Exception
            MessageBox.Show("Παρουσιάστηκε πρόβλημα με την ημερ/νία: " & sender.Text & vbCrLf & e1.ToString, "Λάθος δεδομένα", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
            sender.SelectAll()
        End Try

    End Sub

    Private Sub txtName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtName.Validating
        ' Only a truly empty name is rejected; a name made only of spaces passes.
        If sender.Text.Length = 0 Then
            e.Cancel = True
            sender.SelectAll()
            errorMsg = "Το όνομα δεν μπορεί να είναι κενό" & vbCrLf
            errorMsg = errorMsg + "Πληκτρολογήστε ένα όνομα."
            ErrorProvider1.SetError(sender, errorMsg)
        Else

        End If
    End Sub


End Class
