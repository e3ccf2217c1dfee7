' Form that lists every row of the Product table in a read-only grid and acts as the entry point
' to the product edit form. Loading the form and the Refresh button both run LoadProducts, which
' borrows the shared MDI.DBConn connection, opens it, rebuilds the grid and closes the connection
' in its Finally block. Double-clicking a data row opens ProductEntryEdit inside the MDI parent
' and passes it the ID from grid cell 0. The New button opens the same form without loading a
' product.
Imports System.Windows.Forms
Imports System.Data.SqlClient

Public Class ProductNavigator

    ''' <summary>
    ''' Puts the form in the top-left corner of its container and fills the grid straight away.
    ''' </summary>
    Private Sub ProductNavigator_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = 0
        Me.Left = 0

        LoadProducts()

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Dispose()

    End Sub

    Private Sub LoadProducts()
        ' Grid column indexes, used both to set up the columns and to fill each row, so they set
        ' the display order and must stay in the range 0 to 10 given by ColumnCount.
        Const COLUMN_ID As Integer = 0
        Const COLUMN_NAME As Integer = 1
        Const COLUMN_ORACLE_PART_NO As Integer = 2
        Const COLUMN_UPC As Integer = 3
        Const COLUMN_MASTER_PACK_QTY As Integer = 4
        Const COLUMN_WEIGHT_EACH As Integer = 5
        Const COLUMN_MASTER_PACK_TARGET_WEIGHT As Integer = 6
        Const COLUMN_MASTER_PACK_LOW_TOLERANCE As Integer = 7
        Const COLUMN_MASTER_PACK_HIGH_TOLERANCE As Integer = 8
        Const COLUMN_ENTERED As Integer = 9
        Const COLUMN_EDITED As Integer = 10

        Dim oCmd As New SqlCommand
        Dim oReader As SqlDataReader
        Dim sSQL As String

        Try
            Cursor.Current = Cursors.WaitCursor

            ' The command uses the shared connection. It is opened here and closed in Finally, so
            ' the connection is released whether the query succeeds or throws.
            oCmd.Connection = MDI.DBConn
            OpenDBConnection()

            ' Removes rows from any earlier load so that a refresh rebuilds the list instead of
            ' appending duplicates.
            dgItems.Rows.Clear()

            'Initialize the datagridview
            dgItems.ColumnCount = 11

            ' The grid is display only: no adding, deleting or column reordering, because edits go
            ' through ProductEntryEdit.
            dgItems.AllowUserToDeleteRows = False
            dgItems.AllowUserToOrderColumns = False
            dgItems.AllowUserToAddRows = False

            'ID
            dgItems.Columns(COLUMN_ID).HeaderText = "ID"
            ' Sorting is turned off on every column, so rows stay in the order set by the query's
            ' ORDER BY.
            dgItems.Columns(COLUMN_ID).SortMode = DataGridViewColumnSortMode.NotSortable
            dgItems.Columns(COLUMN_ID).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgItems.Columns(COLUMN_ID).ReadOnly = True

            'NAME
            dgItems.Columns(COLUMN_NAME).HeaderText = "Name"
            dgItems.Columns(COLUMN_NAME).SortMode = DataGridViewColumnSortMode.NotSortable
            dgItems.Columns(COLUMN_NAME).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgItems.Columns(COLUMN_NAME).ReadOnly = True

            'ORACLE PART NUMBER
            dgItems.Columns(COLUMN_ORACLE_PART_NO).HeaderText = "Oracle Part No"
            dgItems.Columns(COLUMN_ORACLE_PART_NO).SortMode = DataGridViewColumnSortMode.NotSortable
            dgItems.Columns(COLUMN_ORACLE_PART_NO).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            dgItems.Columns(COLUMN_ORACLE_PART_NO).ReadOnly = True

            'UPC
            dgItems.Columns(COLUMN_UPC).HeaderText = "UPC"
            dgItems.Columns(COLUMN_UPC).SortMode = DataGridViewColumnSortMode.NotSortable
            dgItems.Columns(COLUMN_UPC).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgItems.Columns(COLUMN_UPC).ReadOnly = True

            'MASTER_PACK_QTY
            dgItems.Columns(COLUMN_MASTER_PACK_QTY).HeaderText = "Master Pack Qty"
            dgItems.Columns(COLUMN_MASTER_PACK_QTY).SortMode = DataGridViewColumnSortMode.NotSortable
            dgItems.Columns(COLUMN_MASTER_PACK_QTY).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgItems.Columns(COLUMN_MASTER_PACK_QTY).ReadOnly = True

            'WEIGHT EACH
            dgItems.Columns(COLUMN_WEIGHT_EACH).HeaderText = "Weight Each"
            dgItems.Columns(COLUMN_WEIGHT_EACH).SortMode = DataGridViewColumnSortMode.NotSortable
            dgItems.Columns(COLUMN_WEIGHT_EACH).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgItems.Columns(COLUMN_WEIGHT_EACH).ReadOnly = True

            'MASTER PACK TARGET WEIGHT
            dgItems.Columns(COLUMN_MASTER_PACK_TARGET_WEIGHT).HeaderText = "Master Pack Target Weight"
            dgItems.Columns(COLUMN_MASTER_PACK_TARGET_WEIGHT).SortMode = DataGridViewColumnSortMode.NotSortable
            dgItems.Columns(COLUMN_MASTER_PACK_TARGET_WEIGHT).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgItems.Columns(COLUMN_MASTER_PACK_TARGET_WEIGHT).ReadOnly = True

            'MASTER PACK LOW TOLERANCE
            dgItems.Columns(COLUMN_MASTER_PACK_LOW_TOLERANCE).HeaderText = "Master Pack Low Tolerance"
            dgItems.Columns(COLUMN_MASTER_PACK_LOW_TOLERANCE).SortMode = DataGridViewColumnSortMode.NotSortable
            dgItems.Columns(COLUMN_MASTER_PACK_LOW_TOLERANCE).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgItems.Columns(COLUMN_MASTER_PACK_LOW_TOLERANCE).ReadOnly = True

            'MASTER PACK HIGH TOLERANCE
            dgItems.Columns(COLUMN_MASTER_PACK_HIGH_TOLERANCE).HeaderText = "Master Pack High Tolerance"
            dgItems.Columns(COLUMN_MASTER_PACK_HIGH_TOLERANCE).SortMode = DataGridViewColumnSortMode.NotSortable
            dgItems.Columns(COLUMN_MASTER_PACK_HIGH_TOLERANCE).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgItems.Columns(COLUMN_MASTER_PACK_HIGH_TOLERANCE).ReadOnly = True

            'ENTERED DATE
            dgItems.Columns(COLUMN_ENTERED).HeaderText = "Entered"
            dgItems.Columns(COLUMN_ENTERED).SortMode = DataGridViewColumnSortMode.NotSortable
            dgItems.Columns(COLUMN_ENTERED).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgItems.Columns(COLUMN_ENTERED).ReadOnly = True

            'EDITED DATE
            dgItems.Columns(COLUMN_EDITED).HeaderText = "Edited"
            dgItems.Columns(COLUMN_EDITED).SortMode = DataGridViewColumnSortMode.NotSortable
            dgItems.Columns(COLUMN_EDITED).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgItems.Columns(COLUMN_EDITED).ReadOnly = True

            ' Rows and columns size to their content, including the headers, as values arrive.
            dgItems.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            dgItems.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            dgItems.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' Sorted by Name, then part number, then UPC, and finally ID to break ties. Columns
            ' are read by name below, so the table's column order does not matter, but each name
            ' must exist.
            sSQL = "SELECT * FROM Product ORDER BY Name,OraclePartNumber,UPC,ID"

            oCmd.CommandText = sSQL
            oReader = oCmd.ExecuteReader

            Dim lIndex As Long
            While oReader.Read
                ' Rows.Add returns the index of the new blank row, which is then filled cell by
                ' cell.
                lIndex = dgItems.Rows.Add

                dgItems.Rows(lIndex).Cells(COLUMN_ID).Value = oReader.Item("ID")
                dgItems.Rows(lIndex).Cells(COLUMN_NAME).Value = oReader.Item("Name")
                dgItems.Rows(lIndex).Cells(COLUMN_ORACLE_PART_NO).Value = oReader.Item("OraclePartNumber")
                dgItems.Rows(lIndex).Cells(COLUMN_UPC).Value = oReader.Item("UPC")
                ' Numeric columns are stored as formatted strings with thousands separators. For
                ' example, 1234 becomes "1,234", and with two decimals 1234.5 becomes "1,234.50".
                dgItems.Rows(lIndex).Cells(COLUMN_MASTER_PACK_QTY).Value = Format(oReader.Item("MasterPackQty"), "#,##0")
                dgItems.Rows(lIndex).Cells(COLUMN_WEIGHT_EACH).Value = Format(oReader.Item("WeightEach"), "#,##0.00")
                dgItems.Rows(lIndex).Cells(COLUMN_MASTER_PACK_TARGET_WEIGHT).Value = Format(oReader.Item("MasterPackTargetWeight"), "#,##0.00")
                dgItems.Rows(lIndex).Cells(COLUMN_MASTER_PACK_LOW_TOLERANCE).Value = Format(oReader.Item("MasterPackLowTolerance"), "#,##0.00")
                dgItems.Rows(lIndex).Cells(COLUMN_MASTER_PACK_HIGH_TOLERANCE).Value = Format(oReader.Item("MasterPackHighTolerance"), "#,##0.00")
                ' Date values go into the grid unformatted, so the grid's default cell formatting
                ' decides how they appear.
                dgItems.Rows(lIndex).Cells(COLUMN_ENTERED).Value = oReader.Item("EnteredDate")
                dgItems.Rows(lIndex).Cells(COLUMN_EDITED).Value = oReader.Item("EditedDate")

            End While

            ' A final resize fits the columns to the full set of loaded values.
            dgItems.AutoResizeColumns()

            oReader.Close()
            Cursor.Current = Cursors.Default

        Catch ex As Exception
            ' Any failure shows the full exception text. Rows added before the failure stay in the
            ' grid.
            MessageBox.Show(ex.ToString)
        Finally
            ' Runs on both success and failure, so the shared connection does not stay open after
            ' a load.
            CloseDBConnection()
        End Try

    End Sub

    Private Sub dgItems_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgItems.CellDoubleClick
        Dim lIndex As Long

        ' RowIndex is -1 when the header row is double-clicked, so only data rows open the editor.
        lIndex = e.RowIndex
        If lIndex >= 0 Then
            ' The default ProductEntryEdit instance becomes an MDI child and is shown. It is then
            ' restored to Normal in case it was left minimized or maximized, loaded with the
            ' clicked product and brought to the front.
            ProductEntryEdit.MdiParent = MDI
            ProductEntryEdit.Show()
            ProductEntryEdit.WindowState = FormWindowState.Normal
            ' Cell 0 is the ID column. COLUMN_ID is local to LoadProducts, so the literal is
            ' used here and must stay in step with it.
            ProductEntryEdit.LoadProduct(dgItems.Rows(lIndex).Cells(0).Value)
            ProductEntryEdit.BringToFront()
        End If

    End Sub

    ''' <summary>
    ''' Opens the same edit form as a double-click but does not call LoadProduct.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ProductEntryEdit.MdiParent = MDI
        ProductEntryEdit.Show()
        ProductEntryEdit.WindowState = FormWindowState.Normal
        ProductEntryEdit.BringToFront()

    End Sub

    ''' <summary>
    ''' Reruns the full load, which clears the grid, re-creates the column setup and reads the table
    ''' again.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadProducts()

    End Sub
End Class
