<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOrder
    Inherits Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmOrder))
        Dim DataGridViewCellStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Me.tstMain = New ToolStrip()
        Me.btnAdd = New ToolStripButton()
        Me.btnEdit = New ToolStripButton()
        Me.btnSave = New ToolStripButton()
        Me.btnDelete = New ToolStripButton()
        Me.btnReset = New ToolStripButton()
        Me.grpSearch = New GroupBox()
        Me.txtSearch = New TextBox()
        Me.dgvOrders = New DataGridView()
        Me.dgvOrders_IDRecord = New DataGridViewTextBoxColumn()
        Me.dgvOrders_Site = New DataGridViewTextBoxColumn()
        Me.dgvOrders_Order = New DataGridViewTextBoxColumn()
        Me.dgvOrders_DueDate = New DataGridViewTextBoxColumn()
        Me.dgvOrders_Dept = New DataGridViewTextBoxColumn()
        Me.dgvOrders_Model = New DataGridViewTextBoxColumn()
        Me.dgvOrders_Line1 = New DataGridViewTextBoxColumn()
        Me.dgvOrders_Line2 = New DataGridViewTextBoxColumn()
        Me.dgvOrders_Line3 = New DataGridViewTextBoxColumn()
        Me.dgvOrders_Line4 = New DataGridViewTextBoxColumn()
        Me.dgvOrders_MKTCode = New DataGridViewTextBoxColumn()
        Me.dgvOrders_UPCode = New DataGridViewTextBoxColumn()
        Me.dgvOrders_SerialPFX = New DataGridViewTextBoxColumn()
        Me.dgvOrders_SerialBWPFX = New DataGridViewTextBoxColumn()
        Me.dgvOrders_SerialBW = New DataGridViewTextBoxColumn()
        Me.dgvOrders_Serial = New DataGridViewTextBoxColumn()
        Me.dgvOrders_SerialSFX = New DataGridViewTextBoxColumn()
        Me.dgvOrders_Qty = New DataGridViewTextBoxColumn()
        Me.dgvOrders_UInit = New DataGridViewTextBoxColumn()
        Me.dgvOrders_DatePrinted = New DataGridViewTextBoxColumn()
        Me.dgvOrders_Notes = New DataGridViewTextBoxColumn()
        Me.dgvOrders_LPInit = New DataGridViewTextBoxColumn()
        Me.dgvOrders_LAInit = New DataGridViewTextBoxColumn()
        Me.dgvOrders_PrinterNo = New DataGridViewTextBoxColumn()
        Me.bndOrders = New BindingSource(Me.components)
        Me.rstApp = New App()
        Me.txtDueDate = New TextBox()
        Me.txtOrder = New TextBox()
        Me.lblIDRecord = New Label()
        Me.lblSerialPFX = New Label()
        Me.lblESerial = New Label()
        Me.lblSerialSFX = New Label()
        Me.lblSerialBWPFX = New Label()
        Me.lblESerialBW = New Label()
        Me.lblQty = New Label()
        Me.lblUInit = New Label()
        Me.lblDatePrinted = New Label()
        Me.lblLPInit = New Label()
        Me.lblLAInit = New Label()
        Me.lblPrinter = New Label()
        Me.lblNotes = New Label()
        Me.lblDept = New Label()
        Me.lblSite = New Label()
        Me.lblOrder = New Label()
        Me.lblDueDate = New Label()
        Me.txtIDRecord = New TextBox()
        Me.txtSite = New TextBox()
        Me.txtDept = New TextBox()
        Me.txtLPInit = New TextBox()
        Me.txtLAInit = New TextBox()
        Me.txtUInit = New TextBox()
        Me.txtDatePrinted = New TextBox()
        Me.txtSerialPFX = New TextBox()
        Me.txtESerial = New TextBox()
        Me.txtSerialSFX = New TextBox()
        Me.txtSerialBWPFX = New TextBox()
        Me.txtQty = New TextBox()
        Me.txtPrinter = New TextBox()
        Me.txtESerialBW = New TextBox()
        Me.lblModel = New Label()
        Me.txtModel = New TextBox()
        Me.lblLine1 = New Label()
        Me.txtLine1 = New TextBox()
        Me.lblMKTCode = New Label()
        Me.txtMKTCode = New TextBox()
        Me.lblLine2 = New Label()
        Me.txtLine2 = New TextBox()
        Me.btnMKTCode = New Button()
        Me.lblLine3 = New Label()
        Me.lblUPCode = New Label()
        Me.txtUPCode = New TextBox()
        Me.txtLine3 = New TextBox()
        Me.lblLine4 = New Label()
        Me.txtLine4 = New TextBox()
        Me.staMain = New StatusStrip()
        Me.staMain_Info = New ToolStripStatusLabel()
        Me.staMain_Version = New ToolStripStatusLabel()
        Me.staMain_User = New ToolStripStatusLabel()
        Me.staMain_Date = New ToolStripStatusLabel()
        Me.tlpOrders = New TableLayoutPanel()
        Me.txtNotes = New TextBox()
        Me.grpOrders = New GroupBox()
        Me.tblOrders = New AppTableAdapters.tblOrdersTableAdapter()
        Me.grpResults = New GroupBox()
        Me.grpOpen = New GroupBox()
        Me.dgvOpen = New DataGridView()
        Me.dgvOpen_IDRecord = New DataGridViewTextBoxColumn()
        Me.dgvOpen_Site = New DataGridViewTextBoxColumn()
        Me.dgvOpen_Order = New DataGridViewTextBoxColumn()
        Me.dgvOpen_DueDate = New DataGridViewTextBoxColumn()
        Me.dgvOpen_Dept = New DataGridViewTextBoxColumn()
        Me.dgvOpen_Model = New DataGridViewTextBoxColumn()
        Me.dgvOpen_Line1 = New DataGridViewTextBoxColumn()
        Me.dgvOpen_Line2 = New DataGridViewTextBoxColumn()
        Me.dgvOpen_Line3 = New DataGridViewTextBoxColumn()
        Me.dgvOpen_Line4 = New DataGridViewTextBoxColumn()
        Me.dgvOpen_MKTCode = New DataGridViewTextBoxColumn()
        Me.dgvOpen_UPCode = New DataGridViewTextBoxColumn()
        Me.dgvOpen_SerialPFX = New DataGridViewTextBoxColumn()
        Me.dgvOpen_SerialBWPFX = New DataGridViewTextBoxColumn()
        Me.dgvOpen_SerialBW = New DataGridViewTextBoxColumn()
        Me.dgvOpen_Serial = New DataGridViewTextBoxColumn()
        Me.dgvOpen_SerialSFX = New DataGridViewTextBoxColumn()
        Me.dgvOpen_Qty = New DataGridViewTextBoxColumn()
        Me.dgvOpen_UInit = New DataGridViewTextBoxColumn()
        Me.dgvOpen_DatePrinted = New DataGridViewTextBoxColumn()
        Me.dgvOpen_Notes = New DataGridViewTextBoxColumn()
        Me.dgvOpen_LPInit = New DataGridViewTextBoxColumn()
        Me.dgvOpen_LAInit = New DataGridViewTextBoxColumn()
        Me.dgvOpen_PrinterNo = New DataGridViewTextBoxColumn()
        Me.tstMain.SuspendLayout()
        Me.grpSearch.SuspendLayout()
        CType(Me.dgvOrders, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bndOrders, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rstApp, ComponentModel.ISupportInitialize).BeginInit()
        Me.staMain.SuspendLayout()
        Me.tlpOrders.SuspendLayout()
        Me.grpOrders.SuspendLayout()
        Me.grpResults.SuspendLayout()
        Me.grpOpen.SuspendLayout()
        CType(Me.dgvOpen, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tstMain
        '
        Me.tstMain.BackColor = Color.DarkGray
        Me.tstMain.Font = New Font("Consolas", 12.0!)
        Me.tstMain.GripMargin = New Padding(0)
        Me.tstMain.GripStyle = ToolStripGripStyle.Hidden
        Me.tstMain.ImageScalingSize = New Size(32, 32)
        Me.tstMain.Items.AddRange(New ToolStripItem() {Me.btnAdd, Me.btnEdit, Me.btnSave, Me.btnDelete, Me.btnReset})
        Me.tstMain.Location = New Point(0, 0)
        Me.tstMain.Margin = New Padding(3)
        Me.tstMain.Name = "tstMain"
        Me.tstMain.Padding = New Padding(0)
        Me.tstMain.RenderMode = ToolStripRenderMode.System
        Me.tstMain.Size = New Size(1334, 42)
        Me.tstMain.TabIndex = 0
        '
        'btnAdd
        '
        Me.btnAdd.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), Image)
        Me.btnAdd.ImageTransparentColor = Color.Magenta
        Me.btnAdd.Margin = New Padding(3)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New Size(36, 36)
        Me.btnAdd.ToolTipText = "Add Record"
        '
        'btnEdit
        '
        Me.btnEdit.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), Image)
        Me.btnEdit.ImageTransparentColor = Color.Magenta
        Me.btnEdit.Margin = New Padding(3)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New Size(36, 36)
        Me.btnEdit.ToolTipText = "Edit Record"
        '
        'btnSave
        '
        Me.btnSave.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), Image)
        Me.btnSave.ImageTransparentColor = Color.Magenta
        Me.btnSave.Margin = New Padding(3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New Size(36, 36)
        Me.btnSave.ToolTipText = "Save Record"
        '
        'btnDelete
        '
        Me.btnDelete.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), Image)
        Me.btnDelete.ImageTransparentColor = Color.Magenta
        Me.btnDelete.Margin = New Padding(3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New Size(36, 36)
        Me.btnDelete.ToolTipText = "Delete Record"
        '
        'btnReset
        '
        Me.btnReset.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), Image)
        Me.btnReset.ImageTransparentColor = Color.Magenta
        Me.btnReset.Margin = New Padding(3)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New Size(36, 36)
        Me.btnReset.ToolTipText = "Reset/Refresh"
        '
        'grpSearch
        '
        Me.grpSearch.Controls.Add(Me.txtSearch)
        Me.grpSearch.ForeColor = Color.DarkBlue
        Me.grpSearch.Location = New Point(12, 48)
        Me.grpSearch.Name = "grpSearch"
        Me.grpSearch.Size = New Size(112, 57)
        Me.grpSearch.TabIndex = 1
        Me.grpSearch.TabStop = False
        Me.grpSearch.Text = "Order"
        '
        'txtSearch
        '
        Me.txtSearch.BackColor = Color.DarkGray
        Me.txtSearch.BorderStyle = BorderStyle.FixedSingle
        Me.txtSearch.ForeColor = Color.Black
        Me.txtSearch.Location = New Point(6, 25)
        Me.txtSearch.MaxLength = 13
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New Size(100, 26)
        Me.txtSearch.TabIndex = 0
        '
        'dgvOrders
        '
        Me.dgvOrders.AllowUserToAddRows = False
        Me.dgvOrders.AllowUserToDeleteRows = False
        Me.dgvOrders.AllowUserToResizeColumns = False
        Me.dgvOrders.AllowUserToResizeRows = False
        Me.dgvOrders.AutoGenerateColumns = False
        Me.dgvOrders.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvOrders.BackgroundColor = Color.DarkGray
        Me.dgvOrders.BorderStyle = BorderStyle.None
        Me.dgvOrders.CellBorderStyle = DataGridViewCellBorderStyle.None
        Me.dgvOrders.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = Color.Goldenrod
        DataGridViewCellStyle1.Font = New Font("Consolas", 12.0!)
        DataGridViewCellStyle1.ForeColor = Color.Black
        DataGridViewCellStyle1.SelectionBackColor = Color.Goldenrod
        DataGridViewCellStyle1.SelectionForeColor = Color.Black
        Me.dgvOrders.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvOrders.ColumnHeadersHeight = 30
        Me.dgvOrders.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvOrders.Columns.AddRange(New DataGridViewColumn() {Me.dgvOrders_IDRecord, Me.dgvOrders_Site, Me.dgvOrders_Order, Me.dgvOrders_DueDate, Me.dgvOrders_Dept, Me.dgvOrders_Model, Me.dgvOrders_Line1, Me.dgvOrders_Line2, Me.dgvOrders_Line3, Me.dgvOrders_Line4, Me.dgvOrders_MKTCode, Me.dgvOrders_UPCode, Me.dgvOrders_SerialPFX, Me.dgvOrders_SerialBWPFX, Me.dgvOrders_SerialBW, Me.dgvOrders_Serial, Me.dgvOrders_SerialSFX, Me.dgvOrders_Qty, Me.dgvOrders_UInit, Me.dgvOrders_DatePrinted, Me.dgvOrders_Notes, Me.dgvOrders_LPInit, Me.dgvOrders_LAInit, Me.dgvOrders_PrinterNo})
        Me.dgvOrders.DataSource = Me.bndOrders
        DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = Color.DarkGray
        DataGridViewCellStyle2.Font = New Font("Consolas", 12.0!)
        DataGridViewCellStyle2.ForeColor = Color.DarkBlue
        DataGridViewCellStyle2.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = Color.Black
        DataGridViewCellStyle2.WrapMode = DataGridViewTriState.[False]
        Me.dgvOrders.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvOrders.Dock = DockStyle.Fill
        Me.dgvOrders.EnableHeadersVisualStyles = False
        Me.dgvOrders.Location = New Point(3, 22)
        Me.dgvOrders.Margin = New Padding(9, 3, 3, 3)
        Me.dgvOrders.MultiSelect = False
        Me.dgvOrders.Name = "dgvOrders"
        Me.dgvOrders.ReadOnly = True
        Me.dgvOrders.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.None
        Me.dgvOrders.RowHeadersVisible = False
        Me.dgvOrders.RowHeadersWidth = 25
        Me.dgvOrders.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvOrders.ScrollBars = ScrollBars.Vertical
        Me.dgvOrders.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.dgvOrders.Size = New Size(854, 388)
        Me.dgvOrders.TabIndex = 3
        '
        'dgvOrders_IDRecord
        '
        Me.dgvOrders_IDRecord.DataPropertyName = "IDRecord"
        Me.dgvOrders_IDRecord.HeaderText = "IDRECORD"
        Me.dgvOrders_IDRecord.Name = "dgvOrders_IDRecord"
        Me.dgvOrders_IDRecord.ReadOnly = True
        Me.dgvOrders_IDRecord.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_IDRecord.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_IDRecord.Visible = False
        Me.dgvOrders_IDRecord.Width = 87
        '
        'dgvOrders_Site
        '
        Me.dgvOrders_Site.DataPropertyName = "Site"
        Me.dgvOrders_Site.HeaderText = "SITE"
        Me.dgvOrders_Site.Name = "dgvOrders_Site"
        Me.dgvOrders_Site.ReadOnly = True
        Me.dgvOrders_Site.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_Site.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_Site.Visible = False
        Me.dgvOrders_Site.Width = 51
        '
        'dgvOrders_Order
        '
        Me.dgvOrders_Order.DataPropertyName = "Order"
        Me.dgvOrders_Order.HeaderText = "ORDER"
        Me.dgvOrders_Order.Name = "dgvOrders_Order"
        Me.dgvOrders_Order.ReadOnly = True
        Me.dgvOrders_Order.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_Order.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_Order.Visible = False
        Me.dgvOrders_Order.Width = 60
        '
        'dgvOrders_DueDate
        '
        Me.dgvOrders_DueDate.DataPropertyName = "DueDate"
        Me.dgvOrders_DueDate.HeaderText = "DUEDATE"
        Me.dgvOrders_DueDate.Name = "dgvOrders_DueDate"
        Me.dgvOrders_DueDate.ReadOnly = True
        Me.dgvOrders_DueDate.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_DueDate.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_DueDate.Width = 76
        '
        'dgvOrders_Dept
        '
        Me.dgvOrders_Dept.DataPropertyName = "Dept"
        Me.dgvOrders_Dept.HeaderText = "DEPT"
        Me.dgvOrders_Dept.Name = "dgvOrders_Dept"
        Me.dgvOrders_Dept.ReadOnly = True
        Me.dgvOrders_Dept.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_Dept.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_Dept.Width = 49
        '
        'dgvOrders_Model
        '
        Me.dgvOrders_Model.DataPropertyName = "Model"
        Me.dgvOrders_Model.HeaderText = "MODEL"
        Me.dgvOrders_Model.Name = "dgvOrders_Model"
        Me.dgvOrders_Model.ReadOnly = True
        Me.dgvOrders_Model.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_Model.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_Model.Width = 58
        '
        'dgvOrders_Line1
        '
        Me.dgvOrders_Line1.DataPropertyName = "Line1"
        Me.dgvOrders_Line1.HeaderText = "LINE1"
        Me.dgvOrders_Line1.Name = "dgvOrders_Line1"
        Me.dgvOrders_Line1.ReadOnly = True
        Me.dgvOrders_Line1.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_Line1.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_Line1.Visible = False
        Me.dgvOrders_Line1.Width = 60
        '
        'dgvOrders_Line2
        '
        Me.dgvOrders_Line2.DataPropertyName = "Line2"
        Me.dgvOrders_Line2.HeaderText = "LINE2"
        Me.dgvOrders_Line2.Name = "dgvOrders_Line2"
        Me.dgvOrders_Line2.ReadOnly = True
        Me.dgvOrders_Line2.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_Line2.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_Line2.Visible = False
        Me.dgvOrders_Line2.Width = 60
        '
        'dgvOrders_Line3
        '
        Me.dgvOrders_Line3.DataPropertyName = "Line3"
        Me.dgvOrders_Line3.HeaderText = "LINE3"
        Me.dgvOrders_Line3.Name = "dgvOrders_Line3"
        Me.dgvOrders_Line3.ReadOnly = True
        Me.dgvOrders_Line3.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_Line3.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_Line3.Visible = False
        Me.dgvOrders_Line3.Width = 60
        '
        'dgvOrders_Line4
        '
        Me.dgvOrders_Line4.DataPropertyName = "Line4"
        Me.dgvOrders_Line4.HeaderText = "LINE4"
        Me.dgvOrders_Line4.Name = "dgvOrders_Line4"
        Me.dgvOrders_Line4.ReadOnly = True
        Me.dgvOrders_Line4.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_Line4.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_Line4.Visible = False
        Me.dgvOrders_Line4.Width = 60
        '
        'dgvOrders_MKTCode
        '
        Me.dgvOrders_MKTCode.DataPropertyName = "MKTCode"
        Me.dgvOrders_MKTCode.HeaderText = "MKTCODE"
        Me.dgvOrders_MKTCode.Name = "dgvOrders_MKTCode"
        Me.dgvOrders_MKTCode.ReadOnly = True
        Me.dgvOrders_MKTCode.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_MKTCode.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_MKTCode.Width = 76
        '
        'dgvOrders_UPCode
        '
        Me.dgvOrders_UPCode.DataPropertyName = "UPCCode"
        Me.dgvOrders_UPCode.HeaderText = "UPCODE"
        Me.dgvOrders_UPCode.Name = "dgvOrders_UPCode"
        Me.dgvOrders_UPCode.ReadOnly = True
        Me.dgvOrders_UPCode.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_UPCode.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_UPCode.Width = 67
        '
        'dgvOrders_SerialPFX
        '
        Me.dgvOrders_SerialPFX.DataPropertyName = "SerialPFX"
        DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.dgvOrders_SerialPFX.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvOrders_SerialPFX.HeaderText = "PFX"
        Me.dgvOrders_SerialPFX.Name = "dgvOrders_SerialPFX"
        Me.dgvOrders_SerialPFX.ReadOnly = True
        Me.dgvOrders_SerialPFX.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_SerialPFX.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_SerialPFX.Width = 40
        '
        'dgvOrders_SerialBWPFX
        '
        Me.dgvOrders_SerialBWPFX.DataPropertyName = "SerialBWPFX"
        Me.dgvOrders_SerialBWPFX.HeaderText = "SERIALBWPFX"
        Me.dgvOrders_SerialBWPFX.Name = "dgvOrders_SerialBWPFX"
        Me.dgvOrders_SerialBWPFX.ReadOnly = True
        Me.dgvOrders_SerialBWPFX.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_SerialBWPFX.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_SerialBWPFX.Visible = False
        Me.dgvOrders_SerialBWPFX.Width = 114
        '
        'dgvOrders_SerialBW
        '
        Me.dgvOrders_SerialBW.DataPropertyName = "SerialBW"
        Me.dgvOrders_SerialBW.HeaderText = "SERIALBW"
        Me.dgvOrders_SerialBW.Name = "dgvOrders_SerialBW"
        Me.dgvOrders_SerialBW.ReadOnly = True
        Me.dgvOrders_SerialBW.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_SerialBW.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_SerialBW.Visible = False
        Me.dgvOrders_SerialBW.Width = 87
        '
        'dgvOrders_Serial
        '
        Me.dgvOrders_Serial.DataPropertyName = "Serial"
        Me.dgvOrders_Serial.HeaderText = "SERIAL"
        Me.dgvOrders_Serial.Name = "dgvOrders_Serial"
        Me.dgvOrders_Serial.ReadOnly = True
        Me.dgvOrders_Serial.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_Serial.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_Serial.Width = 67
        '
        'dgvOrders_SerialSFX
        '
        Me.dgvOrders_SerialSFX.DataPropertyName = "SerialSFX"
        Me.dgvOrders_SerialSFX.HeaderText = "SFX"
        Me.dgvOrders_SerialSFX.Name = "dgvOrders_SerialSFX"
        Me.dgvOrders_SerialSFX.ReadOnly = True
        Me.dgvOrders_SerialSFX.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_SerialSFX.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_SerialSFX.Width = 40
        '
        'dgvOrders_Qty
        '
        Me.dgvOrders_Qty.DataPropertyName = "Qty"
        DataGridViewCellStyle4.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        Me.dgvOrders_Qty.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvOrders_Qty.HeaderText = "QTY"
        Me.dgvOrders_Qty.Name = "dgvOrders_Qty"
        Me.dgvOrders_Qty.ReadOnly = True
        Me.dgvOrders_Qty.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_Qty.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_Qty.Width = 40
        '
        'dgvOrders_UInit
        '
        Me.dgvOrders_UInit.DataPropertyName = "UInit"
        Me.dgvOrders_UInit.HeaderText = "UNIT"
        Me.dgvOrders_UInit.Name = "dgvOrders_UInit"
        Me.dgvOrders_UInit.ReadOnly = True
        Me.dgvOrders_UInit.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_UInit.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_UInit.Visible = False
        Me.dgvOrders_UInit.Width = 51
        '
        'dgvOrders_DatePrinted
        '
        Me.dgvOrders_DatePrinted.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Me.dgvOrders_DatePrinted.DataPropertyName = "DatePrinted"
        Me.dgvOrders_DatePrinted.HeaderText = "DATEPRINTED"
        Me.dgvOrders_DatePrinted.Name = "dgvOrders_DatePrinted"
        Me.dgvOrders_DatePrinted.ReadOnly = True
        Me.dgvOrders_DatePrinted.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_DatePrinted.SortMode = DataGridViewColumnSortMode.NotSortable
        '
        'dgvOrders_Notes
        '
        Me.dgvOrders_Notes.DataPropertyName = "Notes"
        Me.dgvOrders_Notes.HeaderText = "NOTES"
        Me.dgvOrders_Notes.Name = "dgvOrders_Notes"
        Me.dgvOrders_Notes.ReadOnly = True
        Me.dgvOrders_Notes.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_Notes.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_Notes.Visible = False
        Me.dgvOrders_Notes.Width = 60
        '
        'dgvOrders_LPInit
        '
        Me.dgvOrders_LPInit.DataPropertyName = "LPInit"
        Me.dgvOrders_LPInit.HeaderText = "LPINIT"
        Me.dgvOrders_LPInit.Name = "dgvOrders_LPInit"
        Me.dgvOrders_LPInit.ReadOnly = True
        Me.dgvOrders_LPInit.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_LPInit.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_LPInit.Visible = False
        Me.dgvOrders_LPInit.Width = 69
        '
        'dgvOrders_LAInit
        '
        Me.dgvOrders_LAInit.DataPropertyName = "LAInit"
        Me.dgvOrders_LAInit.HeaderText = "LAINIT"
        Me.dgvOrders_LAInit.Name = "dgvOrders_LAInit"
        Me.dgvOrders_LAInit.ReadOnly = True
        Me.dgvOrders_LAInit.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_LAInit.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_LAInit.Visible = False
        Me.dgvOrders_LAInit.Width = 69
        '
        'dgvOrders_PrinterNo
        '
        Me.dgvOrders_PrinterNo.DataPropertyName = "PrinterNo"
        Me.dgvOrders_PrinterNo.HeaderText = "PRINTERNO"
        Me.dgvOrders_PrinterNo.Name = "dgvOrders_PrinterNo"
        Me.dgvOrders_PrinterNo.ReadOnly = True
        Me.dgvOrders_PrinterNo.Resizable = DataGridViewTriState.[False]
        Me.dgvOrders_PrinterNo.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOrders_PrinterNo.Visible = False
        Me.dgvOrders_PrinterNo.Width = 96
        '
        'bndOrders
        '
        Me.bndOrders.DataMember = "tblOrders"
        Me.bndOrders.DataSource = Me.rstApp
        '
        'rstApp
        '
        Me.rstApp.DataSetName = "App"
        Me.rstApp.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        '
        'txtDueDate
        '
        Me.txtDueDate.Anchor = AnchorStyles.Left
        Me.txtDueDate.BackColor = Color.DarkGray
        Me.txtDueDate.BorderStyle = BorderStyle.FixedSingle
        Me.txtDueDate.CharacterCasing = CharacterCasing.Upper
        Me.txtDueDate.DataBindings.Add(New Binding("Text", Me.bndOrders, "DueDate", True))
        Me.txtDueDate.ForeColor = Color.Black
        Me.txtDueDate.Location = New Point(135, 99)
        Me.txtDueDate.MaxLength = 10
        Me.txtDueDate.Name = "txtDueDate"
        Me.txtDueDate.Size = New Size(150, 26)
        Me.txtDueDate.TabIndex = 7
        '
        'txtOrder
        '
        Me.txtOrder.Anchor = AnchorStyles.Left
        Me.txtOrder.BackColor = Color.DarkGray
        Me.txtOrder.BorderStyle = BorderStyle.FixedSingle
        Me.txtOrder.CharacterCasing = CharacterCasing.Upper
        Me.txtOrder.DataBindings.Add(New Binding("Text", Me.bndOrders, "Order", True))
        Me.txtOrder.Enabled = False
        Me.txtOrder.ForeColor = Color.Black
        Me.txtOrder.Location = New Point(135, 67)
        Me.txtOrder.MaxLength = 10
        Me.txtOrder.Name = "txtOrder"
        Me.txtOrder.Size = New Size(150, 26)
        Me.txtOrder.TabIndex = 5
        '
        'lblIDRecord
        '
        Me.lblIDRecord.Anchor = AnchorStyles.Right
        Me.lblIDRecord.AutoSize = True
        Me.lblIDRecord.ForeColor = Color.DarkRed
        Me.lblIDRecord.Location = New Point(39, 6)
        Me.lblIDRecord.Margin = New Padding(3)
        Me.lblIDRecord.Name = "lblIDRecord"
        Me.lblIDRecord.Size = New Size(90, 19)
        Me.lblIDRecord.TabIndex = 0
        Me.lblIDRecord.Text = "IDRecord:"
        Me.lblIDRecord.TextAlign = ContentAlignment.MiddleRight
        '
        'lblSerialPFX
        '
        Me.lblSerialPFX.Anchor = AnchorStyles.Right
        Me.lblSerialPFX.AutoSize = True
        Me.lblSerialPFX.ForeColor = Color.DarkRed
        Me.lblSerialPFX.Location = New Point(30, 390)
        Me.lblSerialPFX.Margin = New Padding(3)
        Me.lblSerialPFX.Name = "lblSerialPFX"
        Me.lblSerialPFX.Size = New Size(99, 19)
        Me.lblSerialPFX.TabIndex = 25
        Me.lblSerialPFX.Text = "SerialPFX:"
        Me.lblSerialPFX.TextAlign = ContentAlignment.MiddleRight
        '
        'lblESerial
        '
        Me.lblESerial.Anchor = AnchorStyles.Right
        Me.lblESerial.AutoSize = True
        Me.lblESerial.ForeColor = Color.DarkRed
        Me.lblESerial.Location = New Point(48, 486)
        Me.lblESerial.Margin = New Padding(3)
        Me.lblESerial.Name = "lblESerial"
        Me.lblESerial.Size = New Size(81, 19)
        Me.lblESerial.TabIndex = 31
        Me.lblESerial.Text = "ESerial:"
        Me.lblESerial.TextAlign = ContentAlignment.MiddleRight
        '
        'lblSerialSFX
        '
        Me.lblSerialSFX.Anchor = AnchorStyles.Right
        Me.lblSerialSFX.AutoSize = True
        Me.lblSerialSFX.ForeColor = Color.DarkRed
        Me.lblSerialSFX.Location = New Point(30, 518)
        Me.lblSerialSFX.Margin = New Padding(3)
        Me.lblSerialSFX.Name = "lblSerialSFX"
        Me.lblSerialSFX.Size = New Size(99, 19)
        Me.lblSerialSFX.TabIndex = 33
        Me.lblSerialSFX.Text = "SerialSFX:"
        Me.lblSerialSFX.TextAlign = ContentAlignment.MiddleRight
        '
        'lblSerialBWPFX
        '
        Me.lblSerialBWPFX.Anchor = AnchorStyles.Right
        Me.lblSerialBWPFX.AutoSize = True
        Me.lblSerialBWPFX.ForeColor = Color.Black
        Me.lblSerialBWPFX.Location = New Point(12, 422)
        Me.lblSerialBWPFX.Margin = New Padding(3)
        Me.lblSerialBWPFX.Name = "lblSerialBWPFX"
        Me.lblSerialBWPFX.Size = New Size(117, 19)
        Me.lblSerialBWPFX.TabIndex = 27
        Me.lblSerialBWPFX.Text = "SerialBWPFX:"
        Me.lblSerialBWPFX.TextAlign = ContentAlignment.MiddleRight
        '
        'lblESerialBW
        '
        Me.lblESerialBW.Anchor = AnchorStyles.Right
        Me.lblESerialBW.AutoSize = True
        Me.lblESerialBW.ForeColor = Color.Black
        Me.lblESerialBW.Location = New Point(30, 454)
        Me.lblESerialBW.Margin = New Padding(3)
        Me.lblESerialBW.Name = "lblESerialBW"
        Me.lblESerialBW.Size = New Size(99, 19)
        Me.lblESerialBW.TabIndex = 29
        Me.lblESerialBW.Text = "ESerialBW:"
        Me.lblESerialBW.TextAlign = ContentAlignment.MiddleRight
        '
        'lblQty
        '
        Me.lblQty.Anchor = AnchorStyles.Right
        Me.lblQty.AutoSize = True
        Me.lblQty.ForeColor = Color.DarkRed
        Me.lblQty.Location = New Point(84, 550)
        Me.lblQty.Margin = New Padding(3)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New Size(45, 19)
        Me.lblQty.TabIndex = 35
        Me.lblQty.Text = "Qty:"
        Me.lblQty.TextAlign = ContentAlignment.MiddleRight
        '
        'lblUInit
        '
        Me.lblUInit.Anchor = AnchorStyles.Right
        Me.lblUInit.AutoSize = True
        Me.lblUInit.ForeColor = Color.Black
        Me.lblUInit.Location = New Point(66, 582)
        Me.lblUInit.Margin = New Padding(3)
        Me.lblUInit.Name = "lblUInit"
        Me.lblUInit.Size = New Size(63, 19)
        Me.lblUInit.TabIndex = 37
        Me.lblUInit.Text = "UInit:"
        Me.lblUInit.TextAlign = ContentAlignment.MiddleRight
        '
        'lblDatePrinted
        '
        Me.lblDatePrinted.Anchor = AnchorStyles.Right
        Me.lblDatePrinted.AutoSize = True
        Me.lblDatePrinted.ForeColor = Color.Black
        Me.lblDatePrinted.Location = New Point(3, 614)
        Me.lblDatePrinted.Margin = New Padding(3)
        Me.lblDatePrinted.Name = "lblDatePrinted"
        Me.lblDatePrinted.Size = New Size(126, 19)
        Me.lblDatePrinted.TabIndex = 39
        Me.lblDatePrinted.Text = "Date Printed:"
        Me.lblDatePrinted.TextAlign = ContentAlignment.MiddleRight
        '
        'lblLPInit
        '
        Me.lblLPInit.Anchor = AnchorStyles.Right
        Me.lblLPInit.AutoSize = True
        Me.lblLPInit.ForeColor = Color.Black
        Me.lblLPInit.Location = New Point(57, 717)
        Me.lblLPInit.Margin = New Padding(3)
        Me.lblLPInit.Name = "lblLPInit"
        Me.lblLPInit.Size = New Size(72, 19)
        Me.lblLPInit.TabIndex = 43
        Me.lblLPInit.Text = "LPInit:"
        Me.lblLPInit.TextAlign = ContentAlignment.MiddleRight
        '
        'lblLAInit
        '
        Me.lblLAInit.Anchor = AnchorStyles.Right
        Me.lblLAInit.AutoSize = True
        Me.lblLAInit.ForeColor = Color.Black
        Me.lblLAInit.Location = New Point(57, 749)
        Me.lblLAInit.Margin = New Padding(3)
        Me.lblLAInit.Name = "lblLAInit"
        Me.lblLAInit.Size = New Size(72, 19)
        Me.lblLAInit.TabIndex = 45
        Me.lblLAInit.Text = "LAInit:"
        Me.lblLAInit.TextAlign = ContentAlignment.MiddleRight
        '
        'lblPrinter
        '
        Me.lblPrinter.Anchor = AnchorStyles.Right
        Me.lblPrinter.AutoSize = True
        Me.lblPrinter.ForeColor = Color.Black
        Me.lblPrinter.Location = New Point(48, 781)
        Me.lblPrinter.Margin = New Padding(3)
        Me.lblPrinter.Name = "lblPrinter"
        Me.lblPrinter.Size = New Size(81, 19)
        Me.lblPrinter.TabIndex = 47
        Me.lblPrinter.Text = "Printer:"
        Me.lblPrinter.TextAlign = ContentAlignment.MiddleRight
        '
        'lblNotes
        '
        Me.lblNotes.Anchor = AnchorStyles.Right
        Me.lblNotes.AutoSize = True
        Me.lblNotes.ForeColor = Color.Black
        Me.lblNotes.Location = New Point(66, 666)
        Me.lblNotes.Margin = New Padding(3)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New Size(63, 19)
        Me.lblNotes.TabIndex = 41
        Me.lblNotes.Text = "Notes:"
        Me.lblNotes.TextAlign = ContentAlignment.MiddleRight
        '
        'lblDept
        '
        Me.lblDept.Anchor = AnchorStyles.Right
        Me.lblDept.AutoSize = True
        Me.lblDept.ForeColor = Color.DarkRed
        Me.lblDept.Location = New Point(75, 134)
        Me.lblDept.Margin = New Padding(3)
        Me.lblDept.Name = "lblDept"
        Me.lblDept.Size = New Size(54, 19)
        Me.lblDept.TabIndex = 8
        Me.lblDept.Text = "Dept:"
        Me.lblDept.TextAlign = ContentAlignment.MiddleRight
        '
        'lblSite
        '
        Me.lblSite.Anchor = AnchorStyles.Right
        Me.lblSite.AutoSize = True
        Me.lblSite.ForeColor = Color.DarkRed
        Me.lblSite.Location = New Point(75, 38)
        Me.lblSite.Margin = New Padding(3)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New Size(54, 19)
        Me.lblSite.TabIndex = 2
        Me.lblSite.Text = "Site:"
        Me.lblSite.TextAlign = ContentAlignment.MiddleRight
        '
        'lblOrder
        '
        Me.lblOrder.Anchor = AnchorStyles.Right
        Me.lblOrder.AutoSize = True
        Me.lblOrder.ForeColor = Color.DarkRed
        Me.lblOrder.Location = New Point(66, 70)
        Me.lblOrder.Margin = New Padding(3)
        Me.lblOrder.Name = "lblOrder"
        Me.lblOrder.Size = New Size(63, 19)
        Me.lblOrder.TabIndex = 4
        Me.lblOrder.Text = "Order:"
        Me.lblOrder.TextAlign = ContentAlignment.MiddleRight
        '
        'lblDueDate
        '
        Me.lblDueDate.Anchor = AnchorStyles.Right
        Me.lblDueDate.AutoSize = True
        Me.lblDueDate.ForeColor = Color.DarkRed
        Me.lblDueDate.Location = New Point(39, 102)
        Me.lblDueDate.Margin = New Padding(3)
        Me.lblDueDate.Name = "lblDueDate"
        Me.lblDueDate.Size = New Size(90, 19)
        Me.lblDueDate.TabIndex = 6
        Me.lblDueDate.Text = "Due Date:"
        Me.lblDueDate.TextAlign = ContentAlignment.MiddleRight
        '
        'txtIDRecord
        '
        Me.txtIDRecord.Anchor = AnchorStyles.Left
        Me.txtIDRecord.BackColor = Color.DarkGray
        Me.txtIDRecord.BorderStyle = BorderStyle.FixedSingle
        Me.txtIDRecord.CharacterCasing = CharacterCasing.Upper
        Me.txtIDRecord.DataBindings.Add(New Binding("Text", Me.bndOrders, "IDRecord", True))
        Me.txtIDRecord.Enabled = False
        Me.txtIDRecord.Font = New Font("Consolas", 12.0!, FontStyle.Bold)
        Me.txtIDRecord.ForeColor = Color.Black
        Me.txtIDRecord.Location = New Point(135, 3)
        Me.txtIDRecord.MaxLength = 10
        Me.txtIDRecord.Name = "txtIDRecord"
        Me.txtIDRecord.Size = New Size(150, 26)
        Me.txtIDRecord.TabIndex = 1
        '
        'txtSite
        '
        Me.txtSite.Anchor = AnchorStyles.Left
        Me.txtSite.BackColor = Color.DarkGray
        Me.txtSite.BorderStyle = BorderStyle.FixedSingle
        Me.txtSite.CharacterCasing = CharacterCasing.Upper
        Me.txtSite.DataBindings.Add(New Binding("Text", Me.bndOrders, "Site", True))
        Me.txtSite.ForeColor = Color.Black
        Me.txtSite.Location = New Point(135, 35)
        Me.txtSite.MaxLength = 3
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Size = New Size(150, 26)
        Me.txtSite.TabIndex = 3
        '
        'txtDept
        '
        Me.txtDept.Anchor = AnchorStyles.Left
        Me.txtDept.BackColor = Color.DarkGray
        Me.txtDept.BorderStyle = BorderStyle.FixedSingle
        Me.txtDept.CharacterCasing = CharacterCasing.Upper
        Me.txtDept.DataBindings.Add(New Binding("Text", Me.bndOrders, "Dept", True))
        Me.txtDept.ForeColor = Color.Black
        Me.txtDept.Location = New Point(135, 131)
        Me.txtDept.MaxLength = 2
        Me.txtDept.Name = "txtDept"
        Me.txtDept.Size = New Size(150, 26)
        Me.txtDept.TabIndex = 9
        '
        'txtLPInit
        '
        Me.txtLPInit.Anchor = AnchorStyles.Left
        Me.txtLPInit.BackColor = Color.DarkGray
        Me.txtLPInit.BorderStyle = BorderStyle.FixedSingle
        Me.txtLPInit.CharacterCasing = CharacterCasing.Upper
        Me.txtLPInit.DataBindings.Add(New Binding("Text", Me.bndOrders, "LPInit", True))
        Me.txtLPInit.ForeColor = Color.Black
        Me.txtLPInit.Location = New Point(135, 714)
        Me.txtLPInit.MaxLength = 3
        Me.txtLPInit.Name = "txtLPInit"
        Me.txtLPInit.Size = New Size(150, 26)
        Me.txtLPInit.TabIndex = 44
        '
        'txtLAInit
        '
        Me.txtLAInit.Anchor = AnchorStyles.Left
        Me.txtLAInit.BackColor = Color.DarkGray
        Me.txtLAInit.BorderStyle = BorderStyle.FixedSingle
        Me.txtLAInit.CharacterCasing = CharacterCasing.Upper
        Me.txtLAInit.DataBindings.Add(New Binding("Text", Me.bndOrders, "LAInit", True))
        Me.txtLAInit.ForeColor = Color.Black
        Me.txtLAInit.Location = New Point(135, 746)
        Me.txtLAInit.MaxLength = 3
        Me.txtLAInit.Name = "txtLAInit"
        Me.txtLAInit.Size = New Size(150, 26)
        Me.txtLAInit.TabIndex = 46
        '
        'txtUInit
        '
        Me.txtUInit.Anchor = AnchorStyles.Left
        Me.txtUInit.BackColor = Color.DarkGray
        Me.txtUInit.BorderStyle = BorderStyle.FixedSingle
        Me.txtUInit.CharacterCasing = CharacterCasing.Upper
        Me.txtUInit.DataBindings.Add(New Binding("Text", Me.bndOrders, "UInit", True))
        Me.txtUInit.ForeColor = Color.Black
        Me.txtUInit.Location = New Point(135, 579)
        Me.txtUInit.MaxLength = 3
        Me.txtUInit.Name = "txtUInit"
        Me.txtUInit.Size = New Size(150, 26)
        Me.txtUInit.TabIndex = 38
        '
        'txtDatePrinted
        '
        Me.txtDatePrinted.Anchor = AnchorStyles.Left
        Me.txtDatePrinted.BackColor = Color.DarkGray
        Me.txtDatePrinted.BorderStyle = BorderStyle.FixedSingle
        Me.txtDatePrinted.CharacterCasing = CharacterCasing.Upper
        Me.txtDatePrinted.DataBindings.Add(New Binding("Text", Me.bndOrders, "DatePrinted", True))
        Me.txtDatePrinted.ForeColor = Color.Black
        Me.txtDatePrinted.Location = New Point(135, 611)
        Me.txtDatePrinted.MaxLength = 10
        Me.txtDatePrinted.Name = "txtDatePrinted"
        Me.txtDatePrinted.Size = New Size(150, 26)
        Me.txtDatePrinted.TabIndex = 40
        '
        'txtSerialPFX
        '
        Me.txtSerialPFX.Anchor = AnchorStyles.Left
        Me.txtSerialPFX.BackColor = Color.DarkGray
        Me.txtSerialPFX.BorderStyle = BorderStyle.FixedSingle
        Me.txtSerialPFX.CharacterCasing = CharacterCasing.Upper
        Me.txtSerialPFX.DataBindings.Add(New Binding("Text", Me.bndOrders, "SerialPFX", True))
        Me.txtSerialPFX.ForeColor = Color.Black
        Me.txtSerialPFX.Location = New Point(135, 387)
        Me.txtSerialPFX.MaxLength = 2
        Me.txtSerialPFX.Name = "txtSerialPFX"
        Me.txtSerialPFX.Size = New Size(150, 26)
        Me.txtSerialPFX.TabIndex = 26
        '
        'txtESerial
        '
        Me.txtESerial.Anchor = AnchorStyles.Left
        Me.txtESerial.BackColor = Color.DarkGray
        Me.txtESerial.BorderStyle = BorderStyle.FixedSingle
        Me.txtESerial.CharacterCasing = CharacterCasing.Upper
        Me.txtESerial.DataBindings.Add(New Binding("Text", Me.bndOrders, "Serial", True))
        Me.txtESerial.ForeColor = Color.Black
        Me.txtESerial.Location = New Point(135, 483)
        Me.txtESerial.MaxLength = 6
        Me.txtESerial.Name = "txtESerial"
        Me.txtESerial.Size = New Size(150, 26)
        Me.txtESerial.TabIndex = 32
        '
        'txtSerialSFX
        '
        Me.txtSerialSFX.Anchor = AnchorStyles.Left
        Me.txtSerialSFX.BackColor = Color.DarkGray
        Me.txtSerialSFX.BorderStyle = BorderStyle.FixedSingle
        Me.txtSerialSFX.CharacterCasing = CharacterCasing.Upper
        Me.txtSerialSFX.DataBindings.Add(New Binding("Text", Me.bndOrders, "SerialSFX", True))
        Me.txtSerialSFX.ForeColor = Color.Black
        Me.txtSerialSFX.Location = New Point(135, 515)
        Me.txtSerialSFX.MaxLength = 1
        Me.txtSerialSFX.Name = "txtSerialSFX"
        Me.txtSerialSFX.Size = New Size(150, 26)
        Me.txtSerialSFX.TabIndex = 34
        '
        'txtSerialBWPFX
        '
        Me.txtSerialBWPFX.Anchor = AnchorStyles.Left
        Me.txtSerialBWPFX.BackColor = Color.DarkGray
        Me.txtSerialBWPFX.BorderStyle = BorderStyle.FixedSingle
        Me.txtSerialBWPFX.CharacterCasing = CharacterCasing.Upper
        Me.txtSerialBWPFX.DataBindings.Add(New Binding("Text", Me.bndOrders, "SerialBWPFX", True))
        Me.txtSerialBWPFX.ForeColor = Color.Black
        Me.txtSerialBWPFX.Location = New Point(135, 419)
        Me.txtSerialBWPFX.MaxLength = 3
        Me.txtSerialBWPFX.Name = "txtSerialBWPFX"
        Me.txtSerialBWPFX.Size = New Size(150, 26)
        Me.txtSerialBWPFX.TabIndex = 28
        '
        'txtQty
        '
        Me.txtQty.Anchor = AnchorStyles.Left
        Me.txtQty.BackColor = Color.DarkGray
        Me.txtQty.BorderStyle = BorderStyle.FixedSingle
        Me.txtQty.CharacterCasing = CharacterCasing.Upper
        Me.txtQty.DataBindings.Add(New Binding("Text", Me.bndOrders, "Qty", True))
        Me.txtQty.ForeColor = Color.Black
        Me.txtQty.Location = New Point(135, 547)
        Me.txtQty.MaxLength = 4
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New Size(150, 26)
        Me.txtQty.TabIndex = 36
        '
        'txtPrinter
        '
        Me.txtPrinter.Anchor = AnchorStyles.Left
        Me.txtPrinter.BackColor = Color.DarkGray
        Me.txtPrinter.BorderStyle = BorderStyle.FixedSingle
        Me.txtPrinter.CharacterCasing = CharacterCasing.Upper
        Me.txtPrinter.DataBindings.Add(New Binding("Text", Me.bndOrders, "PrinterNo", True))
        Me.txtPrinter.ForeColor = Color.Black
        Me.txtPrinter.Location = New Point(135, 778)
        Me.txtPrinter.MaxLength = 10
        Me.txtPrinter.Name = "txtPrinter"
        Me.txtPrinter.Size = New Size(150, 26)
        Me.txtPrinter.TabIndex = 48
        '
        'txtESerialBW
        '
        Me.txtESerialBW.Anchor = AnchorStyles.Left
        Me.txtESerialBW.BackColor = Color.DarkGray
        Me.txtESerialBW.BorderStyle = BorderStyle.FixedSingle
        Me.txtESerialBW.CharacterCasing = CharacterCasing.Upper
        Me.txtESerialBW.DataBindings.Add(New Binding("Text", Me.bndOrders, "SerialBW", True))
        Me.txtESerialBW.ForeColor = Color.Black
        Me.txtESerialBW.Location = New Point(135, 451)
        Me.txtESerialBW.MaxLength = 9
        Me.txtESerialBW.Name = "txtESerialBW"
        Me.txtESerialBW.Size = New Size(150, 26)
        Me.txtESerialBW.TabIndex = 30
        '
        'lblModel
        '
        Me.lblModel.Anchor = AnchorStyles.Right
        Me.lblModel.AutoSize = True
        Me.lblModel.ForeColor = Color.DarkRed
        Me.lblModel.Location = New Point(66, 166)
        Me.lblModel.Margin = New Padding(3)
        Me.lblModel.Name = "lblModel"
        Me.lblModel.Size = New Size(63, 19)
        Me.lblModel.TabIndex = 10
        Me.lblModel.Text = "Model:"
        Me.lblModel.TextAlign = ContentAlignment.MiddleRight
        '
        'txtModel
        '
        Me.txtModel.Anchor = AnchorStyles.Left
        Me.txtModel.BackColor = Color.DarkGray
        Me.txtModel.BorderStyle = BorderStyle.FixedSingle
        Me.txtModel.CharacterCasing = CharacterCasing.Upper
        Me.txtModel.DataBindings.Add(New Binding("Text", Me.bndOrders, "Model", True))
        Me.txtModel.ForeColor = Color.Black
        Me.txtModel.Location = New Point(135, 163)
        Me.txtModel.MaxLength = 13
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New Size(150, 26)
        Me.txtModel.TabIndex = 11
        '
        'lblLine1
        '
        Me.lblLine1.Anchor = AnchorStyles.Right
        Me.lblLine1.AutoSize = True
        Me.lblLine1.ForeColor = Color.DarkRed
        Me.lblLine1.Location = New Point(66, 198)
        Me.lblLine1.Margin = New Padding(3)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Size = New Size(63, 19)
        Me.lblLine1.TabIndex = 12
        Me.lblLine1.Text = "Line1:"
        Me.lblLine1.TextAlign = ContentAlignment.MiddleRight
        '
        'txtLine1
        '
        Me.txtLine1.Anchor = AnchorStyles.Left
        Me.txtLine1.BackColor = Color.DarkGray
        Me.txtLine1.BorderStyle = BorderStyle.FixedSingle
        Me.txtLine1.CharacterCasing = CharacterCasing.Upper
        Me.txtLine1.DataBindings.Add(New Binding("Text", Me.bndOrders, "Line1", True))
        Me.txtLine1.ForeColor = Color.Black
        Me.txtLine1.Location = New Point(135, 195)
        Me.txtLine1.MaxLength = 4
        Me.txtLine1.Name = "txtLine1"
        Me.txtLine1.Size = New Size(150, 26)
        Me.txtLine1.TabIndex = 13
        '
        'lblMKTCode
        '
        Me.lblMKTCode.Anchor = AnchorStyles.Right
        Me.lblMKTCode.AutoSize = True
        Me.lblMKTCode.ForeColor = Color.DarkRed
        Me.lblMKTCode.Location = New Point(48, 326)
        Me.lblMKTCode.Margin = New Padding(3)
        Me.lblMKTCode.Name = "lblMKTCode"
        Me.lblMKTCode.Size = New Size(81, 19)
        Me.lblMKTCode.TabIndex = 20
        Me.lblMKTCode.Text = "MTKCode:"
        Me.lblMKTCode.TextAlign = ContentAlignment.MiddleRight
        '
        'txtMKTCode
        '
        Me.txtMKTCode.Anchor = AnchorStyles.Left
        Me.txtMKTCode.BackColor = Color.DarkGray
        Me.txtMKTCode.BorderStyle = BorderStyle.FixedSingle
        Me.txtMKTCode.CharacterCasing = CharacterCasing.Upper
        Me.txtMKTCode.DataBindings.Add(New Binding("Text", Me.bndOrders, "MKTCode", True))
        Me.txtMKTCode.ForeColor = Color.Black
        Me.txtMKTCode.Location = New Point(135, 323)
        Me.txtMKTCode.MaxLength = 16
        Me.txtMKTCode.Name = "txtMKTCode"
        Me.txtMKTCode.Size = New Size(150, 26)
        Me.txtMKTCode.TabIndex = 21
        '
        'lblLine2
        '
        Me.lblLine2.Anchor = AnchorStyles.Right
        Me.lblLine2.AutoSize = True
        Me.lblLine2.ForeColor = Color.DarkRed
        Me.lblLine2.Location = New Point(66, 230)
        Me.lblLine2.Margin = New Padding(3)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Size = New Size(63, 19)
        Me.lblLine2.TabIndex = 14
        Me.lblLine2.Text = "Line2:"
        Me.lblLine2.TextAlign = ContentAlignment.MiddleRight
        '
        'txtLine2
        '
        Me.txtLine2.Anchor = AnchorStyles.Left
        Me.txtLine2.BackColor = Color.DarkGray
        Me.txtLine2.BorderStyle = BorderStyle.FixedSingle
        Me.txtLine2.CharacterCasing = CharacterCasing.Upper
        Me.txtLine2.DataBindings.Add(New Binding("Text", Me.bndOrders, "Line2", True))
        Me.txtLine2.ForeColor = Color.Black
        Me.txtLine2.Location = New Point(135, 227)
        Me.txtLine2.MaxLength = 4
        Me.txtLine2.Name = "txtLine2"
        Me.txtLine2.Size = New Size(150, 26)
        Me.txtLine2.TabIndex = 15
        '
        'btnMKTCode
        '
        Me.btnMKTCode.Anchor = AnchorStyles.Left
        Me.btnMKTCode.BackgroundImage = CType(resources.GetObject("btnMKTCode.BackgroundImage"), Image)
        Me.btnMKTCode.BackgroundImageLayout = ImageLayout.Stretch
        Me.btnMKTCode.FlatAppearance.BorderSize = 0
        Me.btnMKTCode.FlatStyle = FlatStyle.Flat
        Me.btnMKTCode.Location = New Point(291, 323)
        Me.btnMKTCode.Name = "btnMKTCode"
        Me.btnMKTCode.Size = New Size(26, 26)
        Me.btnMKTCode.TabIndex = 22
        Me.btnMKTCode.TabStop = False
        Me.btnMKTCode.UseVisualStyleBackColor = True
        '
        'lblLine3
        '
        Me.lblLine3.Anchor = AnchorStyles.Right
        Me.lblLine3.AutoSize = True
        Me.lblLine3.ForeColor = Color.DarkRed
        Me.lblLine3.Location = New Point(66, 262)
        Me.lblLine3.Margin = New Padding(3)
        Me.lblLine3.Name = "lblLine3"
        Me.lblLine3.Size = New Size(63, 19)
        Me.lblLine3.TabIndex = 16
        Me.lblLine3.Text = "Line3:"
        Me.lblLine3.TextAlign = ContentAlignment.MiddleRight
        '
        'lblUPCode
        '
        Me.lblUPCode.Anchor = AnchorStyles.Right
        Me.lblUPCode.AutoSize = True
        Me.lblUPCode.ForeColor = Color.DarkRed
        Me.lblUPCode.Location = New Point(57, 358)
        Me.lblUPCode.Margin = New Padding(3)
        Me.lblUPCode.Name = "lblUPCode"
        Me.lblUPCode.Size = New Size(72, 19)
        Me.lblUPCode.TabIndex = 23
        Me.lblUPCode.Text = "UPCode:"
        Me.lblUPCode.TextAlign = ContentAlignment.MiddleRight
        '
        'txtUPCode
        '
        Me.txtUPCode.Anchor = AnchorStyles.Left
        Me.txtUPCode.BackColor = Color.DarkGray
        Me.txtUPCode.BorderStyle = BorderStyle.FixedSingle
        Me.txtUPCode.CharacterCasing = CharacterCasing.Upper
        Me.txtUPCode.DataBindings.Add(New Binding("Text", Me.bndOrders, "UPCCode", True))
        Me.txtUPCode.ForeColor = Color.Black
        Me.txtUPCode.Location = New Point(135, 355)
        Me.txtUPCode.MaxLength = 11
        Me.txtUPCode.Name = "txtUPCode"
        Me.txtUPCode.Size = New Size(150, 26)
        Me.txtUPCode.TabIndex = 24
        '
        'txtLine3
        '
        Me.txtLine3.Anchor = AnchorStyles.Left
        Me.txtLine3.BackColor = Color.DarkGray
        Me.txtLine3.BorderStyle = BorderStyle.FixedSingle
        Me.txtLine3.CharacterCasing = CharacterCasing.Upper
        Me.txtLine3.DataBindings.Add(New Binding("Text", Me.bndOrders, "Line3", True))
        Me.txtLine3.ForeColor = Color.Black
        Me.txtLine3.Location = New Point(135, 259)
        Me.txtLine3.MaxLength = 4
        Me.txtLine3.Name = "txtLine3"
        Me.txtLine3.Size = New Size(150, 26)
        Me.txtLine3.TabIndex = 17
        '
        'lblLine4
        '
        Me.lblLine4.Anchor = AnchorStyles.Right
        Me.lblLine4.AutoSize = True
        Me.lblLine4.ForeColor = Color.DarkRed
        Me.lblLine4.Location = New Point(66, 294)
        Me.lblLine4.Margin = New Padding(3)
        Me.lblLine4.Name = "lblLine4"
        Me.lblLine4.Size = New Size(63, 19)
        Me.lblLine4.TabIndex = 18
        Me.lblLine4.Text = "Line4:"
        Me.lblLine4.TextAlign = ContentAlignment.MiddleRight
        '
        'txtLine4
        '
        Me.txtLine4.Anchor = AnchorStyles.Left
        Me.txtLine4.BackColor = Color.DarkGray
        Me.txtLine4.BorderStyle = BorderStyle.FixedSingle
        Me.txtLine4.CharacterCasing = CharacterCasing.Upper
        Me.txtLine4.DataBindings.Add(New Binding("Text", Me.bndOrders, "Line4", True))
        Me.txtLine4.ForeColor = Color.Black
        Me.txtLine4.Location = New Point(135, 291)
        Me.txtLine4.MaxLength = 4
        Me.txtLine4.Name = "txtLine4"
        Me.txtLine4.Size = New Size(150, 26)
        Me.txtLine4.TabIndex = 19
        '
        'staMain
        '
        Me.staMain.BackColor = SystemColors.Control
        Me.staMain.Font = New Font("Consolas", 12.0!)
        Me.staMain.ImageScalingSize = New Size(24, 24)
        Me.staMain.Items.AddRange(New ToolStripItem() {Me.staMain_Info, Me.staMain_Version, Me.staMain_User, Me.staMain_Date})
        Me.staMain.Location = New Point(0, 892)
        Me.staMain.Margin = New Padding(3, 9, 3, 3)
        Me.staMain.Name = "staMain"
        Me.staMain.Size = New Size(1334, 30)
        Me.staMain.SizingGrip = False
        Me.staMain.TabIndex = 4
        '
        'staMain_Info
        '
        Me.staMain_Info.Image = CType(resources.GetObject("staMain_Info.Image"), Image)
        Me.staMain_Info.ImageAlign = ContentAlignment.MiddleLeft
        Me.staMain_Info.Margin = New Padding(3)
        Me.staMain_Info.Name = "staMain_Info"
        Me.staMain_Info.Size = New Size(1016, 24)
        Me.staMain_Info.Spring = True
        Me.staMain_Info.Text = "Information"
        Me.staMain_Info.TextAlign = ContentAlignment.MiddleLeft
        '
        'staMain_Version
        '
        Me.staMain_Version.Image = CType(resources.GetObject("staMain_Version.Image"), Image)
        Me.staMain_Version.ImageAlign = ContentAlignment.MiddleRight
        Me.staMain_Version.Margin = New Padding(3)
        Me.staMain_Version.Name = "staMain_Version"
        Me.staMain_Version.Size = New Size(96, 24)
        Me.staMain_Version.Text = "Version"
        Me.staMain_Version.TextAlign = ContentAlignment.MiddleRight
        '
        'staMain_User
        '
        Me.staMain_User.Image = CType(resources.GetObject("staMain_User.Image"), Image)
        Me.staMain_User.ImageAlign = ContentAlignment.MiddleRight
        Me.staMain_User.Margin = New Padding(3)
        Me.staMain_User.Name = "staMain_User"
        Me.staMain_User.Size = New Size(69, 24)
        Me.staMain_User.Text = "User"
        Me.staMain_User.TextAlign = ContentAlignment.MiddleRight
        '
        'staMain_Date
        '
        Me.staMain_Date.Image = CType(resources.GetObject("staMain_Date.Image"), Image)
        Me.staMain_Date.ImageAlign = ContentAlignment.MiddleRight
        Me.staMain_Date.Margin = New Padding(3)
        Me.staMain_Date.Name = "staMain_Date"
        Me.staMain_Date.Size = New Size(114, 24)
        Me.staMain_Date.Text = "Date/Time"
        Me.staMain_Date.TextAlign = ContentAlignment.MiddleRight
        '
        'tlpOrders
        '
        Me.tlpOrders.AutoSize = True
        Me.tlpOrders.AutoSizeMode = AutoSizeMode.GrowAndShrink
        Me.tlpOrders.ColumnCount = 3
        Me.tlpOrders.ColumnStyles.Add(New ColumnStyle())
        Me.tlpOrders.ColumnStyles.Add(New ColumnStyle())
        Me.tlpOrders.ColumnStyles.Add(New ColumnStyle())
        Me.tlpOrders.Controls.Add(Me.lblIDRecord, 0, 0)
        Me.tlpOrders.Controls.Add(Me.txtIDRecord, 1, 0)
        Me.tlpOrders.Controls.Add(Me.lblSite, 0, 1)
        Me.tlpOrders.Controls.Add(Me.txtSite, 1, 1)
        Me.tlpOrders.Controls.Add(Me.lblOrder, 0, 2)
        Me.tlpOrders.Controls.Add(Me.txtOrder, 1, 2)
        Me.tlpOrders.Controls.Add(Me.lblDueDate, 0, 3)
        Me.tlpOrders.Controls.Add(Me.txtDueDate, 1, 3)
        Me.tlpOrders.Controls.Add(Me.lblDept, 0, 4)
        Me.tlpOrders.Controls.Add(Me.txtDept, 1, 4)
        Me.tlpOrders.Controls.Add(Me.lblModel, 0, 5)
        Me.tlpOrders.Controls.Add(Me.txtModel, 1, 5)
        Me.tlpOrders.Controls.Add(Me.lblLine1, 0, 6)
        Me.tlpOrders.Controls.Add(Me.txtLine1, 1, 6)
        Me.tlpOrders.Controls.Add(Me.lblLine2, 0, 7)
        Me.tlpOrders.Controls.Add(Me.txtLine2, 1, 7)
        Me.tlpOrders.Controls.Add(Me.lblLine3, 0, 8)
        Me.tlpOrders.Controls.Add(Me.txtLine3, 1, 8)
        Me.tlpOrders.Controls.Add(Me.lblLine4, 0, 9)
        Me.tlpOrders.Controls.Add(Me.txtLine4, 1, 9)
        Me.tlpOrders.Controls.Add(Me.lblMKTCode, 0, 10)
        Me.tlpOrders.Controls.Add(Me.txtMKTCode, 1, 10)
        Me.tlpOrders.Controls.Add(Me.btnMKTCode, 2, 10)
        Me.tlpOrders.Controls.Add(Me.lblUPCode, 0, 11)
        Me.tlpOrders.Controls.Add(Me.txtUPCode, 1, 11)
        Me.tlpOrders.Controls.Add(Me.lblSerialPFX, 0, 12)
        Me.tlpOrders.Controls.Add(Me.txtSerialPFX, 1, 12)
        Me.tlpOrders.Controls.Add(Me.lblSerialBWPFX, 0, 13)
        Me.tlpOrders.Controls.Add(Me.txtSerialBWPFX, 1, 13)
        Me.tlpOrders.Controls.Add(Me.lblESerialBW, 0, 14)
        Me.tlpOrders.Controls.Add(Me.txtESerialBW, 1, 14)
        Me.tlpOrders.Controls.Add(Me.lblESerial, 0, 15)
        Me.tlpOrders.Controls.Add(Me.txtESerial, 1, 15)
        Me.tlpOrders.Controls.Add(Me.lblSerialSFX, 0, 16)
        Me.tlpOrders.Controls.Add(Me.txtSerialSFX, 1, 16)
        Me.tlpOrders.Controls.Add(Me.lblQty, 0, 17)
        Me.tlpOrders.Controls.Add(Me.txtQty, 1, 17)
        Me.tlpOrders.Controls.Add(Me.lblUInit, 0, 18)
        Me.tlpOrders.Controls.Add(Me.txtUInit, 1, 18)
        Me.tlpOrders.Controls.Add(Me.lblDatePrinted, 0, 19)
        Me.tlpOrders.Controls.Add(Me.txtDatePrinted, 1, 19)
        Me.tlpOrders.Controls.Add(Me.lblNotes, 0, 20)
        Me.tlpOrders.Controls.Add(Me.txtNotes, 1, 20)
        Me.tlpOrders.Controls.Add(Me.lblLPInit, 0, 21)
        Me.tlpOrders.Controls.Add(Me.txtLPInit, 1, 21)
        Me.tlpOrders.Controls.Add(Me.lblLAInit, 0, 22)
        Me.tlpOrders.Controls.Add(Me.txtLAInit, 1, 22)
        Me.tlpOrders.Controls.Add(Me.lblPrinter, 0, 23)
        Me.tlpOrders.Controls.Add(Me.txtPrinter, 1, 23)
        Me.tlpOrders.Dock = DockStyle.Fill
        Me.tlpOrders.Location = New Point(3, 22)
        Me.tlpOrders.Name = "tlpOrders"
        Me.tlpOrders.RowCount = 24
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.RowStyles.Add(New RowStyle())
        Me.tlpOrders.Size = New Size(320, 807)
        Me.tlpOrders.TabIndex = 0
        '
        'txtNotes
        '
        Me.txtNotes.Anchor = AnchorStyles.Left
        Me.txtNotes.BackColor = Color.DarkGray
        Me.txtNotes.BorderStyle = BorderStyle.FixedSingle
        Me.txtNotes.CharacterCasing = CharacterCasing.Upper
        Me.tlpOrders.SetColumnSpan(Me.txtNotes, 2)
        Me.txtNotes.DataBindings.Add(New Binding("Text", Me.bndOrders, "Notes", True))
        Me.txtNotes.ForeColor = Color.Black
        Me.txtNotes.Location = New Point(135, 643)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New Size(150, 65)
        Me.txtNotes.TabIndex = 42
        '
        'grpOrders
        '
        Me.grpOrders.AutoSize = True
        Me.grpOrders.AutoSizeMode = AutoSizeMode.GrowAndShrink
        Me.grpOrders.Controls.Add(Me.tlpOrders)
        Me.grpOrders.ForeColor = Color.DarkBlue
        Me.grpOrders.Location = New Point(130, 48)
        Me.grpOrders.Name = "grpOrders"
        Me.grpOrders.Size = New Size(326, 832)
        Me.grpOrders.TabIndex = 2
        Me.grpOrders.TabStop = False
        Me.grpOrders.Text = "Order Entry"
        '
        'tblOrders
        '
        Me.tblOrders.ClearBeforeFill = True
        '
        'grpResults
        '
        Me.grpResults.Controls.Add(Me.dgvOrders)
        Me.grpResults.ForeColor = Color.DarkBlue
        Me.grpResults.Location = New Point(462, 48)
        Me.grpResults.Name = "grpResults"
        Me.grpResults.Size = New Size(860, 413)
        Me.grpResults.TabIndex = 6
        Me.grpResults.TabStop = False
        Me.grpResults.Text = "Search Results"
        '
        'grpOpen
        '
        Me.grpOpen.Controls.Add(Me.dgvOpen)
        Me.grpOpen.ForeColor = Color.DarkBlue
        Me.grpOpen.Location = New Point(462, 467)
        Me.grpOpen.Name = "grpOpen"
        Me.grpOpen.Size = New Size(860, 413)
        Me.grpOpen.TabIndex = 7
        Me.grpOpen.TabStop = False
        Me.grpOpen.Text = "Open Orders (Double-Click Item To Load Order Group)"
        '
        'dgvOpen
        '
        Me.dgvOpen.AllowUserToAddRows = False
        Me.dgvOpen.AllowUserToDeleteRows = False
        Me.dgvOpen.AllowUserToResizeColumns = False
        Me.dgvOpen.AllowUserToResizeRows = False
        Me.dgvOpen.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvOpen.BackgroundColor = Color.DarkGray
        Me.dgvOpen.BorderStyle = BorderStyle.None
        Me.dgvOpen.CellBorderStyle = DataGridViewCellBorderStyle.None
        Me.dgvOpen.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.BackColor = Color.Goldenrod
        DataGridViewCellStyle5.Font = New Font("Consolas", 12.0!)
        DataGridViewCellStyle5.ForeColor = Color.Black
        DataGridViewCellStyle5.SelectionBackColor = Color.Goldenrod
        DataGridViewCellStyle5.SelectionForeColor = Color.Black
        DataGridViewCellStyle5.WrapMode = DataGridViewTriState.[False]
        Me.dgvOpen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvOpen.ColumnHeadersHeight = 30
        Me.dgvOpen.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvOpen.Columns.AddRange(New DataGridViewColumn() {Me.dgvOpen_IDRecord, Me.dgvOpen_Site, Me.dgvOpen_Order, Me.dgvOpen_DueDate, Me.dgvOpen_Dept, Me.dgvOpen_Model, Me.dgvOpen_Line1, Me.dgvOpen_Line2, Me.dgvOpen_Line3, Me.dgvOpen_Line4, Me.dgvOpen_MKTCode, Me.dgvOpen_UPCode, Me.dgvOpen_SerialPFX, Me.dgvOpen_SerialBWPFX, Me.dgvOpen_SerialBW, Me.dgvOpen_Serial, Me.dgvOpen_SerialSFX, Me.dgvOpen_Qty, Me.dgvOpen_UInit, Me.dgvOpen_DatePrinted, Me.dgvOpen_Notes, Me.dgvOpen_LPInit, Me.dgvOpen_LAInit, Me.dgvOpen_PrinterNo})
        DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = Color.DarkGray
        DataGridViewCellStyle6.Font = New Font("Consolas", 12.0!)
        DataGridViewCellStyle6.ForeColor = Color.DarkBlue
        DataGridViewCellStyle6.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = Color.Black
        DataGridViewCellStyle6.WrapMode = DataGridViewTriState.[False]
        Me.dgvOpen.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgvOpen.Dock = DockStyle.Fill
        Me.dgvOpen.EnableHeadersVisualStyles = False
        Me.dgvOpen.Location = New Point(3, 22)
        Me.dgvOpen.MultiSelect = False
        Me.dgvOpen.Name = "dgvOpen"
        Me.dgvOpen.ReadOnly = True
        Me.dgvOpen.RowHeadersVisible = False
        Me.dgvOpen.RowHeadersWidth = 25
        Me.dgvOpen.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvOpen.ScrollBars = ScrollBars.Vertical
        Me.dgvOpen.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.dgvOpen.Size = New Size(854, 388)
        Me.dgvOpen.TabIndex = 3
        '
        'dgvOpen_IDRecord
        '
        Me.dgvOpen_IDRecord.DataPropertyName = "IDRecord"
        Me.dgvOpen_IDRecord.HeaderText = "RECORDID"
        Me.dgvOpen_IDRecord.Name = "dgvOpen_IDRecord"
        Me.dgvOpen_IDRecord.ReadOnly = True
        Me.dgvOpen_IDRecord.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_IDRecord.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_IDRecord.Visible = False
        Me.dgvOpen_IDRecord.Width = 87
        '
        'dgvOpen_Site
        '
        Me.dgvOpen_Site.DataPropertyName = "Site"
        Me.dgvOpen_Site.HeaderText = "SITE"
        Me.dgvOpen_Site.Name = "dgvOpen_Site"
        Me.dgvOpen_Site.ReadOnly = True
        Me.dgvOpen_Site.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_Site.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_Site.Width = 49
        '
        'dgvOpen_Order
        '
        Me.dgvOpen_Order.DataPropertyName = "Order"
        Me.dgvOpen_Order.HeaderText = "ORDER"
        Me.dgvOpen_Order.Name = "dgvOpen_Order"
        Me.dgvOpen_Order.ReadOnly = True
        Me.dgvOpen_Order.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_Order.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_Order.Width = 58
        '
        'dgvOpen_DueDate
        '
        Me.dgvOpen_DueDate.DataPropertyName = "DueDate"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.dgvOpen_DueDate.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvOpen_DueDate.HeaderText = "DATE DUE"
        Me.dgvOpen_DueDate.Name = "dgvOpen_DueDate"
        Me.dgvOpen_DueDate.ReadOnly = True
        Me.dgvOpen_DueDate.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_DueDate.Width = 104
        '
        'dgvOpen_Dept
        '
        Me.dgvOpen_Dept.DataPropertyName = "Dept"
        Me.dgvOpen_Dept.HeaderText = "DEPT"
        Me.dgvOpen_Dept.Name = "dgvOpen_Dept"
        Me.dgvOpen_Dept.ReadOnly = True
        Me.dgvOpen_Dept.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_Dept.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_Dept.Width = 49
        '
        'dgvOpen_Model
        '
        Me.dgvOpen_Model.DataPropertyName = "Model"
        Me.dgvOpen_Model.HeaderText = "MODEL"
        Me.dgvOpen_Model.Name = "dgvOpen_Model"
        Me.dgvOpen_Model.ReadOnly = True
        Me.dgvOpen_Model.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_Model.SortMode = DataGridViewColumnSortMode.Programmatic
        Me.dgvOpen_Model.Width = 77
        '
        'dgvOpen_Line1
        '
        Me.dgvOpen_Line1.DataPropertyName = "Line1"
        Me.dgvOpen_Line1.HeaderText = "LINE1"
        Me.dgvOpen_Line1.Name = "dgvOpen_Line1"
        Me.dgvOpen_Line1.ReadOnly = True
        Me.dgvOpen_Line1.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_Line1.SortMode = DataGridViewColumnSortMode.Programmatic
        Me.dgvOpen_Line1.Visible = False
        Me.dgvOpen_Line1.Width = 79
        '
        'dgvOpen_Line2
        '
        Me.dgvOpen_Line2.DataPropertyName = "Line2"
        Me.dgvOpen_Line2.HeaderText = "LINE2"
        Me.dgvOpen_Line2.Name = "dgvOpen_Line2"
        Me.dgvOpen_Line2.ReadOnly = True
        Me.dgvOpen_Line2.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_Line2.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_Line2.Visible = False
        Me.dgvOpen_Line2.Width = 60
        '
        'dgvOpen_Line3
        '
        Me.dgvOpen_Line3.DataPropertyName = "Line3"
        Me.dgvOpen_Line3.HeaderText = "LINE3"
        Me.dgvOpen_Line3.Name = "dgvOpen_Line3"
        Me.dgvOpen_Line3.ReadOnly = True
        Me.dgvOpen_Line3.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_Line3.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_Line3.Visible = False
        Me.dgvOpen_Line3.Width = 60
        '
        'dgvOpen_Line4
        '
        Me.dgvOpen_Line4.DataPropertyName = "Line4"
        Me.dgvOpen_Line4.HeaderText = "LINE4"
        Me.dgvOpen_Line4.Name = "dgvOpen_Line4"
        Me.dgvOpen_Line4.ReadOnly = True
        Me.dgvOpen_Line4.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_Line4.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_Line4.Visible = False
        Me.dgvOpen_Line4.Width = 60
        '
        'dgvOpen_MKTCode
        '
        Me.dgvOpen_MKTCode.DataPropertyName = "MKTCode"
        Me.dgvOpen_MKTCode.HeaderText = "MKTCODE"
        Me.dgvOpen_MKTCode.Name = "dgvOpen_MKTCode"
        Me.dgvOpen_MKTCode.ReadOnly = True
        Me.dgvOpen_MKTCode.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_MKTCode.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_MKTCode.Width = 76
        '
        'dgvOpen_UPCode
        '
        Me.dgvOpen_UPCode.DataPropertyName = "UPCCode"
        Me.dgvOpen_UPCode.HeaderText = "UPC"
        Me.dgvOpen_UPCode.Name = "dgvOpen_UPCode"
        Me.dgvOpen_UPCode.ReadOnly = True
        Me.dgvOpen_UPCode.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_UPCode.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_UPCode.Width = 40
        '
        'dgvOpen_SerialPFX
        '
        Me.dgvOpen_SerialPFX.DataPropertyName = "SerialPFX"
        DataGridViewCellStyle8.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.dgvOpen_SerialPFX.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgvOpen_SerialPFX.HeaderText = "PFX"
        Me.dgvOpen_SerialPFX.Name = "dgvOpen_SerialPFX"
        Me.dgvOpen_SerialPFX.ReadOnly = True
        Me.dgvOpen_SerialPFX.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_SerialPFX.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_SerialPFX.Width = 40
        '
        'dgvOpen_SerialBWPFX
        '
        Me.dgvOpen_SerialBWPFX.DataPropertyName = "SerialBWPFX"
        Me.dgvOpen_SerialBWPFX.HeaderText = "BWPFX"
        Me.dgvOpen_SerialBWPFX.Name = "dgvOpen_SerialBWPFX"
        Me.dgvOpen_SerialBWPFX.ReadOnly = True
        Me.dgvOpen_SerialBWPFX.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_SerialBWPFX.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_SerialBWPFX.Visible = False
        Me.dgvOpen_SerialBWPFX.Width = 60
        '
        'dgvOpen_SerialBW
        '
        Me.dgvOpen_SerialBW.DataPropertyName = "SerialBW"
        Me.dgvOpen_SerialBW.HeaderText = "SERIALBW"
        Me.dgvOpen_SerialBW.Name = "dgvOpen_SerialBW"
        Me.dgvOpen_SerialBW.ReadOnly = True
        Me.dgvOpen_SerialBW.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_SerialBW.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_SerialBW.Visible = False
        Me.dgvOpen_SerialBW.Width = 87
        '
        'dgvOpen_Serial
        '
        Me.dgvOpen_Serial.DataPropertyName = "Serial"
        Me.dgvOpen_Serial.HeaderText = "ESERIAL"
        Me.dgvOpen_Serial.Name = "dgvOpen_Serial"
        Me.dgvOpen_Serial.ReadOnly = True
        Me.dgvOpen_Serial.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_Serial.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_Serial.Width = 76
        '
        'dgvOpen_SerialSFX
        '
        Me.dgvOpen_SerialSFX.DataPropertyName = "SerialSFX"
        Me.dgvOpen_SerialSFX.HeaderText = "SFX"
        Me.dgvOpen_SerialSFX.Name = "dgvOpen_SerialSFX"
        Me.dgvOpen_SerialSFX.ReadOnly = True
        Me.dgvOpen_SerialSFX.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_SerialSFX.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_SerialSFX.Width = 40
        '
        'dgvOpen_Qty
        '
        Me.dgvOpen_Qty.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Me.dgvOpen_Qty.DataPropertyName = "Qty"
        DataGridViewCellStyle9.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        Me.dgvOpen_Qty.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvOpen_Qty.HeaderText = "QTY"
        Me.dgvOpen_Qty.Name = "dgvOpen_Qty"
        Me.dgvOpen_Qty.ReadOnly = True
        Me.dgvOpen_Qty.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_Qty.SortMode = DataGridViewColumnSortMode.NotSortable
        '
        'dgvOpen_UInit
        '
        Me.dgvOpen_UInit.DataPropertyName = "UInit"
        Me.dgvOpen_UInit.HeaderText = "UNIT"
        Me.dgvOpen_UInit.Name = "dgvOpen_UInit"
        Me.dgvOpen_UInit.ReadOnly = True
        Me.dgvOpen_UInit.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_UInit.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_UInit.Visible = False
        Me.dgvOpen_UInit.Width = 51
        '
        'dgvOpen_DatePrinted
        '
        Me.dgvOpen_DatePrinted.DataPropertyName = "DatePrinted"
        Me.dgvOpen_DatePrinted.HeaderText = "PRINTED"
        Me.dgvOpen_DatePrinted.Name = "dgvOpen_DatePrinted"
        Me.dgvOpen_DatePrinted.ReadOnly = True
        Me.dgvOpen_DatePrinted.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_DatePrinted.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_DatePrinted.Visible = False
        Me.dgvOpen_DatePrinted.Width = 78
        '
        'dgvOpen_Notes
        '
        Me.dgvOpen_Notes.DataPropertyName = "Notes"
        Me.dgvOpen_Notes.HeaderText = "NOTES"
        Me.dgvOpen_Notes.Name = "dgvOpen_Notes"
        Me.dgvOpen_Notes.ReadOnly = True
        Me.dgvOpen_Notes.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_Notes.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_Notes.Visible = False
        Me.dgvOpen_Notes.Width = 60
        '
        'dgvOpen_LPInit
        '
        Me.dgvOpen_LPInit.DataPropertyName = "LPInit"
        Me.dgvOpen_LPInit.HeaderText = "LPINIT"
        Me.dgvOpen_LPInit.Name = "dgvOpen_LPInit"
        Me.dgvOpen_LPInit.ReadOnly = True
        Me.dgvOpen_LPInit.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_LPInit.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_LPInit.Visible = False
        Me.dgvOpen_LPInit.Width = 69
        '
        'dgvOpen_LAInit
        '
        Me.dgvOpen_LAInit.DataPropertyName = "LAInit"
        Me.dgvOpen_LAInit.HeaderText = "LAINIT"
        Me.dgvOpen_LAInit.Name = "dgvOpen_LAInit"
        Me.dgvOpen_LAInit.ReadOnly = True
        Me.dgvOpen_LAInit.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_LAInit.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_LAInit.Visible = False
        Me.dgvOpen_LAInit.Width = 69
        '
        'dgvOpen_PrinterNo
        '
        Me.dgvOpen_PrinterNo.DataPropertyName = "PrinterNo"
        Me.dgvOpen_PrinterNo.HeaderText = "PRINTER"
        Me.dgvOpen_PrinterNo.Name = "dgvOpen_PrinterNo"
        Me.dgvOpen_PrinterNo.ReadOnly = True
        Me.dgvOpen_PrinterNo.Resizable = DataGridViewTriState.[False]
        Me.dgvOpen_PrinterNo.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.dgvOpen_PrinterNo.Visible = False
        Me.dgvOpen_PrinterNo.Width = 78
        '
        'frmOrder
        '
        Me.AutoScaleDimensions = New SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.BackColor = Color.DarkGray
        Me.ClientSize = New Size(1334, 922)
        Me.Controls.Add(Me.tstMain)
        Me.Controls.Add(Me.grpSearch)
        Me.Controls.Add(Me.grpOrders)
        Me.Controls.Add(Me.grpResults)
        Me.Controls.Add(Me.grpOpen)
        Me.Controls.Add(Me.staMain)
        Me.DoubleBuffered = True
        Me.Font = New Font("Consolas", 12.0!)
        Me.ForeColor = Color.Black
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Me.Margin = New Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmOrder"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Order Editor"
        Me.tstMain.ResumeLayout(False)
        Me.tstMain.PerformLayout()
        Me.grpSearch.ResumeLayout(False)
        Me.grpSearch.PerformLayout()
        CType(Me.dgvOrders, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bndOrders, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rstApp, ComponentModel.ISupportInitialize).EndInit()
        Me.staMain.ResumeLayout(False)
        Me.staMain.PerformLayout()
        Me.tlpOrders.ResumeLayout(False)
        Me.tlpOrders.PerformLayout()
        Me.grpOrders.ResumeLayout(False)
        Me.grpOrders.PerformLayout()
        Me.grpResults.ResumeLayout(False)
        Me.grpOpen.ResumeLayout(False)
        CType(Me.dgvOpen, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tstMain As ToolStrip
    Friend WithEvents btnAdd As ToolStripButton
    Friend WithEvents btnEdit As ToolStripButton
    Friend WithEvents btnSave As ToolStripButton
    Friend WithEvents btnDelete As ToolStripButton
    Friend WithEvents btnReset As ToolStripButton
    Friend WithEvents grpSearch As GroupBox
    Friend WithEvents txtSearch As TextBox
    Friend WithEvents rstApp As App
    Friend WithEvents bndOrders As BindingSource
    Friend WithEvents tblOrders As AppTableAdapters.tblOrdersTableAdapter
    Friend WithEvents dgvOrders As DataGridView
    Friend WithEvents dgvOrders_IDRecord As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_Site As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_Order As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_DueDate As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_Dept As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_Model As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_Line1 As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_Line2 As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_Line3 As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_Line4 As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_MKTCode As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_UPCode As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_SerialPFX As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_SerialBWPFX As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_SerialBW As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_Serial As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_SerialSFX As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_Qty As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_UInit As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_DatePrinted As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_Notes As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_LPInit As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_LAInit As DataGridViewTextBoxColumn
    Friend WithEvents dgvOrders_PrinterNo As DataGridViewTextBoxColumn
    Friend WithEvents lblIDRecord As Label
    Friend WithEvents lblOrder As Label
    Friend WithEvents lblSite As Label
    Friend WithEvents lblDueDate As Label
    Friend WithEvents lblDept As Label
    Friend WithEvents lblModel As Label
    Friend WithEvents lblLine1 As Label
    Friend WithEvents lblLine2 As Label
    Friend WithEvents lblLine3 As Label
    Friend WithEvents lblLine4 As Label
    Friend WithEvents lblMKTCode As Label
    Friend WithEvents lblUPCode As Label
    Friend WithEvents lblSerialPFX As Label
    Friend WithEvents lblESerial As Label
    Friend WithEvents lblSerialSFX As Label
    Friend WithEvents lblSerialBWPFX As Label
    Friend WithEvents lblESerialBW As Label
    Friend WithEvents lblQty As Label
    Friend WithEvents lblUInit As Label
    Friend WithEvents lblDatePrinted As Label
    Friend WithEvents lblLPInit As Label
    Friend WithEvents lblLAInit As Label
    Friend WithEvents lblPrinter As Label
    Friend WithEvents lblNotes As Label
    Friend WithEvents txtIDRecord As TextBox
    Friend WithEvents staMain As StatusStrip
    Friend WithEvents staMain_Info As ToolStripStatusLabel
    Friend WithEvents staMain_Version As ToolStripStatusLabel
    Friend WithEvents staMain_User As ToolStripStatusLabel
    Friend WithEvents staMain_Date As ToolStripStatusLabel
    Friend WithEvents txtDueDate As TextBox
    Friend WithEvents txtOrder As TextBox
    Friend WithEvents txtSite As TextBox
    Friend WithEvents txtDept As TextBox
    Friend WithEvents txtModel As TextBox
    Friend WithEvents txtMKTCode As TextBox
    Friend WithEvents txtLine1 As TextBox
    Friend WithEvents txtUPCode As TextBox
    Friend WithEvents btnMKTCode As Button
    Friend WithEvents txtLine2 As TextBox
    Friend WithEvents txtLine3 As TextBox
    Friend WithEvents txtLine4 As TextBox
    Friend WithEvents txtLPInit As TextBox
    Friend WithEvents txtLAInit As TextBox
    Friend WithEvents txtUInit As TextBox
    Friend WithEvents txtDatePrinted As TextBox
    Friend WithEvents txtSerialPFX As TextBox
    Friend WithEvents txtESerial As TextBox
    Friend WithEvents txtSerialSFX As TextBox
    Friend WithEvents txtSerialBWPFX As TextBox
    Friend WithEvents txtQty As TextBox
    Friend WithEvents txtPrinter As TextBox
    Friend WithEvents txtESerialBW As TextBox
    Friend WithEvents tlpOrders As TableLayoutPanel
    Friend WithEvents grpOrders As GroupBox
    Friend WithEvents txtNotes As TextBox
    Friend WithEvents grpResults As GroupBox
    Friend WithEvents grpOpen As GroupBox
    Friend WithEvents dgvOpen As DataGridView
    Friend WithEvents dgvOpen_IDRecord As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_Site As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_Order As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_DueDate As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_Dept As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_Model As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_Line1 As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_Line2 As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_Line3 As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_Line4 As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_MKTCode As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_UPCode As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_SerialPFX As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_SerialBWPFX As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_SerialBW As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_Serial As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_SerialSFX As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_Qty As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_UInit As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_DatePrinted As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_Notes As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_LPInit As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_LAInit As DataGridViewTextBoxColumn
    Friend WithEvents dgvOpen_PrinterNo As DataGridViewTextBoxColumn
End Class
