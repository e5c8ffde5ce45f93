''' <summary>
''' Checks that Vehicle and InventoryVehicle keep each of their eight constructor arguments
''' unchanged, by reading their non-public instance fields through reflection and comparing them, in
''' sequence, with the arguments passed.
''' </summary>
Public Class VehicleTests
    ''' <summary>
    ''' The eight private fields of a vehicle, in the order they are declared and passed to New.
    ''' </summary>
    Private Shared Function StoredValues(ByVal objVehicle As Object) As Object()
        ' Uses the runtime type, so an InventoryVehicle is read through its own field list.
        Return objVehicle.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Select(Function(objField) objField.GetValue(objVehicle)).ToArray()
    End Function

    <Fact>
    Public Sub VehicleKeepsEveryArgumentAsGiven()
        Assert.Equal(New Object() {"Red", "Ford", "Focus", "V100", 2018, 42000.5, True, 15999.99D}, StoredValues(New Vehicle("Red", "Ford", "Focus", "V100", 2018, 42000.5, True, 15999.99D)))
        ' Nothing, negative numbers and zero must come back exactly as passed.
        Assert.Equal(New Object() {Nothing, Nothing, Nothing, Nothing, -1, -0.5, Nothing, 0D}, StoredValues(New Vehicle(Nothing, Nothing, Nothing, Nothing, -1, -0.5, Nothing, 0D)))
    End Sub

    <Fact>
    Public Sub InventoryVehicleKeepsEveryArgumentAsGiven()
        Assert.Equal(New Object() {"Blue", "Opel", "Astra", "V200", 2020, 1234.25, False, 0.1D}, StoredValues(New InventoryVehicle("Blue", "Opel", "Astra", "V200", 2020, 1234.25, False, 0.1D)))
    End Sub
End Class
