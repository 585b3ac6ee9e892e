' One test for each job of the program, through Form1 as the program shows it, against the
' SQL Server stand-in (started by tests/run.sh) and the Infragistics stand-in.
Imports System.Reflection
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit makes a new instance for each test, so each test starts from its own freshly shown Form1,
''' which is disposed when the test ends.
''' </summary>
Public Class Form1Tests
  Implements IDisposable

  Private ReadOnly form As New Form1

  Public Sub New()
    form.Show()
    ' Show raises Load, and DoEvents then handles the messages queued while showing, so each test
    ' sees the form as it stands once open.
    Application.DoEvents()
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    form.Dispose()
  End Sub

  ' Runs the action and returns the text of each message box that it shows, closing them.
  Private Function MessagesOf(ByVal action As Action) As List(Of String)
    Dim messages As New List(Of String)
    ' The Windows Forms timer ticks on this thread, so it can only run while the message loop of a
    ' modal box shown inside action is running. Each tick closes the boxes it finds, and that lets
    ' action return. A box is seen only if it is an open form of type MessageBoxForm with a
    ' private msgbox_text field.
    Using timer As New Timer With {.Interval = 100}
      AddHandler timer.Tick, Sub()
                               ' ToArray copies the open forms first, because closing a box
                               ' changes Application.OpenForms while the loop is still running.
                               For Each box As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                 If box.GetType().Name = "MessageBoxForm" Then
                                   messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                   box.Close()
                                 End If
                               Next
                             End Sub
      timer.Start()
      action()
    End Using
    Return messages
  End Function

  <Fact>
  Public Sub Form1OpensWithItsControls()
    Assert.True(form.Visible)
    ' The names are compared in the order of the form's Controls collection, so a change in the
    ' order the controls are added fails this test.
    Assert.Equal({"Button1", "UltraCombo3", "UltraCombo2", "UltraCombo1", "UltraDateTimeEditor1", "UltraCurrencyEditor1",
                  "UltraNumericEditor3", "UltraNumericEditor2", "UltraNumericEditor1", "UltraCheckEditor1"},
                 form.Controls.Cast(Of Control).Select(Function(c) c.Name))
    Assert.Equal("Medical", form.UltraCheckEditor1.Text)
  End Sub

  <Fact>
  Public Sub UltraCombo1ListsTheMarketsOfTheTypedDataSet()
    Assert.Equal(6, form.Velvodor_devDataSet.lkMarket.Count)
    Assert.Equal(28, form.UltraCombo1.Value)
    Assert.Equal("El Paso", form.UltraCombo1.Text)
    Dim columns As List(Of Infragistics.Win.UltraWinGrid.UltraGridColumn) = form.UltraCombo1.DisplayLayout.Bands(0).Columns
    Assert.Equal({"ID", "Name", "Active?", "Dental Active Date", "Time Stamp"}, columns.Select(Function(c) c.Header.Caption))
    Assert.True(columns(4).Hidden)
  End Sub

  <Fact>
  Public Sub UltraCombo2And3ListTheMarketsOfTheDirectQuery()
    For Each combo As Infragistics.Win.UltraWinGrid.UltraCombo In {form.UltraCombo2, form.UltraCombo3}
      Dim columns As List(Of Infragistics.Win.UltraWinGrid.UltraGridColumn) = combo.DisplayLayout.Bands(0).Columns
      Assert.Equal({"ID", "Name", "Active?", "Dental Active Date"}, columns.Select(Function(c) c.Header.Caption))
      Assert.Equal({75, 125}, {columns(0).Width, columns(1).Width})
    Next
    Assert.Equal({7, 3}, {form.UltraCombo2.Value, form.UltraCombo3.Value})
    Assert.Equal({"Chicago", "Boston"}, {form.UltraCombo2.Text, form.UltraCombo3.Text})
    ' The Delete key in the dropped-down list takes no market out of it.
    form.UltraCombo2.GetType().GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.UltraCombo2, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    ' The drop-down is a form owned by Form1 whose only control is the grid, and reflection calls
    ' the grid's protected key handler as a Delete press would.
    Dim grid As DataGridView = form.OwnedForms.Single().Controls(0)
    grid.GetType().GetMethod("ProcessDataGridViewKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New KeyEventArgs(Keys.Delete)})
    ' Six rows matches the market count because the drop-down grid shows no new-row line.
    Assert.Equal(6, grid.Rows.Count)
  End Sub

  <Fact>
  Public Sub AFailureInLoadShowsItsMessage()
    Dim settings As IDemo1.My.MySettings = IDemo1.My.MySettings.Default
    ' This is port 1 on this machine, and the one-second timeout keeps the failure quick.
    Dim unreachable As String = "Data Source=127.0.0.1,1;Connect Timeout=1"
    ' Opening the same address directly both proves that it fails and captures the platform's own
    ' wording, which the box's text must begin with.
    Dim expected As String = Assert.ThrowsAny(Of SqlClient.SqlException)(Sub() Call New SqlClient.SqlConnection(unreachable).Open()).Message
    settings("Velvodor_devConnectionString") = unreachable
    Try
      Using failing As New Form1
        Assert.StartsWith(expected, Assert.Single(MessagesOf(Sub() failing.Show())))
        Assert.True(failing.Visible)
      End Using
    Finally
      settings.Reload()
    End Try
  End Sub

  <Fact>
  Public Sub EditorsHoldTheirValuesAndEnteringSelectsAll()
    Assert.Equal(CheckState.Indeterminate, form.UltraCheckEditor1.CheckState)
    Assert.Equal("0", form.UltraNumericEditor1.Text)
    Assert.Null(form.UltraNumericEditor1.Value)
    form.UltraNumericEditor1.Text = "2.5"
    form.UltraNumericEditor2.Text = "2.5"
    form.UltraNumericEditor3.Text = "2"
    ' Each expected value carries the type of its editor's NumericType (Double, Decimal, Integer),
    ' and equality of Object values also compares types, so 2.5 and 2.5D are not interchangeable.
    Assert.Equal(Of Object)({2.5, 2.5D, 2}, {form.UltraNumericEditor1.Value, form.UltraNumericEditor2.Value, form.UltraNumericEditor3.Value})
    form.UltraNumericEditor3.Text = "3000000000"
    ' 3000000000 is above Integer.MaxValue (2147483647), so the Integer editor gives Nothing
    ' rather than a number.
    Assert.Null(form.UltraNumericEditor3.Value)
    For Each editor As TextBox In {form.UltraNumericEditor1, form.UltraDateTimeEditor1}
      ' Focus first moves to Button1 so that focusing the editor is a real entry. The
      ' one-character selection made before it shows that the full selection comes from entering,
      ' not from setting Text.
      form.Button1.Focus()
      Application.DoEvents()
      editor.Text = "12/31/2009"
      editor.Select(1, 1)
      editor.Focus()
      Application.DoEvents()
      Assert.Equal(editor.TextLength, editor.SelectionLength)
    Next
  End Sub

  <Fact>
  Public Sub Button1ClearsAndReportsWhatIsNotADate()
    For Each entered As String In {"", "not a date"}
      form.UltraDateTimeEditor1.Text = entered
      ' An empty box gives Nothing and "not a date" gives the text itself as Value; both draw the
      ' message, and both leave the editor empty.
      Assert.Equal({"You have entered a NULL date."}, MessagesOf(AddressOf form.Button1.PerformClick))
      Assert.Null(form.UltraDateTimeEditor1.Value)
    Next
    ' The setter writes the short date text and the getter parses it back, so the same Date is
    ' read after the click.
    form.UltraDateTimeEditor1.Value = #12/31/2009#
    Assert.Empty(MessagesOf(AddressOf form.Button1.PerformClick))
    Assert.Equal(#12/31/2009#, form.UltraDateTimeEditor1.Value)
  End Sub
End Class
