''' <summary>
''' Tests the No Model report: each test fills a fresh database with models and orders, then opens
''' the report as a modal window. A timer-driven callback reads the viewer's message and grid rows
''' and cancels the window, so the checks run after it closes. The report lists only orders whose
''' model has no row in tblModels, and becomes empty once those models are added.
''' </summary>
Public Class ReportTests

    ' Opens the No Model report as the main window's Reports menu does and reads what it shows.
    Private Shared Function NoModelRows(ByRef Title As String) As String()
        Dim strRows As String() = Nothing, strTitle As String = Nothing
        ' The callback is registered before ShowDialog because ShowDialog blocks; it runs inside
        ' the dialog's own message loop.
        WhenShown(Of frmReport)(Sub(f)
                                    strTitle = f.rptViewer.Message
                                    strRows = f.rptViewer.Rows.Rows.Cast(Of DataGridViewRow)().
                                        Select(Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).ToArray()
                                    CloseWindow(f)
                                End Sub)
        Using report As New frmReport(frmReport.ReportName.NoModel)
            report.ShowDialog()
        End Using
        Title = strTitle
        Return strRows
    End Function

    <Fact>
    Public Sub NoModelShowsTheOrdersOfUnknownModels()
        NewDatabase()
        Query("INSERT INTO tblModels (Model) VALUES ('M1')")
        Query("INSERT INTO tblOrders (Site, [Order], DueDate, Model) VALUES ('1B', 70003, '12/22/2026', 'X2'), ('0Y', 70001, '12/20/2026', 'M1'), ('0Y', 70002, '12/21/2026', 'X1')")
        Dim strTitle As String = Nothing
        ' Order 70001 is left out because its model M1 exists; only the X1 and X2 orders remain.
        Assert.Equal({"0Y 70002 12/21/2026 X1", "1B 70003 12/22/2026 X2"}, NoModelRows(strTitle))
        Assert.Equal("Orders With No Model", strTitle)

        Query("INSERT INTO tblModels (Model) VALUES ('X1'), ('X2')")
        Assert.Empty(NoModelRows(strTitle))
    End Sub

End Class
