''' <summary>
''' Holds the same eight values as Vehicle, in private fields filled once by the constructor; the
''' two classes share no state.
''' </summary>
Friend Class VehicleRecord
    Dim strColor As String
    Dim strMake As String
    Dim strModel As String
    Dim strNumber As String
    Dim intYear As Integer
    Dim dblMileage As Double
    Dim checked As Object
    ''' <summary>
    ''' Decimal stores base-10 amounts exactly, unlike the Double used for mileage, so a price such
    ''' as 0.10 is kept without rounding.
    ''' </summary>
    Dim decStandardPrice As Decimal

    Sub New(ByVal strColor As String,
                ByVal strMake As String,
                ByVal strModel As String,
                ByVal strNumber As String,
                ByVal intYear As Integer,
                ByVal dblMileage As Double,
                ByVal checked As Object,
                ByVal decStandardPrice As Decimal)
        ' Me. is needed because the parameters shadow the fields; dropping it would leave every
        ' field at its default, such as Nothing or 0.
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
