''' <summary>
''' Drives the Order Editor window as a user would and checks what it shows and what reaches the
''' database. Each test starts from a fresh database made by NewDatabase, often seeded by AddOrders.
''' It then hands its steps to InOrderEditor, which registers them with WhenShown before the
''' blocking ShowDialog and ends them with CloseWindow. Results are copied into locals inside the
''' steps and asserted only after the dialog returns, with the database read back through Query.
''' </summary>
Public Class OrderTests

    ''' <summary>
    ''' Seeds two unprinted 0Y orders due 12/20 and 12/18 and one 1B order, 70003, with a
    ''' DatePrinted, so tests can tell open orders, due-date order and the highest number apart.
    ''' </summary>
    Private Shared Sub AddOrders()
        Query("INSERT INTO tblOrders (Site, [Order], DueDate, Model, Line1, Serial, Qty, DatePrinted) VALUES " &
              "('0Y', 70001, '12/20/2026', 'M1', 'A1', '001005', 5, NULL), ('0Y', 70002, '12/18/2026', 'M2', 'B2', '000010', 10, NULL), " &
              "('1B', 70003, '12/01/2026', 'M3', 'C3', '000010', 10, '2026-12-02 00:00:00')")
    End Sub

    ' Opens the Order Editor, runs the user's steps in it, then closes it.
    Private Shared Sub InOrderEditor(Steps As Action(Of frmOrder))
        WhenShown(Of frmOrder)(Sub(f)
                                   Steps(f)
                                   CloseWindow(f)
                               End Sub)
        Call New frmOrder().ShowDialog()
    End Sub

    Private Shared Sub Search(Form As frmOrder, Order As String)
        Form.txtSearch.Text = Order
        PressKey(Form.txtSearch, Keys.Enter)
    End Sub

    ' Goes into a box and types, as a user does.
    Private Shared Sub Type(Box As TextBox, Text As String)
        Box.Focus()
        Box.Text = Text
    End Sub

    <Fact>
    Public Sub OpenOrdersListedSoonestDueFirst()
        NewDatabase()
        AddOrders()
        Dim lstOrders As New List(Of String), strInfo As String = Nothing
        InOrderEditor(Sub(f)
                          ' Column 2 of the open-orders grid holds the order number.
                          lstOrders.AddRange(f.dgvOpen.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(f.dgvOpen(2, r.Index).Value)))
                          strInfo = f.staMain_Info.Text
                      End Sub)
        ' 70002, due 12/18, comes before 70001, due 12/20; 70003, the one with a DatePrinted and
        ' site 1B, is not listed.
        Assert.Equal({"70002", "70001"}, lstOrders)
        Assert.Equal("2 Open Orders", strInfo)
    End Sub

    <Fact>
    Public Sub OpensWithNoOrdersAndAddsOrder70000()
        NewDatabase()
        Dim strInfo As String = Nothing
        InOrderEditor(Sub(f)
                          strInfo = f.staMain_Info.Text
                          f.btnAdd.PerformClick()
                          Type(f.txtSite, "0Y")
                          Type(f.txtDueDate, "12/24/2026")
                          Type(f.txtModel, "M9")
                          f.btnSave.PerformClick()
                      End Sub)
        Assert.Equal("0 Open Orders", strInfo)
        ' With no rows to number from, the first new order gets 70000.
        Assert.Equal("70000 0Y 12/24/2026 M9", String.Join(" ", Query("SELECT [Order], Site, DueDate, Model FROM tblOrders").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub AddAfterASearchSavesANewOrderWithTheNextNumber()
        NewDatabase()
        AddOrders()
        Dim strPosition As String = Nothing
        InOrderEditor(Sub(f)
                          Search(f, "70001")
                          f.btnAdd.PerformClick()
                          ' Read right after Add: the search left one row at position 0, so the
                          ' new row is at 1 of 2, numbered 70004 from the highest existing 70003,
                          ' with Site still blank.
                          strPosition = $"{f.bndOrders.Position} {f.bndOrders.Count} {f.txtOrder.Text} {f.txtSite.Text}"
                          Type(f.txtSite, "1B")
                          Type(f.txtDueDate, "12/28/2026")
                          f.btnSave.PerformClick()
                      End Sub)
        ' The new row is the current one, the order searched for stays as it was.
        Assert.Equal("1 2 70004 ", strPosition)
        ' Model was never typed for 70004, so it comes back empty, and 70001 keeps its seeded
        ' values.
        Assert.Equal({"70001 0Y M1", "70002 0Y M2", "70003 1B M3", "70004 1B "},
                     Query("SELECT [Order], Site, Model FROM tblOrders ORDER BY [Order]").Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray)).ToArray())
    End Sub

    <Fact>
    Public Sub TwoAddsInOneVisitAreBothSaved()
        NewDatabase()
        Dim strError As String = Nothing
        InOrderEditor(Sub(f)
                          ' Catches any message box shown while the two orders are saved; none is
                          ' expected.
                          Dim tmrError As Timer = WhenMessage(Sub(m) strError = m)
                          For Each strModel As String In {"M8", "M9"}
                              f.btnAdd.PerformClick()
                              Type(f.txtSite, "0Y")
                              Type(f.txtDueDate, "12/24/2026")
                              Type(f.txtModel, strModel)
                              f.btnSave.PerformClick()
                          Next
                          tmrError.Dispose()
                      End Sub)
        Assert.Null(strError)
        ' The second Add numbers from the first saved row, 70000 + 1.
        Assert.Equal({"70000 M8", "70001 M9"},
                     Query("SELECT [Order], Model FROM tblOrders ORDER BY [Order]").Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray)).ToArray())
    End Sub

    <Fact>
    Public Sub ResetDropsAnEditOfTheSecondLineOfASearch()
        NewDatabase()
        AddOrders()
        ' A second line for order 70001 with Qty 7, so the search finds two rows.
        Query("INSERT INTO tblOrders (Site, [Order], DueDate, Model, Serial, Qty) VALUES ('0Y', 70001, '12/20/2026', 'M4', '002005', 7)")
        Dim strQty As String = Nothing
        InOrderEditor(Sub(f)
                          Search(f, "70001")
                          ' Selects the grid's second row; the Qty 7 expected after Reset shows it
                          ' is the M4 line.
                          f.dgvOrders.CurrentCell = f.dgvOrders(0, 1)
                          f.btnEdit.PerformClick()
                          Type(f.txtQty, "999")
                          f.txtUInit.Focus() ' Tab to the next box.
                          f.btnReset.PerformClick()
                          strQty = f.txtQty.Text
                          f.btnEdit.PerformClick()
                          f.btnSave.PerformClick()
                      End Sub)
        ' Reset put back the stored 7 over the typed 999, and saving afterwards leaves both lines
        ' at 5 and 7.
        Assert.Equal("7", strQty)
        Assert.Equal({"5", "7"}, Query("SELECT Qty FROM tblOrders WHERE [Order] = 70001 ORDER BY Qty").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub SearchThenEditAndSaveUpdatesTheOrder()
        NewDatabase()
        AddOrders()
        Dim intFound As Integer
        InOrderEditor(Sub(f)
                          Search(f, "70001")
                          intFound = f.dgvOrders.RowCount
                          f.btnEdit.PerformClick()
                          Type(f.txtLine2, "Z2")
                          f.btnMKTCode.Focus()
                          ' The MKT code is built from the lines: Line1 A1 plus the typed Line2 Z2
                          ' gives A1Z2, as the last assertion checks.
                          f.btnMKTCode.PerformClick()
                          f.btnSave.PerformClick()
                      End Sub)
        ' The search matches order 70001 only, not 70002 or 70003.
        Assert.Equal(1, intFound)
        Assert.Equal("A1 Z2 A1Z2", String.Join(" ", Query("SELECT Line1, Line2, MKTCode FROM tblOrders WHERE [Order] = 70001").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub DoubleClickLoadsAnOpenOrderAndDeleteRemovesIt()
        NewDatabase()
        AddOrders()
        Dim strLoaded As String = Nothing, strMessage As String = Nothing
        InOrderEditor(Sub(f)
                          ' Calls the grid's protected double-click handler by reflection with
                          ' column 2, row 0, which is 70002, the open order due soonest.
                          GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                              Invoke(f.dgvOpen, {New DataGridViewCellMouseEventArgs(2, 0, 10, 10, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))})
                          strLoaded = f.txtOrder.Text
                          ' Answers Yes to the delete confirmation and keeps its text for the
                          ' check below.
                          WhenMessage(Sub(m) strMessage = m, "Yes")
                          f.btnDelete.PerformClick()
                      End Sub)
        Assert.Equal("70002", strLoaded)
        Assert.StartsWith("Delete Record", strMessage)
        Assert.Equal(0, Query("SELECT * FROM tblOrders WHERE [Order] = 70002").Rows.Count)
        ' Only 70002 went; 70001 and 70003 remain.
        Assert.Equal(2, Query("SELECT * FROM tblOrders").Rows.Count)
    End Sub

End Class
