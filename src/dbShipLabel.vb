''' <summary>
''' Holds one shipping label record as public read-write auto-properties with no logic or
''' validation. The order number, site, date, department, model, serial prefix and suffix, and
''' quantity use the same types as the matching fields of clsQFile.Order.
''' </summary>
Public Class dbShipLabel

#Region "Properties"

    Public Property shp_Order As Integer
    Public Property shp_Site As String
    Public Property shp_Date As Date
    Public Property shp_Dept As String
    Public Property shp_Bldg As String
    Public Property shp_Model As String
    Public Property shp_SerialPFX As String
    Public Property shp_SerialSFX As String
    Public Property shp_IDGroup As String
    Public Property shp_Form As String
    Public Property shp_BoxType As String
    Public Property shp_Qty As Short
    Public Property shp_BegSerial As String
    Public Property shp_EndSerial As String
    Public Property shp_Box As Integer
    Public Property shp_BoxQty As Integer
    Public Property shp_Boxes As Integer
    Public Property shp_LabelSerial As Long

#End Region

End Class
