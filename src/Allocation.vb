Public Class Allocation

    ''' <summary>
    ''' Must be assigned a two-dimensional array before any Sett or Gett call.
    ''' </summary>
    Public Board As System.Array

    Public Sub Sett(ByVal value As Double, ByVal index1 As Integer, ByVal index2 As Integer)
        Board.SetValue(value, index1, index2)
    End Sub

    Public Function Gett(ByVal index3 As Integer, ByVal index4 As Integer)
        Dim Output As Double
        Output = Board.GetValue(index3, index4)
        Return Output
    End Function

End Class
