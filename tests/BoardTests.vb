''' <summary>
''' Checks that five board holder classes store and read values by row and column, where
''' Citizen.Prefer puts its result, and which exceptions a missing board, wrong element type or bad
''' index raises.
''' </summary>
Public Class BoardTests

  <Fact>
  Public Sub EachClassStoresAndReadsBack()
    For Each holder In New Object() {New Allocation, New Animation, New Citizen, New Geograph, New Model}
      holder.Board = New Double(1, 2) {}
      holder.Sett(1.5, 0, 1)
      holder.Sett(-4.25, 1, 2)
      Assert.Equal(1.5, holder.Gett(0, 1))
      Assert.Equal(-4.25, holder.Gett(1, 2))
    Next
  End Sub

  <Fact>
  Public Sub PreferWritesTimeCostTwoColumnsRight()
    Dim town As New Citizen With {.Board = New Double(1, 2) {}}
    town.Sett(4, 0, 0)
    town.Sett(9, 1, 0)
    town.Prefer(2, 0, 0)
    town.Prefer(3, 1, 0)
    Assert.Equal(8.0, town.Gett(0, 2))
    ' The expected 8 and 54 come from sources 4 and 9 with factors 2 and 3; row 0's source cell
    ' stays 4.
    Assert.Equal(54.0, town.Gett(1, 2))
    Assert.Equal(4.0, town.Gett(0, 0))
  End Sub

  <Fact>
  Public Sub BoardTypeAndPresenceRules()
    Dim counts As New Animation With {.Board = New Integer(0, 0) {{3}}}
    ' Gett hands back a Double even when the board holds Integers.
    Assert.IsType(Of Double)(counts.Gett(0, 0))
    Assert.Equal(3.0, counts.Gett(0, 0))
    Assert.Throws(Of NullReferenceException)(Sub() Call New Allocation().Sett(1, 0, 0))
    Dim names As New Geograph With {.Board = New String(0, 0) {}}
    Assert.Throws(Of InvalidCastException)(Sub() names.Sett(1, 0, 0))
  End Sub

  <Fact>
  Public Sub IndexesOutsideTheBoardThrow()
    Dim plan As New Model With {.Board = New Double(1, 1) {}}
    Assert.Throws(Of IndexOutOfRangeException)(Function() plan.Gett(2, 0))
    plan.Board = New Double(3) {}
    ' A one-dimensional board fails a two-index read with ArgumentException rather than an index
    ' error.
    Assert.Throws(Of ArgumentException)(Function() plan.Gett(0, 0))
    Dim narrow As New Citizen With {.Board = New Double(0, 1) {{4, 0}}}
    ' With two columns, the write two columns right of column 0 lands outside the board.
    Assert.Throws(Of IndexOutOfRangeException)(Sub() narrow.Prefer(2, 0, 0))
  End Sub

End Class
