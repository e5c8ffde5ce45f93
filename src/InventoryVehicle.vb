''' <summary>
''' Keeps one vehicle's color, make, model, number, year, mileage, checked value and standard price
''' in private fields set by the constructor.
''' </summary>
Friend Class InventoryVehicle
    Private strColor As String
    Private strMake As String
    Private strModel As String
    Private strNumber As String
    Private intYear As Integer
    Private dblMileage As Double
    Private checked As Object
    Private decStandardPrice As Decimal

    ''' <summary>
    ''' Parameters share the field names, so each assignment needs Me. to reach the field rather
    ''' than the parameter.
    ''' </summary>
    Public Sub New(ByVal strColor As String, ByVal strMake As String, ByVal strModel As String, ByVal strNumber As String, ByVal intYear As Integer, ByVal dblMileage As Double, ByVal checked As Object, ByVal decStandardPrice As Decimal)
        MyBase.New()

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
