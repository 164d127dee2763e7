''' <summary>
''' Runs a keyboard-entered scan sequence that checks a printed form run against its shipping label
''' and records it. Each Enter in txtScan goes to txtScan_KeyDown, which starts print or reprint
''' mode on a command code and then hands the scan to ScanPrint or ScanReprint, chosen by the shared
''' m_intStep counter. Each step stores the previous scan and prompts for the next. ShippingLabel,
''' GetSerial, CalcSerial and CalcQty fill the text boxes and write "*ERROR*" on bad input, which
''' the TextChanged handler turns into an immediate failure. The last step compares the serials and
''' calls Passed, which shows the result, saves a passing run through SaveScan and sets mode and
''' step back to -1.
''' </summary>
Public Class frmScan

    Private Enum enuScanMode
        Print = 0
        Reprint = 1
    End Enum

    ''' <summary>
    ''' Steps of a print run, in scan order; each step's handler stores the scan just taken and
    ''' prompts for the field its member names, so Shipping stores the username and asks for the
    ''' shipping label.
    ''' </summary>
    Private Enum enuPrint
        Username = 0
        Shipping = 1
        BPSerial = 2
        EPSerial = 3
        Verify = 4
    End Enum

    ''' <summary>
    ''' Steps of a reprint run; as in enuPrint, each member prompts for the scan it names, with the
    ''' first and last reprint serials taken between the beginning and ending form serials.
    ''' </summary>
    Private Enum enuReprint
        Username = 0
        Shipping = 1
        BPSerial = 2
        BRSerial = 3
        ERSerial = 4
        EPSerial = 5
        Verify = 6
    End Enum

    ''' <summary>
    ''' Positions of the fields in a shipping label split on "*": a label
    ''' "S1*3*12345*M100*50*AB1000" gives site S1, box 3, order 12345, model M100, quantity 50 and
    ''' beginning serial AB1000.
    ''' </summary>
    Private Enum enuLabel
        Site = 0
        Box = 1
        Order = 2
        Model = 3
        Qty = 4
        BSerial = 5
    End Enum

    ' Integer to control mode
    Private m_intMode As Integer

    ' Integer to control where in the scanning process we are
    Private m_intStep As Integer

    Private Sub frmScan_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not staMain.SizingGrip Then
            staMain.Padding = New Padding(0)
        End If

        staMain_Info.Text = String.Empty
        staMain_Version.Text = clsUtility.AppVersion()
        staMain_User.Text = System.Environment.UserName().ToLower()
        staMain_Date.Text = String.Format("{0:yyyy.MM.dd HH:mm}", Date.Now)


        ' The clock shows minutes only, so a 15-second tick keeps it at most 15 seconds behind.
        Dim tmr As New Timer()
        AddHandler tmr.Tick, Sub() staMain_Date.Text = String.Format("{0:yyyy.MM.dd HH:mm}", Date.Now)
        AddHandler Disposed, Sub() tmr.Dispose() ' The clock stops with the form.
        With tmr
            .Interval = 15000
            .Start()
        End With

        ' Mono's layout grows the print group over the result group, so the result stays in front.
        grpResult.BringToFront()

        ' ClearForm leaves mode and step at -1, so scans are ignored until a mode code is scanned.
        ClearForm()

    End Sub

    Private Sub frmScan_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing the form raises Disposed, whose handler from the load stops the clock timer.
        staMain.Dispose()
        MyBase.Dispose()
    End Sub

    Private Sub ClearForm()
        ' Only text boxes placed directly in the two layout panels are cleared; clearing raises
        ' TextChanged with empty text, which is not treated as an error.
        For Each ctlControl As Control In tlpShip.Controls
            If TypeOf ctlControl Is TextBox Then
                CType(ctlControl, TextBox).Clear()
            End If
        Next

        For Each ctlControl As Control In tlpPrint.Controls
            If TypeOf ctlControl Is TextBox Then
                CType(ctlControl, TextBox).Clear()
            End If
        Next

        With lblResult
            .BackColor = Color.DarkGray
            .Text = String.Empty
        End With

        With staMain_Info
            .BackColor = Color.DarkGray
            .Text = String.Empty
        End With

        ' -1 in both means no run is in progress; while mode is -1, txtScan_KeyDown discards any
        ' scan that is not a mode code.
        m_intMode = -1
        m_intStep = -1

        txtScan.Clear()

        staMain_User.Text = String.Empty
        lblMessage.Text = "SELECT SCAN MODE"

    End Sub

    Private Sub ShippingLabel()
        Try
            ' Fewer than six fields throws IndexOutOfRange and lands in the Catch; extra fields
            ' after BSerial are ignored.
            Dim strLabel() As String = txtScan.Text.Split("*")

            txtSite.Text = strLabel(enuLabel.Site)
            txtOrder.Text = strLabel(enuLabel.Order)
            txtBox.Text = strLabel(enuLabel.Box)
            txtModel.Text = strLabel(enuLabel.Model)
            txtBSSerial.Text = strLabel(enuLabel.BSerial)
            ' The quantity text is converted to Integer at this call, so non-numeric text throws
            ' here and fails the run through the Catch, even though the earlier boxes were already
            ' filled.
            txtESSerial.Text = CalcSerial(strLabel(enuLabel.BSerial), strLabel(enuLabel.Qty))
            txtSQty.Text = strLabel(enuLabel.Qty)

        Catch
            ' Writing "*ERROR*" into txtSite fires txtSite_TextChanged, which fails the run; the
            ' caller then sees mode -1 and skips its next prompt.
            txtSite.Text = "*ERROR*"
        End Try

    End Sub

    Private Sub ScanPrint(ScanStep As Integer)
        ' Each case stores the scan taken in answer to the previous prompt, then prompts for the
        ' next; the mode -1 checks stop the prompt when a store above has already failed the run
        ' through Passed.
        Select Case ScanStep
            Case enuPrint.Username
                If m_intMode = -1 Then Exit Sub
                lblMessage.Text = "SCAN USERNAME"
            Case enuPrint.Shipping
                ' A username longer than 15 characters fails the run; the name is still shown in
                ' the status bar, and the mode check below ends the step.
                If txtScan.TextLength > 15 Then Passed(False)
                staMain_User.Text = txtScan.Text
                If m_intMode = -1 Then Exit Sub
                lblMessage.Text = "SCAN SHIPPING LABEL"
            Case enuPrint.BPSerial
                Call ShippingLabel()
                If m_intMode = -1 Then Exit Sub
                lblMessage.Text = "SCAN BEGINNING FORM SERIAL"
            Case enuPrint.EPSerial
                txtBPSerial.Text = GetSerial(txtScan.Text)
                If m_intMode = -1 Then Exit Sub
                lblMessage.Text = "SCAN ENDING FORM SERIAL"
            Case enuPrint.Verify
                txtEPSerial.Text = GetSerial(txtScan.Text)
                txtPQty.Text = CalcQty(txtBPSerial.Text, txtEPSerial.Text)
                lblMessage.Text = String.Empty
                ' The verify step has no mode check, so the comparison result always reaches
                ' Passed and sets the final display.
                Call Passed(VerifyPrint(txtBSSerial.Text, txtESSerial.Text, txtBPSerial.Text, txtEPSerial.Text))
        End Select
    End Sub
    ''' <summary>
    ''' Same scheme as ScanPrint with two more steps: the first and last reprint serials come
    ''' between the beginning and ending form serials, and a reprint quantity is also computed.
    ''' </summary>
    Private Sub ScanReprint(ScanStep As Integer)
        Select Case ScanStep
            Case enuReprint.Username
                If m_intMode = -1 Then Exit Sub
                lblMessage.Text = "SCAN USERNAME"
            Case enuReprint.Shipping
                If txtScan.TextLength > 15 Then Passed(False)
                staMain_User.Text = txtScan.Text
                If m_intMode = -1 Then Exit Sub
                lblMessage.Text = "SCAN SHIPPING LABEL"
            Case enuReprint.BPSerial
                Call ShippingLabel()
                If m_intMode = -1 Then Exit Sub
                lblMessage.Text = "SCAN BEGINNING FORM SERIAL"
            Case enuReprint.BRSerial
                txtBPSerial.Text = GetSerial(txtScan.Text)
                If m_intMode = -1 Then Exit Sub
                lblMessage.Text = "SCAN FIRST REPRINT SERIAL"
            Case enuReprint.ERSerial
                txtBRSerial.Text = GetSerial(txtScan.Text)
                If m_intMode = -1 Then Exit Sub
                lblMessage.Text = "SCAN LAST REPRINT SERIAL"
            Case enuReprint.EPSerial
                txtERSerial.Text = GetSerial(txtScan.Text)
                If m_intMode = -1 Then Exit Sub
                lblMessage.Text = "SCAN ENDING FORM SERIAL"
            Case enuReprint.Verify
                txtEPSerial.Text = GetSerial(txtScan.Text)
                txtPQty.Text = CalcQty(txtBPSerial.Text, txtEPSerial.Text)
                txtRQty.Text = CalcQty(txtBRSerial.Text, txtERSerial.Text)
                Call Passed(VerifyReprint(txtBSSerial.Text, txtESSerial.Text, txtBPSerial.Text, txtEPSerial.Text, txtBRSerial.Text, txtERSerial.Text))
        End Select
    End Sub

    ''' <summary>
    ''' Ends the run either way: a pass writes the record through SaveScan, which may itself call
    ''' Passed(False) and turn the label to FAILED. The entered values stay on screen until
    ''' ClearForm.
    ''' </summary>
    Private Sub Passed(Passed As Boolean)
        Select Case Passed
            Case True
                With lblResult
                    .BackColor = Color.DarkGreen
                    .Text = "PASSED"
                End With
                Call SaveScan()
            Case False
                With lblResult
                    .BackColor = Color.DarkRed
                    .Text = "FAILED"
                End With
        End Select

        With staMain_Info
            .BackColor = Color.DarkGray
            .Text = String.Empty
        End With

        ' txtScan_KeyDown still adds one to the step after its handler returns, so the step ends
        ' at 0 with mode -1; the next mode code resets it through ClearForm.
        m_intMode = -1
        m_intStep = -1

        txtScan.Clear()

        lblMessage.Text = "SELECT SCAN MODE"


    End Sub

    ''' <summary>
    ''' Shared by the fields that receive parsed serials and the site; any of them set to the
    ''' "*ERROR*" marker fails the run at once.
    ''' </summary>
    Private Sub txtSite_TextChanged(sender As Object, e As EventArgs) Handles txtSite.TextChanged, txtBPSerial.TextChanged, txtEPSerial.TextChanged, txtBRSerial.TextChanged, txtERSerial.TextChanged
        If CType(sender, TextBox).Text = "*ERROR*" Then
            Call Passed(False)
        End If
    End Sub


    Private Sub txtScan_KeyDown(sender As Object, e As KeyEventArgs) Handles txtScan.KeyDown
        ' Only the Enter key completes a scan; other keys just type into the box.
        If Not e.KeyCode = Keys.Return Then Exit Sub

        ' A mode code clears the form and moves the step from -1 to 0, so the same scan then runs
        ' step 0, which only prompts for the username.
        Select Case txtScan.Text
            Case "*SCAN*"
                Call ClearForm()
                m_intMode = enuScanMode.Print
                m_intStep += 1
                With staMain_Info
                    .BackColor = Color.DarkGreen
                    .Text = "PRINT MODE"
                End With
            Case "*REPRINT*"
                Call ClearForm()
                m_intMode = enuScanMode.Reprint
                m_intStep += 1
                With staMain_Info
                    .BackColor = Color.Goldenrod
                    .Text = "REPRINT MODE"
                End With
            Case "*RESET*"
                Call ClearForm()
        End Select

        If m_intMode = -1 Then
            txtScan.Clear()
            Exit Sub
        End If

        If m_intMode = enuScanMode.Print Then
            ScanPrint(m_intStep)
        End If

        If m_intMode = enuScanMode.Reprint Then
            ScanReprint(m_intStep)
        End If

        m_intStep += 1
        txtScan.Text = String.Empty


    End Sub

    Private Sub SaveScan()
        Using da As New AppTableAdapters.tblScanTableAdapter
            ' CInt, CByte and CShort throw on text that is not a number or is out of range, such
            ' as a box above 255; such a run is not saved and fails, as an *ERROR* does. An empty
            ' reprint quantity, as in print mode, is stored as 0.
            Try
                da.Insert(txtSite.Text, CInt(txtOrder.Text), CByte(txtBox.Text), txtModel.Text, txtBSSerial.Text, txtESSerial.Text, CShort(txtSQty.Text), Date.Now, staMain_User.Text,
                          txtBPSerial.Text, txtEPSerial.Text, CShort(txtPQty.Text), txtBRSerial.Text, txtERSerial.Text, If(String.IsNullOrEmpty(txtRQty.Text.Trim) = True, 0, CShort(txtRQty.Text)))
            Catch
                Call Passed(False)
            End Try
        End Using
    End Sub


    Private Function CalcSerial(Serial As String, Quantity As Integer) As String
        Try
            Dim intSerial As Integer = clsUtility.ExtractNumerics(Serial)
            Dim intSerial_End = intSerial + Quantity - 1
            ' Every run of digits in Serial is replaced by the end number, zero-padded to the
            ' run's length. If ExtractNumerics gives 1000 for "AB1000" and Quantity is 50, the
            ' result is "AB1049"; "001001" with 5 gives "001005".
            CalcSerial = System.Text.RegularExpressions.Regex.Replace(Serial, "[0-9]{1,}", Function(m) intSerial_End.ToString.PadLeft(m.Length, "0"c))
        Catch ex As Exception
            CalcSerial = "*ERROR*"
        End Try
    End Function

    ''' <summary>
    ''' Counts both ends: if ExtractNumerics gives 1000 and 1049, the result is "50". An ending
    ''' serial below the beginning gives zero or a negative count rather than an error.
    ''' </summary>
    Private Function CalcQty(BSerial As String, ESerial As String) As String
        Try
            Dim intBegSerial As Integer = clsUtility.ExtractNumerics(BSerial)
            Dim intEndSerial As Integer = clsUtility.ExtractNumerics(ESerial)
            CalcQty = CType(intEndSerial - intBegSerial + 1, String)
        Catch ex As Exception
            CalcQty = "*ERROR*"
        End Try
    End Function

    ''' <summary>
    ''' Takes the fifth "&amp;"-separated field and drops its first two characters, so
    ''' "a&amp;b&amp;c&amp;d&amp;SN12345" gives "12345"; fewer than five fields, or a fifth field
    ''' shorter than two characters, gives "*ERROR*".
    ''' </summary>
    Private Function GetSerial(Scan As String) As String
        Try
            Dim strScan As String() = Scan.Split("&")
            GetSerial = strScan(4).Substring(2)
        Catch
            GetSerial = "*ERROR*"
        End Try

    End Function

    Private Function VerifyPrint(BSSerial As String, ESSerial As String, BPSerial As String, EPSerial As String) As Boolean
        ' And evaluates both comparisons; the run passes only when the printed range starts and
        ' ends at the serials given by the shipping label.
        VerifyPrint = (BSSerial = BPSerial And ESSerial = EPSerial)
    End Function
    Private Function VerifyReprint(BSSerial As String, ESSerial As String, BPSerial As String, EPSerial As String, BRSerial As String, ERSerial As String) As Boolean
        ' The range checks compare the serials' digits as numbers, so "AB999" comes before "AB1000".
        Dim SerialNumber = Function(Serial As String) Val(clsUtility.ExtractNumerics(Serial))
        ' Besides the print check, the reprint range must lie within the printed range and run
        ' forward: with print serials 1000 to 1049, reprints 1010 to 1020 pass, while 1030 to 1020
        ' fail.
        VerifyReprint = (BSSerial = BPSerial And ESSerial = EPSerial And SerialNumber(BPSerial) <= SerialNumber(BRSerial) And SerialNumber(EPSerial) >= SerialNumber(ERSerial) And SerialNumber(BRSerial) <= SerialNumber(ERSerial))
    End Function


End Class
