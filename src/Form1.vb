' Loads market rows at form start into three combo boxes, giving two of them a shared table with
' captioned columns, then preselects a value in each. The other handlers select an editor's text
' on entry and reject an empty or unparsable date.
Imports System.Data.SqlClient

Public Class Form1

  Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      Me.LkMarketTableAdapter.Fill(Me.Velvodor_devDataSet.lkMarket)
      Using conn As New SqlConnection(My.Settings.Velvodor_devConnectionString)
        conn.Open()

        Dim dt As New DataTable
        ' The column order in this query fixes the indexes 0 to 3 used for the captions and widths
        ' below.
        Using da As New SqlDataAdapter("Select MarketID, MarketName, ActiveMarket, DentalActiveDate from lkMarket", conn)
          da.Fill(dt)
        End Using

        With UltraCombo2
          .DataSource = dt
          .DisplayMember = "MarketName"
          .ValueMember = "MarketID"
        End With
        With UltraCombo2.DisplayLayout.Bands(0)
          .Columns(0).Header.Caption = "ID"
          .Columns(1).Header.Caption = "Name"
          .Columns(2).Header.Caption = "Active?"
          .Columns(3).Header.Caption = "Dental Active Date"
          .Columns(0).Width = 75
          .Columns(1).Width = 125
        End With

        ' UltraCombo3 is given the same DataTable object as UltraCombo2.
        With UltraCombo3
          .DataSource = dt
          .DisplayMember = "MarketName"
          .ValueMember = "MarketID"
        End With
        With UltraCombo3.DisplayLayout.Bands(0)
          .Columns(0).Header.Caption = "ID"
          .Columns(1).Header.Caption = "Name"
          .Columns(2).Header.Caption = "Active?"
          .Columns(3).Header.Caption = "Dental Active Date"
          .Columns(0).Width = 75
          .Columns(1).Width = 125
        End With
      End Using
    Catch ex As Exception
      ' Any load failure is only reported, and execution continues to the preselection below.
      MessageBox.Show(ex.Message)
    Finally

    End Try

    ' These lines run even when loading failed. Each value is matched against its combo's value
    ' member, for example 7 against MarketID in UltraCombo2.
    UltraCombo1.Value = 28
    UltraCombo2.Value = 7
    UltraCombo3.Value = 3

  End Sub

  Private Sub UltraNumericEditor1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraNumericEditor1.Enter
    UltraNumericEditor1.SelectAll()
  End Sub

  Private Sub UltraDateTimeEditor1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraDateTimeEditor1.Enter
    UltraDateTimeEditor1.SelectAll()
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    ' OrElse skips ToString when Value is Nothing, so an empty editor reaches the warning without
    ' an exception.
    If UltraDateTimeEditor1.Value Is Nothing OrElse Not IsDate(UltraDateTimeEditor1.Value.ToString) Then
      UltraDateTimeEditor1.Value = Nothing
      MessageBox.Show("You have entered a NULL date.")
    End If
  End Sub

End Class
