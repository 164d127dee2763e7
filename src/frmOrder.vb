Public Class frmOrder
    Private m_intOrder As Integer
    Private Sub frmOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not staMain.SizingGrip Then
            staMain.Padding = New Padding(0)
        End If

        staMain_Info.Text = String.Empty
        staMain_Version.Text = clsUtility.AppVersion()
        staMain_User.Text = Environment.UserName.ToLower()
        staMain_Date.Text = String.Format("{0:yyyy.MM.dd HH:mm}", DateTime.Now)

        Dim tmrTimer As New Timer()
        AddHandler tmrTimer.Tick, Sub()
                                      staMain_Date.Text = String.Format("{0:yyyy.MM.dd HH:mm}", DateTime.Now)
                                  End Sub
        AddHandler Disposed, Sub() tmrTimer.Dispose() ' The clock stops with the form.
        With tmrTimer
            ' A 15-second tick keeps the minute-level clock at most 15 seconds behind.
            .Interval = 15000
            .Start()
        End With

        With dgvOrders
            .Columns(dgvOrders_SerialPFX.Index).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(dgvOrders_Qty.Index).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

            .AutoGenerateColumns = False

            ' Prevents a white text on white background when the row is selected.
            .DefaultCellStyle.ForeColor = Color.Black
            ' Rows as tall as the cell font needs; Mono keeps them at 22 pixels and then draws no text.
            .RowTemplate.Height = .DefaultCellStyle.Font.Height + 9
        End With

        With dgvOpen
            .Columns(dgvOpen_SerialPFX.Index).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(dgvOpen_Qty.Index).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

            ' Prevents a white text on white background when the row is selected.
            .DefaultCellStyle.ForeColor = Color.Black
            .AutoGenerateColumns = False
            .RowTemplate.Height = .DefaultCellStyle.Font.Height + 9
        End With

        btnReset.PerformClick()
    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        staMain.Dispose()
        Dispose()
    End Sub


    Private Sub RefreshOrders()
        Me.Cursor = Cursors.WaitCursor
        ' DoEvents lets the wait cursor show before the query blocks the UI thread.
        Application.DoEvents()

        ' This local adapter hides the form's tblOrders field inside the block and is disposed
        ' when the block ends.
        Using tblOrders As New AppTableAdapters.tblOrdersTableAdapter()
            With dgvOpen
                ' Only rows with no DatePrinted are listed, soonest due first. Each DueDate must
                ' convert with CDate or the refresh throws. With no open orders the grid gets an
                ' empty table, since CopyToDataTable throws on an empty list.
                Dim varOpen = tblOrders.GetData().
                              Where(Function(varRec) varRec.IsDatePrintedNull()).
                              OrderBy(Function(varRec) CDate(varRec.DueDate))
                .DataSource = If(varOpen.Any(), varOpen.CopyToDataTable(), New App.tblOrdersDataTable())

                .ClearSelection()
            End With
        End Using

        staMain_Info.Text = String.Format("{0:N0} Open Orders", dgvOpen.RowCount)

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmOrder_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        tstMain.Dispose()
        tblOrders.Dispose()
        bndOrders.Dispose()

        With rstApp
            .Clear()
            .Dispose()
        End With

        Dispose()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Get the next OrderID.
        Dim intOrder As Integer = tblOrders.GetOrderID().GetValueOrDefault(70000)

        ' Mono leaves the position where it was, so the new row is made the current one here.
        bndOrders.Position = bndOrders.IndexOf(bndOrders.AddNew())

        ' AddNew must run first, so this text lands in the new row through the binding, which
        ' writes it at once (Mono does not pull bound text that code set when the edit ends).
        txtOrder.Text = intOrder.ToString()
        txtOrder.DataBindings("Text").WriteValue()

        btnEdit_Click(Me, Nothing)
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        btnAdd.Enabled = False
        btnEdit.Enabled = False
        btnSave.Enabled = True
        btnDelete.Enabled = False
        grpSearch.Enabled = False
        grpOrders.Enabled = True
        dgvOrders.Enabled = False
        dgvOpen.Enabled = False
        txtSite.Focus()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Validate(False) pushes the focused box's pending text into the binding before EndEdit.
        Me.Validate(False)
        ' Mono does not implement Validate, so the focused box's text is written here.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then ActiveControl?.DataBindings("Text")?.WriteValue()

        Try
            bndOrders.EndEdit()
            tblOrders.Update(rstApp.tblOrders)
        Catch objEx As Exception
            MessageBox.Show(objEx.Message, "Save/Update Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End Try

        ' Reset only after a successful update, so a failed save stays in edit mode for
        ' correction.
        btnReset.PerformClick()

        staMain_Info.Text = "Record Saved/Updated"
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim drDialog As DialogResult = MessageBox.Show("Deleting this order is not recoverable. Are you sure you want to delete this record?", "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If drDialog = DialogResult.No Then
            Return
        End If

        Try
            bndOrders.CancelEdit()

            tblOrders.Delete(CInt(txtIDRecord.Text.Trim()))

            bndOrders.ResetBindings(False)

            ' Refill from the last searched order number, so the deleted row drops out of the
            ' results grid.
            tblOrders.FillByOrder(rstApp.tblOrders, m_intOrder)
        Catch objEx As Exception
            MessageBox.Show(objEx.Message, "Save/Update Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End Try

        btnReset.PerformClick()

        staMain_Info.Text = "Record Deleted"
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' This drops any edit or added row not yet ended, including one left by a cancelled add.
        bndOrders.CancelEdit()

        btnAdd.Enabled = True
        btnEdit.Enabled = (bndOrders.Count <> 0)
        btnSave.Enabled = False
        btnDelete.Enabled = (bndOrders.Count <> 0)
        grpSearch.Enabled = True
        grpOrders.Enabled = False

        With dgvOrders
            .Enabled = True
            .ClearSelection()
        End With

        dgvOpen.Enabled = True
        txtSearch.Focus()
        ' Mono writes a box into its row whenever it loses the focus and ends that edit at once
        ' but on the first row, so what it wrote since the rows were read or saved is dropped here.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then rstApp.tblOrders.RejectChanges() : bndOrders.ResetBindings(False)

        RefreshOrders()
    End Sub

    Private Sub txtSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyCode <> Keys.Enter Then
            Return
        End If

        Dim strOrder As String = txtSearch.Text.Trim()
        Dim intOrder As Integer = 0

        ' Non-numeric input leaves the loaded group unchanged, but the box is still cleared.
        If Integer.TryParse(strOrder, intOrder) Then
            ' The order number is kept so a delete can reload the same group.
            m_intOrder = intOrder

            tblOrders.FillByOrder(rstApp.tblOrders, m_intOrder)

            dgvOrders.DataSource = bndOrders
        End If

        btnEdit.Enabled = (bndOrders.Count <> 0)
        btnSave.Enabled = False
        btnDelete.Enabled = (bndOrders.Count <> 0)

        With txtSearch
            .Clear()
            .Focus()
        End With
    End Sub

    Private Sub btnMKTCode_Click(sender As Object, e As EventArgs) Handles btnMKTCode.Click
        ' Up to four characters from each of four lines gives at most 16, which matches the
        ' MaxLength of txtMKTCode.
        txtMKTCode.Text = txtLine1.Text.Trim() +
                          txtLine2.Text.Trim() +
                          txtLine3.Text.Trim() +
                          txtLine4.Text.Trim()
        txtMKTCode.DataBindings("Text").WriteValue() ' Written at once, as the order number in Add.
    End Sub

    Private Sub dgvOpen_CellContentDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvOpen.CellContentDoubleClick
        ' A double-click on a column header (row -1) loads nothing.
        If e.RowIndex < 0 Then Return
        txtSearch.Text = dgvOpen(dgvOpen_Order.Index, e.RowIndex).Value.ToString()
        txtSearch_KeyDown(Me, New KeyEventArgs(Keys.Enter))
    End Sub

    ' Mono raises no CellContentDoubleClick (nor gives the point within the cell), so a
    ' double-click on a cell raises it here.
    Private Sub dgvOpen_CellMouseDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles dgvOpen.CellMouseDoubleClick
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso e.RowIndex >= 0 Then
            dgvOpen_CellContentDoubleClick(sender, New DataGridViewCellEventArgs(e.ColumnIndex, e.RowIndex))
        End If
    End Sub

    Private Sub dgvOpen_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvOpen.CellContentClick
        txtSearch.Focus()

    End Sub
End Class
