Imports System.ComponentModel

Public Class frmMain
    Public Sub New()
        MyBase.New()
        'This call is required by the designer
        InitializeComponent()

        ' show version info
        frmSplash.ShowDialog(Me)
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.ProductName
        'set status bar
        If Not Me.staMain.SizingGrip Then Me.staMain.Padding = New Padding(0)
        Me.staMain_Info.Text = String.Empty
        Me.staMain_Version.Text = clsUtility.AppVersion()
        Me.staMain_User.Text = Environment.UserName.ToLower
        Me.staMain_Date.Text = String.Format("{0:yyyy.MM.dd HH:mm}", Date.Now)
        ' update date
        With New Timer()
            AddHandler .Tick, Sub(a, b) Me.staMain_Date.Text = String.Format("{0:yyyy.MM.dd HH:mm}", Date.Now)
            .Interval = 15000
            .Start()
        End With

    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.mnuMain.Dispose()
        Me.staMain.Dispose()
        Me.Dispose()
    End Sub

    Private Sub mnuFile_Exit_Click(sender As Object, e As EventArgs) Handles mnuFile_Exit.Click
        ' exit application
        Me.Close()
    End Sub

    Private Sub mnuHelp_Support_Click(sender As Object, e As EventArgs) Handles mnuHelp_Support.Click
        ' show support form
        Me.Hide()
        frmSupport.ShowDialog(Me)
        Me.Show()
    End Sub

    Private Sub mnuReports_NoModel_Click(sender As Object, e As EventArgs) Handles mnuReports_NoModel.Click
        ' create and show the report
        Dim report As New frmReport(frmReport.ReportName.NoModel)
        Me.Hide()
        With report
            .ShowDialog(Me)
            .Dispose()
        End With
        Me.Show()
    End Sub

    Private Sub btnOrderEditor_Click(sender As Object, e As EventArgs) Handles btnOrderEditor.Click
        ' display the order form
        Me.Hide()
        frmOrder.ShowDialog(Me)
        Me.Show()
    End Sub

    Private Sub btnImportQFiles_Click(sender As Object, e As EventArgs) Handles btnImportQFiles.Click
        ' disable the interface
        Me.Enabled = False
        Me.staMain_Info.Text = String.Empty
        Try
            ' using QFile importer, using orders table adapter, using table instance
            Using QFiles As New clsQFile(String.Format("{0}\QFiles\", Environment.CurrentDirectory))
                Using daOrders As New AppTableAdapters.tblOrdersTableAdapter()
                    Using tblOrders As New App.tblOrdersDataTable()
                        ' load table
                        daOrders.Fill(tblOrders)
                        ' loop through parsed QFiles
                        For Each rQFile As clsQFile.Order In QFiles.GEOrder
                            ' get order by OrderID (no duplicates)
                            Dim rOrder As DataRow = tblOrders.Select(String.Format("{0}={1}", tblOrders.OrderColumn.ColumnName, rQFile.OrderID)).FirstOrDefault()
                            ' if qfile order not in table
                            If rOrder Is Nothing Then
                                ' update information
                                Me.staMain_Info.Text = String.Format("Processing Order: {0}", rQFile.OrderID)
                                Application.DoEvents()
                                ' insert qfile record
                                With rQFile
                                    daOrders.Insert(.Site, .OrderID, .DueDate.ToShortDateString, .Department, .Model,
                                                    .Line1, .Line2, .Line3, .Line4, .MKTCode, .UPCode, .SerialPFX, String.Empty,
                                                    String.Empty, .Serial, .SerialSFX, .Qty, String.Empty, Nothing, String.Empty,
                                                    String.Empty, String.Empty, String.Empty)
                                End With
                            End If
                        Next
                    End Using
                End Using
            End Using
            ' update the info
            Me.staMain_Info.Text = "QFile Import Complete"
        Catch ex As Exception
            ' a failed read or insert is shown, and the form comes back
            MessageBox.Show(ex.Message, "QFile Import Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        ' re-enable the form
        Me.Enabled = True
    End Sub

    Private Sub btnFormScanner_Click(sender As Object, e As EventArgs) Handles btnFormScanner.Click
        ' display the scan form
        Me.Hide()
        frmScan.ShowDialog(Me)
        Me.Show()
    End Sub

    Private Sub btnShipLabels_Click(sender As Object, e As EventArgs) Handles btnShipLabels.Click
        ' display the shipping label form
        Me.Hide()
        frmShipLabel.ShowDialog(Me)
        Me.Show()
    End Sub

End Class
