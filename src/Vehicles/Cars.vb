' Stores one car's color, make, model, number, year, mileage, checked flag and standard price, all
' set by the constructor.
Namespace Vehicles
Class Cars
    Dim strColor As String
    Dim strMake As String
    Dim strModel As String
    Dim strNumber As String
    Dim intYear As Integer
    Dim dblMileage As Double
    ''' <summary>
    ''' No type is given, so this holds the Boolean boxed as Object.
    ''' </summary>
    Dim checked
    Dim decStandardPrice As Decimal

    Sub New(strColor As String, strMake As String, strModel As String, strNumber As String, intYear As Integer, dblMileage As Double, checked As Boolean, decStandardPrice As Decimal)
        Me.strColor = strColor
        Me.strMake = strMake
        Me.strModel = strModel
        Me.strNumber = strNumber
        Me.intYear = intYear
        Me.dblMileage = dblMileage
        Me.checked = checked
        Me.decStandardPrice = decStandardPrice
    End Sub
End Class
End Namespace
