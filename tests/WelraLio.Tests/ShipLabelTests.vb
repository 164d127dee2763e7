''' <summary>
''' Tests creating shipping labels: orders are entered by number, grid rows are selected, and Create
''' is clicked. The message box is answered from a nested callback. Labels split each order site's
''' quantity into boxes. The counts come from the model's box quantity plus a site-dependent margin.
''' The serial ranges end at the order's serial. Label serials come from the tblShipSerial counter
''' for the year.
''' </summary>
Public Class ShipLabelTests

    ' Two orders of known models, the second above 32767 like every order the program numbers.
    Private Shared Sub AddOrders()
        ' Both models box 100 per box. The site margin turns this into 101 for 0Y and 105 for 1B.
        Query("INSERT INTO tblModels (Model, IDGroup, Bldg, BXTyp1, BXQty1, FormName) VALUES ('M1', 'G1', 'B1', 'BX', 100, 'FORM-1'), ('M2', 'G2', 'B2', 'BX', 100, 'FORM-2')")
        Query("INSERT INTO tblOrders (Site, [Order], DueDate, Dept, Model, SerialPFX, Serial, SerialSFX, Qty) VALUES " &
              "('0Y', 70001, '12/20/2026', 'A', 'M1', 'AB', '001230', 'C', 230), ('1B', 70001, '12/20/2026', 'B', 'M2', '', '000210', '', 210), " &
              "('0Y', 70002, '12/21/2026', 'A', 'M1', '', '000100', '', 100)")
        ' The OLD label of 70001 should be replaced; the KEEP label of 70002 must survive creating
        ' 70001's labels.
        Query("INSERT INTO tblShipLabel (shp_Order, shp_Site) VALUES (70001, 'OLD'), (70002, 'KEEP')")
    End Sub

    ' Enters the order number, selects the listed rows given and creates their labels.
    Private Shared Function CreateLabels(Order As String, ParamArray Rows As Integer()) As String
        Dim strMessage As String = Nothing
        WhenShown(Of frmShipLabel)(Sub(f)
                                       f.txtOrder.Text = Order
                                       PressKey(f.txtOrder, Keys.Enter)
                                       For Each intRow As Integer In Rows
                                           f.dgvShip.Rows(intRow).Selected = True
                                       Next
                                       ' Registered before the click because the message box is
                                       ' modal and would block PerformClick until answered.
                                       WhenShown(Of frmMsgBox)(Sub(m)
                                                                   strMessage = m.txtMessage.Text
                                                                   m.btnTrue.PerformClick()
                                                               End Sub)
                                       f.btnCreate.PerformClick()
                                       CloseWindow(f)
                                   End Sub)
        Call New frmShipLabel().ShowDialog()
        Return strMessage
    End Function

    <Fact>
    Public Sub CreatesOneLabelPerBoxWithItsSerialRange()
        NewDatabase()
        AddOrders()
        Dim intYear As Integer = Date.Now.Year
        ' Puts the counter at 9000041 for the current year, so the new labels continue from
        ' 9000042.
        Query($"UPDATE tblShipSerial SET shp_LabelSerial = 9000041, shp_LabelYear = {intYear}")

        ' Rows 0 and 1 are the two sites of order 70001.
        Assert.Equal("Order(s) added to shipping label table", CreateLabels("70001", 0, 1))

        Dim tblLabels As DataTable = Query("SELECT shp_Order, shp_Site, shp_BegSerial, shp_EndSerial, shp_Box, shp_BoxQty, shp_Boxes, shp_Form FROM tblShipLabel WHERE shp_Order = 70001 ORDER BY shp_Site, shp_Box")
        ' Site 0Y fills boxes of 100 + 1 %; other sites 100 + 5 %. The old labels of 70001 are gone.
        Assert.Equal({"70001 0Y 001001 001101 1 101 3 FORM-1", "70001 0Y 001102 001202 2 101 3 FORM-1", "70001 0Y 001203 001230 3 28 3 FORM-1",
                      "70001 1B 000001 000105 1 105 2 FORM-2", "70001 1B 000106 000210 2 105 2 FORM-2"},
                     tblLabels.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray)).ToArray())
        ' One label serial per box, following on from the last one used this year.
        Assert.Equal({"9000042", "9000043", "9000044", "9000045", "9000046"},
                     Query("SELECT shp_LBLSerial FROM tblShipLabel WHERE shp_Order = 70001 ORDER BY shp_LBLSerial").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
        ' Only labels of the order created are removed.
        Assert.Equal(1, Query("SELECT * FROM tblShipLabel WHERE shp_Order = 70002").Rows.Count)
        ' The counter is left at the last label serial handed out.
        Assert.Equal($"9000046 {intYear}", String.Join(" ", Query("SELECT * FROM tblShipSerial").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub LabelSerialsRollOverInANewYear()
        NewDatabase()
        AddOrders()
        ' With the counter left as NewDatabase sets it, numbering starts over at 9000000.
        CreateLabels("70002", 0)
        Assert.Equal("9000000", CStr(Query("SELECT shp_LBLSerial FROM tblShipLabel WHERE shp_Order = 70002 AND shp_Site = '0Y'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ModelWithABoxQuantityOfZeroIsRefused()
        NewDatabase()
        AddOrders()
        Query("UPDATE tblModels SET BXQty1 = 0 WHERE Model = 'M1'")
        Assert.Equal("Model M1 has a box quantity of 0", CreateLabels("70002", 0))
        Assert.Equal(0, Query("SELECT * FROM tblShipLabel WHERE shp_Order = 70002").Rows.Count)
    End Sub

    <Fact>
    Public Sub CreateWithNothingSelectedSaysSo()
        NewDatabase()
        AddOrders()
        ' No row indexes are given, so no grid row is selected.
        Assert.Equal("Nothing Selected", CreateLabels("70001"))
        Assert.Equal(0, Query("SELECT * FROM tblShipLabel WHERE shp_Order = 70001").Rows.Count)
    End Sub

End Class
