<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScan
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScan))
        Me.grpShip = New System.Windows.Forms.GroupBox()
        Me.tlpShip = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSite = New System.Windows.Forms.Label()
        Me.txtSite = New System.Windows.Forms.TextBox()
        Me.lblOrder = New System.Windows.Forms.Label()
        Me.txtOrder = New System.Windows.Forms.TextBox()
        Me.lblBox = New System.Windows.Forms.Label()
        Me.txtBox = New System.Windows.Forms.TextBox()
        Me.lblModel = New System.Windows.Forms.Label()
        Me.txtModel = New System.Windows.Forms.TextBox()
        Me.lblBSSerial = New System.Windows.Forms.Label()
        Me.txtBSSerial = New System.Windows.Forms.TextBox()
        Me.lblESSerial = New System.Windows.Forms.Label()
        Me.txtESSerial = New System.Windows.Forms.TextBox()
        Me.lblSQty = New System.Windows.Forms.Label()
        Me.txtSQty = New System.Windows.Forms.TextBox()
        Me.grpScan = New System.Windows.Forms.GroupBox()
        Me.txtScan = New System.Windows.Forms.TextBox()
        Me.grpPrint = New System.Windows.Forms.GroupBox()
        Me.tlpPrint = New System.Windows.Forms.TableLayoutPanel()
        Me.lblBPSerial = New System.Windows.Forms.Label()
        Me.txtBPSerial = New System.Windows.Forms.TextBox()
        Me.lblEPSerial = New System.Windows.Forms.Label()
        Me.txtEPSerial = New System.Windows.Forms.TextBox()
        Me.lblPQty = New System.Windows.Forms.Label()
        Me.txtPQty = New System.Windows.Forms.TextBox()
        Me.lblBRSerial = New System.Windows.Forms.Label()
        Me.txtBRSerial = New System.Windows.Forms.TextBox()
        Me.lblERSerial = New System.Windows.Forms.Label()
        Me.txtERSerial = New System.Windows.Forms.TextBox()
        Me.lblRQty = New System.Windows.Forms.Label()
        Me.txtRQty = New System.Windows.Forms.TextBox()
        Me.grpResult = New System.Windows.Forms.GroupBox()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.grpMessage = New System.Windows.Forms.GroupBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.staMain = New System.Windows.Forms.StatusStrip()
        Me.staMain_Info = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staMain_Version = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staMain_User = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staMain_Date = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grpShip.SuspendLayout()
        Me.tlpShip.SuspendLayout()
        Me.grpScan.SuspendLayout()
        Me.grpPrint.SuspendLayout()
        Me.tlpPrint.SuspendLayout()
        Me.grpResult.SuspendLayout()
        Me.grpMessage.SuspendLayout()
        Me.staMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpShip
        '
        Me.grpShip.AutoSize = True
        Me.grpShip.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grpShip.Controls.Add(Me.tlpShip)
        Me.grpShip.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.grpShip.ForeColor = System.Drawing.Color.DarkBlue
        Me.grpShip.Location = New System.Drawing.Point(12, 87)
        Me.grpShip.Name = "grpShip"
        Me.grpShip.Size = New System.Drawing.Size(322, 297)
        Me.grpShip.TabIndex = 2
        Me.grpShip.TabStop = False
        Me.grpShip.Text = "SHIPPING LABEL INFO"
        '
        'tlpShip
        '
        Me.tlpShip.AutoSize = True
        Me.tlpShip.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpShip.ColumnCount = 2
        Me.tlpShip.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpShip.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpShip.Controls.Add(Me.lblSite, 0, 0)
        Me.tlpShip.Controls.Add(Me.txtSite, 1, 0)
        Me.tlpShip.Controls.Add(Me.lblOrder, 0, 1)
        Me.tlpShip.Controls.Add(Me.txtOrder, 1, 1)
        Me.tlpShip.Controls.Add(Me.lblBox, 0, 2)
        Me.tlpShip.Controls.Add(Me.txtBox, 1, 2)
        Me.tlpShip.Controls.Add(Me.lblModel, 0, 3)
        Me.tlpShip.Controls.Add(Me.txtModel, 1, 3)
        Me.tlpShip.Controls.Add(Me.lblBSSerial, 0, 4)
        Me.tlpShip.Controls.Add(Me.txtBSSerial, 1, 4)
        Me.tlpShip.Controls.Add(Me.lblESSerial, 0, 5)
        Me.tlpShip.Controls.Add(Me.txtESSerial, 1, 5)
        Me.tlpShip.Controls.Add(Me.lblSQty, 0, 6)
        Me.tlpShip.Controls.Add(Me.txtSQty, 1, 6)
        Me.tlpShip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpShip.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.tlpShip.Location = New System.Drawing.Point(3, 28)
        Me.tlpShip.Name = "tlpShip"
        Me.tlpShip.RowCount = 7
        Me.tlpShip.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpShip.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpShip.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpShip.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpShip.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpShip.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpShip.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpShip.Size = New System.Drawing.Size(316, 266)
        Me.tlpShip.TabIndex = 0
        '
        'lblSite
        '
        Me.lblSite.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblSite.AutoSize = True
        Me.lblSite.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblSite.ForeColor = System.Drawing.Color.Black
        Me.lblSite.Location = New System.Drawing.Point(75, 6)
        Me.lblSite.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(72, 26)
        Me.lblSite.TabIndex = 0
        Me.lblSite.Text = "Site:"
        Me.lblSite.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSite
        '
        Me.txtSite.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtSite.BackColor = System.Drawing.Color.DarkGray
        Me.txtSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSite.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtSite.ForeColor = System.Drawing.Color.Black
        Me.txtSite.Location = New System.Drawing.Point(153, 3)
        Me.txtSite.MaxLength = 3
        Me.txtSite.Name = "txtSite"
        Me.txtSite.ReadOnly = True
        Me.txtSite.Size = New System.Drawing.Size(160, 32)
        Me.txtSite.TabIndex = 1
        Me.txtSite.TabStop = False
        '
        'lblOrder
        '
        Me.lblOrder.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblOrder.AutoSize = True
        Me.lblOrder.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblOrder.ForeColor = System.Drawing.Color.Black
        Me.lblOrder.Location = New System.Drawing.Point(63, 44)
        Me.lblOrder.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOrder.Name = "lblOrder"
        Me.lblOrder.Size = New System.Drawing.Size(84, 26)
        Me.lblOrder.TabIndex = 4
        Me.lblOrder.Text = "Order:"
        Me.lblOrder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOrder
        '
        Me.txtOrder.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtOrder.BackColor = System.Drawing.Color.DarkGray
        Me.txtOrder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrder.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtOrder.ForeColor = System.Drawing.Color.Black
        Me.txtOrder.Location = New System.Drawing.Point(153, 41)
        Me.txtOrder.MaxLength = 10
        Me.txtOrder.Name = "txtOrder"
        Me.txtOrder.ReadOnly = True
        Me.txtOrder.Size = New System.Drawing.Size(160, 32)
        Me.txtOrder.TabIndex = 5
        Me.txtOrder.TabStop = False
        '
        'lblBox
        '
        Me.lblBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblBox.AutoSize = True
        Me.lblBox.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblBox.ForeColor = System.Drawing.Color.Black
        Me.lblBox.Location = New System.Drawing.Point(87, 82)
        Me.lblBox.Margin = New System.Windows.Forms.Padding(3)
        Me.lblBox.Name = "lblBox"
        Me.lblBox.Size = New System.Drawing.Size(60, 26)
        Me.lblBox.TabIndex = 2
        Me.lblBox.Text = "Box:"
        Me.lblBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBox
        '
        Me.txtBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtBox.BackColor = System.Drawing.Color.DarkGray
        Me.txtBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBox.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtBox.ForeColor = System.Drawing.Color.Black
        Me.txtBox.Location = New System.Drawing.Point(153, 79)
        Me.txtBox.MaxLength = 2
        Me.txtBox.Name = "txtBox"
        Me.txtBox.ReadOnly = True
        Me.txtBox.Size = New System.Drawing.Size(160, 32)
        Me.txtBox.TabIndex = 3
        Me.txtBox.TabStop = False
        '
        'lblModel
        '
        Me.lblModel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblModel.AutoSize = True
        Me.lblModel.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblModel.ForeColor = System.Drawing.Color.Black
        Me.lblModel.Location = New System.Drawing.Point(63, 120)
        Me.lblModel.Margin = New System.Windows.Forms.Padding(3)
        Me.lblModel.Name = "lblModel"
        Me.lblModel.Size = New System.Drawing.Size(84, 26)
        Me.lblModel.TabIndex = 6
        Me.lblModel.Text = "Model:"
        Me.lblModel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtModel
        '
        Me.txtModel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtModel.BackColor = System.Drawing.Color.DarkGray
        Me.txtModel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtModel.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtModel.ForeColor = System.Drawing.Color.Black
        Me.txtModel.Location = New System.Drawing.Point(153, 117)
        Me.txtModel.MaxLength = 13
        Me.txtModel.Name = "txtModel"
        Me.txtModel.ReadOnly = True
        Me.txtModel.Size = New System.Drawing.Size(160, 32)
        Me.txtModel.TabIndex = 7
        Me.txtModel.TabStop = False
        '
        'lblBSSerial
        '
        Me.lblBSSerial.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblBSSerial.AutoSize = True
        Me.lblBSSerial.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblBSSerial.ForeColor = System.Drawing.Color.Black
        Me.lblBSSerial.Location = New System.Drawing.Point(3, 158)
        Me.lblBSSerial.Margin = New System.Windows.Forms.Padding(3)
        Me.lblBSSerial.Name = "lblBSSerial"
        Me.lblBSSerial.Size = New System.Drawing.Size(144, 26)
        Me.lblBSSerial.TabIndex = 10
        Me.lblBSSerial.Text = "Beg Serial:"
        Me.lblBSSerial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBSSerial
        '
        Me.txtBSSerial.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtBSSerial.BackColor = System.Drawing.Color.DarkGray
        Me.txtBSSerial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBSSerial.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtBSSerial.ForeColor = System.Drawing.Color.Black
        Me.txtBSSerial.Location = New System.Drawing.Point(153, 155)
        Me.txtBSSerial.MaxLength = 12
        Me.txtBSSerial.Name = "txtBSSerial"
        Me.txtBSSerial.ReadOnly = True
        Me.txtBSSerial.Size = New System.Drawing.Size(160, 32)
        Me.txtBSSerial.TabIndex = 11
        Me.txtBSSerial.TabStop = False
        '
        'lblESSerial
        '
        Me.lblESSerial.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblESSerial.AutoSize = True
        Me.lblESSerial.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblESSerial.ForeColor = System.Drawing.Color.Black
        Me.lblESSerial.Location = New System.Drawing.Point(3, 196)
        Me.lblESSerial.Margin = New System.Windows.Forms.Padding(3)
        Me.lblESSerial.Name = "lblESSerial"
        Me.lblESSerial.Size = New System.Drawing.Size(144, 26)
        Me.lblESSerial.TabIndex = 12
        Me.lblESSerial.Text = "End Serial:"
        Me.lblESSerial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtESSerial
        '
        Me.txtESSerial.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtESSerial.BackColor = System.Drawing.Color.DarkGray
        Me.txtESSerial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtESSerial.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtESSerial.ForeColor = System.Drawing.Color.Black
        Me.txtESSerial.Location = New System.Drawing.Point(153, 193)
        Me.txtESSerial.MaxLength = 12
        Me.txtESSerial.Name = "txtESSerial"
        Me.txtESSerial.ReadOnly = True
        Me.txtESSerial.Size = New System.Drawing.Size(160, 32)
        Me.txtESSerial.TabIndex = 13
        Me.txtESSerial.TabStop = False
        '
        'lblSQty
        '
        Me.lblSQty.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblSQty.AutoSize = True
        Me.lblSQty.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblSQty.ForeColor = System.Drawing.Color.Black
        Me.lblSQty.Location = New System.Drawing.Point(27, 234)
        Me.lblSQty.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSQty.Name = "lblSQty"
        Me.lblSQty.Size = New System.Drawing.Size(120, 26)
        Me.lblSQty.TabIndex = 8
        Me.lblSQty.Text = "Quantity:"
        Me.lblSQty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSQty
        '
        Me.txtSQty.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtSQty.BackColor = System.Drawing.Color.DarkGray
        Me.txtSQty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSQty.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtSQty.ForeColor = System.Drawing.Color.Black
        Me.txtSQty.Location = New System.Drawing.Point(153, 231)
        Me.txtSQty.MaxLength = 4
        Me.txtSQty.Name = "txtSQty"
        Me.txtSQty.ReadOnly = True
        Me.txtSQty.Size = New System.Drawing.Size(160, 32)
        Me.txtSQty.TabIndex = 9
        Me.txtSQty.TabStop = False
        '
        'grpScan
        '
        Me.grpScan.Controls.Add(Me.txtScan)
        Me.grpScan.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.grpScan.ForeColor = System.Drawing.Color.DarkBlue
        Me.grpScan.Location = New System.Drawing.Point(12, 12)
        Me.grpScan.Name = "grpScan"
        Me.grpScan.Size = New System.Drawing.Size(984, 69)
        Me.grpScan.TabIndex = 1
        Me.grpScan.TabStop = False
        Me.grpScan.Text = "SCAN DATA"
        '
        'txtScan
        '
        Me.txtScan.BackColor = System.Drawing.SystemColors.Control
        Me.txtScan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtScan.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtScan.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtScan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtScan.Location = New System.Drawing.Point(6, 31)
        Me.txtScan.MaxLength = 100
        Me.txtScan.Name = "txtScan"
        Me.txtScan.Size = New System.Drawing.Size(972, 32)
        Me.txtScan.TabIndex = 0
        '
        'grpPrint
        '
        Me.grpPrint.AutoSize = True
        Me.grpPrint.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grpPrint.Controls.Add(Me.tlpPrint)
        Me.grpPrint.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.grpPrint.ForeColor = System.Drawing.Color.DarkBlue
        Me.grpPrint.Location = New System.Drawing.Point(340, 87)
        Me.grpPrint.Name = "grpPrint"
        Me.grpPrint.Size = New System.Drawing.Size(656, 145)
        Me.grpPrint.TabIndex = 3
        Me.grpPrint.TabStop = False
        Me.grpPrint.Text = "SCAN/REPRINT"
        '
        'tlpPrint
        '
        Me.tlpPrint.AutoSize = True
        Me.tlpPrint.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpPrint.ColumnCount = 4
        Me.tlpPrint.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpPrint.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpPrint.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpPrint.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpPrint.Controls.Add(Me.lblBPSerial, 0, 0)
        Me.tlpPrint.Controls.Add(Me.txtBPSerial, 1, 0)
        Me.tlpPrint.Controls.Add(Me.lblEPSerial, 0, 1)
        Me.tlpPrint.Controls.Add(Me.txtEPSerial, 1, 1)
        Me.tlpPrint.Controls.Add(Me.lblPQty, 0, 2)
        Me.tlpPrint.Controls.Add(Me.txtPQty, 1, 2)
        Me.tlpPrint.Controls.Add(Me.lblBRSerial, 2, 0)
        Me.tlpPrint.Controls.Add(Me.txtBRSerial, 3, 0)
        Me.tlpPrint.Controls.Add(Me.lblERSerial, 2, 1)
        Me.tlpPrint.Controls.Add(Me.txtERSerial, 3, 1)
        Me.tlpPrint.Controls.Add(Me.lblRQty, 2, 2)
        Me.tlpPrint.Controls.Add(Me.txtRQty, 3, 2)
        Me.tlpPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpPrint.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.tlpPrint.Location = New System.Drawing.Point(3, 28)
        Me.tlpPrint.Name = "tlpPrint"
        Me.tlpPrint.RowCount = 3
        Me.tlpPrint.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpPrint.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpPrint.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpPrint.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.tlpPrint.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.tlpPrint.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.tlpPrint.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.tlpPrint.Size = New System.Drawing.Size(650, 114)
        Me.tlpPrint.TabIndex = 0
        '
        'lblBPSerial
        '
        Me.lblBPSerial.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblBPSerial.AutoSize = True
        Me.lblBPSerial.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblBPSerial.ForeColor = System.Drawing.Color.Black
        Me.lblBPSerial.Location = New System.Drawing.Point(3, 6)
        Me.lblBPSerial.Margin = New System.Windows.Forms.Padding(3)
        Me.lblBPSerial.Name = "lblBPSerial"
        Me.lblBPSerial.Size = New System.Drawing.Size(156, 26)
        Me.lblBPSerial.TabIndex = 0
        Me.lblBPSerial.Text = "BForm Print:"
        Me.lblBPSerial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBPSerial
        '
        Me.txtBPSerial.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtBPSerial.BackColor = System.Drawing.Color.DarkGray
        Me.txtBPSerial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBPSerial.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtBPSerial.ForeColor = System.Drawing.Color.Black
        Me.txtBPSerial.Location = New System.Drawing.Point(165, 3)
        Me.txtBPSerial.MaxLength = 12
        Me.txtBPSerial.Name = "txtBPSerial"
        Me.txtBPSerial.ReadOnly = True
        Me.txtBPSerial.Size = New System.Drawing.Size(145, 32)
        Me.txtBPSerial.TabIndex = 1
        Me.txtBPSerial.TabStop = False
        '
        'lblEPSerial
        '
        Me.lblEPSerial.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEPSerial.AutoSize = True
        Me.lblEPSerial.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblEPSerial.ForeColor = System.Drawing.Color.Black
        Me.lblEPSerial.Location = New System.Drawing.Point(3, 44)
        Me.lblEPSerial.Margin = New System.Windows.Forms.Padding(3)
        Me.lblEPSerial.Name = "lblEPSerial"
        Me.lblEPSerial.Size = New System.Drawing.Size(156, 26)
        Me.lblEPSerial.TabIndex = 2
        Me.lblEPSerial.Text = "EForm Print:"
        Me.lblEPSerial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtEPSerial
        '
        Me.txtEPSerial.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtEPSerial.BackColor = System.Drawing.Color.DarkGray
        Me.txtEPSerial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEPSerial.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtEPSerial.ForeColor = System.Drawing.Color.Black
        Me.txtEPSerial.Location = New System.Drawing.Point(165, 41)
        Me.txtEPSerial.MaxLength = 12
        Me.txtEPSerial.Name = "txtEPSerial"
        Me.txtEPSerial.ReadOnly = True
        Me.txtEPSerial.Size = New System.Drawing.Size(145, 32)
        Me.txtEPSerial.TabIndex = 3
        Me.txtEPSerial.TabStop = False
        '
        'lblPQty
        '
        Me.lblPQty.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPQty.AutoSize = True
        Me.lblPQty.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblPQty.ForeColor = System.Drawing.Color.Black
        Me.lblPQty.Location = New System.Drawing.Point(39, 82)
        Me.lblPQty.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPQty.Name = "lblPQty"
        Me.lblPQty.Size = New System.Drawing.Size(120, 26)
        Me.lblPQty.TabIndex = 4
        Me.lblPQty.Text = "Quantity:"
        Me.lblPQty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPQty
        '
        Me.txtPQty.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtPQty.BackColor = System.Drawing.Color.DarkGray
        Me.txtPQty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPQty.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtPQty.ForeColor = System.Drawing.Color.Black
        Me.txtPQty.Location = New System.Drawing.Point(165, 79)
        Me.txtPQty.MaxLength = 4
        Me.txtPQty.Name = "txtPQty"
        Me.txtPQty.ReadOnly = True
        Me.txtPQty.Size = New System.Drawing.Size(145, 32)
        Me.txtPQty.TabIndex = 5
        Me.txtPQty.TabStop = False
        '
        'lblBRSerial
        '
        Me.lblBRSerial.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblBRSerial.AutoSize = True
        Me.lblBRSerial.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblBRSerial.ForeColor = System.Drawing.Color.Black
        Me.lblBRSerial.Location = New System.Drawing.Point(316, 6)
        Me.lblBRSerial.Margin = New System.Windows.Forms.Padding(3)
        Me.lblBRSerial.Name = "lblBRSerial"
        Me.lblBRSerial.Size = New System.Drawing.Size(180, 26)
        Me.lblBRSerial.TabIndex = 6
        Me.lblBRSerial.Text = "BForm Reprint:"
        Me.lblBRSerial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBRSerial
        '
        Me.txtBRSerial.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtBRSerial.BackColor = System.Drawing.Color.DarkGray
        Me.txtBRSerial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBRSerial.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtBRSerial.ForeColor = System.Drawing.Color.Black
        Me.txtBRSerial.Location = New System.Drawing.Point(502, 3)
        Me.txtBRSerial.MaxLength = 12
        Me.txtBRSerial.Name = "txtBRSerial"
        Me.txtBRSerial.ReadOnly = True
        Me.txtBRSerial.Size = New System.Drawing.Size(145, 32)
        Me.txtBRSerial.TabIndex = 7
        Me.txtBRSerial.TabStop = False
        '
        'lblERSerial
        '
        Me.lblERSerial.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblERSerial.AutoSize = True
        Me.lblERSerial.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblERSerial.ForeColor = System.Drawing.Color.Black
        Me.lblERSerial.Location = New System.Drawing.Point(316, 44)
        Me.lblERSerial.Margin = New System.Windows.Forms.Padding(3)
        Me.lblERSerial.Name = "lblERSerial"
        Me.lblERSerial.Size = New System.Drawing.Size(180, 26)
        Me.lblERSerial.TabIndex = 8
        Me.lblERSerial.Text = "EForm Reprint:"
        Me.lblERSerial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtERSerial
        '
        Me.txtERSerial.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtERSerial.BackColor = System.Drawing.Color.DarkGray
        Me.txtERSerial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtERSerial.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtERSerial.ForeColor = System.Drawing.Color.Black
        Me.txtERSerial.Location = New System.Drawing.Point(502, 41)
        Me.txtERSerial.MaxLength = 12
        Me.txtERSerial.Name = "txtERSerial"
        Me.txtERSerial.ReadOnly = True
        Me.txtERSerial.Size = New System.Drawing.Size(145, 32)
        Me.txtERSerial.TabIndex = 9
        Me.txtERSerial.TabStop = False
        '
        'lblRQty
        '
        Me.lblRQty.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblRQty.AutoSize = True
        Me.lblRQty.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.lblRQty.ForeColor = System.Drawing.Color.Black
        Me.lblRQty.Location = New System.Drawing.Point(376, 82)
        Me.lblRQty.Margin = New System.Windows.Forms.Padding(3)
        Me.lblRQty.Name = "lblRQty"
        Me.lblRQty.Size = New System.Drawing.Size(120, 26)
        Me.lblRQty.TabIndex = 10
        Me.lblRQty.Text = "Quantity:"
        Me.lblRQty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRQty
        '
        Me.txtRQty.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtRQty.BackColor = System.Drawing.Color.DarkGray
        Me.txtRQty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRQty.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.txtRQty.ForeColor = System.Drawing.Color.Black
        Me.txtRQty.Location = New System.Drawing.Point(502, 79)
        Me.txtRQty.MaxLength = 4
        Me.txtRQty.Name = "txtRQty"
        Me.txtRQty.ReadOnly = True
        Me.txtRQty.Size = New System.Drawing.Size(145, 32)
        Me.txtRQty.TabIndex = 11
        Me.txtRQty.TabStop = False
        '
        'grpResult
        '
        Me.grpResult.Controls.Add(Me.lblResult)
        Me.grpResult.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.grpResult.ForeColor = System.Drawing.Color.DarkBlue
        Me.grpResult.Location = New System.Drawing.Point(340, 238)
        Me.grpResult.Name = "grpResult"
        Me.grpResult.Size = New System.Drawing.Size(656, 146)
        Me.grpResult.TabIndex = 4
        Me.grpResult.TabStop = False
        Me.grpResult.Text = "PASS/FAIL"
        '
        'lblResult
        '
        Me.lblResult.BackColor = System.Drawing.Color.DarkGray
        Me.lblResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblResult.Font = New System.Drawing.Font("Consolas", 72.0!, System.Drawing.FontStyle.Bold)
        Me.lblResult.ForeColor = System.Drawing.Color.Black
        Me.lblResult.Location = New System.Drawing.Point(3, 28)
        Me.lblResult.Margin = New System.Windows.Forms.Padding(3)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(650, 115)
        Me.lblResult.TabIndex = 0
        Me.lblResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpMessage
        '
        Me.grpMessage.Controls.Add(Me.lblMessage)
        Me.grpMessage.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.grpMessage.ForeColor = System.Drawing.Color.DarkBlue
        Me.grpMessage.Location = New System.Drawing.Point(12, 390)
        Me.grpMessage.Name = "grpMessage"
        Me.grpMessage.Size = New System.Drawing.Size(984, 295)
        Me.grpMessage.TabIndex = 5
        Me.grpMessage.TabStop = False
        Me.grpMessage.Text = "MESSAGES/INSTRUCTIONS"
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.DarkGray
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Font = New System.Drawing.Font("Consolas", 72.0!, System.Drawing.FontStyle.Bold)
        Me.lblMessage.ForeColor = System.Drawing.Color.Black
        Me.lblMessage.Location = New System.Drawing.Point(3, 28)
        Me.lblMessage.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(978, 264)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'staMain
        '
        Me.staMain.BackColor = System.Drawing.Color.DarkGray
        Me.staMain.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.staMain.GripMargin = New System.Windows.Forms.Padding(0)
        Me.staMain.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.staMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staMain_Info, Me.staMain_Version, Me.staMain_User, Me.staMain_Date})
        Me.staMain.Location = New System.Drawing.Point(0, 691)
        Me.staMain.Margin = New System.Windows.Forms.Padding(3)
        Me.staMain.Name = "staMain"
        Me.staMain.Padding = New System.Windows.Forms.Padding(1, 0, 11, 0)
        Me.staMain.Size = New System.Drawing.Size(1008, 38)
        Me.staMain.SizingGrip = False
        Me.staMain.TabIndex = 6
        '
        'staMain_Info
        '
        Me.staMain_Info.BackColor = System.Drawing.Color.DarkGray
        Me.staMain_Info.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.staMain_Info.Image = CType(resources.GetObject("staMain_Info.Image"), System.Drawing.Image)
        Me.staMain_Info.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.staMain_Info.Margin = New System.Windows.Forms.Padding(3)
        Me.staMain_Info.Name = "staMain_Info"
        Me.staMain_Info.Size = New System.Drawing.Size(660, 32)
        Me.staMain_Info.Spring = True
        Me.staMain_Info.Text = "Scan Mode"
        Me.staMain_Info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'staMain_Version
        '
        Me.staMain_Version.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.staMain_Version.Image = CType(resources.GetObject("staMain_Version.Image"), System.Drawing.Image)
        Me.staMain_Version.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.staMain_Version.Margin = New System.Windows.Forms.Padding(3)
        Me.staMain_Version.Name = "staMain_Version"
        Me.staMain_Version.Size = New System.Drawing.Size(128, 32)
        Me.staMain_Version.Text = "Version"
        Me.staMain_Version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'staMain_User
        '
        Me.staMain_User.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.staMain_User.Image = CType(resources.GetObject("staMain_User.Image"), System.Drawing.Image)
        Me.staMain_User.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.staMain_User.Margin = New System.Windows.Forms.Padding(3)
        Me.staMain_User.Name = "staMain_User"
        Me.staMain_User.Size = New System.Drawing.Size(92, 32)
        Me.staMain_User.Text = "User"
        Me.staMain_User.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'staMain_Date
        '
        Me.staMain_Date.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.staMain_Date.Image = CType(resources.GetObject("staMain_Date.Image"), System.Drawing.Image)
        Me.staMain_Date.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.staMain_Date.Margin = New System.Windows.Forms.Padding(3)
        Me.staMain_Date.Name = "staMain_Date"
        Me.staMain_Date.Size = New System.Drawing.Size(92, 32)
        Me.staMain_Date.Text = "Date"
        Me.staMain_Date.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmScan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.grpShip)
        Me.Controls.Add(Me.grpScan)
        Me.Controls.Add(Me.grpPrint)
        Me.Controls.Add(Me.grpResult)
        Me.Controls.Add(Me.grpMessage)
        Me.Controls.Add(Me.staMain)
        Me.Font = New System.Drawing.Font("Consolas", 16.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmScan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Barcode Scanner"
        Me.grpShip.ResumeLayout(False)
        Me.grpShip.PerformLayout()
        Me.tlpShip.ResumeLayout(False)
        Me.tlpShip.PerformLayout()
        Me.grpScan.ResumeLayout(False)
        Me.grpScan.PerformLayout()
        Me.grpPrint.ResumeLayout(False)
        Me.grpPrint.PerformLayout()
        Me.tlpPrint.ResumeLayout(False)
        Me.tlpPrint.PerformLayout()
        Me.grpResult.ResumeLayout(False)
        Me.grpMessage.ResumeLayout(False)
        Me.staMain.ResumeLayout(False)
        Me.staMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents grpShip As GroupBox
    Friend WithEvents tlpShip As TableLayoutPanel
    Friend WithEvents txtESSerial As TextBox
    Friend WithEvents txtBSSerial As TextBox
    Friend WithEvents txtSQty As TextBox
    Friend WithEvents txtModel As TextBox
    Friend WithEvents txtOrder As TextBox
    Friend WithEvents txtBox As TextBox
    Friend WithEvents lblSite As Label
    Friend WithEvents lblBox As Label
    Friend WithEvents lblOrder As Label
    Friend WithEvents lblModel As Label
    Friend WithEvents lblSQty As Label
    Friend WithEvents lblBSSerial As Label
    Friend WithEvents lblESSerial As Label
    Friend WithEvents txtSite As TextBox
    Friend WithEvents grpScan As GroupBox
    Friend WithEvents txtScan As TextBox
    Friend WithEvents grpPrint As GroupBox
    Friend WithEvents tlpPrint As TableLayoutPanel
    Friend WithEvents lblBPSerial As Label
    Friend WithEvents txtBPSerial As TextBox
    Friend WithEvents lblEPSerial As Label
    Friend WithEvents txtEPSerial As TextBox
    Friend WithEvents lblPQty As Label
    Friend WithEvents txtPQty As TextBox
    Friend WithEvents lblBRSerial As Label
    Friend WithEvents txtBRSerial As TextBox
    Friend WithEvents lblERSerial As Label
    Friend WithEvents txtERSerial As TextBox
    Friend WithEvents lblRQty As Label
    Friend WithEvents txtRQty As TextBox
    Friend WithEvents grpResult As GroupBox
    Friend WithEvents lblResult As Label
    Friend WithEvents grpMessage As GroupBox
    Friend WithEvents lblMessage As Label
    Friend WithEvents staMain As StatusStrip
    Friend WithEvents staMain_Info As ToolStripStatusLabel
    Friend WithEvents staMain_User As ToolStripStatusLabel
    Friend WithEvents staMain_Date As ToolStripStatusLabel
    Friend WithEvents staMain_Version As ToolStripStatusLabel
End Class
