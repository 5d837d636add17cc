''' <summary>
''' Fills a transaction record from five command-line arguments, then prints each public field as
''' name=value.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim rec As New Evolution.tpTransRec
        ' Fewer than five arguments throws IndexOutOfRangeException here.
        rec.EmpNo = args(0)
        rec.Name = args(1)
        rec.EarnCode = args(2)
        rec.Rate = args(3)
        rec.Hours = args(4)
        For Each field In GetType(Evolution.tpTransRec).GetFields()
            Console.WriteLine(field.Name & "=" & field.GetValue(rec))
        Next
    End Sub
End Module
