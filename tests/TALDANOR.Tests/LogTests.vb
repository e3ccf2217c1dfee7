' Exercises the typed datasets and table adapters for the application, label-scan and scale logs,
' and the section layout of the application log report. Each adapter test inserts rows for two
' workstations on different days. It then checks that the workstation-and-date query returns only
' the matching rows. Update and delete are expected to succeed only when the original column
' values passed in still match the stored row. The scale log test stays in memory and copies a
' dataset through XML.
Imports TALDANOR
Imports TALDANOR.ApplicationLogDataSetTableAdapters
Imports TALDANOR.LabelScanLogDataSetTableAdapters

Public Class LogTests

    ''' <summary>
    ''' xUnit creates a new instance of the class for every test, so each test points the adapters'
    ''' connection setting at the test database before it runs.
    ''' </summary>
    Public Sub New()
        UseTestDatabase()
    End Sub

    <Fact>
    Public Sub ApplicationLogRowsAreInsertedFetchedByWorkstationAndDateUpdatedAndDeleted()
        Dim oAdapter As New ApplicationLogDataTableTableAdapter
        ' The milliseconds are set so that the date check below shows how precisely the stored
        ' time comes back.
        Dim dDay As New Date(2026, 3, 4, 10, 20, 30, 123)
        Assert.Equal(1, oAdapter.Insert("App WS1", dDay, "Scale offline"))
        oAdapter.Insert("App WS1", dDay.AddDays(2), "Later")
        oAdapter.Insert("App WS2", dDay, "Other workstation")
        ' A Nothing description is stored as a database null, which the IsErrorDescNull check
        ' relies on.
        oAdapter.Insert("App WS1", dDay, Nothing)

        ' The range covers the whole day of dDay, so it excludes both the row two days later and
        ' the WS2 row, which leaves the two WS1 rows.
        Dim oRows As ApplicationLogDataSet.ApplicationLogDataTableDataTable = oAdapter.GetDataWorkstationAndDate("App WS1", dDay.Date, dDay.Date.AddDays(1))
        Assert.Equal(2, oRows.Count)
        Assert.Equal("Scale offline", oRows(0).ErrorDesc)
        Assert.True(oRows(1).IsErrorDescNull())
        ' The stored time may come back rounded, so up to 4 ms of difference is allowed: 123 ms
        ' must return between 119 and 127 ms.
        Assert.Equal(dDay, oRows(0).ErrorDate, TimeSpan.FromMilliseconds(4))

        oRows(0).ErrorDesc = "Scale back online"
        Assert.Equal(1, oAdapter.Update(oRows))
        oRows = oAdapter.GetDataWorkstationAndDate("App WS1", dDay.Date, dDay.Date.AddDays(1))
        Assert.Equal("Scale back online", oRows(0).ErrorDesc)

        Assert.Equal(1, oAdapter.Delete(oRows(0).ID, oRows(0).WorkstationName, oRows(0).ErrorDate, oRows(0).ErrorDesc))
        ' "App WS2" does not match the row's stored workstation, so the original-value check finds
        ' no row and nothing is deleted; one WS1 row therefore remains.
        Assert.Equal(0, oAdapter.Delete(oRows(1).ID, "App WS2", oRows(1).ErrorDate, Nothing))
        Assert.Equal(1, oAdapter.GetDataWorkstationAndDate("App WS1", dDay.Date, dDay.Date.AddDays(1)).Count)
    End Sub

    <Fact>
    Public Sub LabelScanLogRowsAreInsertedFetchedByWorkstationAndDateUpdatedAndDeleted()
        Dim oAdapter As New LabelScanLogDataTableTableAdapter
        ' This date has no milliseconds, so PrintDate can be compared exactly below.
        Dim dDay As New Date(2026, 5, 6, 7, 8, 9)
        Assert.Equal(1, oAdapter.Insert("SCAN-1", "12.5", dDay, "Scan WS1"))
        ' The day before is outside the single-day fill but inside the week query, and its empty
        ' torque value must come back as an empty string rather than null.
        oAdapter.Insert("SCAN-2", "", dDay.AddDays(-1), "Scan WS1")
        oAdapter.Insert("SCAN-3", "9", dDay, "Scan WS2")

        Dim oTable As New LabelScanLogDataSet.LabelScanLogDataTableDataTable
        ' Fill returns the number of rows added: SCAN-2 has an earlier day and SCAN-3 another
        ' workstation, so only SCAN-1 counts.
        Assert.Equal(1, oAdapter.FillByWorkstationNameAndDate(oTable, "Scan WS1", dDay.Date, dDay.Date.AddDays(1)))
        Assert.Equal("SCAN-1", oTable(0).ScanData)
        Assert.Equal(dDay, oTable(0).PrintDate)

        Dim oWeekRows As LabelScanLogDataSet.LabelScanLogDataTableDataTable = oAdapter.GetDataByWorkstationNameAndDate("Scan WS1", dDay.Date.AddDays(-7), dDay.Date.AddDays(1))
        ' The earlier-dated SCAN-2 is expected first, even though it was inserted second.
        Assert.Equal({"SCAN-2", "SCAN-1"}, oWeekRows.Select(Function(r) r.ScanData))
        Assert.Equal("", oWeekRows(0).TorqueValue)

        Dim oRow As LabelScanLogDataSet.LabelScanLogDataTableRow = oWeekRows(1)
        ' This overload takes the new values first and then the original ones, which all match, so
        ' the torque becomes "13".
        Assert.Equal(1, oAdapter.Update("SCAN-1", "13", oRow.PrintDate, oRow.WorkstationName, oRow.ID, oRow.ScanData, oRow.TorqueValue, oRow.PrintDate, oRow.WorkstationName))
        ' The original torque passed here is still "12.5", which is now stale, so the concurrency
        ' check matches no row, 0 is returned and the value stays "13".
        Assert.Equal(0, oAdapter.Update("SCAN-1", "14", oRow.PrintDate, oRow.WorkstationName, oRow.ID, oRow.ScanData, oRow.TorqueValue, oRow.PrintDate, oRow.WorkstationName))
        ' Marking the row deleted makes the table Update send a delete for it, which leaves only
        ' SCAN-1.
        oWeekRows(0).Delete()
        Assert.Equal(1, oAdapter.Update(oWeekRows))

        oWeekRows = oAdapter.GetDataByWorkstationNameAndDate("Scan WS1", dDay.Date.AddDays(-7), dDay.Date.AddDays(1))
        Assert.Equal(1, oWeekRows.Count)
        Assert.Equal("13", oWeekRows(0).TorqueValue)
    End Sub

    <Fact>
    Public Sub ScaleLogRowsAreFoundByIdAndKeptThroughXml()
        Dim oData As New ScalesLogDataSet
        ' No ID is passed, so the table assigns one, and FindByID must return this very row
        ' object.
        Dim oRow As ScalesLogDataSet.ScaleLogDataTableRow = oData.ScaleLogDataTable.AddScaleLogDataTableRow("WS1", New Date(2026, 7, 8, 9, 10, 11), 5, "Widget", "OPN-5", "0005", 1000, 20, 30, 980, 1030, 1012.5, True, False, False, "LBS", "0042")
        ' 975 is below the low limit of 1000 - 20 = 980, and the flags mark this row as failed low
        ' rather than passed.
        oData.ScaleLogDataTable.AddScaleLogDataTableRow("WS1", New Date(2026, 7, 8, 9, 11, 0), 5, "Widget", "OPN-5", "0005", 1000, 20, 30, 980, 1030, 975, False, True, False, "LBS", "0043")

        Assert.Same(oRow, oData.ScaleLogDataTable.FindByID(oRow.ID))
        Dim oXml As New IO.StringWriter
        oData.WriteXml(oXml, Data.XmlWriteMode.WriteSchema)
        Dim oCopy As New ScalesLogDataSet
        oCopy.ReadXml(New IO.StringReader(oXml.ToString()))

        Assert.Equal(2, oCopy.ScaleLogDataTable.Count)
        ' The copy is a separate dataset, so finding the row by the original's ID shows that IDs
        ' and values survive the XML round trip.
        Dim oFailed As ScalesLogDataSet.ScaleLogDataTableRow = oCopy.ScaleLogDataTable.FindByID(oData.ScaleLogDataTable(1).ID)
        Assert.True(oFailed.ProductFailLow)
        Assert.False(oFailed.ProductPass)
        Assert.Equal(975.0, oFailed.ProductActualWeight)
        Assert.Equal("0043", oFailed.ScaleSeqNumber)
    End Sub

    <Fact>
    Public Sub ApplicationLogReportSectionsComeFromTheEmbeddedDefinitionInOrder()
        Dim oReport As New ApplicationLogReport
        ' The page footer is expected after the report footer in section order.
        Assert.Equal({"ReportHeaderSection1", "PageHeaderSection1", "DetailSection1", "ReportFooterSection1", "PageFooterSection1"},
                     {oReport.Section1.Name, oReport.Section2.Name, oReport.Section3.Name, oReport.Section4.Name, oReport.Section5.Name})
    End Sub

End Class
