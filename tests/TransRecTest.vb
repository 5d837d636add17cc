''' <summary>
''' Checks by reflection that tpTransRec exposes exactly 29 public fields and that each one is typed
''' String.
''' </summary>
Public Class TransRecTest
    <Fact>
    Sub HoldsTwentyNineTextFields()
        Dim fields = GetType(Evolution.tpTransRec).GetFields()
        Assert.Equal(29, fields.Length)
        Assert.All(fields, Sub(field) Assert.Equal(GetType(String), field.FieldType))
    End Sub
End Class
