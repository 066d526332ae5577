''' <summary>
''' Stores one vehicle's color, make, model, number, year, mileage, a checked value and standard
''' price in private fields that only the constructor sets.
''' </summary>
Friend Class Vehicle
    Dim strColor As String
    Dim strMake As String
    Dim strModel As String
    Dim strNumber As String
    Dim intYear As Integer
    Dim dblMileage As Double
    ''' <summary>
    ''' Because this is typed as Object, any value can be stored here, and a value type such as
    ''' Boolean is boxed.
    ''' </summary>
    Dim checked As Object
    Dim decStandardPrice As Decimal

    Sub New(ByVal strColor As String,
                ByVal strMake As String,
                ByVal strModel As String,
                ByVal strNumber As String,
                ByVal intYear As Integer,
                ByVal dblMileage As Double,
                ByVal checked As Object,
                ByVal decStandardPrice As Decimal)
        ' Each parameter has the same name as its field, so Me. is what makes these lines write
        ' the field; without it, each line would assign the parameter to itself.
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
