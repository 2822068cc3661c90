' Opens a semicolon-separated welding-machine log, checks its layout and turns it into a grid with
' one row per job, showing averages, consumption and costs. It also enforces the selection rules
' that the other menu forms rely on. Data moves through shared arrays in a fixed order. The loader
' fills MIG_StrRowData, and FrmMigMenu_Update derives per-sample values and job durations there.
' On a full refresh it copies the long-enough jobs into MIG_StrRowDataFilter, adds break times,
' then folds each job into one MIG_StrRowDataDGV row for FrmMigMenu_DGV_Create to show. Ticking a
' job writes to the grid and to column 29 of that job's filtered rows, matched by the job number
' in column 30.
Imports Microsoft.VisualBasic.FileIO

Public Class FrmMigMenu

    Public Const LOCALE_NAME_USER_DEFAULT = Nothing
    Public Const LOCALE_NAME_INVARIANT = ""
    Public Const LOCALE_NAME_SYSTEM_DEFAULT = "!x-sys-default-locale"
    Public Const LOCALE_SDECIMAL As Integer = &HE '   /* decimal separator */

    ''' <summary>
    ''' Grid colours. Each Color field holds its own value, so DGV_BACKCOLOR_ALARM_NO takes White
    ''' when the form is built and does not follow later changes to DGV_BACKCOLOR.
    ''' </summary>
    Public DGV_BACKCOLOR As Color = Color.White
    Public DGV_BACKCOLOR_HEADERS As Color = Color.Gray
    ''' <summary>
    ''' Back colour of ticked job rows. FrmMigMenu_DGV_Create and MigNumberSelectItem both paint
    ''' with it, and also paint the alarm cell with it when the job has no alarm.
    ''' </summary>
    Public DGV_BACKCOLOR_CHECKBOX_SELECTION_UP As Color = Color.Green
    Public DGV_BACKCOLOR_CHECKBOX_SELECTION As Color = Color.Green
    Public DGV_BACKCOLOR_SELECTION_LINE As Color = SystemColors.Highlight
    Public DGV_FORECOLOR_SELECTION_LINE As Color = SystemColors.HighlightText
    ''' <summary>
    ''' Alarm-cell colours applied by MigAlarmView: the _NO pair for an alarm code of 0, the _YES
    ''' pair for any other code.
    ''' </summary>
    Public DGV_BACKCOLOR_ALARM_NO As Color = DGV_BACKCOLOR
    Public DGV_FORECOLOR_ALARM_NO As Color = Color.Black
    Public DGV_FORECOLOR_ALARM_YES As Color = Color.Violet
    Public DGV_BACKCOLOR_ALARM_YES As Color = Color.Red

    ''' <summary>
    ''' Loads a new file. On success the grid is rebuilt and every tick is cleared.
    ''' </summary>
    Private Sub MSB_Open_Click(sender As Object, e As EventArgs) Handles MSB_Open.Click
        FrmMigMenu_StrRowData()
    End Sub

    Private Sub MSB_Setting_Click(sender As Object, e As EventArgs) Handles MSB_Setting.Click
        FrmMigSetting.ShowDialog()
    End Sub

    ''' <summary>
    ''' Cont = True asks MigCheckSelectItem for the strict check: one unbroken run of ticked rows,
    ''' with at most MAX_JOBS_GRAPHIC of them. The graphic form opens only when that check returns a
    ''' nonzero count.
    ''' </summary>
    Private Sub MSB_Graphic_Click(sender As Object, e As EventArgs) Handles MSB_Graphic.Click
        Dim Cont As Boolean = True

        If MigCheckSelectItem(Cont) > 0 Then
            FrmMigGraphic.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Cont = False accepts any number of ticked jobs in any rows. With none ticked,
    ''' MigCheckSelectItem shows a message and returns 0.
    ''' </summary>
    Private Sub MSB_SummaryData_Click(sender As Object, e As EventArgs) Handles MSB_SummaryData.Click
        Dim Cont As Boolean = False

        If MigCheckSelectItem(Cont) > 0 Then
            FrmMigSummaryData.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Uses the same loose check as the summary. MigNumberSelectItem enables this menu item only
    ''' while every ticked job has a manual process code.
    ''' </summary>
    Private Sub MSB_MigManualSetting_Click(sender As Object, e As EventArgs) Handles MSB_MigManualSetting.Click
        Dim Cont As Boolean = False

        If MigCheckSelectItem(Cont) > 0 Then
            FrmMigManualSetting.ShowDialog()
        End If
    End Sub

    Private Sub MSB_Info_Click(sender As Object, e As EventArgs) Handles MSB_Info.Click
        FrmInfo.ShowDialog()
    End Sub
    ''' <summary>
    ''' These three viewers open non-modal with Show, so they can stay open beside the menu.
    ''' </summary>
    Private Sub MSB_StrRowDataDGV_Click(sender As Object, e As EventArgs) Handles MSB_StrRowDataDGV.Click
        FrmMigViewValueDataDGV.Show()
    End Sub
    Private Sub MSB_StrRowDataFilter_Click(sender As Object, e As EventArgs) Handles MSB_StrRowDataFilter.Click
        FrmMigViewValueDataFilter.Show()
    End Sub
    Private Sub MSB_StrRowData_Click(sender As Object, e As EventArgs) Handles MSB_StrRowData.Click
        FrmMigViewValueData.Show()
    End Sub
    ''' <summary>
    ''' Environment.Exit ends the whole process at once, including any viewer forms opened with
    ''' Show.
    ''' </summary>
    Private Sub MSB_Close_Click(sender As Object, e As EventArgs) Handles MSB_Close.Click
        Environment.Exit(0)
    End Sub

    ''' <summary>
    ''' Startup order matters. The culture is switched before the settings are read. The settings
    ''' are read before the grid texts that use their language and units. The grid layout is set
    ''' before the header checkbox, which is placed from it.
    ''' </summary>
    Private Sub FrmMigMenu_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Text = STR_TITLE_PROJECT

        ' Building a new culture from the name gives a CultureInfo whose NumberFormat can be
        ' changed, while the object in CurrentCulture may be read-only.
        Dim cultureName As String = System.Threading.Thread.CurrentThread.CurrentCulture.Name       '//en-US
        Dim culture As System.Globalization.CultureInfo = New System.Globalization.CultureInfo(cultureName)
        ' Only a "." separator is swapped to ",". The loader produces strings like "12,5", and
        ' CDbl and the other conversions use this culture. It is switched before the settings are
        ' read, so the prices saved as text ("1,53") are read with the separator they were saved
        ' with.
        If culture.NumberFormat.NumberDecimalSeparator = "." Then
            culture.NumberFormat.NumberDecimalSeparator = ","
            System.Threading.Thread.CurrentThread.CurrentCulture = culture
        End If

        ' If the configuration cannot be opened, FrmSetting_SaveRestore runs and the open is tried
        ' once more. The result of that second attempt is not checked.
        If FrmMigSetting.FrmSetting_OpenConfig() = False Then
            FrmMigSetting.FrmSetting_SaveRestore()
            FrmMigSetting.FrmSetting_OpenConfig()
        End If

        ' DGV_Mig_Init disables the grid and FrmMigMenu_InitObject enables it again, so these
        ' calls must keep this order.
        DGV_Mig_Init()
        DGV_Mig_InitSelect()
        SS_Mig_Init()
        FrmMigMenu_InitVariables()
        FrmMigMenu_InitObject()
        FrmMigMenu_CheckLanguage()
    End Sub

    ''' <summary>
    ''' Closing the window ends the process the same way as the Close menu item.
    ''' </summary>
    Private Sub FrmMigMenu_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Environment.Exit(0)
    End Sub

    ''' <summary>
    ''' Forgets the ticked-job count and the reference date set by a first tick, so the next tick
    ''' starts a new selection. ProcessTmp is not cleared here; the first tick overwrites it because
    ''' JobsNumberSelected is then 0.
    ''' </summary>
    Public Sub FrmMigMenu_InitVariables()

        MIG_ValueDataDGV.JobsNumberSelected = 0
        MIG_ValueDataDGV.DataWeldingTmp = String.Empty

    End Sub


    ''' <summary>
    ''' Start state: the manual-setting item stays disabled until MigNumberSelectItem sees only
    ''' manual jobs ticked.
    ''' </summary>
    Private Sub FrmMigMenu_InitObject()


        MSB_MigManualSetting.Enabled = False
        MSB_SummaryData.Enabled = True
        MSB_Graphic.Enabled = True
        DGV_Mig.Enabled = True

    End Sub

    Private Sub SS_Mig_Init()
        With SS
            .AutoSize = False
            .Dock = DockStyle.Bottom
        End With
    End Sub

    ''' <summary>
    ''' Sets the grid's look: full-row single selection and no adding, deleting, reordering or
    ''' resizing by the user. Cells stay editable so the selection checkbox can be toggled. Header
    ''' and cell fonts come from FD_DGVHeader and FD_DGVCell.
    ''' </summary>
    Private Sub DGV_Mig_Init()
        With DGV_Mig
            .Enabled = False
            .Dock = DockStyle.Fill
            .BackgroundColor = DGV_BACKCOLOR
            .BorderStyle = BorderStyle.Fixed3D
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False
            .ReadOnly = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .RowHeadersVisible = False
            .RowHeadersWidth = 34
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Sunken
            .ColumnHeadersHeight = 34
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None

            .EnableHeadersVisualStyles = False

            With .ColumnHeadersDefaultCellStyle
                .Font = FD_DGVHeader.Font
                .ForeColor = FD_DGVHeader.Color
                .BackColor = DGV_BACKCOLOR_HEADERS
                .Alignment = DataGridViewContentAlignment.MiddleCenter
            End With

            With .RowHeadersDefaultCellStyle
                .Font = FD_DGVHeader.Font
                .ForeColor = FD_DGVHeader.Color
                .BackColor = DGV_BACKCOLOR_HEADERS
            End With

            With .RowsDefaultCellStyle
                .Font = FD_DGVCell.Font
                .ForeColor = FD_DGVCell.Color
                .BackColor = DGV_BACKCOLOR
                .SelectionBackColor = DGV_BACKCOLOR_SELECTION_LINE
                .SelectionForeColor = DGV_FORECOLOR_SELECTION_LINE
                .Alignment = DataGridViewContentAlignment.MiddleCenter
            End With

            ' AutoSizeRowsMode was set to None just above, so this block always runs and the fixed
            ' 40-pixel row height applies.
            If DGV_Mig.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None Then
                DGV_Mig.RowTemplate.Height = 40
                DGV_JOB.Width = 70
                DGV_JobSelection.Width = 35
                DGV_JobSelection.ReadOnly = False
                DGV_Firmware.Width = 100
                DGV_Date.Width = 110
                DGV_StratTime.Width = 110
                DGV_EndTime.Width = 110
                DGV_JobTime.Width = 110
                DGV_BreakTime.Width = 110
                DGV_Process.Width = 80
                DGV_WireMaterial.Width = 80
                DGV_WireDiameter.Width = 80
                DGV_Gas.Width = 80
                DGV_Modality.Width = 80
                DGV_Torch.Width = 80
                DGV_Alarm.Width = 80
                DGV_WireWeight.Width = 100
                DGV_WirePrice.Width = 100
                DGV_GasLiter.Width = 100
                DGV_GasPrice.Width = 100
                DGV_GasLiter.Width = 100
                DGV_EnergyConsumer.Width = 100
                DGV_EnergyPrice.Width = 100
                DGV_JobPrice.Width = 100
                DGV_BreakTimePrice.Width = 100
            End If

        End With

    End Sub

    ''' <summary>
    ''' A plain CheckBox laid over the selection column's header acts as a switch to tick or clear
    ''' all jobs, since a grid header cell has no checkbox of its own.
    ''' </summary>
    Private headerCheckBox As CheckBox = New CheckBox()
    Private Sub DGV_Mig_InitSelect()
        ' Row -1 is the header row, so this is column 0's header rectangle. If column 0 is the
        ' 70-pixel job column, an offset of 80 puts the 15-pixel box at 80 to 95, inside the
        ' 35-pixel selection column (70 to 105). It sits 15 pixels down in a 34-pixel header.
        Dim rect As Rectangle = DGV_Mig.GetCellDisplayRectangle(0, -1, True)

        Me.headerCheckBox.Location = New Point(rect.Location.X + 80, rect.Location.Y + 15)
        Me.headerCheckBox.BackColor = Color.White
        Me.headerCheckBox.Size = New Size(15, 15)

        AddHandler Me.headerCheckBox.Click, AddressOf HeaderCheckBox_Clicked
        DGV_Mig.Controls.Add(Me.headerCheckBox)

        AddHandler DGV_Mig.CellContentClick, AddressOf DGV_Mig_CellClick
    End Sub

    ''' <summary>
    ''' EndEdit first commits any unfinished checkbox edit, so the row values compared below match
    ''' what is on screen.
    ''' </summary>
    Private Sub HeaderCheckBox_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        DGV_Mig.EndEdit()
        Dim i As Integer = 0
        For Each row As DataGridViewRow In DGV_Mig.Rows
            ' Each row whose box differs from the header box goes through MigNumberSelectItem,
            ' which updates the counters and filter column 29 and sets the box to what it
            ' decided, refusing a job as a click would. i stays in step with the row index.
            If CBool(row.Cells("DGV_JobSelection").Value) <> headerCheckBox.Checked Then MigNumberSelectItem(sender, i)
            i = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Reads the chosen file twice with two parsers. The first pass only checks the layout and sets
    ''' VersionRecFile, MAX_COLS_FILE and the header fields. The second pass fills MIG_StrRowData. A
    ''' bad layout therefore stops before any row of the previous file is cleared.
    ''' </summary>
    Private Sub FrmMigMenu_StrRowData()
        With OFD
            .FileName = String.Empty
            .Title = STR_PLEASE_SELECT_FILE(MIG_SettingValue.Type_Language)
            .Filter = STR_OPEN_TYPE_FILE
        End With

        If (OFD.ShowDialog() = DialogResult.OK) Then
            Dim _parser As TextFieldParser = New TextFieldParser(OFD.FileName)
            Dim _parserVerify As TextFieldParser = New TextFieldParser(OFD.FileName)

            ' Fields are split on semicolons only; TextFieldParser handles line reading and end of
            ' file.
            _parser.Delimiters = New String() {";"}
            _parserVerify.Delimiters = New String() {";"}

            MIG_ValueData.nRow = 0
            MIG_ValueData.MachineName = String.Empty
            Dim ErrorFile As Boolean = False
            MIG_ValueData.VersionRecFile = 0
            MIG_ValueData.MachineName = ""
            MIG_ValueData.SerialNumber = ""

            ' Layouts by field count. A first line of 17 fields is version 1, and 18 fields is
            ' version 2; both start with data. A first line of 2 fields (name) is version 3, and 4
            ' fields (serial, name) is version 4. The second line must then have 18 or 22 fields
            ' for version 3, or 22 or 23 for version 4, and 22 fields moves a version 3 file to
            ' version 4. MAX_COLS_FILE is the field count minus one.
            While Not _parser.EndOfData
                Dim words As String() = _parser.ReadFields()
                If MIG_ValueData.nRow = 0 Then
                    If words.Length - 1 = 16 Then
                        MIG_ValueData.VersionRecFile = 1
                        MIG_ValueData.MAX_COLS_FILE = words.Length - 1
                    ElseIf words.Length - 1 = 17 Then
                        MIG_ValueData.VersionRecFile = 2
                        MIG_ValueData.MAX_COLS_FILE = words.Length - 1
                    ElseIf words.Length - 1 = 1 Then
                        MIG_ValueData.VersionRecFile = 3
                        MIG_ValueData.MachineName = words(0)
                    ElseIf words.Length - 1 = 3 Then
                        MIG_ValueData.VersionRecFile = 4
                        MIG_ValueData.SerialNumber = words(1)
                        MIG_ValueData.MachineName = words(2)
                    Else
                        ErrorFile = True
                        Exit While
                    End If
                ElseIf MIG_ValueData.nRow = 1 Then
                    If MIG_ValueData.VersionRecFile = 3 Then
                        If words.Length - 1 = 17 Then
                            MIG_ValueData.MAX_COLS_FILE = words.Length - 1
                        ElseIf words.Length - 1 = 21 Then
                            MIG_ValueData.MAX_COLS_FILE = words.Length - 1
                            MIG_ValueData.VersionRecFile = 4
                        Else
                            ErrorFile = True
                            Exit While
                        End If
                    ElseIf MIG_ValueData.VersionRecFile = 4 Then
                        If words.Length - 1 = 21 Then
                            MIG_ValueData.MAX_COLS_FILE = words.Length - 1
                        ElseIf words.Length - 1 = 22 Then
                            MIG_ValueData.MAX_COLS_FILE = words.Length - 1

                        Else
                            ErrorFile = True
                            Exit While
                        End If
                    End If
                End If
                ' Lines after the second are only counted, so the first pass still reads to the
                ' end of the file.
                MIG_ValueData.nRow = MIG_ValueData.nRow + 1
            End While

            ' On a bad layout the previous rows and grid remain, but VersionRecFile, MachineName,
            ' SerialNumber and nRow already hold values from this attempt.
            If ErrorFile = True Then
                MessageBox.Show(
                                    STR_FILEERROR(MIG_SettingValue.Type_Language),
                                    STR_INVALID_FILE(MIG_SettingValue.Type_Language),
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                Exit Sub
            End If

            ' From here the file is accepted, and the raw array is emptied before the second pass
            ' writes it row by row.
            Array.Clear(MIG_StrRowData, 0, MIG_StrRowData.Length)
            TSSL_FileName.Text = OFD.FileName
            If Not MIG_ValueData.SerialNumber = "" Then
                TSSL_SN.Text = "S/N=" & MIG_ValueData.SerialNumber
            Else
                TSSL_SN.Text = ""
            End If
            If Not MIG_ValueData.MachineName = "" Then
                TSSL_Name.Text = MIG_ValueData.MachineName
            Else
                TSSL_Name.Text = ""
            End If
            ' State for the time-stamp logic in case 3: the last whole-second text seen and how
            ' many rows have already used it.
            Dim PrevTimeField As String = String.Empty
            Dim SameSecondCount As Byte = 0
            MIG_ValueData.nRow = 0
            ' Skips the header line before the second pass. A version 4 file always has one, and a
            ' version 3 file is treated as having one when the first pass found a name. Versions 1
            ' and 2 start with data.
            If MIG_ValueData.VersionRecFile = 4 Then
                If Not MIG_ValueData.MachineName = String.Empty Then
                    Me.Text = STR_TITLE_PROJECT & " - " & MIG_ValueData.MachineName
                Else
                    Me.Text = STR_TITLE_PROJECT
                End If
                _parserVerify.ReadLine()
            Else
                If Not MIG_ValueData.MachineName = String.Empty Then
                    _parserVerify.ReadLine()
                    Me.Text = STR_TITLE_PROJECT & " - " & MIG_ValueData.MachineName
                Else
                    Me.Text = STR_TITLE_PROJECT
                End If
            End If


            While Not _parserVerify.EndOfData
                Dim words As String() = _parserVerify.ReadFields()
                MIG_ValueData.nCol = 0
                ' Only fields 0 to MAX_COLS_FILE - 1 are read, so the last field of each line is
                ' not stored. Case 16 is reached only when MAX_COLS_FILE is at least 17, and case
                ' 19 only for the 22- and 23-field layouts. Fields without a case are skipped.
                For i As Integer = 0 To MIG_ValueData.MAX_COLS_FILE - 1
                    Select Case i
                        Case 0
                            ' Field 0 must be a whole number. A value of 0 marks the first sample
                            ' of a job, and every later stage uses that to split jobs.
                            MIG_StrRowData(MIG_ValueData.nRow, 0) = CLng(words(i))
                        Case 1
                            MIG_StrRowData(MIG_ValueData.nRow, 1) = words(i)
                        Case 2
                            MIG_StrRowData(MIG_ValueData.nRow, 2) = words(i)
                        Case 3
                            ' The file stamps time only to the second, so several rows can share
                            ' one. The first row of a second gets ".0" after the eighth character
                            ' and the next one ".5": "10:15:30" becomes "10:15:30.0", then
                            ' "10:15:30.5". A third row with the same time sets SameSecondCount to 2. That
                            ' row is then not counted below, and the next line overwrites it.
                            ' Field 3 needs at least 8 characters or Insert throws.
                            If words(i) = PrevTimeField Then
                                If SameSecondCount < 1 Then
                                    MIG_StrRowData(MIG_ValueData.nRow, 3) = words(i).Insert(8, ".5")
                                    SameSecondCount += 1
                                Else
                                    SameSecondCount = 2
                                End If
                            Else
                                MIG_StrRowData(MIG_ValueData.nRow, MIG_ValueData.nCol) = words(i).Insert(8, ".0")
                                PrevTimeField = words(i)
                                SameSecondCount = 0
                            End If
                        Case 4
                            MIG_StrRowData(MIG_ValueData.nRow, 4) = words(i)
                        Case 5
                            MIG_StrRowData(MIG_ValueData.nRow, 5) = words(i)
                        Case 6
                            MIG_StrRowData(MIG_ValueData.nRow, 6) = words(i)
                        Case 7
                            MIG_StrRowData(MIG_ValueData.nRow, 7) = words(i)
                        Case 8
                            MIG_StrRowData(MIG_ValueData.nRow, 8) = words(i)
                        Case 9
                            ' The separator is put after the first two characters, so "125"
                            ' becomes "12,5" and is read as 12.5 under the culture set at load.
                            ' The field needs at least two characters or Insert throws.
                            MIG_StrRowData(MIG_ValueData.nRow, 9) = words(i).Insert(2, ",")
                        Case 10
                            MIG_StrRowData(MIG_ValueData.nRow, 10) = words(i)
                        Case 11
                            ' Same insertion for field 11: "235" becomes "23,5".
                            MIG_StrRowData(MIG_ValueData.nRow, 11) = words(i).Insert(2, ",")
                        Case 12
                            MIG_StrRowData(MIG_ValueData.nRow, 12) = words(i)
                        Case 13
                            MIG_StrRowData(MIG_ValueData.nRow, 13) = words(i)
                        Case 14
                            ' MIG_COL_DATA.Torch is 14, so this stores field 14 in column 14.
                            MIG_StrRowData(MIG_ValueData.nRow, MIG_COL_DATA.Torch) = words(i)
                        Case 15
                            MIG_StrRowData(MIG_ValueData.nRow, 15) = words(i)
                        Case 16
                            ' For layouts up to version 3, field 16 is kept only for five firmware
                            ' codes and other firmware gets "0". The codes are compared on the
                            ' first six characters of field 1, since LSet pads or cuts it to six.
                            If MIG_ValueData.VersionRecFile <= 3 Then
                                If LSet(words(1), 6) = FW_ELECTROMIG_330 Or
                                    LSet(words(1), 6) = FW_ELECTROMIG_430 Or
                                    LSet(words(1), 6) = FW_INVERPULSE_6030 Or
                                    LSet(words(1), 6) = FW_INVERPULSE_6040 Then
                                    MIG_StrRowData(MIG_ValueData.nRow, 16) = words(i)
                                Else
                                    If LSet(words(1), 6) = FW_TECHNOMIG_243 Then
                                        MIG_StrRowData(MIG_ValueData.nRow, 16) = words(i)
                                    Else
                                        MIG_StrRowData(MIG_ValueData.nRow, 16) = "0"
                                    End If
                                End If
                            Else
                                MIG_StrRowData(MIG_ValueData.nRow, 16) = words(i)
                            End If
                        ' From version 4 on, FW_TECHNOMIG_243 files take column 16 from field 19
                        ' instead, overwriting what case 16 stored.
                        Case 19
                            If MIG_ValueData.VersionRecFile >= 4 Then
                                If LSet(words(1), 6) = FW_TECHNOMIG_243 Then
                                    MIG_StrRowData(MIG_ValueData.nRow, 16) = words(i)
                                End If
                            End If
                    End Select
                    MIG_ValueData.nCol = MIG_ValueData.nCol + 1
                Next
                ' Rows with SameSecondCount = 2 are not counted, so at most two rows per second are kept.
                If SameSecondCount <= 1 Then MIG_ValueData.nRow = MIG_ValueData.nRow + 1
            End While
            ' MaxCols is the number of fields read per line. MaxRows counts stored rows, so the
            ' dropped third same-second rows are not included.
            MIG_ValueData.MaxCols = MIG_ValueData.nCol
            MIG_ValueData.MaxRows = MIG_ValueData.nRow

            ' Reset because Update(True, ...) below clears every tick.
            MIG_ManualSetting.nSelectProcessManual = 0
            MIG_ManualSetting.nSelectProcessNoManual = 0

            FrmMigMenu_InitVariables()
            ' True rebuilds the filtered table and clears every tick. False keeps UpdateProcessJob
            ' off so the filter step copies rows.
            FrmMigMenu_Update(True, False)
        End If
    End Sub

    ''' <summary>
    ''' Per raw row: 17 job start, 18 this row's time, 19 seconds since the job start, then the
    ''' wire and gas values (21-25), the energy in watt-seconds (26), its price (27) and the work
    ''' price (28) of the 0.5 s sample.
    ''' </summary>
    Private Sub FrmMigMenu_StrRowData_AddValues()
        ' Job numbering restarts on each call. TimeStart keeps the fraction of the job's first
        ' time stamp, while TimeEnd drops it. Example: a start of "10:15:30.5" and a row at
        ' "10:15:40.0" give 36940 - 36930.5 = 9.5 seconds in column 19.
        MIG_ValueData.nJob = 0

        For MIG_ValueData.nRow = 0 To MIG_ValueData.MaxRows - 1
            ' Operation 0 opens a job. Every row until the next 0 belongs to it and gets that
            ' job's start in column 17.
            If CInt(MIG_StrRowData(MIG_ValueData.nRow, 0)) = 0 Then
                MIG_ValueData.nJob += 1
                MIG_ValueData.TimeStart = MIG_StrRowData(MIG_ValueData.nRow, 3)
            End If

            MIG_StrRowData(MIG_ValueData.nRow, 17) = MIG_ValueData.TimeStart
            MIG_StrRowData(MIG_ValueData.nRow, 18) = MIG_StrRowData(MIG_ValueData.nRow, 3)
            MIG_ValueData.TimeEnd = MIG_StrRowData(MIG_ValueData.nRow, 3).Substring(0, 8)
            MIG_ValueData.TimeJobSec = TimeSpan.Parse(MIG_ValueData.TimeEnd).TotalSeconds - TimeSpan.Parse(MIG_ValueData.TimeStart).TotalSeconds
            MIG_StrRowData(MIG_ValueData.nRow, 19) = CStr(MIG_ValueData.TimeJobSec)

            FrmMigMenu_StrRowData_AddWireGasValues(MIG_StrRowData, MIG_ValueData.nRow)

            ' Volts (column 11) times amps (column 10) over the 0.5 s sample give watt-seconds.
            MIG_ValueData.Vout = CDbl(MIG_StrRowData(MIG_ValueData.nRow, 11))
            MIG_ValueData.Iout = CDbl(MIG_StrRowData(MIG_ValueData.nRow, 10))
            ' Example: 20 V and 200 A over the 0.5 s step give 2000 watt-seconds.
            MIG_ValueData.EnergyWattSec = (MIG_ValueData.Vout * MIG_ValueData.Iout) * TIME_STEP_WELDING
            ' Six decimals, written with the current culture's separator, so later CDbl and
            ' implicit conversions read it back the same way.
            MIG_StrRowData(MIG_ValueData.nRow, 26) = String.Format("{0:f6}", MIG_ValueData.EnergyWattSec)
            ' Price_Energy is applied per kWh. 2000 Ws / 3600 / 1000 = 0.000556 kWh, so at a price
            ' of 0.20 the sample costs 0.000111.
            MIG_ValueData.EnergyPriceWatt = (MIG_SettingValue.Price_Energy / 3600) / 1000 * MIG_ValueData.EnergyWattSec
            MIG_StrRowData(MIG_ValueData.nRow, 27) = String.Format("{0:f6}", MIG_ValueData.EnergyPriceWatt)
            ' Price_Work is applied per hour, so every sample costs the same: at 30 per hour, 30 /
            ' 3600 * 0.5 = 0.004167.
            MIG_ValueData.WorkPrice = (MIG_SettingValue.Price_Work / 3600) * TIME_STEP_WELDING
            MIG_StrRowData(MIG_ValueData.nRow, 28) = String.Format("{0:f6}", MIG_ValueData.WorkPrice)
        Next
    End Sub

    ''' <summary>
    ''' Wire and gas of one row of Data from its material, wire and gas codes (columns 5-7): 21
    ''' wire metres in the 0.5 s sample (column 9 is m/min), 22 wire weight, 23 wire price, 24 gas
    ''' litres, 25 gas price. The gas codes read the firmware of filter row Row, so the filter
    ''' rows get their own values again once the filter table holds them.
    ''' </summary>
    Public Sub FrmMigMenu_StrRowData_AddWireGasValues(Data(,) As String, Row As Integer)
        ' Column 9 is wire speed per minute, so 12.5 gives 12.5 / 60 * 0.5 = 0.104167 m per
        ' sample.
        Dim Meter As Double = CDbl(Data(Row, 9)) / 60 * TIME_STEP_WELDING
        Data(Row, 21) = String.Format("{0:f6}", Meter)
        ' Section in mm2 times length in mm gives mm3, and the specific weight is in kg/dm3.
        Dim Weight As Double = Pi * (CodeWireDiameter(Data(Row, 6)) / 2) ^ 2 * (Meter * 1000) / 1000000 * CodeWireSpecificWeight(Data(Row, 5))
        ' With a 1.0 mm wire: 0.7854 mm2 * 104.167 mm = 81.8 mm3 = 0.0000818 dm3. With a specific
        ' weight of 8 that gives 0.000654.
        Data(Row, 22) = String.Format("{0:f6}", Weight)
        ' Wire price is the sample weight times the material's price per weight unit.
        Data(Row, 23) = String.Format("{0:f6}", Weight * CodeWirePrice(Data(Row, 5)))
        ' Gas flow is taken per minute, so a flow of 15 gives 15 / 60 * 0.5 = 0.125 litres per
        ' sample. That amount is then priced per litre.
        Dim Liter As Double = MModuleMig.CodeGasFlow(Data(Row, 7), Row) / 60 * TIME_STEP_WELDING
        Data(Row, 24) = String.Format("{0:f6}", Liter)
        Data(Row, 25) = String.Format("{0:f6}", Liter * MModuleMig.CodeGasPrice(Data(Row, 7), Row))
    End Sub

    ''' <summary>
    ''' Writes each job's duration to column 20 of all its rows, using the column 19 elapsed time of
    ''' the job's last row. nRowSum counts rows since the last job start, and the next start fills
    ''' that many rows before it. Example: if rows 0-3 form a job and row 4 starts the next, nRowSum
    ''' is 4 at row 4 and rows 0-3 get row 3's value.
    ''' </summary>
    Private Sub FrmMigMenu_StrRowData_AddJobTime()
        'Switch To Id::FrmMigMain
        Dim PastFirstRow As Boolean = False

        Dim JobRow As Integer = 0
        Dim nRowSum As Integer = 0

        Dim JobTime As Double = 0

        For MIG_ValueData.nRow = 0 To MIG_ValueData.MaxRows - 1
            ' PastFirstRow keeps row 0, itself a job start, from closing an empty job.
            If MIG_StrRowData(MIG_ValueData.nRow, 0) = 0 And PastFirstRow = True Then
                JobTime = CDbl(MIG_StrRowData(MIG_ValueData.nRow - 1, 19))
                For JobRow = MIG_ValueData.nRow - nRowSum To MIG_ValueData.nRow - 1
                    MIG_StrRowData(JobRow, 20) = CStr(JobTime)
                Next
                nRowSum = 0
                JobTime = 0
            Else
                PastFirstRow = True
            End If
            nRowSum += 1
        Next

        ' After the loop, nRow equals MaxRows, so this closes the last job. With no rows there is
        ' nothing to close and row -1 is never read.
        If Not MIG_ValueData.MaxRows = 0 Then
            JobTime = CDbl(MIG_StrRowData(MIG_ValueData.nRow - 1, 19))
            For JobRow = MIG_ValueData.nRow - nRowSum To MIG_ValueData.nRow - 1
                MIG_StrRowData(JobRow, 20) = CStr(JobTime)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Keeps only jobs whose duration in column 20 is above JobTimeFilter. That value is the same
    ''' on every row of a job, so whole jobs are kept or dropped together. Kept rows are packed from
    ''' filter row 0, so filter row indices differ from raw row indices.
    ''' </summary>
    Private Sub FrmMigMenu_StrRowDataFilter()
        MIG_ValueDataFilter.nRow = 0

        For MIG_ValueData.nRow = 0 To MIG_ValueData.MaxRows - 1
            If MIG_StrRowData(MIG_ValueData.nRow, 20) > MIG_SettingValue.JobTimeFilter Then
                For MIG_ValueData.nCol = 0 To 32
                    MIG_ValueDataFilter.nCol = MIG_ValueData.nCol
                    ' With UpdateProcessJob set, nothing is copied but rows are still counted, so
                    ' earlier contents stay at those positions.
                    If MIG_UpdateStrRowData.UpdateProcessJob = False Then
                        ' Column 29 holds the tick, which lives only in the filter table. It is
                        ' left as it is at this row position instead of being taken from the raw
                        ' data.
                        If MIG_ValueDataFilter.nCol = 29 Then
                            MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, MIG_ValueDataFilter.nCol) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, MIG_ValueDataFilter.nCol)
                        Else
                            MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, MIG_ValueDataFilter.nCol) = MIG_StrRowData(MIG_ValueData.nRow, MIG_ValueData.nCol)
                        End If
                    End If
                Next
                ' The copied row now holds its firmware where the gas codes read it.
                If MIG_UpdateStrRowData.UpdateProcessJob = False Then FrmMigMenu_StrRowData_AddWireGasValues(MIG_StrRowDataFilter, MIG_ValueDataFilter.nRow)
                MIG_ValueDataFilter.nRow += 1
            End If
        Next
        MIG_ValueDataFilter.MaxRows = MIG_ValueDataFilter.nRow
    End Sub

    ''' <summary>
    ''' Fills the per-job columns of the filter table, each repeated on every row of the job. Column
    ''' 30 is the job number counted over the filtered rows, column 31 is the break before the job,
    ''' and column 32 is its cost at Price_Work per hour. Example: a 270.5 s break at 30 per hour
    ''' costs 30 / 3600 * 270.5 = 2.254.
    ''' </summary>
    Private Sub FrmMigMenu_StrRowDataFilter_AddBreakTime()

        Dim JobStartText As String = ""

        Dim JobStartSec As Double = 0
        Dim PrevRowSec As Double = 0
        Dim BreakTime As Double = 0
        Dim Price As Double

        MIG_ValueDataFilter.nJob = 0

        ' A job's break time is its start time minus the time of the row just before it, which is
        ' the last row of the previous job; the first job gets 0. Example: a previous row at
        ' "10:15:30.0" and a job start at "10:20:00.5" give 37200.5 - 36930 = 270.5 seconds.
        ' A break across midnight has one day added.
        For MIG_ValueDataFilter.nRow = 0 To MIG_ValueDataFilter.MaxRows - 1
            If CInt(MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 0)) = 0 Then
                MIG_ValueDataFilter.nJob += 1

                JobStartText = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 3)
                If MIG_ValueDataFilter.nJob > 1 Then
                    ' The job start keeps its ".0"/".5" fraction, while PrevRowSec is cut to
                    ' whole seconds by Substring(0, 8).
                    JobStartSec = (TimeSpan.Parse(JobStartText)).TotalSeconds
                Else
                    JobStartSec = 0
                    PrevRowSec = 0
                End If

                BreakTime = JobStartSec - PrevRowSec
                If BreakTime < 0 Then BreakTime += 86400
            End If

            ' A full refresh unticks every filtered row; otherwise column 29 keeps its ticks.
            If MIG_UpdateStrRowData.ResetJobSelection = True Then MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 29) = False

            ' Column 30 links filter rows to the grid. MigNumberSelectItem matches it against grid
            ' column 0, which counts job starts over the same filtered rows.
            MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 30) = MIG_ValueDataFilter.nJob
            'Sub print Time 
            PrevRowSec = (TimeSpan.Parse(MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 3).Substring(0, 8))).TotalSeconds

            MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 31) = BreakTime
            Price = ((MIG_SettingValue.Price_Work / 3600) * MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 31))
            MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 32) = Price
        Next

    End Sub
    ''' <summary>
    ''' Folds each filtered job into one MIG_StrRowDataDGV row. A job-start row copies the
    ''' descriptive columns and closes the previous job's sums into that job's row. Every row, the
    ''' start row included, then adds its values to the running sums and overwrites the alarm
    ''' column. The filtered table must begin with a job start, or nRow - 1 is -1 on its first row.
    ''' </summary>
    Private Sub FrmMigMenu_StrRowDataDGV()
        MIG_ValueDataDGV.nRow = 0
        MIG_ValueDataDGV.nJob = 0

        For MIG_ValueDataFilter.nRow = 0 To MIG_ValueDataFilter.MaxRows - 1
            If CInt(MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 0)) = 0 Then       'Select * From MIG_StrRowDataFilter Where Operation=0
                MIG_ValueDataDGV.nJob += 1
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 0) = MIG_ValueDataDGV.nJob
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 1) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 29)        'IsFavourite
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 2) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 1)
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 3) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 2)
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 4) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 17)
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 5) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 18)        'END WORKING_HHMMSSF
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 8) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 4)
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 9) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 5)
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 10) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 6)
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 11) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 7)
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 12) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 8)        'modalita
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 13) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 9)        'velocita MEDIA
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, MIG_COL_DATA_DGV.AvgCurrent) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 10)        'I OUT MEDIA
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 15) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 11)     'V OUT MEDIA
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 16) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, MIG_COL_DATA_FILTER.Torch)      'TORCHIA
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 18) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 16)       'Peso del filo

                ' Called with the row index before it is incremented. For the first job that index
                ' is 0 and nothing is closed; for the second it is 1, and row 0 gets the first
                ' job's totals.
                FrmMigMenu_StrRowDataDGV_AddValues(MIG_ValueDataDGV.nRow, 0, False)
                MIG_ValueDataDGV.nRow += 1
            Else
                ' Overwritten on every row, so the end time is column 18 of the job's last row.
                MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow - 1, 5) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 18)
            End If
            ' Overwritten by every row, so each job shows the alarm code of its last row.
            MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow - 1, 17) = MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 15)        'Allarmi
            ' calcoli = True adds filter row nRowPlus to the running sums; the first argument is
            ' not read in that mode.
            FrmMigMenu_StrRowDataDGV_AddValues(0, MIG_ValueDataFilter.nRow, True)
        Next

        ' The last job has no start row after it, so its totals are closed here.
        If Not MIG_ValueDataFilter.MaxRows = 0 Then
            FrmMigMenu_StrRowDataDGV_AddValues(MIG_ValueDataDGV.nRow, 0, False)
        End If

        MIG_ValueDataDGV.MaxRows = MIG_ValueDataDGV.nRow
    End Sub
    ''' <summary>
    ''' Works in two modes over the accumulators in MIG_ValueDataDGV. With calcoli set, one filter
    ''' row is added to them. Without it, the sums become display text in row nRowPlusDGV - 1 and
    ''' are zeroed for the next job.
    ''' </summary>
    Private Sub FrmMigMenu_StrRowDataDGV_AddValues(nRowPlusDGV As Integer, nRowPlus As Integer, calcoli As Boolean)

        Dim FixValue As Decimal
        Dim ConvertAVG As Double
        Dim FixPoint As Byte
        If calcoli = True Then
            ' The nonzero-sample counters restart on each job's first row; the sums themselves
            ' were zeroed when the previous job was closed.
            If MIG_StrRowDataFilter(nRowPlus, 0) = 0 Then
                MIG_ValueDataDGV.SpeedRowNoZero = 0
                MIG_ValueDataDGV.IoutRowNoZero = 0
                MIG_ValueDataDGV.VoutRowNoZero = 0
            End If
            ' Speed, current and voltage average only nonzero samples. Speeds 0, 10 and 12 give 22
            ' / 2 = 11, so idle samples do not pull the average down.
            If Not MIG_StrRowDataFilter(nRowPlus, 9) = 0 Then
                MIG_ValueDataDGV.Speed += MIG_StrRowDataFilter(nRowPlus, 9)
                MIG_ValueDataDGV.SpeedRowNoZero += 1
            End If
            If Not MIG_StrRowDataFilter(nRowPlus, 10) = 0 Then
                MIG_ValueDataDGV.Iout += MIG_StrRowDataFilter(nRowPlus, 10)
                MIG_ValueDataDGV.IoutRowNoZero += 1
            End If
            If Not MIG_StrRowDataFilter(nRowPlus, 11) = 0 Then
                MIG_ValueDataDGV.Vout += MIG_StrRowDataFilter(nRowPlus, 11)
                MIG_ValueDataDGV.VoutRowNoZero += 1
            End If
            ' Job time and break values are assigned, not added. The job keeps its last row's
            ' elapsed seconds and the break figures, which are equal on all its rows.
            MIG_ValueDataDGV.JobTime = MIG_StrRowDataFilter(nRowPlus, 19)
            MIG_ValueDataDGV.BreakTime = MIG_StrRowDataFilter(nRowPlus, 31)
            ' Weights, consumption and prices are per-sample amounts, so the job totals are plain
            ' sums.
            MIG_ValueDataDGV.WireWeight += MIG_StrRowDataFilter(nRowPlus, 22)
            MIG_ValueDataDGV.WirePrice += MIG_StrRowDataFilter(nRowPlus, 23)
            MIG_ValueDataDGV.GasFlow += MIG_StrRowDataFilter(nRowPlus, 24)
            MIG_ValueDataDGV.GasPrice += MIG_StrRowDataFilter(nRowPlus, 25)
            MIG_ValueDataDGV.EnergyConsumer += MIG_StrRowDataFilter(nRowPlus, 26)
            MIG_ValueDataDGV.EnergyPrice += MIG_StrRowDataFilter(nRowPlus, 27)
            MIG_ValueDataDGV.WorkPrice += MIG_StrRowDataFilter(nRowPlus, 28)
            MIG_ValueDataDGV.BreakTimePrice = MIG_StrRowDataFilter(nRowPlus, 32)
        Else
            ' nRowPlusDGV = 0 means no job has been opened yet, so there is nothing to close.
            If Not nRowPlusDGV = 0 Then
                ConvertAVG = MIG_ValueDataDGV.Speed / MIG_ValueDataDGV.SpeedRowNoZero
                FixPoint = 1
                MIG_ValueDataDGV.StrValue = FormatNumDecimal(ConvertAVG, FixPoint)
                MIG_StrRowDataDGV(nRowPlusDGV - 1, 13) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.Speed = 0
                ConvertAVG = MIG_ValueDataDGV.Iout / MIG_ValueDataDGV.IoutRowNoZero
                FixPoint = 0
                MIG_ValueDataDGV.StrValue = FormatNumDecimal(ConvertAVG, FixPoint)
                MIG_StrRowDataDGV(nRowPlusDGV - 1, MIG_COL_DATA_DGV.AvgCurrent) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.Iout = 0
                ConvertAVG = MIG_ValueDataDGV.Vout / MIG_ValueDataDGV.VoutRowNoZero
                FixPoint = 1
                MIG_ValueDataDGV.StrValue = FormatNumDecimal(ConvertAVG, FixPoint)
                MIG_StrRowDataDGV(nRowPlusDGV - 1, 15) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.Vout = 0
                ' Job time is stored as seconds; FrmMigMenu_DGV_Create turns it into time text.
                FixPoint = 6
                MIG_ValueDataDGV.StrValue = FormatNumDecimal(MIG_ValueDataDGV.JobTime, FixPoint)
                MIG_StrRowDataDGV(nRowPlusDGV - 1, 6) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.JobTime = 0
                FixPoint = 6
                MIG_ValueDataDGV.StrValue = FormatNumDecimal(MIG_ValueDataDGV.BreakTime, FixPoint)
                MIG_StrRowDataDGV(nRowPlusDGV - 1, 7) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.BreakTime = 0
                FixPoint = 6
                MIG_ValueDataDGV.StrValue = FormatNumDecimal(MIG_ValueDataDGV.WireWeight, FixPoint)
                MIG_StrRowDataDGV(nRowPlusDGV - 1, 19) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.WireWeight = 0
                FixPoint = 6
                MIG_ValueDataDGV.StrValue = FormatNumDecimal(MIG_ValueDataDGV.WirePrice, FixPoint)
                MIG_StrRowDataDGV(nRowPlusDGV - 1, 20) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.WirePrice = 0
                ' Gas litres use FixDecimal with one decimal instead of FormatNumDecimal.
                FixValue = FixDecimal(MIG_ValueDataDGV.GasFlow, 1)
                MIG_ValueDataDGV.StrValue = FixValue
                MIG_StrRowDataDGV(nRowPlusDGV - 1, 21) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.GasFlow = 0
                FixPoint = 6
                MIG_ValueDataDGV.StrValue = FormatNumDecimal(MIG_ValueDataDGV.GasPrice, FixPoint)
                MIG_StrRowDataDGV(nRowPlusDGV - 1, 22) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.GasPrice = 0
                FixPoint = 6
                ' Converts watt-seconds to kWh: 7,200,000 Ws / 3600 * 0.001 = 2 kWh.
                MIG_ValueDataDGV.StrValue = FormatNumDecimal(MIG_ValueDataDGV.EnergyConsumer / 3600 * 0.001, FixPoint)
                MIG_StrRowDataDGV(nRowPlusDGV - 1, 23) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.EnergyConsumer = 0
                FixPoint = 6
                MIG_ValueDataDGV.StrValue = FormatNumDecimal(MIG_ValueDataDGV.EnergyPrice, FixPoint)
                MIG_StrRowDataDGV(nRowPlusDGV - 1, 24) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.EnergyPrice = 0
                FixPoint = 6
                MIG_ValueDataDGV.StrValue = FormatNumDecimal(MIG_ValueDataDGV.WorkPrice, FixPoint)
                MIG_StrRowDataDGV(nRowPlusDGV - 1, 25) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.WorkPrice = 0
                FixPoint = 6
                MIG_ValueDataDGV.StrValue = FormatNumDecimal(MIG_ValueDataDGV.BreakTimePrice, FixPoint)
                MIG_StrRowDataDGV(nRowPlusDGV - 1, 26) = MIG_ValueDataDGV.StrValue
                MIG_ValueDataDGV.BreakTimePrice = 0
            End If
        End If

    End Sub

    Private Sub FrmMigMenu_DGV_SearchSelectRow()

    End Sub

    ''' <summary>
    ''' One grid row per MIG_StrRowDataDGV row, in order; grid columns 18-25 show array columns
    ''' 19-26. ImgCodeProcess and ImgCodeTorch read MIG_ValueDataDGV.nRow.
    ''' </summary>
    Private Sub FrmMigMenu_DGV_Create()
        DGV_Mig.Rows.Clear()
        For MIG_ValueDataDGV.nRow = 0 To MIG_ValueDataDGV.MaxRows - 1
            Dim R As Integer = MIG_ValueDataDGV.nRow
            ' Column 1 becomes a Boolean by comparing the stored text with "True". Job and break
            ' seconds are rounded by CInt, which takes .5 to the even number, then shown as
            ' TimeSpan text, so 3725 becomes "01:02:05". Column 17 gets an empty value here and
            ' its text from MigAlarmView.
            DGV_Mig.Rows.Add(MIG_StrRowDataDGV(R, 0), MIG_StrRowDataDGV(R, 1) = CStr(True), MIG_StrRowDataDGV(R, 2), MIG_StrRowDataDGV(R, 3),
                             MIG_StrRowDataDGV(R, 4), MIG_StrRowDataDGV(R, 5), New TimeSpan(0, 0, CInt(MIG_StrRowDataDGV(R, 6))).ToString, New TimeSpan(0, 0, CInt(MIG_StrRowDataDGV(R, 7))).ToString,
                             MModuleMig.ImgCodeProcess(MIG_StrRowDataDGV(R, 8), False), ImgCodeMaterial(MIG_StrRowDataDGV(R, 9), False),
                             ImgCodeWire(MIG_StrRowDataDGV(R, 10), False), ImgCodeGas(MIG_StrRowDataDGV(R, 11), MIG_StrRowDataDGV(R, 2), False),
                             MModuleMig.ImgCodeModality(MIG_StrRowDataDGV(R, 12), False), MIG_StrRowDataDGV(R, 13), MIG_StrRowDataDGV(R, 14),
                             MIG_StrRowDataDGV(R, 15), MModuleMig.ImgCodeTorch(MIG_StrRowDataDGV(R, 16), MIG_StrRowDataDGV(R, 18), R, False), "",
                             MIG_StrRowDataDGV(R, 19), MIG_StrRowDataDGV(R, 20), MIG_StrRowDataDGV(R, 21), MIG_StrRowDataDGV(R, 22),
                             MIG_StrRowDataDGV(R, 23), MIG_StrRowDataDGV(R, 24), MIG_StrRowDataDGV(R, 25), MIG_StrRowDataDGV(R, 26))
            MigAlarmView(MIG_StrRowDataDGV(R, 17), R)
            ' A ticked job keeps the colours MigNumberSelectItem gives it.
            If MIG_StrRowDataDGV(R, 1) = CStr(True) Then
                DGV_Mig.Rows(R).DefaultCellStyle.BackColor = DGV_BACKCOLOR_CHECKBOX_SELECTION_UP
                ' Runs after MigAlarmView, so the cell already holds the NO text being compared.
                If DGV_Mig.Item(17, R).Value = UCase(STR_NO(MIG_SettingValue.Type_Language)) Then DGV_Mig.Item(17, R).Style.BackColor = DGV_BACKCOLOR_CHECKBOX_SELECTION_UP
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets the menu and header texts from the language, measure, weight and currency settings. It
    ''' runs on load and in every FrmMigMenu_Update, so setting changes show at the next refresh.
    ''' </summary>
    Public Sub FrmMigMenu_CheckLanguage()
        MSB_Open.Text = STR_OPEN(MIG_SettingValue.Type_Language)
        MSB_Setting.Text = STR_SETTING(MIG_SettingValue.Type_Language)
        MSB_Graphic.Text = STR_GRAPHIC(MIG_SettingValue.Type_Language)
        MSB_SummaryData.Text = STR_SUMMARY_DATA(MIG_SettingValue.Type_Language)
        MSB_MigManualSetting.Text = STR_MIG_MANUAL_SETTING(MIG_SettingValue.Type_Language)
        MSB_Info.Text = STR_INFO(MIG_SettingValue.Type_Language)
        MSB_Close.Text = STR_CLOSE(MIG_SettingValue.Type_Language)

        DGV_Mig.Columns(0).HeaderText = UCase(STR_JOB(MIG_SettingValue.Type_Language))
        DGV_Mig.Columns(1).HeaderText = UCase(STR_SELECTION(MIG_SettingValue.Type_Language))
        DGV_Mig.Columns(3).HeaderText = UCase(STR_DATE(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_YYYYMMDD(1)
        DGV_Mig.Columns(4).HeaderText = UCase(STR_START_TIME(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_HHMMSSF(1)
        DGV_Mig.Columns(5).HeaderText = UCase(STR_END_TIME(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_HHMMSSF(1)
        DGV_Mig.Columns(6).HeaderText = UCase(STR_JOB_TIME(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_HHMMSS(1)
        DGV_Mig.Columns(7).HeaderText = UCase(STR_BREAK_TIME(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_HHMMSS(1)
        DGV_Mig.Columns(8).HeaderText = UCase(STR_PROCESS(MIG_SettingValue.Type_Language))
        DGV_Mig.Columns(9).HeaderText = UCase(STR_MATERIAL(MIG_SettingValue.Type_Language))
        DGV_Mig.Columns(10).HeaderText = UCase(STR_WIRE(MIG_SettingValue.Type_Language)) & " " & STR_UNIT_DIAMETER(1)
        DGV_Mig.Columns(11).HeaderText = UCase(STR_GAS(MIG_SettingValue.Type_Language))
        DGV_Mig.Columns(12).HeaderText = UCase(STR_MODALITY(MIG_SettingValue.Type_Language))
        ' The wire-speed unit text follows the measure setting; the values themselves are not
        ' converted here.
        If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
            DGV_Mig.Columns(13).HeaderText = STR_AVG & UCase(STR_WIRE_SPEED(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_INMIN(1)
        Else
            DGV_Mig.Columns(13).HeaderText = STR_AVG & UCase(STR_WIRE_SPEED(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_MMIN(1)
        End If
        DGV_Mig.Columns(MIG_COL_DGV.Current).HeaderText = STR_AVG & UCase(STR_CURRENT(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_A(1)
        DGV_Mig.Columns(15).HeaderText = STR_AVG & UCase(STR_VOLTAGE(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_V(1)
        DGV_Mig.Columns(16).HeaderText = UCase(STR_TORCH(MIG_SettingValue.Type_Language))
        DGV_Mig.Columns(17).HeaderText = UCase(STR_ALARM(MIG_SettingValue.Type_Language))
        DGV_Mig.Columns(18).HeaderText = UCase(STR_WIRE(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_WEIGHT(MIG_SettingValue.Type_Weight, 1)
        DGV_Mig.Columns(19).HeaderText = UCase(STR_WIRE_PRICE(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 1)
        DGV_Mig.Columns(20).HeaderText = UCase(STR_GAS(MIG_SettingValue.Type_Language)) & STR_UNIT_L(1)
        DGV_Mig.Columns(21).HeaderText = UCase(STR_GAS_PRICE(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 1)
        DGV_Mig.Columns(22).HeaderText = UCase(STR_ENERGY(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_KWH(1)
        DGV_Mig.Columns(23).HeaderText = UCase(STR_ENERGY_PRICE(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 1)
        DGV_Mig.Columns(24).HeaderText = UCase(STR_JOB_PRICE(MIG_SettingValue.Type_Language)) & Environment.NewLine & STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 1)
        DGV_Mig.Columns(25).HeaderText = UCase(STR_BREAK_TIME_PRICE(MIG_SettingValue.Type_Language)) & " " & STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 1)
    End Sub

    ''' <summary>
    ''' Runs the full pipeline; each step reads what the previous one wrote, so the order cannot
    ''' change. With ResetJobSelection False, the filtered table and its ticks are kept, and only
    ''' break times, the job rows and the grid are rebuilt. Recomputed wire, gas and energy values
    ''' in the raw table then do not reach the filter rows.
    ''' </summary>
    Public Sub FrmMigMenu_Update(ResetJobSelection As Boolean, UpdateJobProcess As Boolean)
        'Switch To Id::FrmMigMain
        MIG_UpdateStrRowData.ResetJobSelection = ResetJobSelection
        MIG_UpdateStrRowData.UpdateProcessJob = UpdateJobProcess
        'MENU
        FrmMigMenu_CheckLanguage()

        FrmMigMenu_StrRowData_AddValues()
        FrmMigMenu_StrRowData_AddJobTime()

        If ResetJobSelection Then FrmMigMenu_StrRowDataFilter()
        FrmMigMenu_StrRowDataFilter_AddBreakTime()

        FrmMigMenu_StrRowDataDGV()
        FrmMigMenu_DGV_Create()
    End Sub

    ''' <summary>
    ''' A click in the alarm column shows the decoded alarm for that job. It uses the code in column
    ''' 17 and the first six characters of column 2; a NO cell does nothing. A click in the
    ''' selection column toggles the job through MigNumberSelectItem.
    ''' </summary>
    Private Sub DGV_Mig_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Mig.CellContentClick
        If (e.ColumnIndex = 17) Then

            If Not ((DGV_Mig.CurrentCell.Value) = UCase(STR_NO(MIG_SettingValue.Type_Language))) Then
                Dim Alarm As String = MModuleMig.DecodeAlarm(CInt(MIG_StrRowDataDGV(e.RowIndex, 17)), Strings.LSet(MIG_StrRowDataDGV(e.RowIndex, 2), 6))

                MessageBox.Show(Alarm,
                                           UCase(STR_ALARM(MIG_SettingValue.Type_Language)),
                                           MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        ElseIf e.ColumnIndex = 1 And e.RowIndex >= 0 Then
            MigNumberSelectItem(sender, e.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' A double click in the selection column toggles the job once more through
    ''' MigNumberSelectItem.
    ''' </summary>
    Private Sub DGV_Mig_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Mig.CellContentDoubleClick
        If e.ColumnIndex = 1 And e.RowIndex >= 0 Then MigNumberSelectItem(sender, e.RowIndex)
    End Sub

    ''' <summary>
    ''' Gives a hover highlight. Entering a data row selects it, and single selection moves the
    ''' highlight there. Entering the header row deselects and repaints every unticked row, leaving
    ''' ticked rows and their colour alone.
    ''' </summary>
    Private Sub DGV_Mig_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Mig.CellMouseEnter
        If Not e.RowIndex > -1 Then
            If DGV_Mig.RowCount > 0 Then
                For i As Integer = 0 To DGV_Mig.RowCount - 1
                    If Not CBool(DGV_Mig.Item(1, i).Value) Then
                        DGV_Mig.Rows(i).DefaultCellStyle.BackColor = Me.DGV_BACKCOLOR
                        DGV_Mig.Rows(i).Selected = False
                    End If
                Next
            End If
        Else
            DGV_Mig.DefaultCellStyle.SelectionBackColor = DGV_BACKCOLOR_SELECTION_LINE
            DGV_Mig.Rows(e.RowIndex).Selected = True
        End If
    End Sub

    Private Sub DGV_Mig_CellMouseLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Mig.CellMouseLeave

    End Sub

    ''' <summary>
    ''' Toggles one job's tick and keeps the counters, menu item and filter table in step. The cell
    ''' value still holds the state before the click, because CellContentClick fires before a
    ''' checkbox edit is committed. For that reason the method sets the value itself. A new tick is
    ''' accepted only when the job has the reference date and the same process class as the first
    ''' ticked job.
    ''' </summary>
    Private Sub MigNumberSelectItem(send As Object, RowDGV As Integer)
        If DGV_Mig.Item(1, RowDGV).Value Then
            MIG_StrRowDataDGV(RowDGV, 1) = CStr(False)
            DGV_Mig.Item(1, RowDGV).Value = False
            DGV_Mig.Rows(RowDGV).DefaultCellStyle.BackColor = DGV_BACKCOLOR
            'DGV ALARM Color
            If DGV_Mig.Item(17, RowDGV).Value = UCase(STR_NO(MIG_SettingValue.Type_Language)) Then
                DGV_Mig.Item(17, RowDGV).Style.BackColor = DGV_BACKCOLOR_ALARM_NO
            End If
            'DGV ALARM Color
            For MIG_ValueDataFilter.nRow = 0 To MIG_ValueDataFilter.MaxRows
                If MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 30) = MIG_StrRowDataDGV(RowDGV, 0) Then
                    MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 29) = CStr(False)
                End If
            Next
            ' Manual and non-manual ticks are counted separately. Manual setting is enabled only
            ' while at least one manual job and no other job is ticked.
            If MIG_StrRowDataDGV(RowDGV, 8) = CStr(MIG_PROCESS_CODE.MIG_MANUAL) Or MIG_StrRowDataDGV(RowDGV, 8) = CStr(MIG_PROCESS_CODE.MIG_MANUAL_SPOOLGUN) Then
                MIG_ManualSetting.nSelectProcessManual -= 1
            Else
                MIG_ManualSetting.nSelectProcessNoManual -= 1
            End If

            If MIG_ManualSetting.nSelectProcessNoManual > 0 Then
                MSB_MigManualSetting.Enabled = False
            ElseIf MIG_ManualSetting.nSelectProcessManual > 0 Then
                MSB_MigManualSetting.Enabled = True
            Else
                MSB_MigManualSetting.Enabled = False
            End If
            If MIG_ValueDataDGV.JobsNumberSelected > 0 Then
                MIG_ValueDataDGV.JobsNumberSelected -= 1
            End If

            ' When the last tick is removed, the reference date and process class are cleared so
            ' the next tick sets new ones.
            If MIG_ValueDataDGV.JobsNumberSelected = 0 Then
                MIG_ValueDataDGV.DataWeldingTmp = String.Empty
                MIG_ValueDataDGV.ProcessTmp = String.Empty
                MIG_ValueDataDGV.ProcessTmp2 = String.Empty
            End If

        Else

            ' The first tick sets the reference: its date, and process class 10 for codes from
            ' MIG_MIN to MIG_MAX or 30 for any other code. Example: a first job inside the range
            ' gives class 10. A later job on the same date with an outside code gets class 30 and
            ' is refused.
            If MIG_ValueDataDGV.JobsNumberSelected = 0 Then
                MIG_ValueDataDGV.DataWeldingTmp = MIG_StrRowDataDGV(RowDGV, 3)
                If MIG_StrRowDataDGV(RowDGV, 8) >= MIG_PROCESS_CODE.MIG_MIN And MIG_StrRowDataDGV(RowDGV, 8) <= MIG_PROCESS_CODE.MIG_MAX Then
                    MIG_ValueDataDGV.ProcessTmp = 10
                Else
                    MIG_ValueDataDGV.ProcessTmp = 30
                End If
            End If

            If MIG_StrRowDataDGV(RowDGV, 8) >= MIG_PROCESS_CODE.MIG_MIN And MIG_StrRowDataDGV(RowDGV, 8) <= MIG_PROCESS_CODE.MIG_MAX Then
                MIG_ValueDataDGV.ProcessTmp2 = 10
            Else
                MIG_ValueDataDGV.ProcessTmp2 = 30
            End If

            If MIG_StrRowDataDGV(RowDGV, 3) = MIG_ValueDataDGV.DataWeldingTmp And MIG_ValueDataDGV.ProcessTmp = MIG_ValueDataDGV.ProcessTmp2 Then
                MIG_StrRowDataDGV(RowDGV, 1) = CStr(True)
                DGV_Mig.Item(1, RowDGV).Value = True
                DGV_Mig.Rows(RowDGV).DefaultCellStyle.BackColor = DGV_BACKCOLOR_CHECKBOX_SELECTION_UP
                'DGV ALARM Color
                If DGV_Mig.Item(17, RowDGV).Value = UCase(STR_NO(MIG_SettingValue.Type_Language)) Then
                    DGV_Mig.Item(17, RowDGV).Style.BackColor = DGV_BACKCOLOR_CHECKBOX_SELECTION_UP
                End If
                'DGV ALARM Color
                For MIG_ValueDataFilter.nRow = 0 To MIG_ValueDataFilter.MaxRows
                    If MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 30) = MIG_StrRowDataDGV(RowDGV, 0) Then
                        MIG_StrRowDataFilter(MIG_ValueDataFilter.nRow, 29) = CStr(True)
                    End If
                Next
                If MIG_StrRowDataDGV(RowDGV, 8) = CStr(MIG_PROCESS_CODE.MIG_MANUAL) Or MIG_StrRowDataDGV(RowDGV, 8) = CStr(MIG_PROCESS_CODE.MIG_MANUAL_SPOOLGUN) Then
                    MIG_ManualSetting.nSelectProcessManual += 1
                Else
                    MIG_ManualSetting.nSelectProcessNoManual += 1
                End If

                If MIG_ManualSetting.nSelectProcessNoManual > 0 Then
                    MSB_MigManualSetting.Enabled = False
                ElseIf MIG_ManualSetting.nSelectProcessManual > 0 Then
                    MSB_MigManualSetting.Enabled = True
                Else
                    MSB_MigManualSetting.Enabled = False
                End If
                MIG_ValueDataDGV.JobsNumberSelected += 1
            Else
                ' Refused: the array, the cell and any pending edit are reset so the box stays
                ' clear. The message then names the date or the process mismatch.
                MIG_StrRowDataDGV(RowDGV, 1) = CStr(False)

                DGV_Mig.Item(1, RowDGV).Value = False
                ' CancelEdit drops the pending edit of the checkbox cell, so the cell keeps the reset
                ' value (RefreshEdit wants an editing control, which Mono's checkbox cell has not).
                DGV_Mig.CancelEdit()

                If Not MIG_StrRowDataDGV(RowDGV, 3) = MIG_ValueDataDGV.DataWeldingTmp Then
                    MessageBox.Show(STR_SELECTED_JOBS_DATE(MIG_SettingValue.Type_Language),
                                                STR_INFO(MIG_SettingValue.Type_Language),
                                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                ElseIf Not MIG_ValueDataDGV.ProcessTmp = MIG_ValueDataDGV.ProcessTmp2 Then
                    MessageBox.Show(STR_SELECTED_PROCESS_DIFFERENT(MIG_SettingValue.Type_Language),
                                                STR_INFO(MIG_SettingValue.Type_Language),
                                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("?",
                                                STR_INFO(MIG_SettingValue.Type_Language),
                                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Counts ticked rows straight from grid column 1 and stores the count in
    ''' MIG_ValueDataFilter.nJobSelected for the forms opened next. With Cont set, a rejection shows
    ''' a message and returns 0. Without Cont, only an empty selection is reported, and any other
    ''' count is returned as it is. Cont is only read.
    ''' </summary>
    Public Function MigCheckSelectItem(ByRef Cont As Boolean) As Integer
        'Number
        Dim TotJobSelected As Integer = 0
        Dim SelectedBlockCount As Byte = 0
        Dim PrevRowChecked As Boolean = False

        ' With Cont set, SelectedBlockCount counts runs of consecutive checked rows: a checked
        ' row after an unchecked one starts a run. Rows 2, 3 and 4 make one run; rows 2 and 4 make
        ' two and are rejected.
        For I As Integer = 0 To DGV_Mig.RowCount - 1
            If Cont Then
                If Not PrevRowChecked And
                   DGV_Mig.Rows(I).Cells(1).Value = True Then
                    SelectedBlockCount += 1
                End If
                PrevRowChecked = DGV_Mig.Rows(I).Cells(1).Value
            End If
            If DGV_Mig.Rows(I).Cells(1).Value = True Then TotJobSelected += 1
        Next

        If Cont Then
            If SelectedBlockCount > 1 Then
                MessageBox.Show(STR_JOBS_MUST_BE_SELECTED(MIG_SettingValue.Type_Language),
                                            STR_INFO(MIG_SettingValue.Type_Language),
                                            MessageBoxButtons.OK, MessageBoxIcon.Information)
                TotJobSelected = 0
            ElseIf SelectedBlockCount = 0 Then
                MessageBox.Show(STR_JOB_NOT_SELECTED(MIG_SettingValue.Type_Language),
                                            STR_INFO(MIG_SettingValue.Type_Language),
                                            MessageBoxButtons.OK, MessageBoxIcon.Information)
                TotJobSelected = 0
            ElseIf TotJobSelected > MAX_JOBS_GRAPHIC Then
                MessageBox.Show(STR_JOBS_MAX_SELECTED(MIG_SettingValue.Type_Language),
                                            STR_INFO(MIG_SettingValue.Type_Language),
                                            MessageBoxButtons.OK, MessageBoxIcon.Information)
                TotJobSelected = 0
            End If
        Else
            If TotJobSelected = 0 Then
                MessageBox.Show(STR_JOB_NOT_SELECTED(MIG_SettingValue.Type_Language),
                                           STR_INFO(MIG_SettingValue.Type_Language),
                                           MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

        MIG_ValueDataFilter.nJobSelected = TotJobSelected

        Return TotJobSelected

    End Function

    ''' <summary>
    ''' Writes the alarm cell of one grid row. Code 0 shows the language's NO in the no-alarm
    ''' colours, and any other code shows YES in the alarm colours. The DGV_Alarm settings belong to
    ''' the whole column, so the row handled last decides its link colour and underline.
    ''' </summary>
    Private Sub MigAlarmView(ByRef Alarm As String, ByRef nRowAlarm As Integer)

        If CDbl(Alarm) = 0 Then
            DGV_Mig.Item(17, nRowAlarm).Style.BackColor = Me.DGV_BACKCOLOR_ALARM_NO
            DGV_Mig.Item(17, nRowAlarm).Style.ForeColor = Me.DGV_FORECOLOR_ALARM_NO
            DGV_Mig.Item(17, nRowAlarm).Value = UCase(STR_NO(MIG_SettingValue.Type_Language))
            DGV_Alarm.LinkColor = Me.DGV_FORECOLOR_ALARM_NO
            DGV_Alarm.VisitedLinkColor = Me.DGV_FORECOLOR_ALARM_NO
            DGV_Alarm.LinkBehavior = LinkBehavior.NeverUnderline
        Else
            DGV_Mig.Item(17, nRowAlarm).Style.BackColor = Me.DGV_BACKCOLOR_ALARM_YES
            DGV_Mig.Item(17, nRowAlarm).Style.ForeColor = Me.DGV_FORECOLOR_ALARM_YES
            DGV_Mig.Item(17, nRowAlarm).Value = UCase(STR_YES(MIG_SettingValue.Type_Language))
            DGV_Alarm.LinkColor = Me.DGV_FORECOLOR_ALARM_YES
            DGV_Alarm.VisitedLinkColor = Me.DGV_FORECOLOR_ALARM_YES
            DGV_Alarm.LinkBehavior = LinkBehavior.AlwaysUnderline
        End If

    End Sub

    ''' <summary>
    ''' Exports the ticked jobs to a new .xlsx through Excel automation, so Excel must be installed.
    ''' Any existing file of that name is deleted first. Row 1 holds the grid headers, and each
    ''' ticked job goes to the next sheet row. Coded columns 8-12 and 16 are written as text from
    ''' the StrCode helpers, and the rest as the grid cell text.
    ''' </summary>
    Private Sub MSB_ExportFile_Click(sender As Object, e As EventArgs) Handles MSB_ExportFile.Click
        Dim Cont As Boolean = False
        If MigCheckSelectItem(Cont) > 0 Then
            SFD.Filter = "Excel Files (*.xlsx*)|*.xlsx"
            SFD.Title = STR_TITLE_PROJECT & " -> Export Excel File To"
            If (SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                Me.Cursor = Cursors.WaitCursor
                Dim pathExcel = SFD.FileName()
                Dim m_Excel As Microsoft.Office.Interop.Excel.Application
                Dim m_Book As Microsoft.Office.Interop.Excel.Workbook
                Dim m_Sheet As Microsoft.Office.Interop.Excel.Worksheet
                Dim nRowExcel As Integer = 0
                If System.IO.File.Exists(pathExcel) Then
                    System.IO.File.Delete(pathExcel)
                End If
                Dim oMissing As Object = System.Reflection.Missing.Value
                m_Excel = CreateObject("Excel.Application")
                m_Book = m_Excel.Workbooks.Add(oMissing)
                m_Sheet = CType(m_Book.Worksheets(1), Microsoft.Office.Interop.Excel.Worksheet)
                With m_Sheet
                    .Range("A1").ColumnWidth = 5
                    .Range("B1").ColumnWidth = 10
                    .Range("C1").ColumnWidth = 15
                    .Range("D1").ColumnWidth = 20
                    .Range("E1", "Z1").ColumnWidth = 15
                    .Range("A1").RowHeight = 30

                    With .Rows(1)
                        .Font.Bold = True
                        .Font.Size = 10
                        .HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                        .VerticalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                    End With

                    For MIG_ValueDataDGV.nCol = 0 To 25
                        .Cells(1, MIG_ValueDataDGV.nCol + 1) = DGV_Mig.Columns(MIG_ValueDataDGV.nCol).HeaderText
                    Next

                    nRowExcel = 0

                    ' Grid rows and MIG_StrRowDataDGV rows match one to one, because
                    ' FrmMigMenu_DGV_Create adds them in order, so the same index reads both.
                    For MIG_ValueDataDGV.nRow = 0 To MIG_ValueDataDGV.MaxRows - 1
                        If Me.DGV_Mig.Rows(MIG_ValueDataDGV.nRow).Cells(1).Value = True Then

                            nRowExcel += 1
                            With .Rows(nRowExcel + 1)
                                .HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                                .VerticalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                            End With

                            For MIG_ValueDataDGV.nCol = 0 To 25
                                If MIG_ValueDataDGV.nCol = 8 Then
                                    .Cells(nRowExcel + 1, MIG_ValueDataDGV.nCol + 1) = MModuleMig.StrCodeProcess(MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 8), False)     'PROCESS
                                ElseIf MIG_ValueDataDGV.nCol = 9 Then
                                    .Cells(nRowExcel + 1, MIG_ValueDataDGV.nCol + 1) = StrCodeMaterial(MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 9), False)   'MATERIAL
                                ElseIf MIG_ValueDataDGV.nCol = 10 Then
                                    .Cells(nRowExcel + 1, MIG_ValueDataDGV.nCol + 1) = StrCodeWire(MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 10), False)       'WIRE THICKNESS
                                ElseIf MIG_ValueDataDGV.nCol = 11 Then
                                    .Cells(nRowExcel + 1, MIG_ValueDataDGV.nCol + 1) = StrCodeGas(MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 11), MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 2), False)       'GAS
                                ElseIf MIG_ValueDataDGV.nCol = 12 Then
                                    .Cells(nRowExcel + 1, MIG_ValueDataDGV.nCol + 1) = MModuleMig.StrCodeModality(MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 12), False)       'MODALITY
                                ElseIf MIG_ValueDataDGV.nCol = 16 Then
                                    .Cells(nRowExcel + 1, MIG_ValueDataDGV.nCol + 1) = MModuleMig.StrCodeTorch(MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 16), MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 18), MIG_ValueDataDGV.nRow, False)     'TORCH
                                Else
                                    .Cells(nRowExcel + 1, MIG_ValueDataDGV.nCol + 1) = DGV_Mig.Rows(MIG_ValueDataDGV.nRow).Cells(MIG_ValueDataDGV.nCol).Value.ToString
                                End If
                            Next
                        End If
                    Next
                End With

                ' The workbook is saved under the chosen name, closed, and Excel is told to quit.
                ' The wait cursor is reset only on this path.
                m_Book.SaveAs(pathExcel)
                m_Book.Close()
                m_Book = Nothing
                m_Excel.Quit()
                m_Excel = Nothing
                Me.Cursor = Cursors.Default
                MessageBox.Show("Excel file created", STR_TITLE_PROJECT, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub DGV_Mig_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Mig.CellClick
    End Sub
End Class
