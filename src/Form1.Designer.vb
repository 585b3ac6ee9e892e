<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("lkMarket", -1)
    Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MarketID")
    Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MarketName")
    Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ActiveMarket")
    Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DentalActiveDate")
    Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tstamp")
    Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Me.UltraCheckEditor1 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Me.UltraNumericEditor1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.UltraNumericEditor2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.UltraNumericEditor3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.UltraCurrencyEditor1 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Me.UltraDateTimeEditor1 = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Me.UltraCombo1 = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.ErniedevDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Velvodor_devDataSet = New IDemo1.Velvodor_devDataSet
    Me.LkMarketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.LkMarketTableAdapter = New IDemo1.Velvodor_devDataSetTableAdapters.lkMarketTableAdapter
    Me.UltraCombo2 = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.UltraCombo3 = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.Button1 = New System.Windows.Forms.Button
    CType(Me.UltraNumericEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UltraNumericEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UltraNumericEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UltraCurrencyEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UltraDateTimeEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UltraCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ErniedevDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Velvodor_devDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LkMarketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UltraCombo2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UltraCombo3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'UltraCheckEditor1
    '
    Me.UltraCheckEditor1.Checked = True
    Me.UltraCheckEditor1.CheckState = System.Windows.Forms.CheckState.Indeterminate
    Me.UltraCheckEditor1.Location = New System.Drawing.Point(63, 50)
    Me.UltraCheckEditor1.Name = "UltraCheckEditor1"
    Me.UltraCheckEditor1.Size = New System.Drawing.Size(95, 20)
    Me.UltraCheckEditor1.TabIndex = 0
    Me.UltraCheckEditor1.Text = "Medical"
    '
    'UltraNumericEditor1
    '
    Me.UltraNumericEditor1.Location = New System.Drawing.Point(63, 91)
    Me.UltraNumericEditor1.Name = "UltraNumericEditor1"
    Me.UltraNumericEditor1.Nullable = True
    Me.UltraNumericEditor1.NullText = "0"
    Me.UltraNumericEditor1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.UltraNumericEditor1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.UltraNumericEditor1.Size = New System.Drawing.Size(100, 21)
    Me.UltraNumericEditor1.TabIndex = 1
    '
    'UltraNumericEditor2
    '
    Me.UltraNumericEditor2.Location = New System.Drawing.Point(63, 134)
    Me.UltraNumericEditor2.Name = "UltraNumericEditor2"
    Me.UltraNumericEditor2.Nullable = True
    Me.UltraNumericEditor2.NullText = "0"
    Me.UltraNumericEditor2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
    Me.UltraNumericEditor2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.UltraNumericEditor2.Size = New System.Drawing.Size(100, 21)
    Me.UltraNumericEditor2.TabIndex = 2
    '
    'UltraNumericEditor3
    '
    Me.UltraNumericEditor3.Location = New System.Drawing.Point(63, 174)
    Me.UltraNumericEditor3.Name = "UltraNumericEditor3"
    Me.UltraNumericEditor3.Nullable = True
    Me.UltraNumericEditor3.NullText = "0"
    Me.UltraNumericEditor3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.UltraNumericEditor3.Size = New System.Drawing.Size(100, 21)
    Me.UltraNumericEditor3.TabIndex = 3
    '
    'UltraCurrencyEditor1
    '
    Me.UltraCurrencyEditor1.Location = New System.Drawing.Point(205, 134)
    Me.UltraCurrencyEditor1.Name = "UltraCurrencyEditor1"
    Me.UltraCurrencyEditor1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.UltraCurrencyEditor1.Size = New System.Drawing.Size(99, 21)
    Me.UltraCurrencyEditor1.TabIndex = 4
    '
    'UltraDateTimeEditor1
    '
    Me.UltraDateTimeEditor1.Location = New System.Drawing.Point(63, 224)
    Me.UltraDateTimeEditor1.Name = "UltraDateTimeEditor1"
    Me.UltraDateTimeEditor1.Size = New System.Drawing.Size(100, 21)
    Me.UltraDateTimeEditor1.TabIndex = 5
    Me.UltraDateTimeEditor1.Value = Nothing
    '
    'UltraCombo1
    '
    Me.UltraCombo1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
    Me.UltraCombo1.DataMember = "lkMarket"
    Me.UltraCombo1.DataSource = Me.ErniedevDataSetBindingSource
    Appearance1.BackColor = System.Drawing.Color.White
    Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
    Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
    Me.UltraCombo1.DisplayLayout.Appearance = Appearance1
    UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
    UltraGridColumn1.Header.Caption = "ID"
    UltraGridColumn1.Header.VisiblePosition = 0
    UltraGridColumn1.Width = 44
    UltraGridColumn2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
    UltraGridColumn2.Header.Caption = "Name"
    UltraGridColumn2.Header.VisiblePosition = 1
    UltraGridColumn2.Width = 211
    UltraGridColumn3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
    UltraGridColumn3.Header.Caption = "Active?"
    UltraGridColumn3.Header.VisiblePosition = 2
    UltraGridColumn4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
    UltraGridColumn4.Header.Caption = "Dental Active Date"
    UltraGridColumn4.Header.VisiblePosition = 3
    UltraGridColumn5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
    UltraGridColumn5.Header.Caption = "Time Stamp"
    UltraGridColumn5.Header.VisiblePosition = 4
    UltraGridColumn5.Hidden = True
    UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
    Me.UltraCombo1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
    Me.UltraCombo1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.UltraCombo1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance8.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance8.BorderColor = System.Drawing.SystemColors.Window
    Me.UltraCombo1.DisplayLayout.GroupByBox.Appearance = Appearance8
    Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
    Me.UltraCombo1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance9
    Me.UltraCombo1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance10.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance10.BackColor2 = System.Drawing.SystemColors.Control
    Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance10.ForeColor = System.Drawing.SystemColors.GrayText
    Me.UltraCombo1.DisplayLayout.GroupByBox.PromptAppearance = Appearance10
    Me.UltraCombo1.DisplayLayout.InterBandSpacing = 10
    Me.UltraCombo1.DisplayLayout.MaxColScrollRegions = 1
    Me.UltraCombo1.DisplayLayout.MaxRowScrollRegions = 1
    Appearance18.BackColor = System.Drawing.SystemColors.Window
    Appearance18.ForeColor = System.Drawing.SystemColors.ControlText
    Me.UltraCombo1.DisplayLayout.Override.ActiveCellAppearance = Appearance18
    Appearance19.BackColor = System.Drawing.SystemColors.Highlight
    Appearance19.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.UltraCombo1.DisplayLayout.Override.ActiveRowAppearance = Appearance19
    Me.UltraCombo1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
    Me.UltraCombo1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
    Me.UltraCombo1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
    Me.UltraCombo1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.UltraCombo1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance20.BackColor = System.Drawing.Color.Transparent
    Me.UltraCombo1.DisplayLayout.Override.CardAreaAppearance = Appearance20
    Appearance21.BorderColor = System.Drawing.Color.Silver
    Appearance21.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.UltraCombo1.DisplayLayout.Override.CellAppearance = Appearance21
    Me.UltraCombo1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
    Me.UltraCombo1.DisplayLayout.Override.CellPadding = 0
    Me.UltraCombo1.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
    Appearance22.BackColor = System.Drawing.SystemColors.Control
    Appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance22.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance22.BorderColor = System.Drawing.SystemColors.Window
    Me.UltraCombo1.DisplayLayout.Override.GroupByRowAppearance = Appearance22
    Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer))
    Appearance23.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
    Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance23.ForeColor = System.Drawing.Color.Black
    Appearance23.TextHAlignAsString = "Left"
    Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
    Me.UltraCombo1.DisplayLayout.Override.HeaderAppearance = Appearance23
    Me.UltraCombo1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.UltraCombo1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
    Me.UltraCombo1.DisplayLayout.Override.RowAppearance = Appearance24
    Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer))
    Appearance25.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
    Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Me.UltraCombo1.DisplayLayout.Override.RowSelectorAppearance = Appearance25
    Me.UltraCombo1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Me.UltraCombo1.DisplayLayout.Override.RowSelectorWidth = 12
    Me.UltraCombo1.DisplayLayout.Override.RowSpacingBefore = 2
    Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
    Appearance26.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer))
    Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance26.ForeColor = System.Drawing.Color.Black
    Me.UltraCombo1.DisplayLayout.Override.SelectedRowAppearance = Appearance26
    Me.UltraCombo1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
    Me.UltraCombo1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
    Me.UltraCombo1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
    Appearance17.BackColor = System.Drawing.SystemColors.ControlLight
    Me.UltraCombo1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance17
    Me.UltraCombo1.DisplayLayout.RowConnectorColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
    Me.UltraCombo1.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Solid
    Me.UltraCombo1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.UltraCombo1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.UltraCombo1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
    Me.UltraCombo1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
    Me.UltraCombo1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.UltraCombo1.DisplayMember = "MarketName"
    Me.UltraCombo1.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
    Me.UltraCombo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UltraCombo1.Location = New System.Drawing.Point(63, 273)
    Me.UltraCombo1.Name = "UltraCombo1"
    Me.UltraCombo1.Size = New System.Drawing.Size(144, 22)
    Me.UltraCombo1.TabIndex = 6
    Me.UltraCombo1.ValueMember = "MarketID"
    '
    'ErniedevDataSetBindingSource
    '
    Me.ErniedevDataSetBindingSource.DataSource = Me.Velvodor_devDataSet
    Me.ErniedevDataSetBindingSource.Position = 0
    '
    'Velvodor_devDataSet
    '
    Me.Velvodor_devDataSet.DataSetName = "Velvodor_devDataSet"
    Me.Velvodor_devDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'LkMarketBindingSource
    '
    Me.LkMarketBindingSource.DataMember = "lkMarket"
    Me.LkMarketBindingSource.DataSource = Me.Velvodor_devDataSet
    '
    'LkMarketTableAdapter
    '
    Me.LkMarketTableAdapter.ClearBeforeFill = True
    '
    'UltraCombo2
    '
    Me.UltraCombo2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
    Appearance27.BackColor = System.Drawing.Color.WhiteSmoke
    Appearance27.BackColor2 = System.Drawing.Color.White
    Appearance27.BackHatchStyle = Infragistics.Win.BackHatchStyle.LightHorizontal
    Me.UltraCombo2.DisplayLayout.Appearance = Appearance27
    Me.UltraCombo2.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.UltraCombo2.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance28.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance28.BorderColor = System.Drawing.SystemColors.Window
    Me.UltraCombo2.DisplayLayout.GroupByBox.Appearance = Appearance28
    Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
    Me.UltraCombo2.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance29
    Me.UltraCombo2.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance30.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance30.BackColor2 = System.Drawing.SystemColors.Control
    Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
    Me.UltraCombo2.DisplayLayout.GroupByBox.PromptAppearance = Appearance30
    Me.UltraCombo2.DisplayLayout.InterBandSpacing = 10
    Appearance2.BackColor = System.Drawing.SystemColors.Window
    Appearance2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.UltraCombo2.DisplayLayout.Override.ActiveCellAppearance = Appearance2
    Appearance3.BackColor = System.Drawing.SystemColors.Highlight
    Appearance3.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.UltraCombo2.DisplayLayout.Override.ActiveRowAppearance = Appearance3
    Me.UltraCombo2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
    Me.UltraCombo2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
    Me.UltraCombo2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
    Me.UltraCombo2.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.UltraCombo2.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Rounded1
    Me.UltraCombo2.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance31.BackColor = System.Drawing.Color.Transparent
    Me.UltraCombo2.DisplayLayout.Override.CardAreaAppearance = Appearance31
    Appearance32.BackColor = System.Drawing.Color.LightYellow
    Appearance32.BackColor2 = System.Drawing.Color.PaleGoldenrod
    Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Me.UltraCombo2.DisplayLayout.Override.CellAppearance = Appearance32
    Me.UltraCombo2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
    Me.UltraCombo2.DisplayLayout.Override.CellPadding = 0
    Me.UltraCombo2.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
    Appearance33.BackColor = System.Drawing.SystemColors.Control
    Appearance33.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance33.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance33.BorderColor = System.Drawing.SystemColors.Window
    Me.UltraCombo2.DisplayLayout.Override.GroupByRowAppearance = Appearance33
    Dim UltraCombo2_HeaderAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    UltraCombo2_HeaderAppearance.BackColor = System.Drawing.Color.CornflowerBlue
    UltraCombo2_HeaderAppearance.BackColor2 = System.Drawing.Color.RoyalBlue
    UltraCombo2_HeaderAppearance.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    UltraCombo2_HeaderAppearance.FontData.SizeInPoints = 10.0!
    UltraCombo2_HeaderAppearance.ForeColor = System.Drawing.Color.Navy
    UltraCombo2_HeaderAppearance.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
    Me.UltraCombo2.DisplayLayout.Override.HeaderAppearance = UltraCombo2_HeaderAppearance
    Me.UltraCombo2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.UltraCombo2.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance4.BackColor = System.Drawing.SystemColors.Window
    Appearance4.BorderColor = System.Drawing.Color.Silver
    Me.UltraCombo2.DisplayLayout.Override.RowAppearance = Appearance4
    Appearance5.BackColor = System.Drawing.Color.Transparent
    Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.UltraCombo2.DisplayLayout.Override.RowSelectorAppearance = Appearance5
    Me.UltraCombo2.DisplayLayout.Override.RowSelectorWidth = 10
    Me.UltraCombo2.DisplayLayout.Override.RowSpacingAfter = 3
    Me.UltraCombo2.DisplayLayout.Override.RowSpacingBefore = 3
    Appearance41.BackColor = System.Drawing.Color.Navy
    Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.None
    Appearance41.BackHatchStyle = Infragistics.Win.BackHatchStyle.None
    Appearance41.ForeColor = System.Drawing.Color.White
    Me.UltraCombo2.DisplayLayout.Override.SelectedRowAppearance = Appearance41
    Me.UltraCombo2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
    Me.UltraCombo2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
    Me.UltraCombo2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
    Appearance6.BackColor = System.Drawing.SystemColors.ControlLight
    Me.UltraCombo2.DisplayLayout.Override.TemplateAddRowAppearance = Appearance6
    Me.UltraCombo2.DisplayLayout.RowConnectorColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.UltraCombo2.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Solid
    Me.UltraCombo2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.UltraCombo2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.UltraCombo2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
    Me.UltraCombo2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
    Me.UltraCombo2.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
    Me.UltraCombo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UltraCombo2.Location = New System.Drawing.Point(245, 273)
    Me.UltraCombo2.Name = "UltraCombo2"
    Me.UltraCombo2.Size = New System.Drawing.Size(156, 22)
    Me.UltraCombo2.TabIndex = 7
    '
    'UltraCombo3
    '
    Me.UltraCombo3.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
    Appearance11.BackColor = System.Drawing.Color.White
    Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
    Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
    Me.UltraCombo3.DisplayLayout.Appearance = Appearance11
    Me.UltraCombo3.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.UltraCombo3.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance12.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance12.BorderColor = System.Drawing.SystemColors.Window
    Me.UltraCombo3.DisplayLayout.GroupByBox.Appearance = Appearance12
    Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
    Me.UltraCombo3.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
    Me.UltraCombo3.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance14.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance14.BackColor2 = System.Drawing.SystemColors.Control
    Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
    Me.UltraCombo3.DisplayLayout.GroupByBox.PromptAppearance = Appearance14
    Me.UltraCombo3.DisplayLayout.InterBandSpacing = 10
    Me.UltraCombo3.DisplayLayout.MaxColScrollRegions = 1
    Me.UltraCombo3.DisplayLayout.MaxRowScrollRegions = 1
    Appearance15.BackColor = System.Drawing.SystemColors.Window
    Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
    Me.UltraCombo3.DisplayLayout.Override.ActiveCellAppearance = Appearance15
    Appearance7.BackColor = System.Drawing.SystemColors.Highlight
    Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.UltraCombo3.DisplayLayout.Override.ActiveRowAppearance = Appearance7
    Me.UltraCombo3.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
    Me.UltraCombo3.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
    Me.UltraCombo3.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
    Me.UltraCombo3.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.UltraCombo3.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance34.BackColor = System.Drawing.Color.Transparent
    Me.UltraCombo3.DisplayLayout.Override.CardAreaAppearance = Appearance34
    Appearance16.BorderColor = System.Drawing.Color.Silver
    Appearance16.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.UltraCombo3.DisplayLayout.Override.CellAppearance = Appearance16
    Me.UltraCombo3.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
    Me.UltraCombo3.DisplayLayout.Override.CellPadding = 0
    Me.UltraCombo3.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
    Appearance35.BackColor = System.Drawing.SystemColors.Control
    Appearance35.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance35.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance35.BorderColor = System.Drawing.SystemColors.Window
    Me.UltraCombo3.DisplayLayout.Override.GroupByRowAppearance = Appearance35
    Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer))
    Appearance36.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
    Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance36.ForeColor = System.Drawing.Color.Black
    Appearance36.TextHAlignAsString = "Left"
    Appearance36.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
    Me.UltraCombo3.DisplayLayout.Override.HeaderAppearance = Appearance36
    Me.UltraCombo3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.UltraCombo3.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
    Me.UltraCombo3.DisplayLayout.Override.RowAppearance = Appearance37
    Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer))
    Appearance38.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
    Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Me.UltraCombo3.DisplayLayout.Override.RowSelectorAppearance = Appearance38
    Me.UltraCombo3.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Me.UltraCombo3.DisplayLayout.Override.RowSelectorWidth = 12
    Me.UltraCombo3.DisplayLayout.Override.RowSpacingBefore = 2
    Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
    Appearance39.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer))
    Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance39.ForeColor = System.Drawing.Color.Black
    Me.UltraCombo3.DisplayLayout.Override.SelectedRowAppearance = Appearance39
    Me.UltraCombo3.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
    Me.UltraCombo3.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
    Me.UltraCombo3.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
    Appearance40.BackColor = System.Drawing.SystemColors.ControlLight
    Me.UltraCombo3.DisplayLayout.Override.TemplateAddRowAppearance = Appearance40
    Me.UltraCombo3.DisplayLayout.RowConnectorColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
    Me.UltraCombo3.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Solid
    Me.UltraCombo3.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.UltraCombo3.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.UltraCombo3.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
    Me.UltraCombo3.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
    Me.UltraCombo3.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.UltraCombo3.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
    Me.UltraCombo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UltraCombo3.Location = New System.Drawing.Point(139, 328)
    Me.UltraCombo3.Name = "UltraCombo3"
    Me.UltraCombo3.Size = New System.Drawing.Size(180, 22)
    Me.UltraCombo3.TabIndex = 8
    '
    'Button1
    '
    Me.Button1.Location = New System.Drawing.Point(397, 356)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(75, 23)
    Me.Button1.TabIndex = 9
    Me.Button1.Text = "Button1"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(496, 412)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.UltraCombo3)
    Me.Controls.Add(Me.UltraCombo2)
    Me.Controls.Add(Me.UltraCombo1)
    Me.Controls.Add(Me.UltraDateTimeEditor1)
    Me.Controls.Add(Me.UltraCurrencyEditor1)
    Me.Controls.Add(Me.UltraNumericEditor3)
    Me.Controls.Add(Me.UltraNumericEditor2)
    Me.Controls.Add(Me.UltraNumericEditor1)
    Me.Controls.Add(Me.UltraCheckEditor1)
    Me.Name = "Form1"
    Me.Text = "Form1"
    CType(Me.UltraNumericEditor1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UltraNumericEditor2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UltraNumericEditor3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UltraCurrencyEditor1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UltraDateTimeEditor1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UltraCombo1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ErniedevDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Velvodor_devDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LkMarketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UltraCombo2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UltraCombo3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents UltraCheckEditor1 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
  Friend WithEvents UltraNumericEditor1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
  Friend WithEvents UltraNumericEditor2 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
  Friend WithEvents UltraNumericEditor3 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
  Friend WithEvents UltraCurrencyEditor1 As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
  Friend WithEvents UltraDateTimeEditor1 As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
  Friend WithEvents UltraCombo1 As Infragistics.Win.UltraWinGrid.UltraCombo
  Friend WithEvents Velvodor_devDataSet As IDemo1.Velvodor_devDataSet
  Friend WithEvents ErniedevDataSetBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents LkMarketBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents LkMarketTableAdapter As IDemo1.Velvodor_devDataSetTableAdapters.lkMarketTableAdapter
  Friend WithEvents UltraCombo2 As Infragistics.Win.UltraWinGrid.UltraCombo
  Friend WithEvents UltraCombo3 As Infragistics.Win.UltraWinGrid.UltraCombo
  Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
