''' <summary>
''' Tests the reading of Q files, fixed-column text orders that clsQFile reads from a folder. QLine,
''' WriteQFile and ModelLine build such files: a header line with site, order and due date between
''' filler lines, one line per model, and an END OF DATA line. The first two tests check parsing,
''' deletion of parsed files and the error for a bad date. The last runs the whole program so that
''' its import button writes the parsed orders into a fresh database.
''' </summary>
Public Class QFileTests

    ' A line of a Q file: each field written at its character offset.
    Private Shared Function QLine(ParamArray Fields As Object()) As String
        Dim strLine As String = String.Empty
        For i As Integer = 0 To Fields.Length - 1 Step 2
            ' Arguments come in offset and text pairs; PadRight fills spaces up to each offset but
            ' never shortens, so a field longer than the gap pushes the next one later. QLine(16,
            ' "0Y", 21, "070123") gives 16 spaces, 0Y, three spaces, 070123.
            strLine = strLine.PadRight(CInt(Fields(i))) & CStr(Fields(i + 1))
        Next
        Return strLine
    End Function

    ' Writes a Q file with the given header (site, order, due date) and model lines.
    Friend Shared Sub WriteQFile(Path As String, Site As String, Order As String, DueDate As String, ParamArray Models As String())
        Dim lstLines As New List(Of String) From {"GARBAGE 1", "GARBAGE 2", QLine(16, Site, 21, Order, 36, DueDate), "GARBAGE 3", "GARBAGE 4"}
        lstLines.AddRange(Models)
        lstLines.Add("END OF DATA")
        File.WriteAllLines(Path, lstLines)
    End Sub

    ' A model line: department, model, MKT code, UPC code, serial field and quantity.
    Friend Shared Function ModelLine(Dept As String, Model As String, MKTCode As String, UPCode As String, Serial As String, Qty As String) As String
        Return QLine(0, Dept, 3, Model, 16, MKTCode, 33, UPCode, 45, Serial, 63, Qty)
    End Function

    <Fact>
    Public Sub ParsesEachModelLineAndDeletesTheFile()
        Dim strFolder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim strFile As String = Path.Combine(strFolder, "order.q")
        WriteQFile(strFile, "0Y", "070123", "26/12/31",
                   ModelLine("A", "MODEL-ONE", "A1  B2  C3  D4", "123456789012", "AB001200C", "5"),
                   ModelLine("B", "MODEL-TWO", "X9", "", "000100", "250"),
                   ModelLine("C", "MODEL-THREE", "    B2  C3", "", "000100", "1"))

        Using QFiles As New clsQFile(strFolder)
            Assert.False(File.Exists(strFile))
            Assert.Equal(3, QFiles.GEOrder.Count)
            With QFiles.GEOrder(0)
                ' OrderID drops the leading zero of 070123, and 26/12/31 reads as year 26, month
                ' 12, day 31.
                Assert.Equal({"0Y", "70123", "2026-12-31", "A", "MODEL-ONE"}, {.Site, .OrderID.ToString(), .DueDate.ToString("yyyy-MM-dd"), .Department, .Model})
                ' The MKT code holds two-character slots every four characters; Line1 to Line4
                ' take them and MKTCode joins them.
                Assert.Equal({"A1", "B2", "C3", "D4", "A1B2C3D4", "123456789012"}, {.Line1, .Line2, .Line3, .Line4, .MKTCode, .UPCode})
                ' AB001200C splits into prefix AB, number 001200 and suffix C; with Qty 5 the
                ' stored serial is the last of the run, 1200 + 5 - 1 = 1204, kept six digits wide.
                Assert.Equal({"AB", "001204", "C", "5"}, {.SerialPFX, .Serial, .SerialSFX, .Qty.ToString()})
            End With
            With QFiles.GEOrder(1)
                Assert.Equal({"X9", "", "", "", "X9", ""}, {.Line1, .Line2, .Line3, .Line4, .MKTCode, .UPCode})
                ' No prefix or suffix here; 000100 with Qty 250 ends at 100 + 250 - 1 = 349.
                Assert.Equal({"", "000349", "", "250"}, {.SerialPFX, .Serial, .SerialSFX, .Qty.ToString()})
            End With
            With QFiles.GEOrder(2)
                ' A blank first slot keeps the later slots in their places.
                Assert.Equal({"", "B2", "C3", "", "B2C3"}, {.Line1, .Line2, .Line3, .Line4, .MKTCode})
            End With
        End Using
        Directory.Delete(strFolder, True)
    End Sub

    <Fact>
    Public Sub MalformedFileIsReportedAndLeftInPlace()
        Dim strFolder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim strFile As String = Path.Combine(strFolder, "bad.q")
        ' 31.12.26 is not in the yy/MM/dd form the first test uses, so this file is rejected.
        WriteQFile(strFile, "0Y", "070123", "31.12.26", ModelLine("A", "MODEL-ONE", "A1", "", "AB001200", "5"))
        Dim strMessage As String = Nothing
        WhenMessage(Sub(m) strMessage = m)

        Using QFiles As New clsQFile(strFolder)
            Assert.Empty(QFiles.GEOrder)
        End Using

        Assert.StartsWith("QFile Import Error", strMessage)
        Assert.True(File.Exists(strFile))
        Directory.Delete(strFolder, True)
    End Sub

    <Fact>
    Public Sub ImportQFilesAddsNewOrdersOnlyAndDeletesTheFiles()
        NewDatabase()
        Query("INSERT INTO tblOrders (Site, [Order], DueDate, Model) VALUES ('0Y', 70001, '12/20/2026', 'OLD')")
        Dim strFolder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "QFiles")).Parent.FullName
        ' Order 70001 is already stored, so this file's model NEW must not be added, yet the file
        ' is still deleted.
        WriteQFile(Path.Combine(strFolder, "QFiles", "a.q"), "0Y", "070001", "26/12/20", ModelLine("A", "NEW", "A1", "", "001001", "5"))
        WriteQFile(Path.Combine(strFolder, "QFiles", "b.q"), "1B", "070002", "26/12/18",
                   ModelLine("A", "MODEL-ONE", "A1  B2", "12345678901", "AB001200C", "5"), ModelLine("B", "MODEL-TWO", "X9", "", "000100", "250"))
        Dim strInfo As String = Nothing
        Environment.CurrentDirectory = strFolder
        WhenShown(Of frmMain)(Sub(f)
                                  f.btnImportQFiles.PerformClick()
                                  strInfo = f.staMain_Info.Text
                                  f.mnuFile_Exit.PerformClick()
                              End Sub)

        ' Runs the program as a whole; the registered steps click Import and read the status bar,
        ' and Exit ends Run.
        Call New My.MyApplication().Run(New String() {})

        Assert.Equal("QFile Import Complete", strInfo)
        Assert.Empty(Directory.GetFiles(Path.Combine(strFolder, "QFiles")))
        ' Rows come in insert order: the old 70001 untouched, then both lines of b.q with 26/12/18
        ' stored as 12/18/2026; empty fields leave double spaces, and Trim drops the trailing
        ' ones.
        Assert.Equal({"70001 0Y 12/20/2026 OLD", "70002 1B 12/18/2026 MODEL-ONE A1 B2 A1B2 12345678901 AB 001204 C 5", "70002 1B 12/18/2026 MODEL-TWO X9  X9   000349  250"},
                     Query("SELECT [Order], Site, DueDate, Model, Line1, Line2, MKTCode, UPCCode, SerialPFX, Serial, SerialSFX, Qty FROM tblOrders ORDER BY IDRecord").Rows.Cast(Of DataRow)().
                         Select(Function(r) String.Join(" ", r.ItemArray).Trim()).ToArray())
    End Sub

End Class
