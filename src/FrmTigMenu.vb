' Main form of a welding-log viewer. It reads a ";"-delimited log file, checks its first two lines
' and parses every record into TIG_StrRowData. FrmTigMenu_Update then runs a fixed pipeline over
' shared arrays: per-record gas, energy and labour values, then per-job elapsed time. Next it
' copies jobs longer than the time filter into TIG_StrRowDataFilter, adds break times, folds each
' job into one TIG_StrRowDataDGV row and fills the grid. Each step reads columns that earlier
' steps wrote, and the For loops use the shared TIG_ValueData* counters as loop variables. The
' user ticks jobs in the grid, and the graphic, summary and export actions read those ticks.
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports Microsoft.VisualBasic.FileIO
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Globalization

Partial Public Class FrmTigMenu

    ''' <summary>
    ''' Colour scheme for the grid, used by DGV_Tig_Init, the selection toggling and TigAlarmView.
    ''' Cell styles only take a changed value the next time those routines run.
    ''' </summary>
    Public DGV_BACKCOLOR As Color = Color.White
    Public DGV_BACKCOLOR_HEADERS As Color = Color.Gray
    Public DGV_BACKCOLOR_CHECKBOX_SELECTION_UP As Color = Color.Green
    Public DGV_BACKCOLOR_CHECKBOX_SELECTION As Color = Color.Green
    Public DGV_BACKCOLOR_SELECTION_LINE As Color = SystemColors.Highlight
    Public DGV_FORECOLOR_SELECTION_LINE As Color = SystemColors.HighlightText
    ''' <summary>
    ''' Field initialisers run in declaration order, so this gets DGV_BACKCOLOR's value (white) when
    ''' the form is built. A later change to DGV_BACKCOLOR does not reach it.
    ''' </summary>
    Public DGV_BACKCOLOR_ALARM_NO As Color = DGV_BACKCOLOR
    Public DGV_FORECOLOR_ALARM_NO As Color = Color.Black
    Public DGV_FORECOLOR_ALARM_YES As Color = Color.Violet
    Public DGV_BACKCOLOR_ALARM_YES As Color = Color.Red
    ''' <summary>
    ''' Checkbox laid over the selection column's header by DGV_Tig_InitSelect.
    ''' HeaderCheckBox_Clicked reads its Checked state to tick or untick every job.
    ''' </summary>
    Private headerCheckBox As New CheckBox()

    ''' <summary>
    ''' Opening a file reparses it and rebuilds every table and the grid, with all job selections
    ''' reset.
    ''' </summary>
    Private Sub MSB_OpenTig_Click(sender As Object, e As EventArgs) Handles MSB_OpenTig.Click
        FrmTigMenu_StrRowData()
    End Sub
    Private Sub MSB_SettingTig_Click(sender As Object, e As EventArgs) Handles MSB_SettingTig.Click
        FrmTigSetting.ShowDialog()
    End Sub

    ''' <summary>
    ''' Cont = True makes TigCheckSelectItem demand one unbroken block of ticked rows, within
    ''' MAX_JOBS_GRAPHIC, before the graphic opens.
    ''' </summary>
    Private Sub MSB_GraphicTig_Click(sender As Object, e As EventArgs) Handles MSB_GraphicTig.Click
        Dim Cont As Boolean = True
        If (TigCheckSelectItem(Cont) > 0) Then
            FrmTigGraphic.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Cont = False only needs at least one ticked job, in any rows.
    ''' </summary>
    Private Sub MSB_SummaryDataTig_Click(sender As Object, e As EventArgs) Handles MSB_SummaryDataTig.Click
        Dim Cont As Boolean = False
        If (TigCheckSelectItem(Cont) > 0) Then
            FrmTigSummaryData.ShowDialog()
        End If
    End Sub

    Private Sub MSB_InfoTig_Click(sender As Object, e As EventArgs) Handles MSB_InfoTig.Click
        FrmInfo.ShowDialog()
    End Sub

    ''' <summary>
    ''' These three views open with Show rather than ShowDialog, so the menu stays usable while they
    ''' are open.
    ''' </summary>
    Private Sub MSB_StrRowDataDGVTig_Click(sender As Object, e As EventArgs) Handles MSB_StrRowDataDGVTig.Click
        FrmTigViewValueDataDGV.Show()
    End Sub

    Private Sub MSB_StrRowDataFilterTig_Click(sender As Object, e As EventArgs) Handles MSB_StrRowDataFilterTig.Click
        FrmTigViewValueDataFilter.Show()
    End Sub

    Private Sub MSB_StrRowDataTig_Click(sender As Object, e As EventArgs) Handles MSB_StrRowDataTig.Click
        FrmTigViewValueData.Show()
    End Sub

    ''' <summary>
    ''' Environment.Exit ends the whole process with code 0, closing any other open forms with it.
    ''' </summary>
    Private Sub MSB_CloseTig_Click(sender As Object, e As EventArgs) Handles MSB_CloseTig.Click
        Environment.Exit(0)
    End Sub

    ''' <summary>
    ''' Order matters here: the culture is changed before the settings are read and the first table
    ''' is built. The grid is laid out before the header checkbox is placed, and the column headers
    ''' get their texts last.
    ''' </summary>
    Private Sub FrmTigMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = STR_TITLE_PROJECT
        ' Get the name of the current culture
        Dim name As String = Threading.Thread.CurrentThread.CurrentCulture.Name

        ' A CultureInfo built from a name can be changed. Swapping "." for "," on this thread's
        ' culture lets CDbl parse the "25,3" voltage strings. It also makes the "{0:f6}" values in
        ' the tables use the same separator they are summed back with. Cultures that already use
        ' "," are left as they are. The settings are read after it, with the separator that their
        ' prices saved as text were written with.
        Dim c As New CultureInfo(name)
        If c.NumberFormat.NumberDecimalSeparator = "." Then
            ' Change the decimal characters to commas
            c.NumberFormat.NumberDecimalSeparator = ","

            ' Set the current culture to use the updated CultureInfo object
            Threading.Thread.CurrentThread.CurrentCulture = c
        End If
        ' When the settings file cannot be opened, the defaults are saved and the file is read
        ' once more. The result of that second read is not checked.
        If (FrmTigSetting.FrmSetting_OpenConfig() = False) Then
            FrmTigSetting.FrmSetting_SaveRestore()
            FrmTigSetting.FrmSetting_OpenConfig()
        End If
        ' DGV_Tig_Init must run before DGV_Tig_InitSelect, because the header checkbox is
        ' positioned from column 0's header rectangle, and that depends on the widths and header
        ' height set there.
        DGV_Tig_Init()
        DGV_Tig_InitSelect()
        SS_Tig_Init()

        FrmTigMenu_InitVariables()
        FrmTigMenu_InitObject()
        FrmTigMenu_CheckLanguage()
    End Sub

    ''' <summary>
    ''' Closing the menu form ends the whole process.
    ''' </summary>
    Private Sub FrmTigMenu_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Environment.Exit(0)
    End Sub

    ''' <summary>
    ''' Clears the selection count and the date anchor that TigNumberSelectItem compares against, so
    ''' a freshly loaded file starts with no ticked jobs.
    ''' </summary>
    Private Sub FrmTigMenu_InitVariables()
        TIG_ValueDataDGV.JobsNumberSelected = 0
        TIG_ValueDataDGV.DataWeldingTmp = String.Empty
    End Sub
    ''' <summary>
    ''' DGV_Tig_Init leaves the grid disabled, so this call has to come after it to make the grid
    ''' and the graphic and summary entries usable.
    ''' </summary>
    Private Sub FrmTigMenu_InitObject()
        MSB_SummaryDataTig.Enabled = True
        MSB_GraphicTig.Enabled = True
        DGV_Tig.Enabled = True
    End Sub

    ''' <summary>
    ''' The status strip, docked at the bottom, holds the file name, serial number and machine name
    ''' labels that the open routine fills.
    ''' </summary>
    Private Sub SS_Tig_Init()
        With SS
            .AutoSize = False
            .Dock = DockStyle.Bottom
        End With
    End Sub

    ''' <summary>
    ''' Sets the grid's look and behaviour. Users cannot add, delete, reorder or resize anything,
    ''' and one full row is selected at a time. The grid as a whole stays editable so the selection
    ''' checkbox column can be clicked.
    ''' </summary>
    Private Sub DGV_Tig_Init()
        With DGV_Tig
            .Enabled = False
            .Dock = DockStyle.Fill
            .BackgroundColor = DGV_BACKCOLOR
            .BorderStyle = BorderStyle.Fixed3D
            .ScrollBars = ScrollBars.Both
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

            ' AutoSizeRowsMode is set to None a few lines above, so this branch runs every time.
            ' The widths are in pixels.
            If DGV_Tig.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None Then
                ' AutoResizeColumns dai valori sono troppo lenti ..... Uso larghezza fissa :-)
                DGV_Tig.RowTemplate.Height = 40

                ' Column 0 is 70 pixels wide, and DGV_Tig_InitSelect uses this width when it
                ' places the header checkbox over column 1.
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
                DGV_WeldingType.Width = 80
                DGV_WaveformPolarity.Width = 100
                DGV_Modality.Width = 80
                DGV_TorchCode.Width = 80
                DGV_RemoteCode.Width = 80
                DGV_Alarm.Width = 80

                DGV_GasLiter.Width = 100
                DGV_GasPrice.Width = 100
                DGV_GasLiter.Width = 100
                DGV_EnergyConsumer.Width = 100
                DGV_EnergyPrice.Width = 100
                DGV_Tig_JobPrice.Width = 100
                DGV_Tig_BreakTimePrice.Width = 100
            End If
        End With
    End Sub
    ''' <summary>
    ''' GetCellDisplayRectangle(0, -1) is the header cell of column 0. Adding 80 pixels to its X
    ''' puts the 15-pixel box between 80 and 95, inside column 1, which spans 70 to 105 with row
    ''' headers hidden. The Y offset of 15 puts it inside the header, which is at least 34 pixels
    ''' tall.
    ''' </summary>
    Private Sub DGV_Tig_InitSelect()
        Dim Pt As Point = DGV_Tig.GetCellDisplayRectangle(0, -1, True).Location
        headerCheckBox.Location = New Point(Pt.X + 80, Pt.Y + 15)
        headerCheckBox.BackColor = Color.White
        headerCheckBox.Size = New Size(15, 15)
        ' A second CellContentClick handler is attached here. Its body is empty, so the clicks are
        ' acted on by DGV_Tig_CellContentClick.
        AddHandler headerCheckBox.Click, New EventHandler(AddressOf HeaderCheckBox_Clicked)
        DGV_Tig.Controls.Add(headerCheckBox)
        AddHandler Me.DGV_Tig.CellContentClick, AddressOf DGV_Tig_CellClick
    End Sub

    Private Sub HeaderCheckBox_Clicked(sender As Object, e As EventArgs)
        ' EndEdit commits any pending edit of a checkbox cell, so each row's Value matches what is
        ' on screen before it is compared with the header box.
        DGV_Tig.EndEdit()
        Dim i As Integer = 0
        For Each ROW_DGV As DataGridViewRow In DGV_Tig.Rows
            ' Only a row whose box differs from the header box is toggled, and its box shows what
            ' TigNumberSelectItem decided, refusing a job as a click would.
            If CBool(ROW_DGV.Cells("DGV_JobSelection").Value) <> headerCheckBox.Checked Then TigNumberSelectItem(sender, i)
            i = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Lets the user pick a log file and checks it. On success, the file's records are copied into
    ''' TIG_StrRowData and the whole pipeline is rebuilt through FrmTigMenu_Update.
    ''' </summary>
    Private Sub FrmTigMenu_StrRowData()
        With OFD
            .FileName = String.Empty
            .Title = STR_PLEASE_SELECT_FILE(TIG_SettingValue.Type_Language)
            .Filter = STR_OPEN_TYPE_FILE
        End With

        If (OFD.ShowDialog() = DialogResult.OK) Then
            ' Two parsers open the same file. The first checks the layout and counts lines, and
            ' the second reads the file again from the start to copy the data.
            Dim MyReader As TextFieldParser = New TextFieldParser(OFD.FileName)
            Dim MyReader2 As TextFieldParser = New TextFieldParser(OFD.FileName)
            MyReader.Delimiters = New String() {";"}
            MyReader2.Delimiters = New String() {";"}
            TIG_ValueData.nRow = 0
            TIG_ValueData.MachineName = String.Empty
            Dim FileError As Boolean = False
            Dim currentRow() As String
            TIG_ValueData.MachineName = ""
            TIG_ValueData.SerialNumber = ""
            Do While Not MyReader.EndOfData
                currentRow = MyReader.ReadFields()
                If TIG_ValueData.nRow = 0 Then
                    ' Length - 1 = 3 means the first line splits into exactly four fields. Fields
                    ' 1 and 2 become the serial number and the machine name.
                    If (currentRow.Length - 1) = 3 Then
                        TIG_ValueData.SerialNumber = currentRow(1)
                        TIG_ValueData.MachineName = currentRow(2)
                    Else
                        FileError = True
                        Exit Do
                    End If
                ElseIf TIG_ValueData.nRow = 1 Then
                    ' The second line must split into seventeen fields, and MAX_COLS_FILE becomes
                    ' 16, which is how many fields of each record are copied later.
                    If (currentRow.Length - 1) = 16 Then
                        TIG_ValueData.MAX_COLS_FILE = currentRow.Length - 1
                    Else
                        FileError = True
                        Exit Do
                    End If
                End If
                TIG_ValueData.nRow += 1
            Loop

            If FileError Then
                MessageBox.Show(STR_FILEERROR(TIG_SettingValue.Type_Language), STR_INVALID_FILE(TIG_SettingValue.Type_Language), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' The old table is cleared before reloading, so no record from a previously opened
                ' file stays behind the new rows.
                Array.Clear(TIG_StrRowData, 0, TIG_StrRowData.Length)
                TSSL_FileName.Text = OFD.FileName
                If (TIG_ValueData.SerialNumber <> "") Then
                    TSSL_SN.Text = "S/N=" + TIG_ValueData.SerialNumber
                Else
                    TSSL_SN.Text = ""
                End If
                If (TIG_ValueData.MachineName <> "") Then
                    TSSL_Name.Text = TIG_ValueData.MachineName
                Else
                    TSSL_Name.Text = ""
                End If
                ' PrevTimeField holds the last time of day seen, and SameSecondCount counts how
                ' many later records repeated it. Both drive the half-second suffix below.
                Dim PrevTimeField As String = String.Empty
                Dim SameSecondCount As Byte = 0
                TIG_ValueData.nRow = 0
                If (TIG_ValueData.MachineName <> String.Empty) Then
                    Me.Text = STR_TITLE_PROJECT + " - " + TIG_ValueData.MachineName
                Else
                    Me.Text = STR_TITLE_PROJECT
                End If

                ' Skips the serial-number line, so copying starts at the line that was checked for
                ' seventeen fields.
                MyReader2.ReadLine()
                Do While Not MyReader2.EndOfData
                    Dim currentRow2() As String = MyReader2.ReadFields()
                    TIG_ValueData.nCol = 0
                    ' Fields 0 to 15 are copied into array columns of the same number. Field 16 of
                    ' the record is not stored.
                    For i As Integer = 0 To TIG_ValueData.MAX_COLS_FILE - 1
                        Select Case i
                            Case 0
                                ' Field 0 is converted with CLng, so a non-numeric value here
                                ' stops parsing with a conversion exception.
                                TIG_StrRowData(TIG_ValueData.nRow, 0) = CLng(currentRow2(i))
                            Case 1
                                TIG_StrRowData(TIG_ValueData.nRow, 1) = currentRow2(i)
                            Case 2
                                TIG_StrRowData(TIG_ValueData.nRow, 2) = currentRow2(i)
                            Case 3
                                ' The log gives times in whole seconds and writes two records per
                                ' second. The first record of a second gets ".0" after "hh:mm:ss"
                                ' and the second gets ".5", so "10:15:03" becomes "10:15:03.0" and
                                ' then "10:15:03.5". A third record with the same time sets
                                ' SameSecondCount to 2, and the next record overwrites it.
                                If currentRow2(i) = PrevTimeField Then
                                    If SameSecondCount < 1 Then
                                        TIG_StrRowData(TIG_ValueData.nRow, 3) = currentRow2(i).Insert(8, ".5")
                                        SameSecondCount = SameSecondCount + 1
                                    Else
                                        SameSecondCount = 2
                                    End If
                                Else
                                    ' nCol starts at 0 and goes up once per field, so at this
                                    ' point it equals i and the value lands in column 3.
                                    TIG_StrRowData(TIG_ValueData.nRow, TIG_ValueData.nCol) = currentRow2(i).Insert(8, ".0")
                                    PrevTimeField = currentRow2(i)
                                    SameSecondCount = 0
                                End If
                            Case 4
                                TIG_StrRowData(TIG_ValueData.nRow, 4) = currentRow2(i)
                            Case 5
                                TIG_StrRowData(TIG_ValueData.nRow, 5) = currentRow2(i)
                            Case 6
                                TIG_StrRowData(TIG_ValueData.nRow, 6) = currentRow2(i)
                            Case 7
                                TIG_StrRowData(TIG_ValueData.nRow, 7) = currentRow2(i)
                            Case 8
                                TIG_StrRowData(TIG_ValueData.nRow, 8) = currentRow2(i)
                            Case 9
                                ' A comma goes in after the second character, so "253" becomes
                                ' "25,3". AddValues parses that as 25.3 under the comma culture
                                ' set at load.
                                TIG_StrRowData(TIG_ValueData.nRow, 9) = currentRow2(i).Insert(2, ",")
                            Case 10
                                TIG_StrRowData(TIG_ValueData.nRow, 10) = currentRow2(i)
                            Case 11
                                TIG_StrRowData(TIG_ValueData.nRow, 11) = currentRow2(i)
                            Case 12
                                TIG_StrRowData(TIG_ValueData.nRow, 12) = currentRow2(i)
                            Case 13
                                TIG_StrRowData(TIG_ValueData.nRow, 13) = currentRow2(i)
                            Case 14
                                TIG_StrRowData(TIG_ValueData.nRow, 14) = currentRow2(i)
                            Case 15
                                TIG_StrRowData(TIG_ValueData.nRow, 15) = currentRow2(i)
                        End Select
                        TIG_ValueData.nCol += 1
                    Next
                    ' Only rows with SameSecondCount 0 or 1 advance the counter, so at most two records
                    ' per second are kept.
                    If (SameSecondCount <= 1) Then TIG_ValueData.nRow += 1
                Loop
                ' nCol ends at MAX_COLS_FILE (16) after any record, and nRow counts the rows kept
                ' after the same-second trimming.
                TIG_ValueData.MaxCols = TIG_ValueData.nCol
                TIG_ValueData.MaxRows = TIG_ValueData.nRow
                FrmTigMenu_InitVariables()
                ' Resets the selection state and rebuilds everything with ResetJobSelection =
                ' True, so the filter table is refilled from the new data.
                FrmTigMenu_Update(True, False)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the derived columns 16 to 24 of every parsed row. Columns 16 and 17 hold the job start
    ''' and the row time, 18 the seconds since the job began, 20 and 21 gas amount and price, 22 and
    ''' 23 energy and its price, and 24 the labour cost of one sample step.
    ''' </summary>
    Private Sub FrmTigMenu_StrRowData_AddValues()
        Dim DataTigTMP As String
        DataTigTMP = ""
        TIG_ValueData.nJob = 0

        For TIG_ValueData.nRow = 0 To TIG_ValueData.MaxRows - 1
            ' A zero in column 0 marks the first record of a job, so TimeStart holds that record's
            ' time (with its ".0" or ".5" suffix) for every following row of the job.
            If (CInt(TIG_StrRowData(TIG_ValueData.nRow, 0)) = 0) Then
                TIG_ValueData.nJob += 1
                TIG_ValueData.TimeStart = TIG_StrRowData(TIG_ValueData.nRow, 3)
            End If

            If (TIG_StrRowData(TIG_ValueData.nRow, 0) <> DataTigTMP) Then
                DataTigTMP = String.Copy(TIG_StrRowData(TIG_ValueData.nRow, 0))
            End If

            TIG_StrRowData(TIG_ValueData.nRow, 16) = TIG_ValueData.TimeStart
            TIG_StrRowData(TIG_ValueData.nRow, 17) = TIG_StrRowData(TIG_ValueData.nRow, 3)
            TIG_ValueData.TimeEnd = TIG_StrRowData(TIG_ValueData.nRow, 3).Substring(0, 8)
            ' TimeEnd drops the half-second suffix before parsing. For a start "10:15:03.0" (36903
            ' s) and a row at "10:15:10.5" cut to "10:15:10" (36910 s), column 18 gets 7.
            TIG_ValueData.TimeJobSec = TimeSpan.Parse(TIG_ValueData.TimeEnd).TotalSeconds - TimeSpan.Parse(TIG_ValueData.TimeStart).TotalSeconds
            TIG_StrRowData(TIG_ValueData.nRow, 18) = CStr(TIG_ValueData.TimeJobSec)
            TIG_ValueData.GasLiter = MModuleTig.CodeGasFlow()
            ' The setting from CodeGasFlow is divided by 60 and multiplied by the sample step. For
            ' example, 12 with a step of 0.5 gives 12 / 60 × 0.5 = 0.1 for this row.
            TIG_ValueData.GasLiter = (TIG_ValueData.GasLiter / 60) * TIME_STEP_WELDING  '2 sample per sec sample
            TIG_StrRowData(TIG_ValueData.nRow, 20) = String.Format("{0:f6}", TIG_ValueData.GasLiter)
            TIG_ValueData.GasPrice = MModuleTig.CodeGasPrice()
            TIG_ValueData.GasPrice = TIG_ValueData.GasLiter * TIG_ValueData.GasPrice
            TIG_StrRowData(TIG_ValueData.nRow, 21) = String.Format("{0:f6}", TIG_ValueData.GasPrice)
            TIG_ValueData.Vout = CDbl(TIG_StrRowData(TIG_ValueData.nRow, 9))
            TIG_ValueData.Iout = CDbl(TIG_StrRowData(TIG_ValueData.nRow, 8))
            ' Voltage comes from column 9 and current from column 8. For example, 25.3 V × 120 A ×
            ' 0.5 s gives 1518 watt-seconds.
            TIG_ValueData.EnergyWattSec = (TIG_ValueData.Vout * TIG_ValueData.Iout) * TIME_STEP_WELDING
            TIG_StrRowData(TIG_ValueData.nRow, 22) = String.Format("{0:f6}", TIG_ValueData.EnergyWattSec)
            ' The price per kWh is divided by 3600 and by 1000 to give a price per watt-second.
            ' With a price of 0.2, 1518 Ws costs 0.2 / 3600 / 1000 × 1518 ≈ 0.0000843.
            TIG_ValueData.EnergyPriceWatt = (TIG_SettingValue.Price_Energy / 3600) / 1000 * TIG_ValueData.EnergyWattSec
            TIG_StrRowData(TIG_ValueData.nRow, 23) = String.Format("{0:f6}", TIG_ValueData.EnergyPriceWatt)
            ' The hourly labour rate is turned into a per-second rate and multiplied by one sample
            ' step, so summing a job's rows gives its labour cost.
            TIG_ValueData.WorkPrice = (TIG_SettingValue.Price_Work / 3600) * TIME_STEP_WELDING
            TIG_StrRowData(TIG_ValueData.nRow, 24) = String.Format("{0:f6}", TIG_ValueData.WorkPrice)
        Next
    End Sub

    ''' <summary>
    ''' Writes each job's total elapsed time into column 19 of all its rows. A job's total is the
    ''' column 18 value of its last row, so a job sampled at "10:00:00.0" to "10:00:02.0" gets 2 on
    ''' every row.
    ''' </summary>
    Private Sub FrmTigMenu_StrRowData_AddJobTime()
        Dim flgnJob As Boolean = False
        Dim i As Integer = 0
        Dim nRows As Integer = 0
        Dim JobTimeTMP = 0.0
        For TIG_ValueData.nRow = 0 To TIG_ValueData.MaxRows - 1
            ' flgnJob is False only on the first row, so that row's zero starts the first job
            ' instead of closing an empty one. nRows counts the rows since the current job began.
            If (TIG_StrRowData(TIG_ValueData.nRow, 0) = 0 And flgnJob) Then
                ' The row before a job start is the last row of the previous job. The range from
                ' nRow - nRows to nRow - 1 covers exactly that job's rows.
                JobTimeTMP = TIG_StrRowData(TIG_ValueData.nRow - 1, 18)
                For i = TIG_ValueData.nRow - nRows To TIG_ValueData.nRow - 1
                    TIG_StrRowData(i, 19) = JobTimeTMP
                Next
                nRows = 0
                JobTimeTMP = 0.0
            Else
                flgnJob = True
            End If
            nRows += 1
        Next
        ' After the For loop, nRow equals MaxRows, so this closes the last job, which has no
        ' following start row to trigger it. The guard skips an empty file.
        If (TIG_ValueData.MaxRows <> 0) Then
            JobTimeTMP = TIG_StrRowData(TIG_ValueData.nRow - 1, 18)
            For i = TIG_ValueData.nRow - nRows To TIG_ValueData.nRow - 1
                TIG_StrRowData(i, 19) = JobTimeTMP
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies every row whose job lasted longer than JobTimeFilter into the filter table. Column 19
    ''' is the same for all rows of a job, so each job is kept or dropped as a whole.
    ''' </summary>
    Private Sub FrmTigMenu_StrRowDataFilter()
        TIG_ValueDataFilter.nRow = 0
        For TIG_ValueData.nRow = 0 To TIG_ValueData.MaxRows - 1
            If (TIG_StrRowData(TIG_ValueData.nRow, 19) > TIG_SettingValue.JobTimeFilter) Then
                TIG_ValueData.nCol = 0
                Do
                    TIG_ValueDataFilter.nCol = TIG_ValueData.nCol
                    ' With UpdateProcessJob set, no values are copied, but rows are still counted,
                    ' so MaxRows follows the filter while the old contents stay in place.
                    If TIG_UpdateStrRowData.UpdateProcessJob = False Then
                        If (TIG_ValueDataFilter.nCol = 25) Then
                            ' Column 25 holds the selection flag. It is left as it was, so a
                            ' selection survives this copy unless AddBreakTime resets it.
                            TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, TIG_ValueDataFilter.nCol) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, TIG_ValueDataFilter.nCol)
                        Else
                            TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, TIG_ValueDataFilter.nCol) = TIG_StrRowData(TIG_ValueData.nRow, TIG_ValueData.nCol)
                        End If
                    End If
                    TIG_ValueData.nCol += 1
                Loop While (TIG_ValueData.nCol <= 28)
                TIG_ValueDataFilter.nRow += 1
            End If
        Next
        TIG_ValueDataFilter.MaxRows = TIG_ValueDataFilter.nRow
    End Sub

    ''' <summary>
    ''' Numbers the filtered jobs in column 26 and writes each job's idle time before it in column
    ''' 27, with its labour cost in column 28. Every row of a job carries the same break values.
    ''' </summary>
    Private Sub FrmTigMenu_StrRowDataFilter_AddBreakTime()
        Dim JobStartText As String
        Dim JobStartSec As Double = 0
        Dim PrevRowSec As Double = 0
        Dim BreakTimeTMP As Double = 0
        Dim BreakTimePriceTMP As Double = 0
        JobStartText = ""
        TIG_ValueDataFilter.nJob = 0
        For TIG_ValueDataFilter.nRow = 0 To TIG_ValueDataFilter.MaxRows - 1
            If CInt(TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 0)) = 0 Then
                TIG_ValueDataFilter.nJob += 1
                JobStartText = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 3)
                ' The first job has no earlier job, so its break comes out as 0.
                If TIG_ValueDataFilter.nJob > 1 Then
                    JobStartSec = TimeSpan.Parse(JobStartText).TotalSeconds
                Else
                    JobStartSec = 0.0
                    PrevRowSec = 0.0
                End If
                ' PrevRowSec still holds the time of the previous job's last record, so the break
                ' is this start minus the previous end. For example, "10:17:20.5" is cut to 37040
                ' s and a start of "10:20:00.0" is 37200 s, giving a break of 160 s. A break
                ' across midnight has one day added.
                BreakTimeTMP = JobStartSec - PrevRowSec
                If BreakTimeTMP < 0 Then BreakTimeTMP += 86400
            End If
            ' On a full rebuild, every selection flag is cleared.
            If TIG_UpdateStrRowData.ResetJobSelection Then TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 25) = CStr(False)
            TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 26) = TIG_ValueDataFilter.nJob
            ' Updated on every row, so when the next job starts it holds the end of the last kept
            ' row. Time taken by jobs the filter dropped therefore counts as break time.
            PrevRowSec = TimeSpan.Parse(TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 3).Substring(0, 8)).TotalSeconds
            TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 27) = CStr(BreakTimeTMP)
            ' The break cost uses the hourly labour rate. With a rate of 30 and a 160-second
            ' break, it is 30 / 3600 × 160 ≈ 1.333333.
            BreakTimePriceTMP = (TIG_SettingValue.Price_Work / 3600) * CDbl(TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 27))
            TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 28) = CStr(BreakTimePriceTMP)
        Next
    End Sub
    ''' <summary>
    ''' Folds the filtered rows into one TIG_StrRowDataDGV row per job. A job's row is completed
    ''' only when the next job starts, or by the final call after the loop.
    ''' </summary>
    Private Sub FrmTigMenu_StrRowDataDGV()
        TIG_ValueDataDGV.nRow = 0
        TIG_ValueDataDGV.nJob = 0
        For TIG_ValueDataFilter.nRow = 0 To TIG_ValueDataFilter.MaxRows - 1
            If CInt(TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 0)) = 0 Then
                TIG_ValueDataDGV.nJob += 1
                ' Jobs are counted again over the filtered rows, in the same order as
                ' AddBreakTime, so this number matches column 26. TigNumberSelectItem uses that
                ' match to find a job's rows.
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 0) = CStr(TIG_ValueDataDGV.nJob)
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 1) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 25)
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 2) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 1)
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 3) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 2)
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 4) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 16)
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 5) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 17)
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 8) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 4)
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 9) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 5)
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 10) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 6)
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 11) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 7)
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 12) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 12)
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 13) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 13)
                ' This finishes the previous job's row at index nRow - 1 before the new row is
                ' counted. For the first job nRow is 0 and nothing is written.
                FrmTigMenu_StrRowDataDGV_AddValues(TIG_ValueDataDGV.nRow, 0, False)
                TIG_ValueDataDGV.nRow += 1
            Else
                ' Each later record of the job moves the job's end time forward, so it ends at the
                ' time of the last record.
                TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow - 1, 5) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 17)
            End If
            ' The alarm code is overwritten by each record, so the job row ends with the code of
            ' its last record.
            TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow - 1, 14) = TIG_StrRowDataFilter(TIG_ValueDataFilter.nRow, 14)
            ' Adds this record's values into the running job totals held in TIG_ValueDataDGV.
            FrmTigMenu_StrRowDataDGV_AddValues(0, TIG_ValueDataFilter.nRow, True)
        Next

        ' Finishes the last job, which has no following start to trigger it.
        If (TIG_ValueDataFilter.MaxRows <> 0) Then
            FrmTigMenu_StrRowDataDGV_AddValues(TIG_ValueDataDGV.nRow, 0, False)
        End If
        TIG_ValueDataDGV.MaxRows = TIG_ValueDataDGV.nRow
    End Sub

    ''' <summary>
    ''' Works in two modes. With calcoli True, it adds one filter row into the running totals. With
    ''' calcoli False, it writes the totals into the job row just before nRowPlusDGV and sets them
    ''' back to zero, ready for the next job.
    ''' </summary>
    Private Sub FrmTigMenu_StrRowDataDGV_AddValues(nRowPlusDGV As Integer, nRowPlus As Integer, calcoli As Boolean)
        If calcoli Then
            ' The job time and break values are overwritten, not summed. The job time ends as the
            ' last record's elapsed seconds, and the break values are the same on every row of a
            ' job.
            TIG_ValueDataDGV.JobTime = TIG_StrRowDataFilter(nRowPlus, 18)
            TIG_ValueDataDGV.BreakTime = TIG_StrRowDataFilter(nRowPlus, 27)
            TIG_ValueDataDGV.GasFlow = TIG_ValueDataDGV.GasFlow + TIG_StrRowDataFilter(nRowPlus, 20)
            TIG_ValueDataDGV.GasPrice = TIG_ValueDataDGV.GasPrice + TIG_StrRowDataFilter(nRowPlus, 21)
            TIG_ValueDataDGV.EnergyConsumer = TIG_ValueDataDGV.EnergyConsumer + TIG_StrRowDataFilter(nRowPlus, 22)
            TIG_ValueDataDGV.EnergyPrice = TIG_ValueDataDGV.EnergyPrice + TIG_StrRowDataFilter(nRowPlus, 23)
            TIG_ValueDataDGV.WorkPrice = TIG_ValueDataDGV.WorkPrice + TIG_StrRowDataFilter(nRowPlus, 24)
            TIG_ValueDataDGV.BreakTimePrice = TIG_StrRowDataFilter(nRowPlus, 28)
        Else
            ' A nonzero row number converts to True, so an index of 0, with no finished job yet,
            ' writes nothing.
            If nRowPlusDGV Then
                TIG_ValueDataDGV.StrValue = FormatNumDecimal(TIG_ValueDataDGV.JobTime, 6)
                TIG_StrRowDataDGV(nRowPlusDGV - 1, 6) = TIG_ValueDataDGV.StrValue
                TIG_ValueDataDGV.JobTime = 0
                TIG_ValueDataDGV.StrValue = FormatNumDecimal(TIG_ValueDataDGV.BreakTime, 6)
                TIG_StrRowDataDGV(nRowPlusDGV - 1, 7) = TIG_ValueDataDGV.StrValue
                TIG_ValueDataDGV.BreakTime = 0

                ' The summed gas amount goes through FixDecimal with 1 before it is stored as
                ' text.
                Dim GasLiters As Decimal = FixDecimal(CDec(TIG_ValueDataDGV.GasFlow), 1)  'To Liter
                TIG_ValueDataDGV.StrValue = CStr(GasLiters)
                TIG_StrRowDataDGV(nRowPlusDGV - 1, 16) = TIG_ValueDataDGV.StrValue
                TIG_ValueDataDGV.GasFlow = 0

                TIG_ValueDataDGV.StrValue = FormatNumDecimal(TIG_ValueDataDGV.GasPrice, 6)
                TIG_StrRowDataDGV(nRowPlusDGV - 1, 17) = TIG_ValueDataDGV.StrValue
                TIG_ValueDataDGV.GasPrice = 0
                ' Watt-seconds become kWh: 1,800,000 Ws / 3600 × 0.001 = 0.5.
                TIG_ValueDataDGV.StrValue = FormatNumDecimal((TIG_ValueDataDGV.EnergyConsumer / 3600) * 0.001, 6)
                TIG_StrRowDataDGV(nRowPlusDGV - 1, 18) = TIG_ValueDataDGV.StrValue
                TIG_ValueDataDGV.EnergyConsumer = 0
                TIG_ValueDataDGV.StrValue = FormatNumDecimal(TIG_ValueDataDGV.EnergyPrice, 6)
                TIG_StrRowDataDGV(nRowPlusDGV - 1, 19) = TIG_ValueDataDGV.StrValue
                TIG_ValueDataDGV.EnergyPrice = 0
                TIG_ValueDataDGV.StrValue = FormatNumDecimal(TIG_ValueDataDGV.WorkPrice, 6)
                TIG_StrRowDataDGV(nRowPlusDGV - 1, 20) = TIG_ValueDataDGV.StrValue
                TIG_ValueDataDGV.WorkPrice = 0
                TIG_ValueDataDGV.StrValue = FormatNumDecimal(TIG_ValueDataDGV.BreakTimePrice, 6)
                TIG_StrRowDataDGV(nRowPlusDGV - 1, 21) = TIG_ValueDataDGV.StrValue
                TIG_ValueDataDGV.BreakTimePrice = 0
            End If
        End If
    End Sub

    Private Sub FrmTigMenu_DGV_SearchSelectRow()

    End Sub

    ''' <summary>
    ''' One grid row per TIG_StrRowDataDGV row, in order; grid columns 15-20 show array columns
    ''' 16-21.
    ''' </summary>
    Private Sub FrmTigMenu_DGV_Create()
        ' Rebuilds the grid from scratch. The ticks and colours come from column 1 of the job
        ' table, not from the grid's earlier state.
        DGV_Tig.Rows.Clear()
        For TIG_ValueDataDGV.nRow = 0 To TIG_ValueDataDGV.MaxRows - 1
            Dim R As Integer = TIG_ValueDataDGV.nRow
            ' Column 1 becomes a Boolean for the checkbox. The job and break seconds are rounded
            ' by CInt and shown as a TimeSpan, so 125 becomes "00:02:05". Columns 8 to 13 show
            ' images picked from the stored codes.
            DGV_Tig.Rows.Add(TIG_StrRowDataDGV(R, 0), TIG_StrRowDataDGV(R, 1) = CStr(True), TIG_StrRowDataDGV(R, 2), TIG_StrRowDataDGV(R, 3),
                             TIG_StrRowDataDGV(R, 4), TIG_StrRowDataDGV(R, 5), New TimeSpan(0, 0, CInt(TIG_StrRowDataDGV(R, 6))).ToString, New TimeSpan(0, 0, CInt(TIG_StrRowDataDGV(R, 7))).ToString,
                             MModuleTig.ImgCodeProcess(TIG_StrRowDataDGV(R, 8), False), ImgCodeWeldingType(TIG_StrRowDataDGV(R, 9), False),
                             ImgCodeWaveformPolarity(TIG_StrRowDataDGV(R, 10), TIG_StrRowDataDGV(R, 9), False),
                             MModuleTig.ImgCodeModality(TIG_StrRowDataDGV(R, 11), TIG_StrRowDataDGV(R, 8), False),
                             MModuleTig.ImgCodeTorch(TIG_StrRowDataDGV(R, 12), False), ImgCodeRemote(TIG_StrRowDataDGV(R, 13), False), "",
                             TIG_StrRowDataDGV(R, 16), TIG_StrRowDataDGV(R, 17), TIG_StrRowDataDGV(R, 18), TIG_StrRowDataDGV(R, 19),
                             TIG_StrRowDataDGV(R, 20), TIG_StrRowDataDGV(R, 21))
            ' Fills the alarm cell, which is added empty, with the localized YES or NO and its
            ' colours.
            TigAlarmView(TIG_StrRowDataDGV(R, 14), R)
            ' A ticked job keeps the colours TigNumberSelectItem gives it.
            If TIG_StrRowDataDGV(R, 1) = CStr(True) Then
                DGV_Tig.Rows(R).DefaultCellStyle.BackColor = DGV_BACKCOLOR_CHECKBOX_SELECTION_UP
                ' The alarm cell keeps its red colour when there is an alarm. Only a "NO" cell
                ' takes the selection colour.
                If DGV_Tig(14, R).Value = UCase(STR_NO(TIG_SettingValue.Type_Language)) Then DGV_Tig(14, R).Style.BackColor = DGV_BACKCOLOR_CHECKBOX_SELECTION_UP
            End If
        Next
    End Sub

    ''' <summary>
    ''' Applies the current language to the menu captions and grid headers. Unit strings are always
    ''' taken at index 1, whatever the language.
    ''' </summary>
    Public Sub FrmTigMenu_CheckLanguage()
        MSB_OpenTig.Text = STR_OPEN(TIG_SettingValue.Type_Language)
        MSB_SettingTig.Text = STR_SETTING(TIG_SettingValue.Type_Language)
        MSB_GraphicTig.Text = STR_GRAPHIC(TIG_SettingValue.Type_Language)
        MSB_SummaryDataTig.Text = STR_SUMMARY_DATA(TIG_SettingValue.Type_Language)
        MSB_InfoTig.Text = STR_INFO(TIG_SettingValue.Type_Language)
        MSB_CloseTig.Text = STR_CLOSE(TIG_SettingValue.Type_Language)
        '  Create DGV
        DGV_Tig.Columns(0).HeaderText = UCase(STR_JOB(TIG_SettingValue.Type_Language))
        DGV_Tig.Columns(1).HeaderText = UCase(STR_SELECTION(TIG_SettingValue.Type_Language))
        DGV_Tig.Columns(3).HeaderText = UCase(STR_DATE(TIG_SettingValue.Type_Language)) + Environment.NewLine + STR_UNIT_YYYYMMDD(1)
        DGV_Tig.Columns(4).HeaderText = UCase(STR_START_TIME(TIG_SettingValue.Type_Language)) + Environment.NewLine + STR_UNIT_HHMMSSF(1)
        DGV_Tig.Columns(5).HeaderText = UCase(STR_END_TIME(TIG_SettingValue.Type_Language)) + Environment.NewLine + STR_UNIT_HHMMSSF(1)
        DGV_Tig.Columns(6).HeaderText = UCase(STR_JOB_TIME(TIG_SettingValue.Type_Language)) + Environment.NewLine + STR_UNIT_HHMMSS(1)
        DGV_Tig.Columns(7).HeaderText = UCase(STR_BREAK_TIME(TIG_SettingValue.Type_Language)) + Environment.NewLine + STR_UNIT_HHMMSS(1)
        DGV_Tig.Columns(8).HeaderText = UCase(STR_PROCESS(TIG_SettingValue.Type_Language))
        DGV_Tig.Columns(9).HeaderText = UCase(STR_WELDING_TYPE(TIG_SettingValue.Type_Language))
        DGV_Tig.Columns(10).HeaderText = UCase(STR_WAVEFORM(TIG_SettingValue.Type_Language)) + "/" + Environment.NewLine + UCase(STR_POLARITY(TIG_SettingValue.Type_Language))
        DGV_Tig.Columns(11).HeaderText = UCase(STR_MODALITY(TIG_SettingValue.Type_Language))
        DGV_Tig.Columns(14).HeaderText = UCase(STR_ALARM(TIG_SettingValue.Type_Language))
        DGV_Tig.Columns(12).HeaderText = UCase(STR_TORCH(TIG_SettingValue.Type_Language))
        DGV_Tig.Columns(13).HeaderText = UCase(STR_REMOTE(TIG_SettingValue.Type_Language))
        DGV_Tig.Columns(15).HeaderText = UCase(STR_GAS(TIG_SettingValue.Type_Language)) + STR_UNIT_L(1)
        DGV_Tig.Columns(16).HeaderText = UCase(STR_GAS_PRICE(TIG_SettingValue.Type_Language)) + Environment.NewLine + STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 1)
        DGV_Tig.Columns(17).HeaderText = UCase(STR_ENERGY(TIG_SettingValue.Type_Language)) + Environment.NewLine + STR_UNIT_KWH(1)
        DGV_Tig.Columns(18).HeaderText = UCase(STR_ENERGY_PRICE(TIG_SettingValue.Type_Language)) + Environment.NewLine + STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 1)
        DGV_Tig.Columns(19).HeaderText = UCase(STR_JOB_PRICE(TIG_SettingValue.Type_Language)) + Environment.NewLine + STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 1)
        DGV_Tig.Columns(20).HeaderText = UCase(STR_BREAK_TIME_PRICE(TIG_SettingValue.Type_Language)) + " " + STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 1)
    End Sub
    ''' <summary>
    ''' Runs the pipeline in the only order that works, because each step reads columns the previous
    ''' one wrote. When ResetJobSelection is False, the filter table is not refilled, so the
    ''' selections stored in its column 25 carry over into the rebuilt grid.
    ''' </summary>
    Public Sub FrmTigMenu_Update(ResetJobSelection As Boolean, UpdateJobProcess As Boolean)
        TIG_UpdateStrRowData.ResetJobSelection = ResetJobSelection
        TIG_UpdateStrRowData.UpdateProcessJob = UpdateJobProcess
        FrmTigMenu_CheckLanguage()
        FrmTigMenu_StrRowData_AddValues()
        FrmTigMenu_StrRowData_AddJobTime()
        If ResetJobSelection = True Then FrmTigMenu_StrRowDataFilter()
        FrmTigMenu_StrRowDataFilter_AddBreakTime()
        FrmTigMenu_StrRowDataDGV()
        FrmTigMenu_DGV_Create()
    End Sub

    ''' <summary>
    ''' A click on an alarm cell other than the localized "NO" shows the decoded alarm. A click on
    ''' the checkbox column of a data row toggles that job.
    ''' </summary>
    Private Sub DGV_Tig_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Tig.CellContentClick
        If e.ColumnIndex = 14 Then
            If DGV_Tig.CurrentCell.Value = UCase(STR_NO(TIG_SettingValue.Type_Language)) Then
            Else
                Dim Tmp_TitleSTR As String = UCase(STR_ALARM(TIG_SettingValue.Type_Language))
                ' LSet pads or cuts column 2 of the job to exactly six characters before it is
                ' passed to the decoder.
                Dim Tmp_MgsStr As String = MModuleTig.DecodeAlarm(TIG_StrRowDataDGV(e.RowIndex, 14), LSet(TIG_StrRowDataDGV(e.RowIndex, 2), 6))
                MessageBox.Show(Tmp_MgsStr, Tmp_TitleSTR, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf e.ColumnIndex = 1 And e.RowIndex >= 0 Then
            TigNumberSelectItem(sender, e.RowIndex)
        End If
    End Sub
    ''' <summary>
    ''' A fast second click on the checkbox comes in as a double click, so it is handled here to
    ''' toggle the job again.
    ''' </summary>
    Private Sub DGV_Tig_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Tig.CellContentDoubleClick
        If e.ColumnIndex = 1 And e.RowIndex >= 0 Then
            TigNumberSelectItem(sender, e.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Hovering over a data row selects it. Because MultiSelect is off, this clears the previous
    ''' selection.
    ''' </summary>
    Private Sub DGV_Tig_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Tig.CellMouseEnter
        If e.RowIndex > -1 Then
            DGV_Tig.DefaultCellStyle.SelectionBackColor = DGV_BACKCOLOR_SELECTION_LINE
            DGV_Tig.Rows(e.RowIndex).Selected = True
        Else    'come toccare margini della tabella per annullare selezione
            If DGV_Tig.RowCount > 0 Then
                For IndexLine As Integer = 0 To DGV_Tig.RowCount - 1
                    If Not CBool(DGV_Tig(1, IndexLine).Value) Then
                        DGV_Tig.Rows(IndexLine).DefaultCellStyle.BackColor = DGV_BACKCOLOR
                        DGV_Tig.Rows(IndexLine).Selected = False
                    End If
                Next
            End If
        End If
    End Sub
    Private Sub DGV_Tig_CellMouseLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Tig.CellMouseLeave

    End Sub

    ''' <summary>
    ''' Toggles one job. Unticking clears its flag in the grid, in the job table and in every filter
    ''' row with its job number. Ticking is allowed only when the job has the same date and process
    ''' class as the first ticked job.
    ''' </summary>
    Private Sub TigNumberSelectItem(send As Object, RowDGV As Integer)
        If CBool(DGV_Tig(1, RowDGV).Value) Then
            'check valori  
            TIG_StrRowDataDGV(RowDGV, 1) = CStr(False)
            DGV_Tig(1, RowDGV).Value = False
            DGV_Tig.Rows(RowDGV).DefaultCellStyle.BackColor = DGV_BACKCOLOR
            If DGV_Tig(14, RowDGV).Value = UCase(STR_NO(TIG_SettingValue.Type_Language)) Then DGV_Tig(14, RowDGV).Style.BackColor = DGV_BACKCOLOR_ALARM_NO

            With TIG_ValueDataFilter
                For .nRow = 0 To .MaxRows
                    ' The filter table's column 26 holds the job number, so every filter row of
                    ' this job has its selection flag cleared.
                    If TIG_StrRowDataFilter(.nRow, 26) = TIG_StrRowDataDGV(RowDGV, 0) Then TIG_StrRowDataFilter(.nRow, 25) = CStr(False)
                Next
            End With
            ' The count never goes below zero. When the last job is unticked, the date and process
            ' anchors are cleared so the next tick can set new ones.
            If TIG_ValueDataDGV.JobsNumberSelected > 0 Then TIG_ValueDataDGV.JobsNumberSelected -= 1
            If TIG_ValueDataDGV.JobsNumberSelected = 0 Then
                TIG_ValueDataDGV.DataWeldingTmp = String.Empty
                TIG_ValueDataDGV.ProcessTmp = String.Empty
                TIG_ValueDataDGV.ProcessTmp2 = String.Empty
            End If
        Else
            ' The first job ticked sets the anchors: its date, and a class label of "1" for
            ' process codes within the TIG_MIN to TIG_MAX range or "5" for anything else.
            If TIG_ValueDataDGV.JobsNumberSelected = 0 Then
                TIG_ValueDataDGV.DataWeldingTmp = TIG_StrRowDataDGV(RowDGV, 3)
                If (TIG_StrRowDataDGV(RowDGV, 8) >= TIG_PROCESS_CODE.TIG_MIN) And (TIG_StrRowDataDGV(RowDGV, 8) <= TIG_PROCESS_CODE.TIG_MAX) Then
                    TIG_ValueDataDGV.ProcessTmp = CStr(1)
                Else
                    TIG_ValueDataDGV.ProcessTmp = CStr(5)
                End If
            End If
            If (TIG_StrRowDataDGV(RowDGV, 8) >= TIG_PROCESS_CODE.TIG_MIN) And (TIG_StrRowDataDGV(RowDGV, 8) <= TIG_PROCESS_CODE.TIG_MAX) Then
                TIG_ValueDataDGV.ProcessTmp2 = CStr(1)
            Else
                TIG_ValueDataDGV.ProcessTmp2 = CStr(5)
            End If

            ' The anchors are set before this check, so the first tick always passes. For example,
            ' once a job dated D with an in-range process is ticked, a job from another date or
            ' outside the range is refused.
            If (TIG_StrRowDataDGV(RowDGV, 3) = TIG_ValueDataDGV.DataWeldingTmp) And (TIG_ValueDataDGV.ProcessTmp = TIG_ValueDataDGV.ProcessTmp2) Then
                TIG_StrRowDataDGV(RowDGV, 1) = CStr(True)
                DGV_Tig(1, RowDGV).Value = True
                DGV_Tig.Rows(RowDGV).DefaultCellStyle.BackColor = DGV_BACKCOLOR_CHECKBOX_SELECTION_UP
                If DGV_Tig(14, RowDGV).Value = UCase(STR_NO(TIG_SettingValue.Type_Language)) Then DGV_Tig(14, RowDGV).Style.BackColor = DGV_BACKCOLOR_CHECKBOX_SELECTION_UP
                With TIG_ValueDataFilter
                    For .nRow = 0 To .MaxRows
                        If TIG_StrRowDataFilter(.nRow, 26) = TIG_StrRowDataDGV(RowDGV, 0) Then TIG_StrRowDataFilter(.nRow, 25) = CStr(True)
                    Next
                End With
                TIG_ValueDataDGV.JobsNumberSelected += 1
            Else
                TIG_StrRowDataDGV(RowDGV, 1) = CStr(False)
                DGV_Tig(1, RowDGV).Value = False
                ' CancelEdit drops the pending edit of the checkbox cell, so the cell keeps the reset
                ' value (RefreshEdit wants an editing control, which Mono's checkbox cell has not).
                DGV_Tig.CancelEdit()
                ' When both the date and the class differ, only the date message is shown.
                If (TIG_StrRowDataDGV(RowDGV, 3) <> TIG_ValueDataDGV.DataWeldingTmp) Then
                    MessageBox.Show(STR_SELECTED_JOBS_DATE(TIG_SettingValue.Type_Language), STR_INFO(TIG_SettingValue.Type_Language), MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                If (TIG_ValueDataDGV.ProcessTmp <> TIG_ValueDataDGV.ProcessTmp2) Then
                    MessageBox.Show(STR_SELECTED_PROCESS_DIFFERENT(TIG_SettingValue.Type_Language), STR_INFO(TIG_SettingValue.Type_Language), MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                MessageBox.Show("?", STR_INFO(TIG_SettingValue.Type_Language), MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Counts the ticked rows in the grid. With Cont True, it also counts runs of consecutive
    ''' ticked rows: ticks on rows 1, 2 and 4 make two runs, which gives a message and a result of
    ''' 0. Zero runs and too many jobs also give 0.
    ''' </summary>
    Public Function TigCheckSelectItem(ByRef Cont As Boolean) As Integer
        Dim JobsNumberSelected As Integer = 0
        Dim SelectedBlockCount As Byte = 0
        Dim PrevRowChecked As Boolean = False
        For IndexLine As Integer = 0 To DGV_Tig.RowCount - 1
            If Cont Then
                ' A run begins on a ticked row that follows an unticked row, or on the first row.
                If PrevRowChecked = False And DGV_Tig.Rows(IndexLine).Cells(1).Value = True Then
                    SelectedBlockCount += 1
                End If
                PrevRowChecked = DGV_Tig.Rows(IndexLine).Cells(1).Value

            End If
            If DGV_Tig.Rows(IndexLine).Cells(1).Value = True Then
                JobsNumberSelected += 1
            End If
        Next
        If Cont Then
            If SelectedBlockCount > 1 Then
                MessageBox.Show(STR_JOBS_MUST_BE_SELECTED(TIG_SettingValue.Type_Language), STR_INFO(TIG_SettingValue.Type_Language), MessageBoxButtons.OK, MessageBoxIcon.Information)
                JobsNumberSelected = 0
            ElseIf SelectedBlockCount = 0 Then
                MessageBox.Show(STR_JOB_NOT_SELECTED(TIG_SettingValue.Type_Language), STR_INFO(TIG_SettingValue.Type_Language), MessageBoxButtons.OK, MessageBoxIcon.Information)
                JobsNumberSelected = 0
            ElseIf JobsNumberSelected > MAX_JOBS_GRAPHIC Then
                MessageBox.Show(STR_JOBS_MAX_SELECTED(TIG_SettingValue.Type_Language), STR_INFO(TIG_SettingValue.Type_Language), MessageBoxButtons.OK, MessageBoxIcon.Information)
                JobsNumberSelected = 0
            End If
        Else
            If JobsNumberSelected = 0 Then
                MessageBox.Show(STR_JOB_NOT_SELECTED(TIG_SettingValue.Type_Language), STR_INFO(TIG_SettingValue.Type_Language), MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        ' The count is also stored in TIG_ValueDataFilter.nJobSelected, where the graphic and
        ' summary forms can read it.
        TIG_ValueDataFilter.nJobSelected = JobsNumberSelected
        Return JobsNumberSelected

    End Function
    ''' <summary>
    ''' An alarm code of 0 shows the localized "NO" in plain colours. Any other code shows "YES" in
    ''' the alarm colours. Other handlers recognise a clean job by that upper-case "NO" text.
    ''' </summary>
    Private Sub TigAlarmView(ByRef Alarm As String, ByRef nRowAlarm As Integer)
        If (Alarm = 0) Then  ' No Alarm
            DGV_Tig(14, nRowAlarm).Style.BackColor = DGV_BACKCOLOR_ALARM_NO
            DGV_Tig(14, nRowAlarm).Style.ForeColor = DGV_FORECOLOR_ALARM_NO
            DGV_Tig(14, nRowAlarm).Value = UCase(STR_NO(TIG_SettingValue.Type_Language))
            DGV_Alarm.LinkColor = DGV_FORECOLOR_ALARM_NO
            DGV_Alarm.VisitedLinkColor = DGV_FORECOLOR_ALARM_NO
            DGV_Alarm.LinkBehavior = LinkBehavior.NeverUnderline
        Else                ' I have Alarm
            DGV_Tig(14, nRowAlarm).Style.BackColor = DGV_BACKCOLOR_ALARM_YES
            DGV_Tig(14, nRowAlarm).Style.ForeColor = DGV_FORECOLOR_ALARM_YES
            DGV_Tig(14, nRowAlarm).Value = UCase(STR_YES(TIG_SettingValue.Type_Language))
            DGV_Alarm.LinkColor = DGV_FORECOLOR_ALARM_YES
            DGV_Alarm.VisitedLinkColor = DGV_FORECOLOR_ALARM_YES
            DGV_Alarm.LinkBehavior = LinkBehavior.AlwaysUnderline
        End If
    End Sub
    ''' <summary>
    ''' Exports the ticked jobs to an Excel workbook. Header texts come from the grid, and ticked
    ''' rows are written one after another under them.
    ''' </summary>
    Private Sub MSB_ExportFile_Click(sender As Object, e As EventArgs) Handles MSB_ExportFile.Click
        Dim Cont As Boolean = False
        If (TigCheckSelectItem(Cont) > 0) Then
            SFD.Filter = "Excel Files (*.xlsx*)|*.xlsx"
            SFD.Title = STR_TITLE_PROJECT + " -> Export Excel File To"

            If (SFD.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                Cursor = Cursors.WaitCursor
                Dim FName As String = SFD.FileName
                ' An existing file with the chosen name is deleted first, so SaveAs writes a new
                ' file.
                If (File.Exists(FName)) Then File.Delete(FName)
                Dim oMissing As Object = System.Reflection.Missing.Value
                Dim oExcel As Microsoft.Office.Interop.Excel.Application
                Dim oBooks As Microsoft.Office.Interop.Excel.Workbooks
                Dim oBook As Microsoft.Office.Interop.Excel.Workbook
                Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet

                ' Start Excel and get application object
                oExcel = CreateObject("Excel.Application")
                oBooks = oExcel.Workbooks
                oBook = oBooks.Add(oMissing)
                oSheet = oBook.Worksheets(1)

                ' Header
                oSheet.Range("A1", oMissing).ColumnWidth = 5
                oSheet.Range("B1", oMissing).ColumnWidth = 10
                oSheet.Range("C1", oMissing).ColumnWidth = 15
                oSheet.Range("D1", oMissing).ColumnWidth = 20
                oSheet.Range("E1", "Z1").ColumnWidth = 15

                oSheet.Range("A1", oMissing).RowHeight = 30

                With oSheet.Rows(1)
                    .Font.Bold = True
                    .Font.Size = 10
                    .HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                    .VerticalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                End With

                ' Grid columns 0 to 20 go to sheet columns 1 to 21, with their header texts in row
                ' 1.
                For TIG_ValueDataDGV.nCol = 0 To 20
                    oSheet.Cells(1, TIG_ValueDataDGV.nCol + 1).value = DGV_Tig.Columns(TIG_ValueDataDGV.nCol).HeaderText
                Next
                Dim nCountRow As Integer = 0
                For TIG_ValueDataDGV.nRow = 0 To TIG_ValueDataDGV.MaxRows - 1
                    ' Only ticked rows are written. nCountRow gives them consecutive sheet rows
                    ' from row 2, with no gaps for unticked jobs.
                    If DGV_Tig.Rows(TIG_ValueDataDGV.nRow).Cells(1).Value = True Then

                        nCountRow += 1
                        With oSheet.Rows(nCountRow + 1)
                            .HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                            .VerticalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                        End With

                        For TIG_ValueDataDGV.nCol = 0 To 20
                            ' Columns 8 to 13 show images in the grid, so the export writes the
                            ' matching text from the StrCode routines instead.
                            If TIG_ValueDataDGV.nCol = 8 Then
                                oSheet.Cells(nCountRow + 1, TIG_ValueDataDGV.nCol + 1).value = MModuleTig.StrCodeProcess(TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 8), False)
                            ElseIf TIG_ValueDataDGV.nCol = 9 Then
                                oSheet.Cells(nCountRow + 1, TIG_ValueDataDGV.nCol + 1).value = StrCodeWeldingType(TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 9), False)
                            ElseIf TIG_ValueDataDGV.nCol = 10 Then
                                oSheet.Cells(nCountRow + 1, TIG_ValueDataDGV.nCol + 1).value = StrCodeWaveformPolarity(TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 10), TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 9), False)
                            ElseIf TIG_ValueDataDGV.nCol = 11 Then
                                oSheet.Cells(nCountRow + 1, TIG_ValueDataDGV.nCol + 1).value = MModuleTig.StrCodeModality(TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 11), TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 8), False)
                            ElseIf TIG_ValueDataDGV.nCol = 12 Then
                                oSheet.Cells(nCountRow + 1, TIG_ValueDataDGV.nCol + 1).value = MModuleTig.StrCodeTorch(TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 12), False)
                            ElseIf TIG_ValueDataDGV.nCol = 13 Then
                                oSheet.Cells(nCountRow + 1, TIG_ValueDataDGV.nCol + 1).value = StrCodeRemote(TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, 13), False)
                            Else
                                oSheet.Cells(nCountRow + 1, TIG_ValueDataDGV.nCol + 1).value = DGV_Tig.Rows(TIG_ValueDataDGV.nRow).Cells(TIG_ValueDataDGV.nCol).Value.ToString()
                            End If
                        Next
                    End If
                Next

                ' The workbook is saved, then closed, then Excel is quit, so no Excel instance is
                ' left running after the export.
                oBook.SaveAs(FName)
                oBook.Close()
                oBook = Nothing
                oExcel.Quit()
                oExcel = Nothing
                Cursor = Cursors.Default
                MessageBox.Show("Excel file created", STR_TITLE_PROJECT, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub
    Private Sub DGV_Tig_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Tig.CellClick

    End Sub
End Class
