''' <summary>
''' Stores a rising value in each holder's fresh 2x2 board and reads it back, then has
''' Citizen.Prefer fill third-column cells from the first-column values.
''' </summary>
Module Program

  Sub Main()
    Dim value As Double = 1.5
    For Each holder In New Object() {New Allocation, New Animation, New Citizen, New Geograph, New Model}
      holder.Board = New Double(1, 1) {}
      holder.Sett(value, 1, 0)
      Console.WriteLine(holder.GetType().Name & " stored " & holder.Gett(1, 0))
      value += 1
    Next

    Dim town As New Citizen With {.Board = New Double(1, 2) {{4, 0, 0}, {9, 0, 0}}}
    ' Prefer writes two columns right of its source cell, here into column 2.
    town.Prefer(2, 0, 0)
    town.Prefer(3, 1, 0)
    Console.WriteLine("Time cost for 2 on 4: " & town.Gett(0, 2))
    Console.WriteLine("Time cost for 3 on 9: " & town.Gett(1, 2))
  End Sub

End Module
