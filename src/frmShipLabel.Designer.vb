<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShipLabel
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShipLabel))
        Me.bndShipLabel = New System.Windows.Forms.BindingSource(Me.components)
        Me.rstApp = New WelraLio.App()
        Me.qryLabels = New WelraLio.AppTableAdapters.qryLabelsTableAdapter()
        Me.lblOrder = New System.Windows.Forms.Label()
        Me.txtOrder = New System.Windows.Forms.TextBox()
        Me.dgvShip = New System.Windows.Forms.DataGridView()
        Me.dgvShip_Order = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_Site = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_DueDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_Dept = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_Model = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_SerialPFX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_Serial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_SerialSFX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_IDGroup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_Bldg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_Dock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_BXTyp1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_BXQty1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_BXTyp2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_BXQty2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_BXTyp3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_BXQty3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_BXTyp4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_BXQty4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_FormName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_ShipMis1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_ShipMis2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_ShipMis3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvShip_ShipMis4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnCreate = New System.Windows.Forms.Button()
        CType(Me.bndShipLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rstApp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvShip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bndShipLabel
        '
        Me.bndShipLabel.DataMember = "qryLabels"
        Me.bndShipLabel.DataSource = Me.rstApp
        '
        'rstApp
        '
        Me.rstApp.DataSetName = "App"
        Me.rstApp.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'qryLabels
        '
        Me.qryLabels.ClearBeforeFill = True
        '
        'lblOrder
        '
        Me.lblOrder.AutoSize = True
        Me.lblOrder.Location = New System.Drawing.Point(12, 16)
        Me.lblOrder.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOrder.Name = "lblOrder"
        Me.lblOrder.Size = New System.Drawing.Size(63, 19)
        Me.lblOrder.TabIndex = 0
        Me.lblOrder.Text = "Order:"
        Me.lblOrder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOrder
        '
        Me.txtOrder.BackColor = System.Drawing.Color.DarkGray
        Me.txtOrder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrder.ForeColor = System.Drawing.Color.Black
        Me.txtOrder.Location = New System.Drawing.Point(81, 12)
        Me.txtOrder.MaxLength = 10
        Me.txtOrder.Name = "txtOrder"
        Me.txtOrder.Size = New System.Drawing.Size(100, 26)
        Me.txtOrder.TabIndex = 1
        '
        'dgvShip
        '
        Me.dgvShip.AllowUserToAddRows = False
        Me.dgvShip.AllowUserToDeleteRows = False
        Me.dgvShip.AutoGenerateColumns = False
        Me.dgvShip.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvShip.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvShip.BackgroundColor = System.Drawing.Color.DarkGray
        Me.dgvShip.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Goldenrod
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Consolas", 12.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Goldenrod
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvShip.ColumnHeadersHeight = 30
        Me.dgvShip.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvShip.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgvShip_Order, Me.dgvShip_Site, Me.dgvShip_DueDate, Me.dgvShip_Dept, Me.dgvShip_Model, Me.dgvShip_SerialPFX, Me.dgvShip_Serial, Me.dgvShip_SerialSFX, Me.dgvShip_Qty, Me.dgvShip_IDGroup, Me.dgvShip_Bldg, Me.dgvShip_Dock, Me.dgvShip_BXTyp1, Me.dgvShip_BXQty1, Me.dgvShip_BXTyp2, Me.dgvShip_BXQty2, Me.dgvShip_BXTyp3, Me.dgvShip_BXQty3, Me.dgvShip_BXTyp4, Me.dgvShip_BXQty4, Me.dgvShip_FormName, Me.dgvShip_ShipMis1, Me.dgvShip_ShipMis2, Me.dgvShip_ShipMis3, Me.dgvShip_ShipMis4})
        Me.dgvShip.DataSource = Me.bndShipLabel
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.DarkGray
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Consolas", 12.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvShip.EnableHeadersVisualStyles = False
        Me.dgvShip.Location = New System.Drawing.Point(12, 47)
        Me.dgvShip.Name = "dgvShip"
        Me.dgvShip.ReadOnly = True
        Me.dgvShip.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvShip.RowHeadersVisible = False
        Me.dgvShip.RowHeadersWidth = 25
        Me.dgvShip.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvShip.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvShip.Size = New System.Drawing.Size(984, 502)
        Me.dgvShip.TabIndex = 2
        Me.dgvShip.TabStop = False
        '
        'dgvShip_Order
        '
        Me.dgvShip_Order.DataPropertyName = "Order"
        Me.dgvShip_Order.HeaderText = "ORDER"
        Me.dgvShip_Order.Name = "dgvShip_Order"
        Me.dgvShip_Order.ReadOnly = True
        Me.dgvShip_Order.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_Order.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_Order.Width = 59
        '
        'dgvShip_Site
        '
        Me.dgvShip_Site.DataPropertyName = "Site"
        Me.dgvShip_Site.HeaderText = "SITE"
        Me.dgvShip_Site.Name = "dgvShip_Site"
        Me.dgvShip_Site.ReadOnly = True
        Me.dgvShip_Site.Width = 69
        '
        'dgvShip_DueDate
        '
        Me.dgvShip_DueDate.DataPropertyName = "DueDate"
        Me.dgvShip_DueDate.HeaderText = "DATE"
        Me.dgvShip_DueDate.Name = "dgvShip_DueDate"
        Me.dgvShip_DueDate.ReadOnly = True
        Me.dgvShip_DueDate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_DueDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_DueDate.Width = 50
        '
        'dgvShip_Dept
        '
        Me.dgvShip_Dept.DataPropertyName = "Dept"
        Me.dgvShip_Dept.HeaderText = "DEPT"
        Me.dgvShip_Dept.Name = "dgvShip_Dept"
        Me.dgvShip_Dept.ReadOnly = True
        Me.dgvShip_Dept.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_Dept.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_Dept.Visible = False
        Me.dgvShip_Dept.Width = 51
        '
        'dgvShip_Model
        '
        Me.dgvShip_Model.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.dgvShip_Model.DataPropertyName = "Model"
        Me.dgvShip_Model.HeaderText = "MODEL"
        Me.dgvShip_Model.Name = "dgvShip_Model"
        Me.dgvShip_Model.ReadOnly = True
        Me.dgvShip_Model.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_Model.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgvShip_SerialPFX
        '
        Me.dgvShip_SerialPFX.DataPropertyName = "SerialPFX"
        Me.dgvShip_SerialPFX.HeaderText = "PFX"
        Me.dgvShip_SerialPFX.Name = "dgvShip_SerialPFX"
        Me.dgvShip_SerialPFX.ReadOnly = True
        Me.dgvShip_SerialPFX.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_SerialPFX.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_SerialPFX.Width = 41
        '
        'dgvShip_Serial
        '
        Me.dgvShip_Serial.DataPropertyName = "Serial"
        Me.dgvShip_Serial.HeaderText = "SERIAL"
        Me.dgvShip_Serial.Name = "dgvShip_Serial"
        Me.dgvShip_Serial.ReadOnly = True
        Me.dgvShip_Serial.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_Serial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.dgvShip_Serial.Width = 87
        '
        'dgvShip_SerialSFX
        '
        Me.dgvShip_SerialSFX.DataPropertyName = "SerialSFX"
        Me.dgvShip_SerialSFX.HeaderText = "SFX"
        Me.dgvShip_SerialSFX.Name = "dgvShip_SerialSFX"
        Me.dgvShip_SerialSFX.ReadOnly = True
        Me.dgvShip_SerialSFX.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_SerialSFX.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_SerialSFX.Width = 41
        '
        'dgvShip_Qty
        '
        Me.dgvShip_Qty.DataPropertyName = "Qty"
        Me.dgvShip_Qty.HeaderText = "QTY"
        Me.dgvShip_Qty.Name = "dgvShip_Qty"
        Me.dgvShip_Qty.ReadOnly = True
        Me.dgvShip_Qty.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_Qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_Qty.Width = 41
        '
        'dgvShip_IDGroup
        '
        Me.dgvShip_IDGroup.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.dgvShip_IDGroup.DataPropertyName = "IDGroup"
        Me.dgvShip_IDGroup.HeaderText = "GROUP"
        Me.dgvShip_IDGroup.Name = "dgvShip_IDGroup"
        Me.dgvShip_IDGroup.ReadOnly = True
        Me.dgvShip_IDGroup.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_IDGroup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgvShip_Bldg
        '
        Me.dgvShip_Bldg.DataPropertyName = "Bldg"
        Me.dgvShip_Bldg.HeaderText = "BLDG"
        Me.dgvShip_Bldg.Name = "dgvShip_Bldg"
        Me.dgvShip_Bldg.ReadOnly = True
        Me.dgvShip_Bldg.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_Bldg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_Bldg.Visible = False
        Me.dgvShip_Bldg.Width = 51
        '
        'dgvShip_Dock
        '
        Me.dgvShip_Dock.DataPropertyName = "Dock"
        Me.dgvShip_Dock.HeaderText = "DOCK"
        Me.dgvShip_Dock.Name = "dgvShip_Dock"
        Me.dgvShip_Dock.ReadOnly = True
        Me.dgvShip_Dock.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_Dock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_Dock.Visible = False
        Me.dgvShip_Dock.Width = 51
        '
        'dgvShip_BXTyp1
        '
        Me.dgvShip_BXTyp1.DataPropertyName = "BXTyp1"
        Me.dgvShip_BXTyp1.HeaderText = "BXTYP1"
        Me.dgvShip_BXTyp1.Name = "dgvShip_BXTyp1"
        Me.dgvShip_BXTyp1.ReadOnly = True
        Me.dgvShip_BXTyp1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_BXTyp1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_BXTyp1.Width = 68
        '
        'dgvShip_BXQty1
        '
        Me.dgvShip_BXQty1.DataPropertyName = "BXQty1"
        Me.dgvShip_BXQty1.HeaderText = "BXQTY1"
        Me.dgvShip_BXQty1.Name = "dgvShip_BXQty1"
        Me.dgvShip_BXQty1.ReadOnly = True
        Me.dgvShip_BXQty1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_BXQty1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_BXQty1.Width = 68
        '
        'dgvShip_BXTyp2
        '
        Me.dgvShip_BXTyp2.DataPropertyName = "BXTyp2"
        Me.dgvShip_BXTyp2.HeaderText = "BXTYP2"
        Me.dgvShip_BXTyp2.Name = "dgvShip_BXTyp2"
        Me.dgvShip_BXTyp2.ReadOnly = True
        Me.dgvShip_BXTyp2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_BXTyp2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.dgvShip_BXTyp2.Visible = False
        Me.dgvShip_BXTyp2.Width = 88
        '
        'dgvShip_BXQty2
        '
        Me.dgvShip_BXQty2.DataPropertyName = "BXQty2"
        Me.dgvShip_BXQty2.HeaderText = "BXQTY2"
        Me.dgvShip_BXQty2.Name = "dgvShip_BXQty2"
        Me.dgvShip_BXQty2.ReadOnly = True
        Me.dgvShip_BXQty2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_BXQty2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_BXQty2.Visible = False
        Me.dgvShip_BXQty2.Width = 69
        '
        'dgvShip_BXTyp3
        '
        Me.dgvShip_BXTyp3.DataPropertyName = "BXTyp3"
        Me.dgvShip_BXTyp3.HeaderText = "BXTYP3"
        Me.dgvShip_BXTyp3.Name = "dgvShip_BXTyp3"
        Me.dgvShip_BXTyp3.ReadOnly = True
        Me.dgvShip_BXTyp3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_BXTyp3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_BXTyp3.Visible = False
        Me.dgvShip_BXTyp3.Width = 69
        '
        'dgvShip_BXQty3
        '
        Me.dgvShip_BXQty3.DataPropertyName = "BXQty3"
        Me.dgvShip_BXQty3.HeaderText = "BXQTY3"
        Me.dgvShip_BXQty3.Name = "dgvShip_BXQty3"
        Me.dgvShip_BXQty3.ReadOnly = True
        Me.dgvShip_BXQty3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_BXQty3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_BXQty3.Visible = False
        Me.dgvShip_BXQty3.Width = 69
        '
        'dgvShip_BXTyp4
        '
        Me.dgvShip_BXTyp4.DataPropertyName = "BXTyp4"
        Me.dgvShip_BXTyp4.HeaderText = "BXTYP4"
        Me.dgvShip_BXTyp4.Name = "dgvShip_BXTyp4"
        Me.dgvShip_BXTyp4.ReadOnly = True
        Me.dgvShip_BXTyp4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_BXTyp4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_BXTyp4.Visible = False
        Me.dgvShip_BXTyp4.Width = 69
        '
        'dgvShip_BXQty4
        '
        Me.dgvShip_BXQty4.DataPropertyName = "BXQty4"
        Me.dgvShip_BXQty4.HeaderText = "BXQTY4"
        Me.dgvShip_BXQty4.Name = "dgvShip_BXQty4"
        Me.dgvShip_BXQty4.ReadOnly = True
        Me.dgvShip_BXQty4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_BXQty4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_BXQty4.Visible = False
        Me.dgvShip_BXQty4.Width = 69
        '
        'dgvShip_FormName
        '
        Me.dgvShip_FormName.DataPropertyName = "FormName"
        Me.dgvShip_FormName.HeaderText = "FORM"
        Me.dgvShip_FormName.Name = "dgvShip_FormName"
        Me.dgvShip_FormName.ReadOnly = True
        Me.dgvShip_FormName.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_FormName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_FormName.Visible = False
        Me.dgvShip_FormName.Width = 51
        '
        'dgvShip_ShipMis1
        '
        Me.dgvShip_ShipMis1.DataPropertyName = "ShipMis1"
        Me.dgvShip_ShipMis1.HeaderText = "SHIPMISC1"
        Me.dgvShip_ShipMis1.Name = "dgvShip_ShipMis1"
        Me.dgvShip_ShipMis1.ReadOnly = True
        Me.dgvShip_ShipMis1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_ShipMis1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_ShipMis1.Visible = False
        Me.dgvShip_ShipMis1.Width = 96
        '
        'dgvShip_ShipMis2
        '
        Me.dgvShip_ShipMis2.DataPropertyName = "ShipMis2"
        Me.dgvShip_ShipMis2.HeaderText = "SHIPMISC2"
        Me.dgvShip_ShipMis2.Name = "dgvShip_ShipMis2"
        Me.dgvShip_ShipMis2.ReadOnly = True
        Me.dgvShip_ShipMis2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_ShipMis2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.dgvShip_ShipMis2.Visible = False
        Me.dgvShip_ShipMis2.Width = 115
        '
        'dgvShip_ShipMis3
        '
        Me.dgvShip_ShipMis3.DataPropertyName = "ShipMis3"
        Me.dgvShip_ShipMis3.HeaderText = "SHIPMISC3"
        Me.dgvShip_ShipMis3.Name = "dgvShip_ShipMis3"
        Me.dgvShip_ShipMis3.ReadOnly = True
        Me.dgvShip_ShipMis3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_ShipMis3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_ShipMis3.Visible = False
        Me.dgvShip_ShipMis3.Width = 96
        '
        'dgvShip_ShipMis4
        '
        Me.dgvShip_ShipMis4.DataPropertyName = "ShipMis4"
        Me.dgvShip_ShipMis4.HeaderText = "SHIPMISC4"
        Me.dgvShip_ShipMis4.Name = "dgvShip_ShipMis4"
        Me.dgvShip_ShipMis4.ReadOnly = True
        Me.dgvShip_ShipMis4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShip_ShipMis4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgvShip_ShipMis4.Visible = False
        Me.dgvShip_ShipMis4.Width = 96
        '
        'btnCreate
        '
        Me.btnCreate.AutoSize = True
        Me.btnCreate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCreate.Location = New System.Drawing.Point(187, 12)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(73, 29)
        Me.btnCreate.TabIndex = 4
        Me.btnCreate.Text = "CREATE"
        Me.btnCreate.UseVisualStyleBackColor = True
        Me.btnCreate.Visible = False
        '
        'frmShipLabel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(1008, 561)
        Me.Controls.Add(Me.lblOrder)
        Me.Controls.Add(Me.txtOrder)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.dgvShip)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmShipLabel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shipping Label"
        CType(Me.bndShipLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rstApp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvShip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents rstApp As WelraLio.App
    Friend WithEvents bndShipLabel As System.Windows.Forms.BindingSource
    Friend WithEvents qryLabels As WelraLio.AppTableAdapters.qryLabelsTableAdapter
    Friend WithEvents lblOrder As System.Windows.Forms.Label
    Friend WithEvents txtOrder As System.Windows.Forms.TextBox
    Friend WithEvents dgvShip As System.Windows.Forms.DataGridView
    Friend WithEvents dgvShip_Order As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_Site As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_DueDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_Dept As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_Model As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_SerialPFX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_Serial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_SerialSFX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_IDGroup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_Bldg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_Dock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_BXTyp1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_BXQty1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_BXTyp2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_BXQty2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_BXTyp3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_BXQty3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_BXTyp4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_BXQty4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_FormName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_ShipMis1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_ShipMis2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_ShipMis3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvShip_ShipMis4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnCreate As System.Windows.Forms.Button
End Class
