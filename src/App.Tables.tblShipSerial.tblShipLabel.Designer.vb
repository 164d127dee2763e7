Option Strict Off
Option Explicit On

Partial Public Class App
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblShipSerialDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblShipSerialRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As App = New App()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblShipSerialDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblShipLabelDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblShipLabelRow)
        
        Private columnshp_Order As Global.System.Data.DataColumn
        
        Private columnshp_Site As Global.System.Data.DataColumn
        
        Private columnshp_Date As Global.System.Data.DataColumn
        
        Private columnshp_Dept As Global.System.Data.DataColumn
        
        Private columnshp_Bldg As Global.System.Data.DataColumn
        
        Private columnshp_Model As Global.System.Data.DataColumn
        
        Private columnshp_SerialPFX As Global.System.Data.DataColumn
        
        Private columnshp_BegSerial As Global.System.Data.DataColumn
        
        Private columnshp_EndSerial As Global.System.Data.DataColumn
        
        Private columnshp_SerialSFX As Global.System.Data.DataColumn
        
        Private columnshp_IDGroup As Global.System.Data.DataColumn
        
        Private columnshp_Form As Global.System.Data.DataColumn
        
        Private columnshp_BoxType As Global.System.Data.DataColumn
        
        Private columnshp_Qty As Global.System.Data.DataColumn
        
        Private columnshp_Box As Global.System.Data.DataColumn
        
        Private columnshp_BoxQty As Global.System.Data.DataColumn
        
        Private columnshp_Boxes As Global.System.Data.DataColumn
        
        Private columnshp_LBLSerial As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblShipLabel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_Order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_SiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_Site
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_DeptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_Dept
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_BldgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_Bldg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_Model
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_SerialPFXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_SerialPFX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_BegSerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_BegSerial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_EndSerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_EndSerial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_SerialSFXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_SerialSFX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_IDGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_IDGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_FormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_Form
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_BoxTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_BoxType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_Qty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_BoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_Box
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_BoxQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_BoxQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_BoxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_Boxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shp_LBLSerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshp_LBLSerial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblShipLabelRow
            Get
                Return CType(Me.Rows(index),tblShipLabelRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblShipLabelRowChanging As tblShipLabelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblShipLabelRowChanged As tblShipLabelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblShipLabelRowDeleting As tblShipLabelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblShipLabelRowDeleted As tblShipLabelRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddtblShipLabelRow(ByVal row As tblShipLabelRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddtblShipLabelRow(ByVal shp_Order As Short, ByVal shp_Site As String, ByVal shp_Date As Date, ByVal shp_Dept As String, ByVal shp_Bldg As String, ByVal shp_Model As String, ByVal shp_SerialPFX As String, ByVal shp_BegSerial As String, ByVal shp_EndSerial As String, ByVal shp_SerialSFX As String, ByVal shp_IDGroup As String, ByVal shp_Form As String, ByVal shp_BoxType As String, ByVal shp_Qty As Short, ByVal shp_Box As Short, ByVal shp_BoxQty As Short, ByVal shp_Boxes As Short, ByVal shp_LBLSerial As Integer) As tblShipLabelRow
            Dim rowtblShipLabelRow As tblShipLabelRow = CType(Me.NewRow,tblShipLabelRow)
            Dim columnValuesArray() As Object = New Object() {shp_Order, shp_Site, shp_Date, shp_Dept, shp_Bldg, shp_Model, shp_SerialPFX, shp_BegSerial, shp_EndSerial, shp_SerialSFX, shp_IDGroup, shp_Form, shp_BoxType, shp_Qty, shp_Box, shp_BoxQty, shp_Boxes, shp_LBLSerial}
            rowtblShipLabelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblShipLabelRow)
            Return rowtblShipLabelRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblShipLabelDataTable = CType(MyBase.Clone,tblShipLabelDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblShipLabelDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnshp_Order = MyBase.Columns("shp_Order")
            Me.columnshp_Site = MyBase.Columns("shp_Site")
            Me.columnshp_Date = MyBase.Columns("shp_Date")
            Me.columnshp_Dept = MyBase.Columns("shp_Dept")
            Me.columnshp_Bldg = MyBase.Columns("shp_Bldg")
            Me.columnshp_Model = MyBase.Columns("shp_Model")
            Me.columnshp_SerialPFX = MyBase.Columns("shp_SerialPFX")
            Me.columnshp_BegSerial = MyBase.Columns("shp_BegSerial")
            Me.columnshp_EndSerial = MyBase.Columns("shp_EndSerial")
            Me.columnshp_SerialSFX = MyBase.Columns("shp_SerialSFX")
            Me.columnshp_IDGroup = MyBase.Columns("shp_IDGroup")
            Me.columnshp_Form = MyBase.Columns("shp_Form")
            Me.columnshp_BoxType = MyBase.Columns("shp_BoxType")
            Me.columnshp_Qty = MyBase.Columns("shp_Qty")
            Me.columnshp_Box = MyBase.Columns("shp_Box")
            Me.columnshp_BoxQty = MyBase.Columns("shp_BoxQty")
            Me.columnshp_Boxes = MyBase.Columns("shp_Boxes")
            Me.columnshp_LBLSerial = MyBase.Columns("shp_LBLSerial")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnshp_Order = New Global.System.Data.DataColumn("shp_Order", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_Order)
            Me.columnshp_Site = New Global.System.Data.DataColumn("shp_Site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_Site)
            Me.columnshp_Date = New Global.System.Data.DataColumn("shp_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_Date)
            Me.columnshp_Dept = New Global.System.Data.DataColumn("shp_Dept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_Dept)
            Me.columnshp_Bldg = New Global.System.Data.DataColumn("shp_Bldg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_Bldg)
            Me.columnshp_Model = New Global.System.Data.DataColumn("shp_Model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_Model)
            Me.columnshp_SerialPFX = New Global.System.Data.DataColumn("shp_SerialPFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_SerialPFX)
            Me.columnshp_BegSerial = New Global.System.Data.DataColumn("shp_BegSerial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_BegSerial)
            Me.columnshp_EndSerial = New Global.System.Data.DataColumn("shp_EndSerial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_EndSerial)
            Me.columnshp_SerialSFX = New Global.System.Data.DataColumn("shp_SerialSFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_SerialSFX)
            Me.columnshp_IDGroup = New Global.System.Data.DataColumn("shp_IDGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_IDGroup)
            Me.columnshp_Form = New Global.System.Data.DataColumn("shp_Form", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_Form)
            Me.columnshp_BoxType = New Global.System.Data.DataColumn("shp_BoxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_BoxType)
            Me.columnshp_Qty = New Global.System.Data.DataColumn("shp_Qty", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_Qty)
            Me.columnshp_Box = New Global.System.Data.DataColumn("shp_Box", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_Box)
            Me.columnshp_BoxQty = New Global.System.Data.DataColumn("shp_BoxQty", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_BoxQty)
            Me.columnshp_Boxes = New Global.System.Data.DataColumn("shp_Boxes", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_Boxes)
            Me.columnshp_LBLSerial = New Global.System.Data.DataColumn("shp_LBLSerial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshp_LBLSerial)
            Me.columnshp_Site.MaxLength = 25
            Me.columnshp_Dept.MaxLength = 25
            Me.columnshp_Bldg.MaxLength = 25
            Me.columnshp_Model.MaxLength = 25
            Me.columnshp_SerialPFX.MaxLength = 25
            Me.columnshp_BegSerial.MaxLength = 25
            Me.columnshp_EndSerial.MaxLength = 25
            Me.columnshp_SerialSFX.MaxLength = 25
            Me.columnshp_IDGroup.MaxLength = 25
            Me.columnshp_Form.MaxLength = 25
            Me.columnshp_BoxType.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewtblShipLabelRow() As tblShipLabelRow
            Return CType(Me.NewRow,tblShipLabelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblShipLabelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblShipLabelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblShipLabelRowChangedEvent) Is Nothing) Then
                RaiseEvent tblShipLabelRowChanged(Me, New tblShipLabelRowChangeEvent(CType(e.Row,tblShipLabelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblShipLabelRowChangingEvent) Is Nothing) Then
                RaiseEvent tblShipLabelRowChanging(Me, New tblShipLabelRowChangeEvent(CType(e.Row,tblShipLabelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblShipLabelRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblShipLabelRowDeleted(Me, New tblShipLabelRowChangeEvent(CType(e.Row,tblShipLabelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblShipLabelRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblShipLabelRowDeleting(Me, New tblShipLabelRowChangeEvent(CType(e.Row,tblShipLabelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovetblShipLabelRow(ByVal row As tblShipLabelRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
