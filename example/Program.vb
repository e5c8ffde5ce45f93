''' <summary>
''' Creates a Vehicle and an InventoryVehicle from the eight constructor arguments on the command line
''' and prints each one's class name and stored fields.
''' </summary>
Module Program
    Sub Main(ByVal strArgs As String())
        Dim objArgs As Object() = {strArgs(0), strArgs(1), strArgs(2), strArgs(3), CInt(strArgs(4)), CDbl(strArgs(5)), strArgs(6), CDec(strArgs(7))}
        For Each objType As Type In {GetType(Vehicle), GetType(InventoryVehicle)}
            Dim objVehicle As Object = Activator.CreateInstance(objType, objArgs)
            Console.WriteLine(objType.Name)
            For Each objField As FieldInfo In objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                Console.WriteLine(objField.Name & " = " & objField.GetValue(objVehicle))
            Next
        Next
    End Sub
End Module
