''' <summary>
''' Checks that constructing Vehicle or VehicleRecord with eight positional values stores each one
''' in the matching non-public instance field, read back through reflection.
''' </summary>
Public Class ConstructorTests
    Shared ReadOnly Names As String() = {"strColor", "strMake", "strModel", "strNumber", "intYear", "dblMileage", "checked", "decStandardPrice"}
    ''' <summary>
    ''' Positions pair with Names, and the boxed runtime types select which constructor Activator
    ''' matches.
    ''' </summary>
    Shared ReadOnly Values As Object() = {"Red", "Ford", "Focus", "AB-123", 2019, 42000.5, True, 18999.99D}

    <Theory>
    <InlineData(GetType(Vehicle))>
    <InlineData(GetType(VehicleRecord))>
    Sub EachPrivateFieldKeepsItsValue(type As Type)
        Dim created = Activator.CreateInstance(type, Values)
        Assert.Equal(Values, Names.Select(Function(name) type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(created)))
    End Sub
End Class
