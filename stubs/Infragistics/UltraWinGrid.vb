' Stand-in for the Infragistics controls (Infragistics.Win.UltraWinGrid): UltraCombo, a drop-down
' list bound to data whose drop-down shows the rows as a grid laid out by its DisplayLayout.
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinGrid

  Public Class UltraCombo
    Inherits Control
    Implements ISupportInitialize

    Private dataSourceValue As Object
    Private selected As Object
    Private dropDown As Form

    Public Sub New()
      SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
      BackColor = SystemColors.Window
      DisplayLayout = New UltraGridLayout(Me)
    End Sub

    Public ReadOnly Property DisplayLayout As UltraGridLayout
    Public Property CharacterCasing As CharacterCasing
    Public Property DropDownStyle As UltraComboStyle
    Public Property DataMember As String = ""
    Public Property DisplayMember As String = ""
    Public Property ValueMember As String = ""

    Public Property DataSource As Object
      Get
        Return dataSourceValue
      End Get
      Set(ByVal value As Object)
        dataSourceValue = value
        Me.Value = Nothing
      End Set
    End Property

    ' The bound rows: a DataTable, or the table DataMember of a DataSet, directly or through a
    ' BindingSource. Read afresh each time, so rows filled after binding show up.
    Friend ReadOnly Property Rows As DataView
      Get
        Dim source As Object = DataSource
        If TypeOf source Is BindingSource Then source = CType(source, BindingSource).DataSource
        If TypeOf source Is DataSet Then source = CType(source, DataSet).Tables(DataMember)
        Return If(TypeOf source Is DataTable, CType(source, DataTable).DefaultView, Nothing)
      End Get
    End Property

    ' The ValueMember value of the chosen row; setting it chooses the row whose ValueMember equals it.
    Public Property Value As Object
      Get
        Return selected
      End Get
      Set(ByVal value As Object)
        Dim row As DataRowView = RowOf(value)
        selected = If(row Is Nothing, Nothing, row(ValueMember))
        Text = If(row Is Nothing, "", Convert.ToString(row(DisplayMember)))
        Invalidate()
      End Set
    End Property

    Private Function RowOf(ByVal value As Object) As DataRowView
      If value IsNot Nothing AndAlso Rows IsNot Nothing Then
        For Each row As DataRowView In Rows
          If Object.Equals(row(ValueMember), value) Then Return row
        Next
      End If
      Return Nothing
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
      Dim button As New Rectangle(Width - 18, 2, 16, Height - 4)
      ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, Border3DStyle.Sunken)
      TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(3, 0, button.Left - 3, Height), ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
      ControlPaint.DrawComboButton(e.Graphics, button, ButtonState.Normal)
    End Sub

    ''' <summary>
    ''' Only a mouse press opens or closes the list in this stub, which has no keyboard handling.
    ''' Infragistics' UltraCombo also drops down from the keyboard.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
      MyBase.OnMouseDown(e)
      Focus()
      If dropDown Is Nothing OrElse dropDown.IsDisposed Then ShowDropDown() Else dropDown.Close()
    End Sub

    ' The list drops down as a grid of the bound rows, with the visible columns of Bands(0) in the
    ' order of their VisiblePosition; clicking a row chooses it.
    Private Sub ShowDropDown()
      Dim grid As New DataGridView With {.AutoGenerateColumns = False, .Dock = DockStyle.Fill, .ReadOnly = True,
        .RowHeadersVisible = False, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .MultiSelect = False,
        .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
      For Each column As UltraGridColumn In DisplayLayout.Bands(0).Columns.OrderBy(Function(c) c.Header.VisiblePosition)
        If Not column.Hidden Then
          grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = column.Key,
            .HeaderText = column.Header.Caption, .Width = If(column.Width > 0, column.Width, 100)})
        End If
      Next
      grid.DataSource = Rows
      dropDown = New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False,
        .StartPosition = FormStartPosition.Manual, .Location = PointToScreen(New Point(0, Height)),
        .Size = New Size(Math.Max(Width, grid.Columns.Cast(Of DataGridViewColumn).Sum(Function(c) c.Width) + 20), 160)}
      dropDown.Controls.Add(grid)
      AddHandler grid.CellClick, Sub(sender As Object, e As DataGridViewCellEventArgs)
                                   If e.RowIndex < 0 Then Return
                                   Value = CType(grid.Rows(e.RowIndex).DataBoundItem, DataRowView)(ValueMember)
                                   dropDown.Close()
                                 End Sub
      AddHandler dropDown.Deactivate, Sub() dropDown.Close()
      dropDown.Show(FindForm())
      For Each row As DataGridViewRow In grid.Rows
        row.Selected = Object.Equals(CType(row.DataBoundItem, DataRowView)(ValueMember), selected)
      Next
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
  End Class

  Public Class UltraGridLayout
    Private ReadOnly combo As UltraCombo
    Private ReadOnly madeColumns As New List(Of UltraGridColumn)

    Friend Sub New(ByVal combo As UltraCombo)
      Me.combo = combo
    End Sub

    Public ReadOnly Property BandsSerializer As New List(Of UltraGridBand)
    Public ReadOnly Property GroupByBox As New GroupByBox
    Public ReadOnly Property Override As New UltraGridOverride
    ''' <summary>
    ''' These layout settings, like those of GroupByBox and UltraGridOverride and a column's
    ''' AutoCompleteMode, are only stored and never read here. Infragistics applies them to how the
    ''' drop-down grid looks and behaves.
    ''' </summary>
    Public Property Appearance As Appearance
    Public Property BorderStyle As UIElementBorderStyle
    Public Property CaptionVisible As DefaultableBoolean
    Public Property InterBandSpacing As Integer
    Public Property MaxColScrollRegions As Integer
    Public Property MaxRowScrollRegions As Integer
    Public Property RowConnectorColor As Color
    Public Property RowConnectorStyle As RowConnectorStyle
    Public Property ScrollBounds As ScrollBounds
    Public Property ScrollStyle As ScrollStyle
    Public Property TabNavigation As TabNavigation
    Public Property ViewStyle As ViewStyle
    Public Property ViewStyleBand As ViewStyleBand

    ' One band with a column for each column of the bound table, in its order. A column keeps the
    ' settings of the designer's band column of the same key, else of the one made for it here.
    Public ReadOnly Property Bands As List(Of UltraGridBand)
      Get
        Dim band As New UltraGridBand("", -1)
        If combo.Rows IsNot Nothing Then
          For Each column As DataColumn In combo.Rows.Table.Columns
            band.Columns.Add(ColumnFor(column.ColumnName))
          Next
        End If
        Return New List(Of UltraGridBand) From {band}
      End Get
    End Property

    Private Function ColumnFor(ByVal key As String) As UltraGridColumn
      Dim column As UltraGridColumn = BandsSerializer.SelectMany(Function(b) b.Columns).Concat(madeColumns).FirstOrDefault(Function(c) c.Key = key)
      If column Is Nothing Then
        column = New UltraGridColumn(key)
        column.Header.Caption = key
        madeColumns.Add(column)
      End If
      Return column
    End Function
  End Class

  Public Class UltraGridBand
    ''' <summary>
    ''' The key and parent index are dropped, so a band here has no key. In Infragistics, the band
    ''' keeps the key it is made with.
    ''' </summary>
    Public Sub New(ByVal key As String, ByVal parentIndex As Integer)
    End Sub

    Public ReadOnly Property Columns As New ColumnsCollection
  End Class

  Public Class ColumnsCollection
    Inherits List(Of UltraGridColumn)

    Public Overloads Sub AddRange(ByVal columns As Object())
      AddRange(columns.Cast(Of UltraGridColumn))
    End Sub
  End Class

  Public Class UltraGridColumn
    Public Sub New(ByVal key As String)
      Me.Key = key
    End Sub

    Public ReadOnly Property Key As String
    Public ReadOnly Property Header As New ColumnHeader
    Public Property AutoCompleteMode As AutoCompleteMode
    Public Property Width As Integer
    Public Property Hidden As Boolean
  End Class

  Public Class ColumnHeader
    Public Property Caption As String
    Public Property VisiblePosition As Integer
  End Class

  Public Class GroupByBox
    Public Property Appearance As Appearance
    Public Property BandLabelAppearance As Appearance
    Public Property BorderStyle As UIElementBorderStyle
    Public Property PromptAppearance As Appearance
  End Class

  Public Class UltraGridOverride
    Public Property ActiveCellAppearance As Appearance
    Public Property ActiveRowAppearance As Appearance
    Public Property AllowAddNew As AllowAddNew
    Public Property AllowDelete As DefaultableBoolean
    Public Property AllowUpdate As DefaultableBoolean
    Public Property BorderStyleCell As UIElementBorderStyle
    Public Property BorderStyleHeader As UIElementBorderStyle
    Public Property BorderStyleRow As UIElementBorderStyle
    Public Property CardAreaAppearance As Appearance
    Public Property CellAppearance As Appearance
    Public Property CellClickAction As CellClickAction
    Public Property CellPadding As Integer
    Public Property ColumnAutoSizeMode As ColumnAutoSizeMode
    Public Property GroupByRowAppearance As Appearance
    Public Property HeaderAppearance As Appearance
    Public Property HeaderClickAction As HeaderClickAction
    Public Property HeaderStyle As HeaderStyle
    Public Property RowAppearance As Appearance
    Public Property RowSelectorAppearance As Appearance
    Public Property RowSelectors As DefaultableBoolean
    Public Property RowSelectorWidth As Integer
    Public Property RowSpacingAfter As Integer
    Public Property RowSpacingBefore As Integer
    Public Property SelectedRowAppearance As Appearance
    Public Property SelectTypeCell As SelectType
    Public Property SelectTypeCol As SelectType
    Public Property SelectTypeRow As SelectType
    Public Property TemplateAddRowAppearance As Appearance
  End Class

  Public Enum AllowAddNew
    No
  End Enum

  Public Enum CellClickAction
    RowSelect
  End Enum

  Public Enum ColumnAutoSizeMode
    AllRowsInBand
  End Enum

  Public Enum HeaderClickAction
    SortMulti
  End Enum

  Public Enum RowConnectorStyle
    Solid
  End Enum

  Public Enum ScrollBounds
    ScrollToFill
  End Enum

  Public Enum ScrollStyle
    Immediate
  End Enum

  Public Enum SelectType
    None
    [Single]
  End Enum

  Public Enum TabNavigation
    NextControl
  End Enum

  Public Enum UltraComboStyle
    DropDownList
  End Enum

  Public Enum ViewStyle
    SingleBand
  End Enum

  Public Enum ViewStyleBand
    OutlookGroupBy
  End Enum

End Namespace
