' The rules that lkMarketTableAdapter.Fill rests on, against the SQL Server stand-in.
Imports IDemo1.Velvodor_devDataSetTableAdapters
Imports Xunit

Public Class LkMarketTableAdapterTests

  <Fact>
  Public Sub FillClearsTheTableFirstOnlyWhenClearBeforeFillIsSet()
    For Each clear As Boolean In {True, False}
      Dim table As New Velvodor_devDataSet.lkMarketDataTable
      ' One row not in the database is there first. Fill reads 6 rows, leaving 6 if the table was
      ' cleared first, else 1 + 6 = 7.
      table.AddlkMarketRow("Not in the database", True, #1/1/2000#, Nothing)
      Dim adapter As New lkMarketTableAdapter With {.ClearBeforeFill = clear}
      Assert.Equal(6, adapter.Fill(table))
      Assert.Equal(If(clear, 6, 7), table.Count)
    Next
  End Sub
End Class
