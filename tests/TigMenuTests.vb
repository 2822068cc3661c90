Imports System.IO
Imports ClosedXML.Excel
Imports WeldingDataManagement.My

''' <summary>
''' The TIG jobs, each run from FrmTigMenu through its own handlers, and the rules they rest on.
''' </summary>
Public Class TigMenuTests
    Private Menu As FrmTigMenu

    ''' <summary>Shows the menu, with the default settings, and plays the user at its dialogs.</summary>
    Private Sub Start()
        Menu = MyProject.Forms.FrmTigMenu
        If Not Menu.Visible Then Menu.Show()
        MyProject.Forms.FrmTigSetting.FrmSetting_SaveRestore()
        MyProject.Forms.FrmTigSetting.FrmSetting_OpenConfig()
        Ui.Reset(Menu)
    End Sub

    Private Sub Open(log As String)
        Ui.Files.Enqueue(Ui.Sample(log))
        Ui.Click(Menu, "MSB_OpenTig_Click")
    End Sub

    Private Sub SelectJob(row As Integer)
        Ui.Run(Menu, "DGV_Tig_CellContentClick", Menu.DGV_Tig, New DataGridViewCellEventArgs(1, row))
    End Sub

    Private Function Cell(col As Integer, row As Integer) As String
        Return Menu.DGV_Tig(col, row).Value.ToString()
    End Function

    ''' <summary>A new start of the program: the system's "." culture again, then a menu's own load.</summary>
    Private Sub NewStart()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Ui.Run(New FrmTigMenu, "FrmTigMenu_Load", Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>Opens Setting from the menu and plays the user at it.</summary>
    Private Sub InSetting(steps As Action(Of FrmTigSetting))
        Ui.OnForm.Enqueue(Sub(f) steps(DirectCast(f, FrmTigSetting)))
        Ui.Click(Menu, "MSB_SettingTig_Click")
    End Sub

    Private Sub ChooseCurrency(s As FrmTigSetting, currency As Integer)
        s.CB_Currency.SelectedIndex = currency
        Ui.Run(s, "CB_Currency_SelectionChangeCommitted", s.CB_Currency, EventArgs.Empty)
    End Sub

    Private Function Checked() As Boolean()
        Return Enumerable.Range(0, Menu.DGV_Tig.RowCount).Select(Function(r) CBool(Menu.DGV_Tig(1, r).Value)).ToArray()
    End Function

    <Fact>
    Public Sub Open_ShowsOneRowPerJobAndRefusesAnotherLayout()
        Ui.Go(Sub()
                  Start()
                  Open("tig_220acdc.log")
                  Assert.Equal(3, Menu.DGV_Tig.RowCount)
                  Assert.Equal({"TIG 220 AC/DC", "S/N=220987654"}, {Menu.TSSL_Name.Text, Menu.TSSL_SN.Text})
                  Assert.True({Menu.TSSL_FileName, Menu.TSSL_SN, Menu.TSSL_Name}.All(Function(label) label.Visible))
                  ' Job 1: 8 samples of 0.5 s from 09:15:00, 6 l/min of argon at 1.12 per 200 l,
                  ' 0.23 per kWh, 40 per hour of work.
                  Assert.Equal({"1", "False", "S00601", "24-05-14", "09:15:00.0", "09:15:03.5", "00:00:03", "00:00:00", "NO"},
                               {Cell(0, 0), Cell(1, 0), Cell(2, 0), Cell(3, 0), Cell(4, 0), Cell(5, 0), Cell(6, 0), Cell(7, 0), Cell(14, 0)})
                  Assert.Equal({"0,4", "0,00224", "0,001635", "0,000378", "0,044448", "0"},
                               {Cell(15, 0), Cell(16, 0), Cell(17, 0), Cell(18, 0), Cell(19, 0), Cell(20, 0)})
                  For col = 8 To 13
                      Assert.IsType(Of Bitmap)(Menu.DGV_Tig(col, 0).Value)
                  Next
                  ' Job 2 ends on alarm 1; job 3 starts 208 s after job 2's last second.
                  Assert.Equal({"00:00:02", "00:01:27", "YES", "0,966667"}, {Cell(6, 1), Cell(7, 1), Cell(14, 1), Cell(20, 1)})
                  Assert.Equal({"00:00:01", "00:03:28", "NO", "2,311111"}, {Cell(6, 2), Cell(7, 2), Cell(14, 2), Cell(20, 2)})

                  Open("mig_v3_technomig243.log")
                  Assert.Equal({STR_FILEERROR(0)}, Ui.Messages)
                  ' The refused file leaves the open one as it was, for the next rebuild too.
                  InSetting(Sub(s) Ui.Click(s, "BT_Back_Click"))
                  Assert.Equal({3, "00:03:28"}, {CObj(Menu.DGV_Tig.RowCount), Cell(7, 2)})
              End Sub)
    End Sub

    <Fact>
    Public Sub JobTimeFilterAndBreakTime_DropShortJobsAndSpanThem()
        Ui.Go(Sub()
                  Start()
                  ' The one-sample job at 10:01:30 lasts 0 s: the filter 0 wants more, so it is
                  ' dropped and the jobs after it are renumbered.
                  Open("tig_rules.log")
                  Assert.Equal(5, Menu.DGV_Tig.RowCount)
                  Assert.Equal({"1", "2", "3", "4", "5"}, Enumerable.Range(0, 5).Select(Function(r) Cell(0, r)))
                  Assert.Equal({"10:00:00.0", "10:00:50.0", "10:02:00.0"}, {Cell(4, 0), Cell(4, 1), Cell(4, 2)})
                  ' A break runs from the last second of the previous shown job: 10:00:51 to
                  ' 10:02:00 is 69 s, over the dropped job.
                  Assert.Equal({"00:00:00", "00:00:49", "00:01:09", "00:02:58", "00:00:59"}, Enumerable.Range(0, 5).Select(Function(r) Cell(7, r)))
                  Assert.Equal("0,766667", Cell(20, 2))
              End Sub)
    End Sub

    <Fact>
    Public Sub Select_KeepsOneDateAndOneProcessGroup()
        Ui.Go(Sub()
                  Start()
                  ' Jobs: 1 TIG LIFT, 2 MMA PULSE, 3 TIG HF PULSE, 4 TIG HF of the next day, 5 MMA.
                  Open("tig_rules.log")
                  ' With nothing selected the summary is refused.
                  Ui.Click(Menu, "MSB_SummaryDataTig_Click")
                  SelectJob(0)
                  SelectJob(1)
                  SelectJob(3)
                  ' Codes 1-4 are one group.
                  SelectJob(2)
                  Assert.Equal({STR_JOB_NOT_SELECTED(0), STR_SELECTED_PROCESS_DIFFERENT(0), STR_SELECTED_JOBS_DATE(0)}, Ui.Messages)
                  Assert.Equal({True, False, True, False, False}, Checked())
                  Assert.Equal(2, TIG_ValueDataDGV.JobsNumberSelected)
                  ' The summary takes any selection.
                  Assert.Equal(2, Menu.TigCheckSelectItem(False))
                  ' Clearing the last one frees the date and the group: the other day, then the
                  ' other group (codes 5 and 6 together).
                  SelectJob(0) : SelectJob(2)
                  Assert.Equal({0, 0}, {TIG_ValueDataDGV.JobsNumberSelected, TIG_ValueDataDGV.DataWeldingTmp.Length})
                  SelectJob(3)
                  Assert.True(CBool(Menu.DGV_Tig(1, 3).Value))
                  SelectJob(3) : SelectJob(4) : SelectJob(1)
                  Assert.Equal({False, True, False, False, True}, Checked())
                  Assert.Equal(3, Ui.Messages.Count)
                  ' The header box ticks no job that the rules refuse: job 3 is MMA.
                  Open("tig_220acdc.log")
                  Dim header = Menu.DGV_Tig.Controls.OfType(Of CheckBox)().First()
                  header.Checked = True
                  Ui.Run(Menu, "HeaderCheckBox_Clicked", header, EventArgs.Empty)
                  Assert.Equal({True, True, False}, Checked())
                  Assert.Equal({2, 2}, {TIG_ValueDataDGV.JobsNumberSelected, Menu.TigCheckSelectItem(False)})
                  Assert.Equal(STR_SELECTED_PROCESS_DIFFERENT(0), Ui.Messages.Last())
              End Sub)
    End Sub

    <Fact>
    Public Sub RefusedClick_LeavesTheBoxUntickedWithItsMessage()
        Ui.Go(Sub()
                  Start()
                  Open("tig_rules.log")
                  Dim ticked = Function(r As Integer) {CBool(Menu.DGV_Tig(1, r).Value), CBool(Menu.DGV_Tig(1, r).EditedFormattedValue)}
                  Ui.ClickCell(Menu.DGV_Tig, 1, 0)
                  ' Job 2 is MMA, job 1 TIG.
                  Ui.ClickCell(Menu.DGV_Tig, 1, 1)
                  Assert.Equal({STR_SELECTED_PROCESS_DIFFERENT(0)}, Ui.Messages)
                  Assert.Equal({False, False}, ticked(1))
                  ' Moving on to another box doesn't tick the refused one later.
                  Ui.ClickCell(Menu.DGV_Tig, 1, 0)
                  Assert.Equal({False, False, False, False}, ticked(0).Concat(ticked(1)))
                  Ui.ClickCell(Menu.DGV_Tig, 1, 1)
                  Assert.Equal({True, True}, ticked(1))
                  Assert.Equal(1, TIG_ValueDataDGV.JobsNumberSelected)
              End Sub)
    End Sub

    <Fact>
    Public Sub SettingBack_KeepsTheTickedJobsColoured()
        Ui.Go(Sub()
                  Start()
                  Open("tig_220acdc.log")
                  SelectJob(0)
                  InSetting(Sub(s) Ui.Click(s, "BT_Back_Click"))
                  Assert.True(CBool(Menu.DGV_Tig(1, 0).Value))
                  Assert.Equal({Menu.DGV_BACKCOLOR_CHECKBOX_SELECTION_UP, Menu.DGV_BACKCOLOR_CHECKBOX_SELECTION_UP},
                               {Menu.DGV_Tig.Rows(0).DefaultCellStyle.BackColor, Menu.DGV_Tig(14, 0).Style.BackColor})
              End Sub)
    End Sub

    <Fact>
    Public Sub GraphicSelection_WantsOneBlockOfAtMost20Jobs()
        Ui.Go(Sub()
                  Start()
                  Open("tig_21jobs.log")
                  ' The header box selects every row, and clears them all.
                  Dim header = Menu.DGV_Tig.Controls.OfType(Of CheckBox)().First()
                  header.Checked = True
                  Ui.Run(Menu, "HeaderCheckBox_Clicked", header, EventArgs.Empty)
                  Assert.Equal({21, 21}, {Checked().Count(Function(c) c), TIG_ValueDataDGV.JobsNumberSelected})
                  Ui.Click(Menu, "MSB_GraphicTig_Click")
                  header.Checked = False
                  Ui.Run(Menu, "HeaderCheckBox_Clicked", header, EventArgs.Empty)
                  Assert.Equal({0, 0}, {Checked().Count(Function(c) c), TIG_ValueDataDGV.JobsNumberSelected})
                  Ui.Click(Menu, "MSB_GraphicTig_Click")
                  For r = 1 To 20 : SelectJob(r) : Next
                  Assert.Equal(20, Menu.TigCheckSelectItem(True))
                  ' Jobs 2 to 20 get their lines on their first points, also from a later start.
                  Dim lines As New List(Of Double)
                  Ui.OnForm.Enqueue(Sub(f)
                                        Dim g = DirectCast(f, FrmTigGraphic)
                                        lines.AddRange(g.CHT_Tig.Annotations.OfType(Of DataVisualization.Charting.VerticalLineAnnotation)().Select(Function(a) a.AnchorX))
                                        g.CB_StartTime.SelectedIndex = 2
                                        Ui.Run(g, "CB_StartTime_SelectionChangeCommitted", g.CB_StartTime, EventArgs.Empty)
                                        lines.AddRange(g.CHT_Tig.Annotations.OfType(Of DataVisualization.Charting.VerticalLineAnnotation)().Select(Function(a) a.AnchorX))
                                        Ui.Click(g, "MSB_Back_Click")
                                    End Sub)
                  Ui.Click(Menu, "MSB_GraphicTig_Click")
                  Assert.Equal(Enumerable.Range(1, 19).Select(Function(j) 2.0 * j + 1).Concat(Enumerable.Range(1, 19).Select(Function(j) 2.0 * j - 1)), lines)
                  ' A gap makes two blocks.
                  SelectJob(10)
                  Ui.Click(Menu, "MSB_GraphicTig_Click")
                  Assert.Equal({STR_JOBS_MAX_SELECTED(0), STR_JOB_NOT_SELECTED(0), STR_JOBS_MUST_BE_SELECTED(0)}, Ui.Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub AlarmClick_DecodesTheAlarmOfTheClickedJob()
        Ui.Go(Sub()
                  Start()
                  Open("tig_220acdc.log")
                  For Each r In {0, 1}
                      Menu.DGV_Tig.CurrentCell = Menu.DGV_Tig(14, r)
                      Ui.Run(Menu, "DGV_Tig_CellContentClick", Menu.DGV_Tig, New DataGridViewCellEventArgs(14, r))
                  Next
                  ' Job 1 shows NO and says nothing; job 2's last sample has alarm 1.
                  Assert.Equal({STR_PRIMARY_THERMAL_PROTECTION(0)}, Ui.Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub Setting_SaveAndRestoreRefreshTheGrid()
        Dim saved As String() = Nothing, restored As String() = Nothing
        Ui.Go(Sub()
                  Start()
                  Open("tig_220acdc.log")
                  ' Read after each BACK, which closes the window and rebuilds the grid. Ui hands a
                  ' form out once per test, so RESTORES follows in the same opening.
                  Dim grid = Function() {CStr(Menu.DGV_Tig.RowCount), Menu.MSB_OpenTig.Text, Cell(14, 1), Cell(15, 0), Cell(19, 0),
                                         Menu.DGV_Tig.Columns(19).HeaderText.Split({Environment.NewLine}, StringSplitOptions.None).Last(),
                                         CStr(TIG_SettingValue.Change_Time_Setup)}
                  Ui.OnForm.Enqueue(Sub(f)
                                        Dim s = DirectCast(f, FrmTigSetting)
                                        ' A dot typed in the price cell is kept, as a comma, by each of its handlers.
                                        For Each handler In {"DGV_Gas_KeyPress", "DGV_Gas_KeyPress1"}
                                            Dim dot As New KeyPressEventArgs("."c)
                                            Ui.Run(s, handler, Nothing, dot)
                                            Assert.Equal({",", "False"}, {CStr(dot.KeyChar), CStr(dot.Handled)})
                                        Next
                                        ' An emptied time box: SAVE shows the error and the window still answers.
                                        s.TB_GasChange.Text = ""
                                        Ui.Click(s, "BT_Save_Click")
                                        Assert.Single(Ui.Messages)
                                        s.TB_GasChange.Text = "2"
                                        s.CB_Language.SelectedIndex = 1
                                        s.CB_Currency.SelectedIndex = 2
                                        Ui.Run(s, "CB_Currency_SelectionChangeCommitted", s.CB_Currency, EventArgs.Empty)
                                        s.TB_Work.Text = "36"
                                        s.DGV_Gas(2, 0).Value = "12"
                                        s.TB_MachineSetup.Text = "30"
                                        s.TB_FilterJob.Text = "1,5"
                                        Ui.Click(s, "BT_Save_Click")
                                        Ui.Click(s, "BT_Back_Click")
                                        saved = grid()
                                        Ui.Click(s, "BT_Restores_Click")
                                        Ui.Click(s, "BT_Back_Click")
                                        restored = grid()
                                    End Sub)
                  Ui.Click(Menu, "MSB_SettingTig_Click")
              End Sub)
        ' Job 3 (1 s) is under the 1.5 s filter; 12 l/min doubles the gas, 36 per hour makes 8
        ' samples cost 0.04; the menu speaks Italian and prices in dollars.
        Assert.Equal({"2", STR_OPEN(1), "SI", "0,8", "0,04", STR_UNIT_CURRENCY(2, 1), "30"}, saved)
        Assert.Equal({"3", STR_OPEN(0), "YES", "0,4", "0,044448", STR_UNIT_CURRENCY(0, 1), "6"}, restored)
    End Sub

    <Fact>
    Public Sub Setting_SavedPricesComeBackAfterANewStart()
        Dim brlEnergy As String = Nothing
        Ui.Go(Sub()
                  Start()
                  InSetting(Sub(s)
                                Ui.Click(s, "BT_Save_Click")
                                Ui.Click(s, "BT_Back_Click")
                            End Sub)
                  NewStart()
                  ' The save in EUR kept the BRL prices: BRL can be chosen, and saved as text.
                  InSetting(Sub(s)
                                ChooseCurrency(s, 3)
                                brlEnergy = s.TB_Energy.Text
                                Ui.Click(s, "BT_Save_Click")
                                Ui.Click(s, "BT_Back_Click")
                            End Sub)
                  NewStart()
                  ' "1,23" and "47,5" come back as they were written.
                  Assert.Equal({1.23, 47.5 / 200}, {TIG_SettingValue.Price_Energy, MModuleTig.CodeGasPrice()})
              End Sub)
        Assert.Equal("1,23", brlEnergy)
    End Sub

    <Fact>
    Public Sub Setting_CurrencySwitchShowsTheLastSavedPrices()
        Dim gbpGas As String = Nothing, eurWork As String = Nothing
        Ui.Go(Sub()
                  Start()
                  InSetting(Sub(s)
                                s.TB_Work.Text = "80"
                                Ui.Click(s, "BT_Save_Click")
                                ChooseCurrency(s, 1)
                                gbpGas = CStr(s.DGV_Gas(1, 0).Value)
                                Ui.Click(s, "BT_Save_Click")
                                ChooseCurrency(s, 0)
                                eurWork = s.TB_Work.Text
                                Ui.Click(s, "BT_Back_Click")
                            End Sub)
              End Sub)
        ' The gas grid follows the currency; the second save keeps the first one's price.
        Assert.Equal({"0,97", "80"}, {gbpGas, eurWork})
    End Sub

    <Fact>
    Public Sub Graphic_PlotsTheSelectedJobs()
        Dim points, later As Integer, jobs As String = Nothing, day As String = Nothing, measured As String() = Nothing
        Ui.Go(Sub()
                  Start()
                  Open("tig_220acdc.log")
                  SelectJob(0) : SelectJob(1)
                  Ui.OnForm.Enqueue(Sub(f)
                                        Dim g = DirectCast(f, FrmTigGraphic)
                                        points = g.CHT_Tig.Series.Sum(Function(s) s.Points.Count)
                                        jobs = g.TB_WeldingJobs.Text
                                        day = g.TB_WeldingDate.Text
                                        ' Measuring the first two points from job 2's start reads job 2's samples.
                                        g.CB_StartTime.SelectedIndex = 8
                                        Ui.Run(g, "CB_StartTime_SelectionChangeCommitted", g.CB_StartTime, EventArgs.Empty)
                                        g.CB_Measure.Checked = True
                                        For Each x In {1, 2}
                                            g.CHT_Tig.ChartAreas(0).CursorX.Position = x
                                            Ui.Run(g, If(x = 1, "CHT_MouseDown", "CHT_MouseUp"), g.CHT_Tig, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                                        Next
                                        measured = {g.L_MaxCurrent.Text, g.L_MinCurrent.Text}
                                        Ui.Click(g, "MSB_Back_Click")
                                    End Sub)
                  Ui.Click(Menu, "MSB_GraphicTig_Click")
                  ' A shorter file whose filter drops a job: only its own rows are plotted.
                  Open("tig_rules.log")
                  SelectJob(4)
                  Ui.OnForm.Enqueue(Sub(f)
                                        later = DirectCast(f, FrmTigGraphic).CHT_Tig.Series.Sum(Function(s) s.Points.Count)
                                        Ui.Click(f, "MSB_Back_Click")
                                    End Sub)
                  Ui.Click(Menu, "MSB_GraphicTig_Click")
              End Sub)
        ' Current and voltage of the 8 + 6 samples of jobs 1 and 2, then of the 2 of the last job.
        Assert.Equal(28, points)
        Assert.Equal({"2", "2024-05-14"}, {jobs, day})
        Assert.Equal({"88", "85"}, measured)
        Assert.Equal(4, later)
    End Sub

    <Fact>
    Public Sub SummaryAndPrint_ShowTheSelectedJobsCosts()
        Dim shown As String() = Nothing, totals As String() = Nothing, report As String = Nothing, mma As String() = Nothing
        Ui.Go(Sub()
                  Start()
                  Open("tig_220acdc.log")
                  SelectJob(0) : SelectJob(1)
                  Ui.OnForm.Enqueue(Sub(f)
                                        Dim s = DirectCast(f, FrmTigSummaryData)
                                        shown = {s.TB_Jobs.Text, s.TB_StartDate.Text, s.TB_StartTime.Text, s.TB_EnergyConsumer.Text, s.TB_EnergyPrice.Text,
                                                 s.TB_GasConsumer.Text, s.TB_GasPrice.Text, s.TB_JobTimeConsumer.Text, s.TB_JobTimePrice.Text,
                                                 s.TB_BreakTimeConsumer.Text, s.TB_BreakTimePrice.Text, s.TB_MachineSetupConsumer.Text, s.TB_MachineSetupPrice.Text}
                                        Dim total0 = s.TB_TotalPrice.Text
                                        ' Total ticks all five items, unticking it clears them.
                                        s.CB_Total.Checked = True
                                        Dim total1 = s.TB_TotalPrice.Text
                                        s.CB_Total.Checked = False
                                        Dim total2 = s.TB_TotalPrice.Text
                                        s.CB_BreakTime.Checked = True
                                        s.CB_Gas.Checked = True
                                        totals = {total0, total1, total2, s.TB_TotalPrice.Text}
                                        Ui.OnForm.Enqueue(Sub(r)
                                                              report = DirectCast(r, FrmTigSummaryDataReport).ReportViewer1.Controls.OfType(Of TextBox)().First().Text
                                                              r.Close()
                                                          End Sub)
                                        Ui.Click(s, "BT_Print_Click")
                                        Ui.Click(s, "BT_Back_Click")
                                    End Sub)
                  Ui.Click(Menu, "MSB_SummaryDataTig_Click")
                  ' MMA jobs 2 and 5: job 5 (code 5) adds no gas and keeps job 2's 0.1 l; the
                  ' break spans jobs 3 and 4 (2 + 69 s and 1 + 178 s) and job 5's 59 s.
                  Open("tig_rules.log")
                  SelectJob(1) : SelectJob(4)
                  Ui.OnForm.Enqueue(Sub(f)
                                        Dim s = DirectCast(f, FrmTigSummaryData)
                                        mma = {s.TB_GasConsumer.Text, s.TB_BreakTimeConsumer.Text}
                                        Ui.Click(s, "BT_Back_Click")
                                    End Sub)
                  Ui.Click(Menu, "MSB_SummaryDataTig_Click")
              End Sub)
        Assert.Equal({"0,1", "00:05:09"}, mma)
        Assert.Equal({"2", "2024-05-14", "09:15:00", "0,002438", "0,000564", "0,7", "0,00392", "00:00:05", "0,077784",
                      "00:01:27", "0,966667", "00:06:00", "4"}, shown)
        ' Energy, gas, job time and setup by default; break time comes with Total.
        Assert.Equal({"4,082268", "5,048935", "0", "0,970587"}, totals)
        Assert.Contains("RP_TotalPrice: 0,970587", report)
        Assert.Contains("0,966667", report)
        Assert.DoesNotContain("0,000564", report)
    End Sub

    <Fact>
    Public Sub Export_WritesTheSelectedJobsToXlsx()
        Dim file As String = Path.Combine(Path.GetTempPath(), "tig_export_" & Guid.NewGuid().ToString("N") & ".xlsx")
        Ui.Go(Sub()
                  Start()
                  Open("tig_220acdc.log")
                  SelectJob(1)
                  Ui.Files.Enqueue(file)
                  Ui.Click(Menu, "MSB_ExportFile_Click")
                  Assert.Equal({"Excel file created"}, Ui.Messages)
              End Sub)
        Using book As New XLWorkbook(file)
            Dim sheet = book.Worksheet(1)
            Assert.Equal(Menu.DGV_Tig.Columns(19).HeaderText, sheet.Cell(1, 20).GetString())
            Assert.True(sheet.Cell(1, 1).Style.Font.Bold)
            ' The icon columns are written as the names of their codes.
            Assert.Equal({"2", "TIG LIFT PULSE", "DC", "WAVEFORM NEG", "4T", "TORCH POT", "PEDAL", "YES", "0,3", "0,966667"},
                         {1, 9, 10, 11, 12, 13, 14, 15, 16, 21}.Select(Function(c) sheet.Cell(2, c).GetString()))
            Assert.True(sheet.Cell(3, 1).IsEmpty())
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub InfoAndViewers_Open()
        Dim info As String = Nothing
        Ui.Go(Sub()
                  Start()
                  Open("tig_rules.log")
                  Ui.OnForm.Enqueue(Sub(f)
                                        info = DirectCast(f, FrmInfo).L_ApplicationTitle.Text
                                        f.Close()
                                    End Sub)
                  Ui.Click(Menu, "MSB_InfoTig_Click")
                  For Each viewer In {"MSB_StrRowDataTig_Click", "MSB_StrRowDataFilterTig_Click", "MSB_StrRowDataDGVTig_Click"}
                      Ui.Click(Menu, viewer)
                  Next
                  ' 12 samples read; 11 kept, the first of job 3 with its 69 s break (column 27).
                  Dim raw = MyProject.Forms.FrmTigViewValueData.Controls.OfType(Of DataGridView)().First()
                  Dim kept = MyProject.Forms.FrmTigViewValueDataFilter.Controls.OfType(Of DataGridView)().First()
                  Assert.Equal({12, 11}, {raw.RowCount, kept.RowCount})
                  Assert.Equal({"10:02:00.0", "69"}, {kept(4, 5).Value, kept(28, 5).Value})
                  ' The job table: job 5 last, job 3 with its break (column 7).
                  Dim dgv = MyProject.Forms.FrmTigViewValueDataDGV.DGV_ViewValueDataDGV
                  Assert.Equal({"5", "69"}, {dgv(1, 4).Value, dgv(8, 2).Value})
                  MyProject.Forms.FrmTigViewValueData.Close()
                  MyProject.Forms.FrmTigViewValueDataFilter.Close()
                  MyProject.Forms.FrmTigViewValueDataDGV.Close()
              End Sub)
        Assert.Equal(STR_TITLE_PROJECT, info)
    End Sub
End Class
