''' <summary>
''' Holds values in a caller-supplied two-dimensional Board, written by Sett and read back by Gett
''' as Double.
''' </summary>
Public Class Allocation

    Public Board As System.Array

    Public Sub Sett(ByVal value As Double, ByVal row As Integer, ByVal column As Integer)
        Board.SetValue(value, row, column)
    End Sub

    Public Function Gett(ByVal row As Integer, ByVal column As Integer)
        Dim Output As Double
        Output = Board.GetValue(row, column)
        Return Output
    End Function

End Class
