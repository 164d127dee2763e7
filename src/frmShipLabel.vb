Public Class frmShipLabel
    Private m_lstShipLabel As New List(Of dbShipLabel) ' List to store the labels
    Private m_lngShipSerial As Long ' Next ship serial number
    ''' <summary>
    ''' Loads the form
    ''' </summary>
    Private Sub frmShipLabel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Make sure columns do not automatically generate
        With dgvShip
            .AutoGenerateColumns = False ' We already have a set of columns
            .RowTemplate.Height = .DefaultCellStyle.Font.Height + 9 ' Rows as tall as the cell font needs; Mono keeps them at 22 pixels and then draws no text
        End With
    End Sub
    ''' <summary>
    ''' Closes the form and removes any references
    ''' </summary>
    Private Sub frmShipLabel_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        qryLabels.Dispose()
        bndShipLabel.Dispose()
        With rstApp
            .Clear()
            .Dispose()
        End With
        MyBase.Dispose() ' Important: Removes all references from the system for the form
    End Sub
    ''' <summary>
    ''' Processes the Order entered.  It will query for every sub assy entry
    ''' in the qryLabels query for the given Order then empty the entries for the order
    ''' from the tblShipLabel table.
    ''' </summary>
    Private Sub txtOrder_KeyDown(sender As Object, e As KeyEventArgs) Handles txtOrder.KeyDown
        ' Every key except Enter returns here.
        If Not e.KeyCode = Keys.Enter Then Return ' If the enter key is pressed then
        Dim strOrder As String = txtOrder.Text.Trim() ' Gets the order number
        Dim intOrder As Integer = 0
        ' Text that is not a whole number leaves the previous rows bound. The copy keeps the
        ' grid's rows apart from the adapter's table.
        If Integer.TryParse(strOrder, intOrder) Then bndShipLabel.DataSource = qryLabels.GetOrders(intOrder).Copy() ' It was able to parse so assume it is the order
        btnCreate.Visible = bndShipLabel.Count <> 0 ' Makes the create button visible only if there are records in the list
        If Integer.TryParse(strOrder, intOrder) Then ' Only a valid order number can be removed
            Using tblShipLabel As New AppTableAdapters.tblShipLabelTableAdapter
                ' The grid is filled before this delete runs.
                tblShipLabel.delOrders(intOrder) ' Removes the order just printed
            End Using
        End If
        txtOrder.Clear()
        dgvShip.ClearSelection()
    End Sub
    ''' <summary>
    ''' This populates a dbShipLabel structure and adds it to the list of shipping labels
    ''' m_lstShipLabels
    ''' </summary>
    ''' <param name="BegSerial">The beginning serial number for the box quantity</param>
    ''' <param name="EndSerial">The ending serial number for the box quantity</param>
    ''' <param name="Box">Box number being processed</param>
    ''' <param name="BoxQty">The BXQty for the box being processed</param>
    ''' <param name="Boxes">The total number of boxes from Qty in the current row being processed</param>
    ''' <param name="gvrRow">The DataGridViewRow containing the data</param>
    Private Sub CalcReport(BegSerial As Long, EndSerial As Long, Box As Integer, BoxQty As Integer, Boxes As Integer, gvrRow As DataGridViewRow)
        Dim ShipLabel As New dbShipLabel
        With ShipLabel
            ' Cells are read by column index, so hidden columns such as Dept, Bldg and FormName
            ' still supply their values.
            .shp_Order = CInt(gvrRow.DataGridView(dgvShip_Order.Index, gvrRow.Index).Value)
            .shp_Site = CStr(gvrRow.DataGridView(dgvShip_Site.Index, gvrRow.Index).Value)
            .shp_Date = CDate(gvrRow.DataGridView(dgvShip_DueDate.Index, gvrRow.Index).Value)
            .shp_Dept = CStr(gvrRow.DataGridView(dgvShip_Dept.Index, gvrRow.Index).Value)
            .shp_Bldg = CStr(gvrRow.DataGridView(dgvShip_Bldg.Index, gvrRow.Index).Value)
            .shp_Model = CStr(gvrRow.DataGridView(dgvShip_Model.Index, gvrRow.Index).Value)
            .shp_SerialPFX = CStr(gvrRow.DataGridView(dgvShip_SerialPFX.Index, gvrRow.Index).Value)
            .shp_SerialSFX = CStr(gvrRow.DataGridView(dgvShip_SerialSFX.Index, gvrRow.Index).Value)
            .shp_IDGroup = CStr(gvrRow.DataGridView(dgvShip_IDGroup.Index, gvrRow.Index).Value)
            .shp_Form = CStr(gvrRow.DataGridView(dgvShip_FormName.Index, gvrRow.Index).Value)
            ' Only the first box type feeds the label, matching the BXQty1 that sizes the boxes.
            .shp_BoxType = CStr(gvrRow.DataGridView(dgvShip_BXTyp1.Index, gvrRow.Index).Value)
            .shp_Qty = CShort(gvrRow.DataGridView(dgvShip_Qty.Index, gvrRow.Index).Value)
        End With
        With ShipLabel
            ' Serials are zero-padded to at least six digits, so 1001 becomes "001001". Longer
            ' values are kept whole.
            .shp_BegSerial = CStr(BegSerial).PadLeft(6, "0"c)
            .shp_EndSerial = CStr(EndSerial).PadLeft(6, "0"c)
            .shp_Box = Box
            .shp_BoxQty = BoxQty
            .shp_Boxes = Boxes
            ' Each box reads and updates the serial table once, so one label serial is used per
            ' box.
            .shp_LabelSerial = GetNextSerial()
        End With
        m_lstShipLabel.Add(ShipLabel)
    End Sub
    ''' <summary>
    ''' Calculates the boxes for the given serial numbers.  It does this by 
    ''' taking the BXQty column and seeing how many boxes it would take to 
    ''' nearly fill it.  This includes an overflow of an additional 1% of 
    ''' the box size for site 0Y and 5% for all other sites
    ''' </summary>
    ''' <param name="gvrRow">One row that has all the data in a single order</param>
    Private Sub CalcBox(gvrRow As DataGridViewRow)
        Dim lngEndSerial = CLng(gvrRow.DataGridView(dgvShip_Serial.Index, gvrRow.Index).Value)
        Dim lngQty = CLng(gvrRow.DataGridView(dgvShip_Qty.Index, gvrRow.Index).Value)
        ' The row's Serial is the last serial of the run. For example, Serial 1230 with Qty 230
        ' gives serials 1001 to 1230.
        Dim lngBegSerial = lngEndSerial - lngQty + 1
        Dim strSite As String = CStr(gvrRow.DataGridView(dgvShip_Site.Index, gvrRow.Index).Value).Trim
        Dim dblPercent As Double = If(strSite = "0Y", 0.01, 0.05) ' Site 0Y allows 1% overflow, all other sites 5%
        Dim intBXQty As Integer = CInt(gvrRow.DataGridView(dgvShip_BXQty1.Index, gvrRow.Index).Value)
        ' The fill size is the box quantity plus the site's overflow, rounded up. For example,
        ' BXQty 100 at a 5% site gives ceiling(105.0) = 105; at site 0Y it gives 101. A BXQty of
        ' zero gives a fill of zero, which no box count can hold, so the row is refused.
        Dim intFillQty As Integer = CInt(Math.Ceiling(intBXQty * (1 + dblPercent))) ' This is the room for slack
        If intFillQty = 0 Then Throw New InvalidOperationException($"Model {CStr(gvrRow.DataGridView(dgvShip_Model.Index, gvrRow.Index).Value)} has a box quantity of 0")
        Dim totalBoxes As Integer = CInt(Math.Ceiling(lngQty / intFillQty))
        ' For example, Qty 230 with a fill of 105 gives 3 boxes of 105, 105 and 20. A Qty of zero
        ' gives zero boxes, and the loop below never runs.
        Dim lngLastBoxQty As Long = lngQty - ((totalBoxes - 1) * intFillQty)

        Dim currentSerial As Long = lngBegSerial ' Start at the beginning of the order
        Dim boxNumber As Integer = 1
        Dim lngBoxQty As Long
        Dim serialEnd As Long
        Dim BoxStart As Long
        Dim BoxEnd As Long
        Dim BoxQty As Integer
        Dim boxes As New List(Of Tuple(Of Long, Long))()

        While currentSerial <= lngEndSerial ' As long as the current serial is less than the ending serial
            ' Only the last box takes the remainder, so every earlier box is filled to the full
            ' overflow size.
            lngBoxQty = If(boxNumber = totalBoxes, lngLastBoxQty, Math.Min(intFillQty, lngEndSerial - currentSerial + 1)) ' If last box use the remainder otherwise the BxQty value
            serialEnd = currentSerial + lngBoxQty - 1 ' Calculate the ending serial number for this box
            boxes.Add(New Tuple(Of Long, Long)(currentSerial, serialEnd)) ' Add the calculated range to the list
            currentSerial = serialEnd + 1 ' Update current serial
            boxNumber += 1 ' Increment the box counter
        End While
        ' Box numbers restart at 1 because the count above ran one past the last box.
        boxNumber = 1
        For Each box As Tuple(Of Long, Long) In boxes  ' Loop through the calculated boxes
            BoxStart = box.Item1 ' Begin of box serial
            BoxEnd = box.Item2 ' End of box serial
            BoxQty = CInt(BoxEnd - BoxStart + 1) ' Count of box
            CalcReport(BoxStart, BoxEnd, boxNumber, BoxQty, boxes.Count, gvrRow) ' Calculate the report
            boxNumber += 1
        Next
    End Sub
    ''' <summary>
    ''' Gets the next available serial number and increments it
    ''' </summary>
    ''' <returns>long: the next serial number</returns>
    Private Function GetNextSerial() As Long
        Dim intYear As Integer = Date.Now.Year
        Dim lngSerial As Long
        Dim intSerialYear As Integer
        Using tblShipSerial As New AppTableAdapters.tblShipSerialTableAdapter
            Using rstShipSerial As New App.tblShipSerialDataTable
                tblShipSerial.Fill(rstShipSerial)
                If rstShipSerial.Rows.Count > 0 Then
                    lngSerial = CLng(rstShipSerial(0)(rstShipSerial.shp_LabelSerialColumn))
                    intSerialYear = CInt(rstShipSerial(0)(rstShipSerial.shp_LabelYearColumn))
                    If intSerialYear <> intYear Then
                        ' The first label of a new year gets 9000000 itself, not 9000001. If the
                        ' serial table has no row, 0 is returned and nothing is stored.
                        lngSerial = 9000000 ' The serial numbers roll over each year so set the starting serial number
                        intSerialYear = intYear
                    Else
                        lngSerial += 1 ' Increment the shipping serial number
                    End If
                    rstShipSerial(0)(rstShipSerial.shp_LabelSerialColumn) = lngSerial
                    rstShipSerial(0)(rstShipSerial.shp_LabelYearColumn) = intSerialYear
                    tblShipSerial.Update(rstShipSerial)
                End If
            End Using
        End Using
        Return lngSerial
    End Function
    ''' <summary>
    ''' Calculates the boxes for the selected rows and adds the shipping labels
    ''' to the tblShipLabel table.
    ''' </summary>
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        If dgvShip.SelectedRows.Count = 0 Then ' Check to see if the user has selected any row(s)
            frmMsgBox.Show("Order", "Nothing Selected", frmMsgBox.MsgIcon.Information, frmMsgBox.MsgReply.Ok)
            Return
        End If
        ' The button and grid stay disabled until every insert has run, so the selection can't
        ' change partway through.
        btnCreate.Enabled = False
        dgvShip.Enabled = False
        Try
            ' Clearing the list stops labels from an earlier click from being inserted again.
            m_lstShipLabel.Clear()
            For Each DataGridRow As DataGridViewRow In dgvShip.SelectedRows() ' Loop through all the rows
                CalcBox(DataGridRow) ' Calculates the serials and then the boxes needed
            Next
            Using tblShipLabel As New AppTableAdapters.tblShipLabelTableAdapter
                For Each ShipLabel As dbShipLabel In m_lstShipLabel ' Loop through the list of labels
                    With ShipLabel ' Add it to the database
                        tblShipLabel.Insert(.shp_Order, .shp_Site, .shp_Date, .shp_Dept, .shp_Bldg, .shp_Model, .shp_SerialPFX,
                            .shp_BegSerial, .shp_EndSerial, .shp_SerialSFX, .shp_IDGroup, .shp_Form, .shp_BoxType, .shp_Qty, .shp_Box, .shp_BoxQty, .shp_Boxes, .shp_LabelSerial)
                    End With
                Next
            End Using
            frmMsgBox.Show("Order", "Order(s) added to shipping label table", frmMsgBox.MsgIcon.Information, frmMsgBox.MsgReply.Ok)
        Catch objEx As Exception
            ' A row that can't be boxed or saved stops the run, which is said; the form stays usable.
            frmMsgBox.Show("Order", objEx.Message, frmMsgBox.MsgIcon.Warning, frmMsgBox.MsgReply.Ok)
        End Try
        With dgvShip
            .Enabled = True
            .ClearSelection()
        End With
        btnCreate.Enabled = True
    End Sub
End Class
