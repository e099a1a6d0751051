''' <summary>
''' Keeps Double values in a caller-assigned two-dimensional Board; beyond plain Sett and Gett,
''' Prefer reads one cell and writes a cost derived from it two columns further right.
''' </summary>
Public Class Citizen

  Public Board As System.Array

  Public Sub Sett(ByVal value As Double, ByVal row As Integer, ByVal column As Integer)
    Board.SetValue(value, row, column)
  End Sub

  Public Function Gett(ByVal row As Integer, ByVal column As Integer)
    Dim Output As Double
    Output = Board.GetValue(row, column)
    Return Output
  End Function

  Public Sub Prefer(ByVal PValue As Double, ByVal row As Integer, ByVal column As Integer)
    Dim StoredValue As Double
    StoredValue = Board.GetValue(row, column)

    Dim TimeCost As Double
    ' Example: PValue 2 and stored 6 give 2 ^ (6 / 2) = 8, which the next line doubles to 16.
    TimeCost = PValue ^ (StoredValue / PValue)
    TimeCost *= 2

    ' The second dimension must reach column + 2, or SetValue throws.
    Board.SetValue(TimeCost, row, (column + 2))
  End Sub

  Public Sub SetPrefer()

  End Sub
End Class
