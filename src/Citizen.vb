Public Class Citizen

  Public Board As System.Array

  Public Sub Sett(ByVal value As Double, ByVal index1 As Integer, ByVal index2 As Integer)
    Board.SetValue(value, index1, index2)
  End Sub

  Public Function Gett(ByVal index3 As Integer, ByVal index4 As Integer)
    Dim Output As Double
    Output = Board.GetValue(index3, index4)
    Return Output
  End Function

  Public Sub Prefer(ByVal PValue As Double, ByVal index5 As Integer, ByVal index6 As Integer)
    Dim POutput As Double
    POutput = Board.GetValue(index5, index6)

    Dim TimeCost As Double
    ' Example: PValue 2 and stored value 4 give 2^2 = 4, doubled to 8.
    TimeCost = PValue ^ (POutput / PValue)
    TimeCost *= 2

    ' The second dimension must reach index6 + 2, or SetValue throws.
    Board.SetValue(TimeCost, index5, (index6 + 2))
  End Sub

  Public Sub SetPrefer()

  End Sub
End Class
