Option Explicit On
Option Strict On
Option Infer Off

Imports System.Globalization
Imports System.IO

''' <summary>
''' Reads every *.q file in one folder into GEOrder when constructed and deletes each file once it
''' has been read.
''' </summary>
Public Class clsQFile
    Implements IDisposable

#Region "Private Declarations"

    'Numeric locations within each line of a Q file
    Private Enum enuOrders
        ''' <summary>
        ''' Zero-based character offsets into the third line of a Q file, which is the header line.
        ''' </summary>
        Site = 16
        OrderID = 21
        DueDate = 36
    End Enum

    ''' <summary>
    ''' Zero-based character offsets into each model line after the header. The field lengths are
    ''' given where each field is read.
    ''' </summary>
    Private Enum enuModel
        Department = 0
        Model = 3
        MKTCode = 16
        UPCode = 33
        BSerial = 45
        ESequence = 55
        Qty = 63
    End Enum

    Private m_bolDisposed As Boolean
    Private ReadOnly m_lstQFiles As List(Of String)

#End Region

#Region "Public Declarations"

    'Structure to hold Q File order information
    Class Order
        Friend Property OrderID As Integer
        Friend Property Site As String
        Friend Property DueDate As Date
        Friend Property Department As String
        Friend Property Model As String
        Friend Property Line1 As String
        Friend Property Line2 As String
        Friend Property Line3 As String
        Friend Property Line4 As String
        Friend Property MKTCode As String
        Friend Property UPCode As String
        Friend Property SerialPFX As String
        Friend Property Serial As String
        Friend Property SerialSFX As String
        Friend Property Qty As Short
    End Class

    'List to hold orders from Q file
    Public GEOrder As New List(Of Order)

#End Region

#Region "Methods"

    'Constructors
    Public Sub New(ByVal QFilePath As String)

        Try
            ' Only the top folder is searched, so files in subfolders are left alone.
            m_lstQFiles = Directory.EnumerateFiles(QFilePath, "*.q", SearchOption.TopDirectoryOnly).ToList
            If m_lstQFiles.Count <> 0 Then LoadQFiles(m_lstQFiles)
        Catch ex As Exception
            ' Any failure is shown and swallowed. GEOrder keeps the orders of the files read before
            ' it; the file being read when it happened adds none and is not deleted.
            MessageBox.Show(ex.Message, "QFile Import Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    'Organizes Q File information into the GEOrder list
    Private Sub LoadQFiles(ByVal QFiles As List(Of String))

        'For each Q file retrieved
        For Each strFile As String In QFiles
            ' A file's orders join GEOrder only once the whole file has been read.
            Dim lstFileOrders As New List(Of Order)
            ' The reader must be closed before File.Delete below can remove the file.
            Using strmReader As New StreamReader(strFile)
                'Read Q File header info
                strmReader.ReadLine() 'Garbage line 1
                strmReader.ReadLine() 'Garbage line 2
                ' The third line holds site, order ID and due date. The first two lines and the
                ' two after it are skipped unread.
                Dim strQFileInfo As String = strmReader.ReadLine()
                Dim strSite As String = strQFileInfo.Substring(enuOrders.Site, 2).Trim
                Dim intOrderID As Integer = CInt(strQFileInfo.Substring(enuOrders.OrderID, 6).Trim)
                ' The date must be eight characters in yy/MM/dd form; ParseExact throws on any
                ' other layout.
                Dim varDueDate As Date = DateTime.ParseExact(strQFileInfo.Substring(enuOrders.DueDate, 8), "yy/MM/dd", CultureInfo.InvariantCulture)

                strmReader.ReadLine() 'Garbage line 3
                strmReader.ReadLine() 'Garbage line 4

                'Organize order data for each model in the Q file
                While strmReader.EndOfStream = False
                    Dim objOrder As New Order
                    ' Lines before the END OF DATA marker are model lines. A file without the
                    ' marker is read to its end.
                    Dim strModel As String = strmReader.ReadLine

                    'If the end of data has been reached then stop reading.
                    If strModel.Contains("END OF DATA") Then
                        Exit While
                    Else
                        With objOrder
                            .OrderID = intOrderID
                            .Site = strSite
                            .DueDate = varDueDate
                            .Department = strModel.Substring(enuModel.Department, 2).Trim
                            .Model = strModel.Substring(enuModel.Model, 13).Trim
                            ' Padding to 16 keeps the four 4-character slices below in range when
                            ' the code is short or blank, and only trailing blanks are trimmed, so
                            ' each slot keeps its place. For example, "A1  B2" gives Line1 "A1",
                            ' Line2 "B2", empty Line3 and Line4, then MKTCode "A1B2".
                            .MKTCode = strModel.Substring(enuModel.MKTCode, 16).TrimEnd.PadRight(16)
                            .Line1 = .MKTCode.Substring(0, 4).Trim
                            .Line2 = .MKTCode.Substring(4, 4).Trim
                            .Line3 = .MKTCode.Substring(8, 4).Trim
                            .Line4 = .MKTCode.Substring(12, 4).Trim
                            .MKTCode = .MKTCode.Replace(" ", String.Empty).Trim
                            .UPCode = strModel.Substring(enuModel.UPCode, 12).Trim
                            ' The same 10-character serial field feeds the prefix, the ending
                            ' serial and the suffix.
                            .SerialPFX = GetSerialPFX(strModel.Substring(enuModel.BSerial, 10).Trim)
                            ' The quantity runs from its offset to the end of the line. CShort
                            ' throws on blank or non-numeric text and on values over 32767.
                            .Serial = GetSerial(strModel.Substring(enuModel.BSerial, 10).Trim, CShort(strModel.Substring(enuModel.Qty).Trim))
                            .SerialSFX = GetSerialSFX(strModel.Substring(enuModel.BSerial, 10).Trim)
                            .Qty = CShort(strModel.Substring(enuModel.Qty).Trim)
                        End With

                        'Add the new order to the list.
                        lstFileOrders.Add(objOrder)
                    End If
                End While
            End Using
            GEOrder.AddRange(lstFileOrders)

            'Delete the file once processing is complete.
            File.Delete(strFile)
        Next

    End Sub

    'Returns a two character alphanumeric serial prefix
    Private Function GetSerialPFX(ByVal Serial As String) As String

        ' The serial needs at least two characters. "AB1234" gives "AB", and "123456" gives an
        ' empty prefix.
        Dim chrSerial1 As Char = CChar(Serial.Substring(0, 1))
        Dim chrSerial2 As Char = CChar(Serial.Substring(1, 1))

        If Char.IsLetter(chrSerial1) = True Or Char.IsLetter(chrSerial2) = True Then
            Return CStr(chrSerial1) & CStr(chrSerial2)
        Else
            Return String.Empty
        End If

    End Function

    'Returns the last serial number of the quantity padded to six digits
    Private Function GetSerial(ByVal Serial As String, ByVal Qty As Short) As String

        ' Digits are taken from the whole field, so letters in the prefix and suffix drop out.
        ' "AB001200C" with Qty 5 gives 1200 + 5 - 1 = 1204, returned as "001204".
        Dim intSerial As Integer = CInt(clsUtility.ExtractNumerics(Serial))

        ' PadLeft never shortens, so a result of more than six digits comes back unpadded.
        Return (intSerial + Qty - 1).ToString.PadLeft(6, "0"c)

    End Function

    'Returns a character serial suffix
    Private Function GetSerialSFX(ByVal Serial As String) As String

        ' An empty serial throws here, because the index becomes -1.
        Dim chrSerialSFX As Char = CChar(Serial.Substring(Serial.Length - 1, 1))

        If Char.IsLetter(chrSerialSFX) Then
            Return CStr(chrSerialSFX)
        Else
            Return String.Empty
        End If

    End Function

    'Dispose pattern
    Protected Overridable Sub Dispose(ByVal Disposing As Boolean)
        ' Only the two lists are cleared, and calls after the first do nothing.
        If Not m_bolDisposed Then
            If Disposing Then
                GEOrder.Clear()
                m_lstQFiles?.Clear()
            End If
            m_bolDisposed = True
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region

End Class
