''' <summary>
''' Drives the scan window with code sequences and checks the result label and the rows written to
''' tblScan. Each run types the codes in order, reads lblResult, then cancels the modal window. A
''' sequence starts with a mode code (*SCAN* or *REPRINT*), then the user, then a label code
''' (site*box*order*model*qty*first serial), then form serials. Only passing runs save a row.
''' </summary>
Public Class ScanTests

    ' Scans each code into the scan box, as the scanner types it and ends it with Enter.
    Private Shared Sub Scan(Form As frmScan, ParamArray Codes As String())
        For Each strCode As String In Codes
            Form.txtScan.Text = strCode
            PressKey(Form.txtScan, Keys.Return)
        Next
    End Sub

    ' A printed form's serial bar code: the fifth &-field, after two leading characters.
    Private Shared Function FormSerial(Serial As String) As String
        ' The three fields before the serial only pad it into position.
        Return $"F&1&2&3&SN{Serial}"
    End Function

    Private Shared Function RunScans(ParamArray Codes As String()) As String
        Dim strResult As String = Nothing
        WhenShown(Of frmScan)(Sub(f)
                                  Scan(f, Codes)
                                  strResult = f.lblResult.Text
                                  CloseWindow(f)
                              End Sub)
        ' This blocks until the callback at 52 has scanned, read the label and cancelled the
        ' window.
        Call New frmScan().ShowDialog()
        Return strResult
    End Function

    <Fact>
    Public Sub MatchingSerialsPassAndSaveOneScan()
        NewDatabase()
        ' The form serials span 001001 to 001005, which is 1005 - 1001 + 1 = 5 serials and matches
        ' the quantity 5 in the label code.
        Assert.Equal("PASSED", RunScans("*SCAN*", "jdoe", "0Y*3*70001*MODEL-ONE*5*001001", FormSerial("001001"), FormSerial("001005")))
        Dim tblScan As DataTable = Query("SELECT sca_Site, sca_OrderID, sca_Box, sca_BSSerial, sca_ESSerial, sca_User, sch_PQty, sch_RQty FROM tblScan")
        Assert.Equal(1, tblScan.Rows.Count)
        ' For a plain scan the reprint quantity is stored as 0, and the box as its number "3".
        Assert.Equal({"0Y", "70001", "3", "001001", "001005", "jdoe", "5", "0"}, tblScan.Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())
    End Sub

    <Fact>
    Public Sub WrongLastSerialOrUnsavableLabelFailsAndSavesNothing()
        NewDatabase()
        ' With 001004 as the end serial the span is 4 serials, not 5.
        Assert.Equal("FAILED", RunScans("*SCAN*", "jdoe", "0Y*3*70001*MODEL-ONE*5*001001", FormSerial("001001"), FormSerial("001004")))
        ' Box 300 does not fit tblScan's box column.
        Assert.Equal("FAILED", RunScans("*SCAN*", "jdoe", "0Y*300*70001*MODEL-ONE*5*001001", FormSerial("001001"), FormSerial("001005")))
        Assert.Equal(0, Query("SELECT * FROM tblScan").Rows.Count)
    End Sub

    <Fact>
    Public Sub ReprintSavesReprintSerialsAndQuantity()
        NewDatabase()
        ' AB1000 to AB1009 covers the quantity 10. The middle pair AB1002 to AB1004 is the reprint
        ' range, which gives a reprint quantity of 3.
        Assert.Equal("PASSED", RunScans("*REPRINT*", "jdoe", "1B*1*70002*MODEL-TWO*10*AB1000", FormSerial("AB1000"),
                                        FormSerial("AB1002"), FormSerial("AB1004"), FormSerial("AB1009")))
        Dim tblScan As DataTable = Query("SELECT sca_ESSerial, sch_BRSerial, sch_ERSerial, sch_PQty, sch_RQty FROM tblScan")
        Assert.Equal({"AB1009", "AB1002", "AB1004", "10", "3"}, tblScan.Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())
        ' Serial ranges are compared as numbers, across a power of ten too.
        Assert.Equal("PASSED", RunScans("*REPRINT*", "jdoe", "1B*1*70002*MODEL-TWO*20*AB990", FormSerial("AB990"),
                                        FormSerial("AB995"), FormSerial("AB1002"), FormSerial("AB1009")))
    End Sub

    <Fact>
    Public Sub ResetClearsTheScanInProgress()
        NewDatabase()
        ' *RESET* drops the order already scanned, so the later form serials reach no result and
        ' nothing is saved.
        Assert.Equal(String.Empty, RunScans("*SCAN*", "jdoe", "0Y*3*70001*MODEL-ONE*5*001001", "*RESET*", FormSerial("001001"), FormSerial("001005")))
        Assert.Equal(0, Query("SELECT * FROM tblScan").Rows.Count)
    End Sub

End Class
