' Stores a sedan's color, make, model, number, year, mileage, checked flag and standard price, all
' filled in by the constructor.
Namespace Vehicles
Class Sedan
    'Attributes
    Dim strColor As String
    Dim strMake As String
    Dim strModel As String
    Dim strNumber As String
    Dim intYear As Integer
    Dim dblMileage As Double
    Dim checked
    Dim decStandardPrice As Decimal

    ''' <summary>
    ''' Parameters shadow the same-named fields; without Me. each assignment would just reassign the
    ''' parameter.
    ''' </summary>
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
