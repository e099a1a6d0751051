''' <summary>
''' Reads and writes Double values by row and column in a two-dimensional Board that callers must
''' assign first.
''' </summary>
Public Class Geograph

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
