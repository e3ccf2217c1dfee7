' Provides a form for adding, editing, copying and deleting one row of the Product table through
' the shared MDI.DBConn connection. Every database method opens that connection before its command
' and closes it in Finally. SaveItem first runs CheckProductName for a name or UPC clash, then
' either updates or inserts, and finally reloads the row with LoadProduct so the boxes show what
' was stored. The NotSaved flag is set by the edit boxes' TextChanged handlers and cleared after
' loading, clearing or saving. The exit, new and closing paths read it to decide whether to ask
' about unsaved changes.
Option Explicit On

Imports System.Data.SqlClient

Public Class ProductEntryEdit

    ''' <summary>
    ''' True once the user has changed an editable box since the last load, clear or save. The Exit,
    ''' New and closing prompts appear only while it is True.
    ''' </summary>
    Dim NotSaved As Boolean = False

    Private Sub ProductEntryEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Places the form at the top-left corner of the area that contains it.
        Me.Top = 0
        Me.Left = 0

    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Starts as No, so with nothing unsaved the form is disposed without a prompt.
        Dim Answer As DialogResult = Windows.Forms.DialogResult.No

        If NotSaved = True Then
            Answer = MsgBox("You have not saved your changes, would you like to save them now?", MsgBoxStyle.YesNoCancel, "Item Not Saved")
        End If

        ' Yes saves but leaves the form open. Cancel falls through both branches and does nothing.
        If Answer = Windows.Forms.DialogResult.Yes Then
            Call SaveItem()
        ElseIf Answer = Windows.Forms.DialogResult.No Then
            Me.Dispose()
        End If
    End Sub
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim Answer As DialogResult = Windows.Forms.DialogResult.No

        If NotSaved = True Then
            Answer = MsgBox("You have not saved your changes, would you like to save them now?", MsgBoxStyle.YesNoCancel, "Item Not Saved")
        End If

        If Answer = Windows.Forms.DialogResult.Yes Then
            Call SaveItem()
        ElseIf Answer = Windows.Forms.DialogResult.No Then
            ' ClearForm blanks the boxes, which fires their TextChanged handlers and sets NotSaved
            ' to True, so the flag is cleared again once the boxes are empty.
            NotSaved = False
            Call ClearForm()
            txtName.Focus()
            NotSaved = False
        End If

    End Sub
    ''' <summary>
    ''' Empties every box, including txtID, so the next save is treated as an insert.
    ''' </summary>
    Private Sub ClearForm()
        txtID.Text = ""
        txtName.Text = ""
        txtOraclePartNumber.Text = ""
        txtUPC.Text = ""
        txtMasterPackQty.Text = ""
        txtWeightEach.Text = ""
        txtMasterPackTargetWeight.Text = ""
        txtMasterPackLowTolerance.Text = ""
        txtMasterPackHighTolerance.Text = ""
        txtEnteredBy.Text = ""
        txtEditedBy.Text = ""
        ' Must stay last: the assignments above raise TextChanged, which sets NotSaved to True.
        NotSaved = False
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call SaveItem()
    End Sub

    ''' <summary>
    ''' Saves the form's values. A blank txtID means INSERT; otherwise it runs an UPDATE of that ID.
    ''' After a successful save it reloads the row, so the boxes show the rounded numbers and the
    ''' stored dates.
    ''' </summary>
    Public Sub SaveItem()
        Dim DBCmd As New SqlClient.SqlCommand
        Dim SQL As String

        ' Quantity and weight-each are not required here and are passed through GetValue as they
        ' are.
        If txtName.Text <> "" And txtUPC.Text <> "" And txtOraclePartNumber.Text <> "" And txtMasterPackTargetWeight.Text <> "" And txtMasterPackLowTolerance.Text <> "" And txtMasterPackHighTolerance.Text <> "" Then
            Try
                Cursor.Current = Cursors.WaitCursor

                ' CheckProductName closes the connection in its own Finally, which is why the
                ' connection is opened again below before this command runs.
                If CheckProductName(txtID.Text, txtName.Text, txtUPC.Text) = True Then
                    DBCmd.Connection = MDI.DBConn
                    Call OpenDBConnection()

                    If txtID.Text <> "" Then
                        SQL = "UPDATE Product SET Name=@Name,OraclePartNumber=@OraclePartNumber,UPC=@UPC,MasterPackQty=@MasterPackQty,WeightEach=@WeightEach,MasterPackTargetWeight=@MasterPackTargetWeight,MasterPackLowTolerance=@MasterPackLowTolerance,MasterPackHighTolerance=@MasterPackHighTolerance,EditedDate=@EditedDate WHERE ID=@ID"
                        DBCmd.Parameters.Add(New SqlClient.SqlParameter("@ID", SqlDbType.BigInt)).Value = txtID.Text
                        DBCmd.CommandText = SQL
                    Else
                        ' The appended SELECT scope_identity() returns the new row's ID, so
                        ' ExecuteScalar below gets it from the same batch.
                        SQL = "INSERT INTO Product (Name,OraclePartNumber,UPC,MasterPackQty,WeightEach,MasterPackTargetWeight,MasterPackLowTolerance,MasterPackHighTolerance,EnteredDate,EditedDate) " & _
                            "VALUES(@Name,@OraclePartNumber,@UPC,@MasterPackQty,@WeightEach,@MasterPackTargetWeight,@MasterPackLowTolerance,@MasterPackHighTolerance,@EnteredDate,@EditedDate);" & _
                            "SELECT scope_identity();"
                        DBCmd.CommandText = SQL
                    End If

                    DBCmd.Parameters.Add(New SqlClient.SqlParameter("@Name", SqlDbType.VarChar)).Value = txtName.Text
                    DBCmd.Parameters.Add(New SqlClient.SqlParameter("@OraclePartNumber", SqlDbType.VarChar)).Value = txtOraclePartNumber.Text
                    DBCmd.Parameters.Add(New SqlClient.SqlParameter("@UPC", SqlDbType.VarChar)).Value = txtUPC.Text
                    DBCmd.Parameters.Add(New SqlClient.SqlParameter("@MasterPackQty", SqlDbType.Float)).Value = GetValue(txtMasterPackQty.Text)
                    ' Math.Round uses banker's rounding by default. For example, if GetValue
                    ' yields 2.125, then 2.12 is stored rather than 2.13.
                    DBCmd.Parameters.Add(New SqlClient.SqlParameter("@WeightEach", SqlDbType.Float)).Value = Math.Round(GetValue(txtWeightEach.Text), 2)
                    DBCmd.Parameters.Add(New SqlClient.SqlParameter("@MasterPackTargetWeight", SqlDbType.Float)).Value = Math.Round(GetValue(txtMasterPackTargetWeight.Text), 2)
                    DBCmd.Parameters.Add(New SqlClient.SqlParameter("@MasterPackLowTolerance", SqlDbType.Float)).Value = Math.Round(GetValue(txtMasterPackLowTolerance.Text), 2)
                    DBCmd.Parameters.Add(New SqlClient.SqlParameter("@MasterPackHighTolerance", SqlDbType.Float)).Value = Math.Round(GetValue(txtMasterPackHighTolerance.Text), 2)
                    ' This parameter is added for both statements, but only the INSERT text refers
                    ' to @EnteredDate.
                    DBCmd.Parameters.Add(New SqlClient.SqlParameter("@EnteredDate", SqlDbType.DateTime)).Value = Now()
                    DBCmd.Parameters.Add(New SqlClient.SqlParameter("@EditedDate", SqlDbType.DateTime)).Value = Now()

                    If txtID.Text <> "" Then
                        DBCmd.ExecuteNonQuery()
                    Else
                        ' The scalar returned by scope_identity is converted to text here, so
                        ' LoadProduct below reads the row that was just inserted.
                        txtID.Text = DBCmd.ExecuteScalar()
                    End If

                    NotSaved = False
                    ' Reloading fires TextChanged on every box, but LoadProduct clears NotSaved
                    ' again at its end.
                    Call LoadProduct(txtID.Text)
                Else
                    MsgBox("A Product with this name or UPC already exists. Product Names and UPCs must be unique.")
                End If

                Cursor.Current = Cursors.Default
            Catch ex As Exception
                MessageBox.Show(ex.ToString())
            Finally
                Call CloseDBConnection()
            End Try
        Else
            MessageBox.Show("You must enter a Name, Oracle Part #, UPC, Master Pack Target Weight, Master Pack Low Tolerance, and Master Pack High Tolerance before saving.", "Required Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub
    ''' <summary>
    ''' Returns True when no other product has this name or this UPC. For an existing ID, that row
    ''' is excluded. For example, when editing ID 7 whose own name matches only row 7, the count is
    ''' 0 and the result is True. With a blank ID, any match counts. If an exception occurs, it is
    ''' shown and the function returns its default, False.
    ''' </summary>
    Private Function CheckProductName(ByVal ID As String, ByVal Name As String, ByVal UPC As String) As Boolean

        Dim DBCmd As New SqlClient.SqlCommand
        Dim Count As Long

        Try
            Cursor.Current = Cursors.WaitCursor
            DBCmd.Connection = MDI.DBConn
            Call OpenDBConnection()

            If ID <> "" Then
                ' COUNT never returns NULL, so the ISNULL wrapper always yields the count itself.
                DBCmd.CommandText = "SELECT ISNULL(COUNT(ID),0) FROM Product WHERE ID<>@ID AND (Name=@Name OR UPC=@UPC)"
                DBCmd.Parameters.Add(New SqlClient.SqlParameter("@ID", SqlDbType.BigInt)).Value = ID
            Else
                DBCmd.CommandText = "SELECT ISNULL(COUNT(ID),0) FROM Product WHERE Name=@Name OR UPC=@UPC"
            End If

            DBCmd.Parameters.Add(New SqlClient.SqlParameter("@Name", SqlDbType.VarChar)).Value = Name
            DBCmd.Parameters.Add(New SqlClient.SqlParameter("@UPC", SqlDbType.VarChar)).Value = UPC

            Count = DBCmd.ExecuteScalar

            If Count = 0 Then
                CheckProductName = True
            Else
                CheckProductName = False
            End If

            Cursor.Current = Cursors.Default

        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        Finally
            Call CloseDBConnection()
        End Try

    End Function
    ''' <summary>
    ''' Fills the boxes from the Product row with this ID. If no row matches, the boxes keep their
    ''' current text.
    ''' </summary>
    Public Sub LoadProduct(ByVal ID As String)
        Dim DBCmd As New SqlClient.SqlCommand
        Dim DBRead As SqlClient.SqlDataReader

        Try
            Cursor.Current = Cursors.WaitCursor
            DBCmd.Connection = MDI.DBConn
            Call OpenDBConnection()

            DBCmd.CommandText = "SELECT * FROM Product WHERE ID=@ID"
            DBCmd.Parameters.Add(New SqlClient.SqlParameter("@ID", SqlDbType.BigInt)).Value = ID
            DBRead = DBCmd.ExecuteReader()

            If DBRead.Read Then
                txtID.Text = DBRead.Item("ID")
                txtName.Text = DBRead.Item("Name")
                txtOraclePartNumber.Text = DBRead.Item("OraclePartNumber")
                txtUPC.Text = DBRead.Item("UPC")
                txtMasterPackQty.Text = DBRead.Item("MasterPackQty")
                txtWeightEach.Text = DBRead.Item("WeightEach")
                txtMasterPackTargetWeight.Text = DBRead.Item("MasterPackTargetWeight")
                txtMasterPackLowTolerance.Text = DBRead.Item("MasterPackLowTolerance")
                txtMasterPackHighTolerance.Text = DBRead.Item("MasterPackHighTolerance")
                ' The EnteredDate and EditedDate columns are shown in the EnteredBy and EditedBy
                ' boxes.
                txtEnteredBy.Text = DBRead.Item("EnteredDate")
                txtEditedBy.Text = DBRead.Item("EditedDate")
            End If
            DBRead.Close()

            ' Needed because assigning the boxes above raised their TextChanged handlers.
            NotSaved = False
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        Finally
            Call CloseDBConnection()
        End Try

    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The confirmation is asked before checking for an ID. An unsaved form with no ID is
        ' simply cleared.
        Dim Answer As Windows.Forms.DialogResult = MessageBox.Show("Are you sure you want to permanently delete the selected Item? This cannot be undone.", "Delete Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        Dim DBCmd As New SqlClient.SqlCommand

        If Answer = Windows.Forms.DialogResult.Yes Then
            If txtID.Text <> "" Then
                Try
                    Cursor.Current = Cursors.WaitCursor
                    DBCmd.Connection = MDI.DBConn
                    Call OpenDBConnection()

                    DBCmd.CommandText = "DELETE FROM Product WHERE ID=@ID"
                    DBCmd.Parameters.Add(New SqlParameter("@ID", SqlDbType.BigInt)).Value = txtID.Text
                    DBCmd.ExecuteNonQuery()

                    ' Runs only after ExecuteNonQuery succeeds, so a failed delete leaves the
                    ' values on screen.
                    Call ClearForm()
                    Cursor.Current = Cursors.Default
                Catch ex As Exception
                    MessageBox.Show(ex.ToString)
                Finally
                    Call CloseDBConnection()
                End Try
            Else
                Call ClearForm()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Yes cancels the close and saves, so the form stays open after saving. No lets the close
    ''' continue. Cancel keeps the form open.
    ''' </summary>
    Private Sub ProductEntryEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Answer As DialogResult = Windows.Forms.DialogResult.No

        If NotSaved = True Then
            Answer = MsgBox("You have not saved your changes, would you like to save them now?", MsgBoxStyle.YesNoCancel, "Item Not Saved")
        End If

        If Answer = Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
            Call SaveItem()
        ElseIf Answer = Windows.Forms.DialogResult.No Then
            Exit Sub
        Else
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Clearing the ID makes the next save insert the shown values as a new product.
    ''' CheckProductName then has no ID to exclude, so the name and UPC copied from the source row
    ''' count as duplicates until one of them is changed.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        txtID.Text = ""
        NotSaved = True
    End Sub
    ''' <summary>
    ''' This handler and each one below marks the form as changed whenever its box's text changes,
    ''' including changes made by code.
    ''' </summary>
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        NotSaved = True
    End Sub
    Private Sub txtOraclePartNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOraclePartNumber.TextChanged
        NotSaved = True
    End Sub
    Private Sub txtUPC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUPC.TextChanged
        NotSaved = True
    End Sub
    Private Sub txtMasterPackQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMasterPackQty.TextChanged
        NotSaved = True
    End Sub
    Private Sub txtWeightEach_TextChanged(sender As Object, e As EventArgs) Handles txtWeightEach.TextChanged
        NotSaved = True
    End Sub
    Private Sub txtMasterPackTargetWeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMasterPackTargetWeight.TextChanged
        NotSaved = True
    End Sub
    Private Sub txtMasterPackLowTolerance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMasterPackLowTolerance.TextChanged
        NotSaved = True
    End Sub
    Private Sub txtMasterPackHighTolerance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMasterPackHighTolerance.TextChanged
        NotSaved = True
    End Sub
End Class
