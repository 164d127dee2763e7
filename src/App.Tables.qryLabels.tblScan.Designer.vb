Partial Public Class App
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryLabelsDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryLabelsRow)
        
        ''' <summary>
        ''' Builds, fills and adds one row in a single call. The returned row is already attached to
        ''' this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddqryLabelsRow(ByVal Order As Integer, ByVal DueDate As String, ByVal Dept As String, ByVal Model As String, ByVal SerialPFX As String, ByVal Serial As String, ByVal SerialSFX As String, ByVal Qty As Short, ByVal IDGroup As String, ByVal Bldg As String, ByVal Dock As String, ByVal BXTyp1 As String, ByVal BXQty1 As Short, ByVal BXTyp2 As String, ByVal BXQty2 As Short, ByVal BXTyp3 As String, ByVal BXQty3 As Short, ByVal BXTyp4 As String, ByVal BXQty4 As Short, ByVal Site As String, ByVal FormName As String, ByVal ShipMis1 As String, ByVal ShipMis2 As String, ByVal ShipMis3 As String, ByVal ShipMis4 As String) As qryLabelsRow
            Dim rowqryLabelsRow As qryLabelsRow = CType(Me.NewRow,qryLabelsRow)
            ' Values are assigned by position, so this array must stay in the same order as the
            ' Columns.Add calls in InitClass. Moving a column or a parameter shifts every later
            ' value into the wrong column. It can also raise an exception when a value does not
            ' convert, for example a box type string landing in a Short column.
            Dim columnValuesArray() As Object = New Object() {Order, DueDate, Dept, Model, SerialPFX, Serial, SerialSFX, Qty, IDGroup, Bldg, Dock, BXTyp1, BXQty1, BXTyp2, BXQty2, BXTyp3, BXQty3, BXTyp4, BXQty4, Site, FormName, ShipMis1, ShipMis2, ShipMis3, ShipMis4}
            ' Setting ItemArray converts each value to its column type and checks string lengths
            ' against MaxLength. An oversize or unconvertible value therefore fails here, before
            ' the row is added.
            rowqryLabelsRow.ItemArray = columnValuesArray
            ' The row stays detached until this Add. Only then do the RowChanging and RowChanged
            ' events fire.
            Me.Rows.Add(rowqryLabelsRow)
            Return rowqryLabelsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies structure without rows. InitVars then looks the columns up by
            ' name in the clone, so its fields point at the clone's own columns and not at this
            ' table's.
            Dim cln As qryLabelsDataTable = CType(MyBase.Clone,qryLabelsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryLabelsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Fields are bound by column name. A column missing under that name leaves its field
            ' as Nothing instead of raising an error.
            Me.columnOrder = MyBase.Columns("Order")
            Me.columnDueDate = MyBase.Columns("DueDate")
            Me.columnDept = MyBase.Columns("Dept")
            Me.columnModel = MyBase.Columns("Model")
            Me.columnSerialPFX = MyBase.Columns("SerialPFX")
            Me.columnSerial = MyBase.Columns("Serial")
            Me.columnSerialSFX = MyBase.Columns("SerialSFX")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnIDGroup = MyBase.Columns("IDGroup")
            Me.columnBldg = MyBase.Columns("Bldg")
            Me.columnDock = MyBase.Columns("Dock")
            Me.columnBXTyp1 = MyBase.Columns("BXTyp1")
            Me.columnBXQty1 = MyBase.Columns("BXQty1")
            Me.columnBXTyp2 = MyBase.Columns("BXTyp2")
            Me.columnBXQty2 = MyBase.Columns("BXQty2")
            Me.columnBXTyp3 = MyBase.Columns("BXTyp3")
            Me.columnBXQty3 = MyBase.Columns("BXQty3")
            Me.columnBXTyp4 = MyBase.Columns("BXTyp4")
            Me.columnBXQty4 = MyBase.Columns("BXQty4")
            Me.columnSite = MyBase.Columns("Site")
            Me.columnFormName = MyBase.Columns("FormName")
            Me.columnShipMis1 = MyBase.Columns("ShipMis1")
            Me.columnShipMis2 = MyBase.Columns("ShipMis2")
            Me.columnShipMis3 = MyBase.Columns("ShipMis3")
            Me.columnShipMis4 = MyBase.Columns("ShipMis4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, and that order fixes each column's ordinal.
            ' AddqryLabelsRow and ItemArray depend on it.
            Me.columnOrder = New Global.System.Data.DataColumn("Order", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrder)
            ' DueDate is held as text of up to 255 characters, not as a date. Sorting or filtering
            ' on it compares strings, not dates.
            Me.columnDueDate = New Global.System.Data.DataColumn("DueDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueDate)
            Me.columnDept = New Global.System.Data.DataColumn("Dept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDept)
            Me.columnModel = New Global.System.Data.DataColumn("Model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModel)
            Me.columnSerialPFX = New Global.System.Data.DataColumn("SerialPFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialPFX)
            Me.columnSerial = New Global.System.Data.DataColumn("Serial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial)
            Me.columnSerialSFX = New Global.System.Data.DataColumn("SerialSFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialSFX)
            ' Qty and the four BXQty columns are Short, so each holds -32768 to 32767. A larger
            ' count fails when the row is set.
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnIDGroup = New Global.System.Data.DataColumn("IDGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGroup)
            Me.columnBldg = New Global.System.Data.DataColumn("Bldg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBldg)
            Me.columnDock = New Global.System.Data.DataColumn("Dock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDock)
            Me.columnBXTyp1 = New Global.System.Data.DataColumn("BXTyp1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBXTyp1)
            Me.columnBXQty1 = New Global.System.Data.DataColumn("BXQty1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBXQty1)
            Me.columnBXTyp2 = New Global.System.Data.DataColumn("BXTyp2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBXTyp2)
            Me.columnBXQty2 = New Global.System.Data.DataColumn("BXQty2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBXQty2)
            Me.columnBXTyp3 = New Global.System.Data.DataColumn("BXTyp3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBXTyp3)
            Me.columnBXQty3 = New Global.System.Data.DataColumn("BXQty3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBXQty3)
            Me.columnBXTyp4 = New Global.System.Data.DataColumn("BXTyp4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBXTyp4)
            Me.columnBXQty4 = New Global.System.Data.DataColumn("BXQty4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBXQty4)
            Me.columnSite = New Global.System.Data.DataColumn("Site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSite)
            Me.columnFormName = New Global.System.Data.DataColumn("FormName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormName)
            Me.columnShipMis1 = New Global.System.Data.DataColumn("ShipMis1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipMis1)
            Me.columnShipMis2 = New Global.System.Data.DataColumn("ShipMis2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipMis2)
            Me.columnShipMis3 = New Global.System.Data.DataColumn("ShipMis3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipMis3)
            Me.columnShipMis4 = New Global.System.Data.DataColumn("ShipMis4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipMis4)
            ' String lengths are capped per column, and a longer string is rejected with an
            ' exception rather than cut. For example, the serial is split into SerialPFX (2),
            ' Serial (6) and SerialSFX (1), nine characters at most in all, so a seven-character
            ' Serial fails. Order and the quantities are numeric and have no cap.
            Me.columnDueDate.MaxLength = 255
            Me.columnDept.MaxLength = 1
            Me.columnModel.MaxLength = 12
            Me.columnSerialPFX.MaxLength = 2
            Me.columnSerial.MaxLength = 6
            Me.columnSerialSFX.MaxLength = 1
            Me.columnIDGroup.MaxLength = 12
            Me.columnBldg.MaxLength = 10
            Me.columnDock.MaxLength = 10
            Me.columnBXTyp1.MaxLength = 10
            Me.columnBXTyp2.MaxLength = 10
            Me.columnBXTyp3.MaxLength = 10
            Me.columnBXTyp4.MaxLength = 10
            Me.columnSite.MaxLength = 2
            Me.columnFormName.MaxLength = 40
            Me.columnShipMis1.MaxLength = 25
            Me.columnShipMis2.MaxLength = 25
            Me.columnShipMis3.MaxLength = 25
            Me.columnShipMis4.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewqryLabelsRow() As qryLabelsRow
            ' The row is created detached. It joins the table only when passed to Rows.Add or
            ' AddqryLabelsRow.
            Return CType(Me.NewRow,qryLabelsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override makes every NewRow call return a qryLabelsRow. The casts in
            ' AddqryLabelsRow, NewqryLabelsRow and the row event handlers rely on that.
            Return New qryLabelsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryLabelsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs before the typed event, so untyped RowChanged subscribers are
            ' notified first.
            MyBase.OnRowChanged(e)
            RaiseEvent qryLabelsRowChanged(Me, New qryLabelsRowChangeEvent(CType(e.Row,qryLabelsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryLabelsRowChanging(Me, New qryLabelsRowChangeEvent(CType(e.Row,qryLabelsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryLabelsRowDeleted(Me, New qryLabelsRowChangeEvent(CType(e.Row,qryLabelsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryLabelsRowDeleting(Me, New qryLabelsRowChangeEvent(CType(e.Row,qryLabelsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveqryLabelsRow(ByVal row As qryLabelsRow)
            ' Rows.Remove deletes the row and accepts the change at once. No pending delete is
            ' left for a later update to send to the data source.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type used when this table is serialized as XML. The type is only
        ''' a wildcard sequence plus two fixed attributes. The real column layout comes from the
        ''' whole App schema, which is added to xs only when no equal schema for its target
        ''' namespace is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh App is built only to read its Namespace and schema. It holds no rows of this
            ' table.
            Dim ds As App = New App()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The schema-namespace wildcard may occur zero or more times. MaxOccurs of
            ' Decimal.MaxValue stands for unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard must occur at least once. MaxOccurs stays at its default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qryLabelsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds schemas for this namespace, each one is written out and compared
            ' byte by byte against the App schema, so an equal one is not added a second time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The same stream is reused for every candidate, so it is emptied first.
                        ' Without this, bytes from earlier schemas would remain and the length
                        ' test would fail for every later one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' When the lengths differ, the byte comparison is skipped entirely.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the end of s1 or at the first pair of bytes that
                            ' differ. The body is empty because the comparison itself advances
                            ' both streams.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the type is returned
                            ' without adding dsSchema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This also runs on the early Return, so both streams are closed on every
                    ' path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for this namespace, or when none compared equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblScanDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblScanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are built. BeginInit and EndInit wrap
            ' InitClass so the setup completes as one initialisation.
            Me.TableName = "tblScan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a table from an existing one. The source table must belong to a DataSet, since
        ''' its DataSet settings are read below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' DataSet's. Otherwise this table keeps taking them from whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from serialized data. InitVars then binds
            ' the typed fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sca_SiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsca_Site
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sca_OrderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsca_OrderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sca_BoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsca_Box
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sca_ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsca_Model
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sca_BSSerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsca_BSSerial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sca_ESSerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsca_ESSerial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sca_SQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsca_SQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sch_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsch_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sca_UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsca_User
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sca_BPSerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsca_BPSerial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sch_EPSerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsch_EPSerial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sch_PQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsch_PQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sch_BRSerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsch_BRSerial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sch_ERSerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsch_ERSerial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sch_RQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsch_RQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblScanRow
            Get
                ' Valid indexes run from 0 to Count - 1; any other index throws.
                Return CType(Me.Rows(index),tblScanRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblScanRowChanging As tblScanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblScanRowChanged As tblScanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblScanRowDeleting As tblScanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblScanRowDeleted As tblScanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddtblScanRow(ByVal row As tblScanRow)
            ' The row must come from this table's NewRow and must not already be in a table;
            ' otherwise Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
