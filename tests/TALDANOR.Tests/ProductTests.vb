' Tests the Product class's weight limits, and the product list and editor forms, against the test
' database. The helpers open the editor the way a user would: the Products menu, then New in the
' list. They fill in the fields a save needs and read the Product table over a separate
' connection, so checks don't rely on what the forms display. Each form test runs inside UI.Run
' with fresh default form instances and uses its own product names, so name counts reflect only
' that test's rows. Buttons are driven with PerformClick, and message boxes are answered and
' captured through AnswerMessages.
Imports System.Data.SqlClient
Imports TALDANOR

Public Class ProductTests

    <Fact>
    Public Sub ProductLimitsComeFromTargetAndTolerances()
        ' A target of 1000 with tolerances 20 and 30 gives a low limit of 1000 - 20 = 980 and a
        ' high limit of 1000 + 30 = 1030; ToString returns the name.
        Dim oProduct As New Product(1, "Widget", "OPN-1", "0001", 12, 1.5, 1000, 20, 30)
        Assert.Equal(980.0, oProduct.MasterPackLowWeight)
        Assert.Equal(1030.0, oProduct.MasterPackHighWeight)
        Assert.Equal("Widget", oProduct.ToString())
    End Sub

    ''' <summary>
    ''' The list must be opened first because its New button is what opens the editor, which is then
    ''' returned as the default instance.
    ''' </summary>
    Private Shared Function OpenEditor() As ProductEntryEdit
        MainWindow.mnuProducts.PerformClick()
        ProgramForms.ProductNavigator.btnNew.PerformClick()
        Return ProgramForms.ProductEntryEdit
    End Function

    ''' <summary>
    ''' The part number is derived from the name so it differs per product, and the tolerances match
    ''' the limit example above; only the fields a save requires are set.
    ''' </summary>
    Private Shared Sub Fill(ByVal Editor As ProductEntryEdit, ByVal Name As String, ByVal UPC As String, Optional ByVal Target As String = "1000")
        Editor.txtName.Text = Name
        Editor.txtOraclePartNumber.Text = "OPN-" & Name
        Editor.txtUPC.Text = UPC
        Editor.txtMasterPackTargetWeight.Text = Target
        Editor.txtMasterPackLowTolerance.Text = "20"
        Editor.txtMasterPackHighTolerance.Text = "30"
    End Sub

    ''' <summary>
    ''' The connection is opened on the test database directly, independent of the main window's
    ''' connections. ExecuteScalar returns the first column of the first row, or Nothing when no row
    ''' matches.
    ''' </summary>
    Private Shared Function Scalar(ByVal SQL As String, ByVal Name As String) As Object
        Using oConnection As New SqlConnection(TestDatabase)
            oConnection.Open()
            Dim oCommand As New SqlCommand(SQL, oConnection)
            oCommand.Parameters.AddWithValue("@Name", Name)
            Return oCommand.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Because the match uses LIKE, callers can pass patterns such as "Unique%" to count related
    ''' names together; a name without wildcards counts exact matches.
    ''' </summary>
    Private Shared Function CountNamed(ByVal Name As String) As Long
        Return CLng(Scalar("SELECT COUNT(*) FROM Product WHERE Name LIKE @Name", Name))
    End Function

    <Fact>
    Public Sub ListShowsProductsInNamePartUpcIdOrderAndRefreshShowsNewOnes()
        UI.Run(
            Sub()
                Dim oEditor As ProductEntryEdit = OpenEditor()
                ' The products are saved in reverse name order, so the sorted list proves that
                ' sorting took place.
                For Each sName As String In {"List B", "List A"}
                    oEditor.btnNew.PerformClick()
                    Fill(oEditor, sName, "UPC-" & sName, "1234.5")
                    oEditor.btnSave.PerformClick()
                Next
                Dim oList As ProductNavigator = ProgramForms.ProductNavigator
                oList.btnRefresh.PerformClick()

                ' Other tests' products may be in the table, so only this test's rows are kept;
                ' column 1 holds the name.
                Dim oRows = oList.dgItems.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(r.Cells(1).Value).StartsWith("List ")).ToList()
                Assert.Equal({"List A", "List B"}, oRows.Select(Function(r) CStr(r.Cells(1).Value)))
                ' The target "1234.5" is expected to appear formatted with a thousands separator
                ' and two decimals.
                Assert.Equal("1,234.50", oRows(0).Cells(6).Value)
                ' A number left empty in the editor is expected to appear as "0".
                Assert.Equal("0", oRows(0).Cells(4).Value)
                Dim oNames = oList.dgItems.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToList()
                ' The whole list must already be in ordinal name order.
                Assert.Equal(oNames.OrderBy(Function(s) s, StringComparer.Ordinal), oNames)
            End Sub)
    End Sub

    <Fact>
    Public Sub ListShowsTheErrorWhenTheDatabaseDoesNotAnswer()
        UI.Run(
            Sub()
                ' The main window's connection is switched to a string that cannot connect; the
                ' 3-second timeout keeps the failure quick.
                MainWindow.DBConn.ConnectionString = "Data Source=127.0.0.1,1;Initial Catalog=TALDANOR;User ID=a;Password=b;Connect Timeout=3"

                ' Opening the list is expected to report the exception text in a single message
                ' box that starts with the exception's type name.
                Dim oMessages As List(Of String) = AnswerMessages(Sub() MainWindow.mnuProducts.PerformClick())

                Assert.Single(oMessages)
                Assert.StartsWith("System.Data.SqlClient.SqlException", oMessages(0))
                Assert.Equal(0, ProgramForms.ProductNavigator.dgItems.Rows.Count)
                ' After the failure the grid stays empty and the connection is left closed.
                Assert.Equal(ConnectionState.Closed, MainWindow.DBConn.State)
            End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickingARowOpensItInTheEditor()
        UI.Run(
            Sub()
                Dim oEditor As ProductEntryEdit = OpenEditor()
                Fill(oEditor, "Opened", "UPC-Opened")
                oEditor.btnSave.PerformClick()
                ' Disposing the editor makes the double-click create a fresh default instance, so
                ' the checks below prove that the row was loaded and not left over from the save.
                oEditor.Dispose()
                Dim oList As ProductNavigator = ProgramForms.ProductNavigator
                oList.btnRefresh.PerformClick()
                Dim iRow As Integer = oList.dgItems.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "Opened").Index

                ' PerformClick is not available for grid cells, so the protected OnCellDoubleClick
                ' is called through reflection to raise CellDoubleClick for the name cell of that
                ' row.
                GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oList.dgItems, {New DataGridViewCellEventArgs(1, iRow)})

                oEditor = ProgramForms.ProductEntryEdit
                Assert.Same(MainWindow, oEditor.MdiParent)
                Assert.Equal("Opened", oEditor.txtName.Text)
                ' Column 0 of the grid holds the ID that the editor shows in txtID.
                Assert.Equal(oList.dgItems.Rows(iRow).Cells(0).Value.ToString(), oEditor.txtID.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SavingANewProductFillsItsIdRoundsWeightsStoresEmptyNumbersAsZeroAndDatesAsDates()
        UI.Run(
            Sub()
                ' A day-first regional date format must not reach the database as text.
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                ' Both weights are expected to be rounded to two decimals on save: 12.3456 becomes
                ' 12.35 and 1.005001 becomes 1.01, since it lies above the midpoint.
                Dim oEditor As ProductEntryEdit = OpenEditor()
                Fill(oEditor, "Rounded", "UPC-Rounded", "12.3456")
                oEditor.txtWeightEach.Text = "1.005001"
                oEditor.btnSave.PerformClick()

                Assert.NotEqual("", oEditor.txtID.Text)
                Assert.Equal("12.35", oEditor.txtMasterPackTargetWeight.Text)
                Assert.Equal("1.01", oEditor.txtWeightEach.Text)
                ' The empty master pack quantity is expected to be saved and shown as "0".
                Assert.Equal("0", oEditor.txtMasterPackQty.Text)
                Assert.NotEqual("", oEditor.txtEnteredBy.Text)
                Assert.Equal(CLng(oEditor.txtID.Text), CLng(Scalar("SELECT ID FROM Product WHERE Name=@Name", "Rounded")))
                ' The database returns a Date value close to Now, which shows that the entered
                ' date was written as a date and not as culture-formatted text.
                Assert.Equal(Now, Assert.IsType(Of Date)(Scalar("SELECT EnteredDate FROM Product WHERE Name=@Name", "Rounded")), TimeSpan.FromMinutes(1))
            End Sub)
    End Sub

    <Fact>
    Public Sub SavingALoadedProductUpdatesItAndKeepsItsEnteredDate()
        UI.Run(
            Sub()
                Dim oEditor As ProductEntryEdit = OpenEditor()
                Fill(oEditor, "Before Edit", "UPC-Edit")
                oEditor.btnSave.PerformClick()
                ' The ID and EnteredBy values are kept so the second save can be shown to update
                ' the same row.
                Dim sID As String = oEditor.txtID.Text
                Dim sEntered As String = oEditor.txtEnteredBy.Text

                oEditor.txtName.Text = "After Edit"
                oEditor.txtMasterPackQty.Text = "24"
                ' Because txtID is filled, this save is expected to update the row; the old name
                ' must then be gone and the entered details unchanged.
                oEditor.btnSave.PerformClick()

                Assert.Equal(sID, oEditor.txtID.Text)
                Assert.Equal("24", oEditor.txtMasterPackQty.Text)
                Assert.Equal(sEntered, oEditor.txtEnteredBy.Text)
                Assert.Equal(0L, CountNamed("Before Edit"))
                Assert.Equal(1L, CountNamed("After Edit"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ADuplicateNameOrUpcIsRefusedAndNothingIsWritten()
        UI.Run(
            Sub()
                Dim oEditor As ProductEntryEdit = OpenEditor()
                Fill(oEditor, "Unique", "UPC-Unique")
                oEditor.btnSave.PerformClick()

                oEditor.btnNew.PerformClick()
                Fill(oEditor, "Unique", "UPC-Other")
                ' The name clashes while the UPC is new, and the save is expected to be refused
                ' with one message.
                Dim oSameName As List(Of String) = AnswerMessages(Sub() oEditor.btnSave.PerformClick())
                oEditor.txtName.Text = "Unique Other"
                oEditor.txtUPC.Text = "UPC-Unique"
                ' Only the UPC clashes now, and this must be refused too.
                Dim oSameUpc As List(Of String) = AnswerMessages(Sub() oEditor.btnSave.PerformClick())

                Const DUPLICATE As String = "A Product with this name or UPC already exists. Product Names and UPCs must be unique."
                Assert.Equal({DUPLICATE}, oSameName)
                Assert.Equal({DUPLICATE}, oSameUpc)
                Assert.Equal("", oEditor.txtID.Text)
                ' "Unique%" would match both "Unique" and "Unique Other", so a count of one shows
                ' that neither refused save wrote a row.
                Assert.Equal(1L, CountNamed("Unique%"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AMissingRequiredFieldIsRefused()
        UI.Run(
            Sub()
                Dim oEditor As ProductEntryEdit = OpenEditor()
                Fill(oEditor, "No Tolerance", "UPC-No Tolerance")
                ' Emptying any one required field, here the high tolerance, must block the save.
                oEditor.txtMasterPackHighTolerance.Text = ""

                Dim oMessages As List(Of String) = AnswerMessages(Sub() oEditor.btnSave.PerformClick())

                Assert.Single(oMessages)
                Assert.StartsWith("You must enter a Name, Oracle Part #, UPC", oMessages(0))
                Assert.Equal(0L, CountNamed("No Tolerance"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheProductOnlyAfterYes()
        UI.Run(
            Sub()
                Dim oEditor As ProductEntryEdit = OpenEditor()
                Fill(oEditor, "Deleted", "UPC-Deleted")
                oEditor.btnSave.PerformClick()

                ' Answering No must leave the product in the database.
                AnswerMessages(Sub() oEditor.btnDelete.PerformClick(), DialogResult.No)
                Assert.Equal(1L, CountNamed("Deleted"))
                Dim oMessages As List(Of String) = AnswerMessages(Sub() oEditor.btnDelete.PerformClick(), DialogResult.Yes)

                ' The first captured message is the confirmation prompt; answering Yes deletes the
                ' product and clears the editor.
                Assert.StartsWith("Are you sure you want to permanently delete", oMessages(0))
                Assert.Equal(0L, CountNamed("Deleted"))
                Assert.Equal("", oEditor.txtID.Text)
                Assert.Equal("", oEditor.txtName.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ACopyIsSavedAsASecondProductOnlyOnceNameAndUpcDiffer()
        UI.Run(
            Sub()
                Dim oEditor As ProductEntryEdit = OpenEditor()
                Fill(oEditor, "Original", "UPC-Original")
                oEditor.btnSave.PerformClick()
                Dim sOriginalID As String = oEditor.txtID.Text

                ' After Copy the next save inserts a new row; with only the name changed, the UPC
                ' still clashes and the save is refused.
                oEditor.btnCopy.PerformClick()
                oEditor.txtName.Text = "Original Copy"
                Dim oMessages As List(Of String) = AnswerMessages(Sub() oEditor.btnSave.PerformClick())
                Assert.Single(oMessages)
                Assert.Equal(0L, CountNamed("Original Copy"))

                oEditor.txtUPC.Text = "UPC-Original Copy"
                oEditor.btnSave.PerformClick()

                Assert.NotEqual(sOriginalID, oEditor.txtID.Text)
                ' "Original%" matches both the original and the copy.
                Assert.Equal(2L, CountNamed("Original%"))
            End Sub)
    End Sub

    <Fact>
    Public Sub UnsavedChangesArePromptedForOnExitNewAndClose()
        UI.Run(
            Sub()
                Dim oEditor As ProductEntryEdit = OpenEditor()
                oEditor.txtName.Text = "Unsaved"

                ' Cancel on Exit must keep the form open along with its unsaved text.
                Dim oMessages As List(Of String) = AnswerMessages(Sub() oEditor.btnExit.PerformClick(), DialogResult.Cancel)
                Assert.False(oEditor.IsDisposed)
                ' No on New discards the changes without saving and clears the fields.
                oMessages.AddRange(AnswerMessages(Sub() oEditor.btnNew.PerformClick(), DialogResult.No))
                Assert.Equal("", oEditor.txtName.Text)
                oEditor.txtName.Text = "Unsaved"
                ' No on Close closes the form without saving, so it ends up hidden and nothing is
                ' stored.
                oMessages.AddRange(AnswerMessages(Sub() oEditor.Close(), DialogResult.No))

                ' Each of the three actions is expected to raise exactly one unsaved-changes
                ' prompt.
                Assert.Equal(Enumerable.Repeat("You have not saved your changes, would you like to save them now?", 3), oMessages)
                Assert.False(oEditor.Visible)
                Assert.Equal(0L, CountNamed("Unsaved"))
            End Sub)
    End Sub

End Class
