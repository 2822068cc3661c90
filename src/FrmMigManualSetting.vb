''' <summary>
''' Lets the user pick a material, wire and gas for manual MIG jobs from three single-column icon
''' grids, with a preview image beside each grid. The chosen row indices live in the shared
''' MIG_ManualSetting state. Load fills the grids and places the cursor from those indices, and each
''' CellClick handler writes the clicked row back and refreshes its preview. Confirmation copies the
''' choices into the selected manual rows of MIG_StrRowDataFilter and refreshes FrmMigMenu before
''' closing, while Back only closes.
''' </summary>
Public Class FrmMigManualSetting

    Public Sub New()

        InitializeComponent()
        ' The confirmation click is wired here instead of with Handles, so this must follow
        ' InitializeComponent, which creates the button.
        AddHandler btnConfirmation.Click, AddressOf btnConfirmation_Click

    End Sub

    Private Sub FrmMigManualSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = STR_TITLE_PROJECT & " - " & STR_MIG_MANUAL_SETTING(MIG_SettingValue.Type_Language)

        lblSelection.Font = FD_Title.Font
        lblSelection.ForeColor = FD_Title.Color
        lblSelection.BackColor = Me.BackColor

        lblSelectionPreview.Font = FD_Title.Font
        lblSelectionPreview.ForeColor = FD_Title.Color
        lblSelectionPreview.BackColor = Me.BackColor

        ' The grids must be filled before the CurrentCell assignments below, because those index
        ' rows that only exist after each Init call.
        DGV_Material_Init()
        DGV_Wire_Init()
        DGV_Gas_Init()

        ' Select
        DGV_Material.CurrentCell = DGV_Material(0, MIG_ManualSetting.SelectMaterial)
        ' The stored indices must be in range (material 0 to 6, wire and gas 0 to 5), otherwise
        ' indexing the grid throws.
        DGV_Wire.CurrentCell = DGV_Wire(0, MIG_ManualSetting.SelectWire)
        DGV_Gas.CurrentCell = DGV_Gas(0, MIG_ManualSetting.SelectGas)

        ' Material
        lblResultMaterial.Font = FrmMigMenu.FD_DGVHeader.Font
        lblResultMaterial.ForeColor = FrmMigMenu.FD_DGVHeader.Color
        lblResultMaterial.BackColor = FrmMigMenu.DGV_BACKCOLOR_HEADERS
        ' RowHeadersWidth is fixed at 34 by DGV_Init_ManualSetting, the same as the column header
        ' height, so this label lines up with the grid's header row.
        lblResultMaterial.Height = DGV_Material.RowHeadersWidth
        PB_Material.SizeMode = PictureBoxSizeMode.CenterImage
        ' Moves the preview box down so its top sits at the label's bottom edge.
        PB_Material.Location = New Point(PB_Material.Location.X, lblResultMaterial.Location.Y + lblResultMaterial.Height)
        ' Shows the preview for the index already stored, before any click.
        SelectMaterial()

        ' Wire
        lblResultWire.Font = FrmMigMenu.FD_DGVHeader.Font
        lblResultWire.ForeColor = FrmMigMenu.FD_DGVHeader.Color
        lblResultWire.BackColor = FrmMigMenu.DGV_BACKCOLOR_HEADERS
        lblResultWire.Height = DGV_Wire.RowHeadersWidth
        PB_Wire.SizeMode = PictureBoxSizeMode.CenterImage
        PB_Wire.Location = New Point(PB_Wire.Location.X, lblResultWire.Location.Y + lblResultWire.Height)
        SelectWire()

        ' Gas
        lblResultGas.Font = FrmMigMenu.FD_DGVHeader.Font
        lblResultGas.ForeColor = FrmMigMenu.FD_DGVHeader.Color
        lblResultGas.BackColor = FrmMigMenu.DGV_BACKCOLOR_HEADERS
        lblResultGas.Height = DGV_Gas.RowHeadersWidth
        PB_Gas.SizeMode = PictureBoxSizeMode.CenterImage
        PB_Gas.Location = New Point(PB_Gas.Location.X, lblResultGas.Location.Y + lblResultGas.Height)
        SelectGas()

        ' Testo
        ManualSettingProcess_ChangeLanguage()

    End Sub


    ''' <summary>
    ''' Applies the chosen material, wire and gas (row + 1) to the selected manual-process jobs
    ''' (10 or 20) of the filter table, computes their wire and gas values again and refreshes the
    ''' menu, which keeps the edited filter rows and clears the selection.
    ''' </summary>
    Private Sub btnConfirmation_Click(sender As Object, e As EventArgs)

        For Row As Integer = 0 To MIG_ValueDataFilter.MaxRows - 1
            ' Only rows flagged "True" in column 29 and whose process code in column 4 is one of
            ' the two manual codes are changed. For example, SelectMaterial = 2 writes "3" into
            ' column 5.
            If MIG_StrRowDataFilter(Row, 29) = CStr(True) And (MIG_StrRowDataFilter(Row, 4) = CStr(MIG_PROCESS_CODE.MIG_MANUAL) Or MIG_StrRowDataFilter(Row, 4) = CStr(MIG_PROCESS_CODE.MIG_MANUAL_SPOOLGUN)) Then
                MIG_StrRowDataFilter(Row, 5) = CStr(MIG_ManualSetting.SelectMaterial + 1)
                MIG_StrRowDataFilter(Row, 6) = CStr(MIG_ManualSetting.SelectWire + 1)
                MIG_StrRowDataFilter(Row, 7) = CStr(MIG_ManualSetting.SelectGas + 1)
                ' Runs for each row only after all three codes for that row have been written.
                FrmMigMenu.FrmMigMenu_StrRowData_AddWireGasValues(MIG_StrRowDataFilter, Row)
            End If
        Next

        ' The update clears every selection, so the counters restart as after opening a file.
        MIG_ManualSetting.nSelectProcessManual = 0
        MIG_ManualSetting.nSelectProcessNoManual = 0
        ' The counters and menu variables are reset before FrmMigMenu_Update so the refresh starts
        ' from an empty selection. The menu item stays disabled until something is selected again.
        FrmMigMenu.FrmMigMenu_InitVariables()
        FrmMigMenu.MSB_MigManualSetting.Enabled = False
        FrmMigMenu.FrmMigMenu_Update(True, True)

        Me.Close()

    End Sub
    ''' <summary>
    ''' Closes without touching the filter table, but any index changed by a grid click stays in
    ''' MIG_ManualSetting and is used the next time the form opens.
    ''' </summary>
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click

        Me.Close()

    End Sub

    Private Sub DGV_ClearSelection()

        DGV_Material.ClearSelection()
        DGV_Wire.ClearSelection()
        DGV_Gas.ClearSelection()

    End Sub

    ''' <summary>
    ''' Clears the grid, applies read-only single-cell styling and sizes the grid to show exactly
    ''' nRow rows with no scrolling. Column 0 must already exist. For nRow = 7, Height = 34 + 40 * 7
    ''' + 2 = 316.
    ''' </summary>
    Private Sub DGV_Init_ManualSetting(ByRef DGVTemp As DataGridView, ByVal nRow As Integer)

        With DGVTemp

            .Rows.Clear()
            .Enabled = True

            .BackgroundColor = FrmMigMenu.DGV_BACKCOLOR
            .BorderStyle = BorderStyle.Fixed3D

            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .ReadOnly = True
            .MultiSelect = False

            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken

            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            .RowHeadersVisible = False
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Sunken
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

            .EnableHeadersVisualStyles = False

            With .ColumnHeadersDefaultCellStyle
                .Font = FrmMigMenu.FD_DGVHeader.Font
                .ForeColor = FrmMigMenu.FD_DGVHeader.Color
                .BackColor = FrmMigMenu.DGV_BACKCOLOR_HEADERS
                .Alignment = DataGridViewContentAlignment.MiddleCenter
            End With

            ' RowHeadersVisible was set to False above, so as written this styling block is
            ' skipped.
            If .RowHeadersVisible = True Then
                With .RowHeadersDefaultCellStyle
                    .Font = FrmMigMenu.FD_DGVHeader.Font
                    .ForeColor = FrmMigMenu.FD_DGVHeader.Color
                    .BackColor = FrmMigMenu.DGV_BACKCOLOR_HEADERS
                End With
            End If

            With .RowsDefaultCellStyle
                .Font = FrmMigMenu.FD_DGVCell.Font
                .ForeColor = FrmMigMenu.FD_DGVCell.Color
                .BackColor = FrmMigMenu.DGV_BACKCOLOR
                .SelectionBackColor = FrmMigMenu.DGV_BACKCOLOR_SELECTION_LINE
                .SelectionForeColor = FrmMigMenu.DGV_FORECOLOR_SELECTION_LINE
                .Alignment = DataGridViewContentAlignment.MiddleCenter
            End With

            ' The size mode is DisableResizing, so the width of 34 is always applied. Load reuses
            ' this value as the height of the result labels.
            If Not .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders Then
                .RowHeadersWidth = 34
            End If
            If Not .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize Then
                .ColumnHeadersHeight = 34
            End If

            ' AutoSizeRowsMode was set to None above, so fixed sizing always runs. The width is
            ' one 100-pixel column plus two divider widths.
            If .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None Then
                .RowTemplate.Height = 40
                .Columns(0).Width = 100
                .Width = DGVTemp.Columns(0).Width + DGVTemp.Columns(0).DividerWidth * 2
                .Height = .ColumnHeadersHeight + (.RowTemplate.Height * nRow) + 2
            End If

        End With

    End Sub

    ''' <summary>
    ''' Row order defines the material code, which is row index + 1 (row 0 is code 1). The 7 rows
    ''' match the nRow passed for the height.
    ''' </summary>
    Private Sub DGV_Material_Init()

        DGV_Init_ManualSetting(DGV_Material, 7)

        With DGV_Material
            .Rows.Add()
            .Rows(0).Cells(0).Value = My.Resources.ICON_FE_S
            .Rows.Add()
            .Rows(1).Cells(0).Value = My.Resources.ICON_SS_S
            .Rows.Add()
            .Rows(2).Cells(0).Value = My.Resources.ICON_ALMG5_S
            .Rows.Add()
            .Rows(3).Cells(0).Value = My.Resources.ICON_ALSI5_S
            .Rows.Add()
            .Rows(4).Cells(0).Value = My.Resources.ICON_CUAL8_S
            .Rows.Add()
            .Rows(5).Cells(0).Value = My.Resources.ICON_CUSI3_S
            .Rows.Add()
            .Rows(6).Cells(0).Value = My.Resources.ICON_ALMGMN_S
        End With

    End Sub

    Private Sub DGV_Wire_Init()

        DGV_Init_ManualSetting(DGV_Wire, 6)

        ' Only the icons change with the measure unit. The six positions stay the same, so a
        ' stored wire index means the same code in inch and mm.
        If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
            With DGV_Wire
                .Rows.Add()
                .Rows(0).Cells(0).Value = My.Resources.ICON_D06_INCH_S
                .Rows.Add()
                .Rows(1).Cells(0).Value = My.Resources.ICON_D08_INCH_S
                .Rows.Add()
                .Rows(2).Cells(0).Value = My.Resources.ICON_D09_INCH_S
                .Rows.Add()
                .Rows(3).Cells(0).Value = My.Resources.ICON_D10_INCH_S
                .Rows.Add()
                .Rows(4).Cells(0).Value = My.Resources.ICON_D12_INCH_S
                .Rows.Add()
                .Rows(5).Cells(0).Value = My.Resources.ICON_D16_INCH_S
            End With
        Else
            With DGV_Wire
                .Rows.Add()
                .Rows(0).Cells(0).Value = My.Resources.ICON_D06_MM_S
                .Rows.Add()
                .Rows(1).Cells(0).Value = My.Resources.ICON_D08_MM_S
                .Rows.Add()
                .Rows(2).Cells(0).Value = My.Resources.ICON_D09_MM_S
                .Rows.Add()
                .Rows(3).Cells(0).Value = My.Resources.ICON_D10_MM_S
                .Rows.Add()
                .Rows(4).Cells(0).Value = My.Resources.ICON_D12_MM_S
                .Rows.Add()
                .Rows(5).Cells(0).Value = My.Resources.ICON_D16_MM_S
            End With
        End If

    End Sub

    Private Sub DGV_Gas_Init()

        DGV_Init_ManualSetting(DGV_Gas, 6)

        With DGV_Gas
            .Rows.Add()
            .Rows(0).Cells(0).Value = My.Resources.ICON_ARCO2_S
            .Rows.Add()
            ' The second gas icon depends on the value in column 1 of filter row 0. SelectGas
            ' passes that same value to ImgCodeGas, so the preview agrees with the grid. The
            ' filter table must have a row 0 before this form loads.
            If MIG_StrRowDataFilter(0, 1) = FW_TECHNOMIG_243 Then
                .Rows(1).Cells(0).Value = My.Resources.ICON_ARCO2_7525_S
            Else
                .Rows(1).Cells(0).Value = My.Resources.ICON_ARCO2_9208_S
            End If
            .Rows.Add()
            .Rows(2).Cells(0).Value = My.Resources.ICON_CO2_100_S
            .Rows.Add()
            .Rows(3).Cells(0).Value = My.Resources.ICON_ARO2_9802_S
            .Rows.Add()
            .Rows(4).Cells(0).Value = My.Resources.ICON_ARCO2_9802_S
            .Rows.Add()
            .Rows(5).Cells(0).Value = My.Resources.ICON_AR_100_S
        End With

    End Sub

    Private Sub DGV_Material_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Material.CellClick

        ' Only a mouse click stores the index. Arrow-key moves change CurrentRow without updating
        ' MIG_ManualSetting. A header click leaves CurrentRow where it was, so the same index is
        ' stored again.
        MIG_ManualSetting.SelectMaterial = DGV_Material.CurrentRow.Index
        SelectMaterial()

    End Sub

    Private Sub DGV_Wire_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Wire.CellClick

        MIG_ManualSetting.SelectWire = DGV_Wire.CurrentRow.Index
        SelectWire()

    End Sub

    Private Sub DGV_Gas_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Gas.CellClick

        MIG_ManualSetting.SelectGas = DGV_Gas.CurrentRow.Index
        SelectGas()

    End Sub

    Private Sub SelectMaterial()

        ' Builds the same row + 1 code that confirmation writes into column 5, so the preview
        ' shows what will be applied.
        PB_Material.Image = ImgCodeMaterial(CStr(MIG_ManualSetting.SelectMaterial + 1), False)

    End Sub

    Private Sub SelectWire()

        ' Uses the row + 1 code that confirmation writes into column 6.
        PB_Wire.Image = ImgCodeWire(CStr(MIG_ManualSetting.SelectWire + 1), False)

    End Sub

    Private Sub SelectGas()

        ' Uses the row + 1 code that confirmation writes into column 7, plus the row 0 value also
        ' used when filling the gas grid.
        PB_Gas.Image = ImgCodeGas(CStr(MIG_ManualSetting.SelectGas + 1), MIG_StrRowDataFilter(0, 1), False)

    End Sub

    ''' <summary>
    ''' Public, so other code can relabel an open form after a language change. Load also calls it
    ''' after the grids exist, because it writes into their column headers. Label and header texts
    ''' are upper-cased, while button texts keep the case of the language tables.
    ''' </summary>
    Public Sub ManualSettingProcess_ChangeLanguage()

        lblSelection.Text = UCase(STR_SELECTION(MIG_SettingValue.Type_Language))
        lblSelectionPreview.Text = UCase(STR_SELECTION_PREVIEW(MIG_SettingValue.Type_Language))

        DGV_Material.Columns(0).HeaderText = UCase(STR_MATERIAL(MIG_SettingValue.Type_Language))
        DGV_Wire.Columns(0).HeaderText = UCase(STR_WIRE(MIG_SettingValue.Type_Language))
        DGV_Gas.Columns(0).HeaderText = UCase(STR_GAS(MIG_SettingValue.Type_Language))

        lblResultMaterial.Text = UCase(STR_MATERIAL(MIG_SettingValue.Type_Language))
        lblResultWire.Text = UCase(STR_WIRE(MIG_SettingValue.Type_Language))
        lblResultGas.Text = UCase(STR_GAS(MIG_SettingValue.Type_Language))

        btnConfirmation.Text = STR_CONFIRMATION(MIG_SettingValue.Type_Language)
        btnBack.Text = STR_BACK(MIG_SettingValue.Type_Language)

    End Sub

End Class
