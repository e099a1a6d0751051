''' <summary>
''' Stores Double values at row and column positions of a two-dimensional Board, which must be
''' assigned before use.
''' </summary>
Public Class Animation

  Public Board As System.Array

  Public Sub Sett(ByVal value As Double, ByVal row As Integer, ByVal column As Integer)
    Board.SetValue(value, row, column)
  End Sub

  Public Function Gett(ByVal row As Integer, ByVal column As Integer)
    Dim Output As Double
    ' Assigning to a Double converts the stored element, so an element that cannot become a number
    ' throws here.
    Output = Board.GetValue(row, column)
    Return Output
  End Function

End Class
