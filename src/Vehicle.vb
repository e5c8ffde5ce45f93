''' <summary>
''' Stores the same eight vehicle values as InventoryVehicle, each copied once into a private field
''' by the constructor.
''' </summary>
Friend Class Vehicle
    Private strColor As String
    Private strMake As String
    Private strModel As String
    Private strNumber As String
    Private intYear As Integer
    Private dblMileage As Double
    ''' <summary>
    ''' Declared as Object, so any value the caller passes, including Nothing, is stored as given
    ''' without conversion.
    ''' </summary>
    Private checked As Object
    Private decStandardPrice As Decimal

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
