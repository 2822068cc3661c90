Imports System.IO
Imports ClosedXML.Excel
Imports WeldingDataManagement.My

''' <summary>
''' The MIG jobs, each run from FrmMigMenu through its own handlers.
''' </summary>
Public Class MigMenuTests
    Private Menu As FrmMigMenu

    ''' <summary>Shows the menu, with the default settings, and plays the user at its dialogs.</summary>
    Private Sub Start()
        ' MyProject.Forms hands back the same default instance on every call while it is open, so
        ' every test works on one menu and its grid.
        Menu = MyProject.Forms.FrmMigMenu
        ' The menu is shown only once; later tests find it still visible and reuse it as it is.
        If Not Menu.Visible Then Menu.Show()
        ' This runs before every test because the tests share the program's module state and
        ' several of them save settings. The restore must come before the config is read.
        MyProject.Forms.FrmMigSetting.FrmSetting_SaveRestore()
        MyProject.Forms.FrmMigSetting.FrmSetting_OpenConfig()
        Ui.Reset(Menu)
    End Sub

    Private Sub Open(log As String)
        ' The sample path is queued before MSB_Open_Click runs, so it is already waiting when that
        ' handler looks for a file.
        Ui.Files.Enqueue(Ui.Sample(log))
        Ui.Click(Menu, "MSB_Open_Click")
    End Sub

    Private Sub SelectJob(row As Integer)
        ' The event arguments are (column, row): column 1 is the tick-box column that the tests
        ' read with CBool, and row is the 0-based grid row, so SelectJob(0) is job 1.
        Ui.Run(Menu, "DGV_Mig_CellContentClick", Menu.DGV_Mig, New DataGridViewCellEventArgs(1, row))
    End Sub

    Private Function Cell(col As Integer, row As Integer) As String
        ' DataGridView's indexer takes the column first, then the row. Calling ToString throws
        ' NullReferenceException on a cell whose Value is Nothing.
        Return Menu.DGV_Mig(col, row).Value.ToString()
    End Function

    ''' <summary>A new start of the program: the system's "." culture again, then a menu's own load.</summary>
    Private Sub NewStart()
        ' A fresh FrmMigMenu is made here instead of using the default instance, so only its load
        ' handler runs and the shown menu's grid is left untouched.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Ui.Run(New FrmMigMenu, "FrmMigMenu_Load", Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>Opens Setting from the menu and plays the user at it.</summary>
    Private Sub InSetting(steps As Action(Of FrmMigSetting))
        ' The steps are queued before MSB_Setting_Click runs. DirectCast throws
        ' InvalidCastException if the form handed to them is not a FrmMigSetting.
        Ui.OnForm.Enqueue(Sub(f) steps(DirectCast(f, FrmMigSetting)))
        Ui.Click(Menu, "MSB_Setting_Click")
    End Sub

    Private Sub ChooseCurrency(s As FrmMigSetting, currency As Integer)
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, which WinForms
        ' raises only for a user's change, so the handler is run by hand on the next line.
        s.CB_Currency.SelectedIndex = currency
        Ui.Run(s, "CB_Currency_SelectionChangeCommitted", s.CB_Currency, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub Open_ReadsEveryLayoutAndRefusesAnInvalidFile()
        Ui.Go(Sub()
                  Start()
                  Open("mig_v3_technomig243.log")
                  ' The machine name shown in the status strip comes from the opened file, not
                  ' from the settings.
                  Assert.Equal("TECHNOMIG 243 LINE 2", Menu.TSSL_Name.Text)
                  ' Times show as hh:mm:ss: job 2 starts 63 s after job 1.
                  Assert.Equal("00:01:03", Cell(7, 1))
                  ' Right after another machine's file, the gas of code 2 is priced for this one.
                  Open("mig_v4_electromig330.log")
                  ' The second job lasts under a second and the job-time filter 0 drops it.
                  Assert.Equal(2, Menu.DGV_Mig.RowCount)
                  ' The grid shows decimals with a comma ("8,5", "20,6"). The 3.5 s between the
                  ' start 10:00:00.0 and the end 10:00:03.5 shows as 00:00:03, so the duration is
                  ' cut to whole seconds, not rounded up.
                  Assert.Equal({"1", "False", "S00503", "24-05-13", "10:00:00.0", "10:00:03.5", "00:00:03", "8,5", "168", "20,6", "NO"},
                               {Cell(0, 0), Cell(1, 0), Cell(2, 0), Cell(3, 0), Cell(4, 0), Cell(5, 0), Cell(6, 0), Cell(13, 0), Cell(14, 0), Cell(15, 0), Cell(17, 0)})
                  ' Wire, gas, energy and work of the first job: 8 samples of 0.5 s.
                  Assert.Equal({"0,003544", "0,005488", "0,4", "0,00384", "0,00384", "0,000883", "0,044448"},
                               {Cell(18, 0), Cell(19, 0), Cell(20, 0), Cell(21, 0), Cell(22, 0), Cell(23, 0), Cell(24, 0)})
                  ' Job 2 of the same file reports an alarm, so its column 17 reads YES where job
                  ' 1 reads NO.
                  Assert.Equal("YES", Cell(17, 1))
                  Assert.Equal("ELECTROMIG 330", Menu.TSSL_Name.Text)
                  Assert.True({Menu.TSSL_FileName, Menu.TSSL_SN, Menu.TSSL_Name}.All(Function(label) label.Visible))
                  ' Column 8 holds an image, not text, so Cell() is not used on it.
                  Assert.IsType(Of Bitmap)(Menu.DGV_Mig(8, 0).Value)

                  Open("mig_v1_electromig330.log")
                  ' The oldest file layout also yields two jobs.
                  Assert.Equal(2, Menu.DGV_Mig.RowCount)
                  Open("mig_v2_technomig243.log")
                  ' The jobs are renumbered from 1 for each file opened, whatever the file held
                  ' before.
                  Assert.Equal({"1", "2"}, {Cell(0, 0), Cell(0, 1)})

                  Open("mig_invalid_fieldcount.log")
                  ' Exactly one message is expected: the file error in the language currently set.
                  Assert.Equal({STR_FILEERROR(MIG_SettingValue.Type_Language)}, Ui.Messages)
                  ' The refused file leaves the open one as it was, for the next rebuild too.
                  InSetting(Sub(s) Ui.Click(s, "BT_Back_Click"))
                  ' Leaving Setting rebuilds the grid, and it must rebuild from the last file that
                  ' was accepted, not from the refused one.
                  Assert.Equal({"1", "2"}, {Cell(0, 0), Cell(0, 1)})
              End Sub)
    End Sub

    <Fact>
    Public Sub Select_KeepsOneDateAndOneProcessGroup()
        Ui.Go(Sub()
                  Start()
                  Open("mig_rules.log")
                  ' Row 1 (job 2) is ticked first, so its date and process group become the ones
                  ' that the later ticks are checked against.
                  SelectJob(1)
                  ' Another date is refused with its message.
                  SelectJob(0)
                  ' An MMA job (process 30) is another group than MIG 11.
                  SelectJob(2)
                  ' Row 3 matches row 1 in both date and process group, so this tick is accepted
                  ' without a message.
                  SelectJob(3)
                  ' The two refusals come in the order they happened: the date message first, then
                  ' the process message.
                  Assert.Equal({STR_SELECTED_JOBS_DATE(0), STR_SELECTED_PROCESS_DIFFERENT(0)}, Ui.Messages)
                  Assert.Equal({False, True, False, True}, Enumerable.Range(0, 4).Select(Function(r) CBool(Menu.DGV_Mig(1, r).Value)))
                  Assert.Equal(2, MIG_ValueDataDGV.JobsNumberSelected)
                  ' The graphic wants one unbroken block of jobs; the summary any selection.
                  Assert.Equal(0, Menu.MigCheckSelectItem(True))
                  Assert.Equal(2, Menu.MigCheckSelectItem(False))
                  Assert.Equal(STR_JOBS_MUST_BE_SELECTED(0), Ui.Messages.Last())
                  ' Clearing the last one frees the date again.
                  SelectJob(1) : SelectJob(3) : SelectJob(0)
                  Assert.Equal(1, MIG_ValueDataDGV.JobsNumberSelected)
                  Assert.Equal("24-05-13", MIG_ValueDataDGV.DataWeldingTmp)
                  ' The header box selects every row with it.
                  Open("mig_v4_electromig330.log")
                  ' The header tick box is a CheckBox placed among the grid's own child controls,
                  ' and it is the first one found there.
                  Dim header = Menu.DGV_Mig.Controls.OfType(Of CheckBox)().First()
                  ' Setting Checked in code does not run the handler, so HeaderCheckBox_Clicked is
                  ' called by hand right after it.
                  header.Checked = True
                  Ui.Run(Menu, "HeaderCheckBox_Clicked", header, EventArgs.Empty)
                  Assert.Equal({True, True}, {CBool(Menu.DGV_Mig(1, 0).Value), CBool(Menu.DGV_Mig(1, 1).Value)})
                  ' Two rows side by side form one unbroken block, so the graphic check returns 2.
                  ' The assertion compares 1 with that result minus 1.
                  Assert.Equal(1, Menu.MigCheckSelectItem(True) - 1)
                  ' It ticks no job that the rules refuse: jobs 2 to 4 are of another date.
                  Open("mig_rules.log")
                  header.Checked = True
                  Ui.Run(Menu, "HeaderCheckBox_Clicked", header, EventArgs.Empty)
                  ' Only row 0 is ticked, because rows 1 to 3 carry another date. The refusal
                  ' still ends with the date message.
                  Assert.Equal({True, False, False, False}, Enumerable.Range(0, 4).Select(Function(r) CBool(Menu.DGV_Mig(1, r).Value)))
                  Assert.Equal({1, 1}, {MIG_ValueDataDGV.JobsNumberSelected, Menu.MigCheckSelectItem(False)})
                  Assert.Equal(STR_SELECTED_JOBS_DATE(0), Ui.Messages.Last())
              End Sub)
    End Sub

    <Fact>
    Public Sub RefusedClick_LeavesTheBoxUntickedWithItsMessage()
        Ui.Go(Sub()
                  Start()
                  Open("mig_rules.log")
                  ' Value is the committed state and EditedFormattedValue includes any pending
                  ' edit, so checking both also catches a box that is drawn ticked but never
                  ' committed.
                  Dim ticked = Function(r As Integer) {CBool(Menu.DGV_Mig(1, r).Value), CBool(Menu.DGV_Mig(1, r).EditedFormattedValue)}
                  Ui.ClickCell(Menu.DGV_Mig, 1, 1)
                  ' Job 1 is of another date than job 2.
                  Ui.ClickCell(Menu.DGV_Mig, 1, 0)
                  Assert.Equal({STR_SELECTED_JOBS_DATE(0)}, Ui.Messages)
                  Assert.Equal({False, False}, ticked(0))
                  ' Moving on to another box doesn't tick the refused one later.
                  Ui.ClickCell(Menu.DGV_Mig, 1, 1)
                  ' Both rows must stay unticked in both states: the refused edit on row 0 must
                  ' not be committed when focus moves to row 1, and row 1's own tick is cleared by
                  ' the third click.
                  Assert.Equal({False, False, False, False}, ticked(0).Concat(ticked(1)))
                  Ui.ClickCell(Menu.DGV_Mig, 1, 0)
                  ' With row 1 cleared, nothing else is ticked, so row 0's date is free and the
                  ' click now ticks it.
                  Assert.Equal({True, True}, ticked(0))
                  Assert.Equal(1, MIG_ValueDataDGV.JobsNumberSelected)
              End Sub)
    End Sub

    <Fact>
    Public Sub SettingBack_KeepsTheTickedJobsColoured()
        Ui.Go(Sub()
                  Start()
                  Open("mig_v4_electromig330.log")
                  SelectJob(0)
                  InSetting(Sub(s) Ui.Click(s, "BT_Back_Click"))
                  Assert.True(CBool(Menu.DGV_Mig(1, 0).Value))
                  ' Cell 17 is checked as well as the row, because a style set on a single cell
                  ' overrides the row's DefaultCellStyle.
                  Assert.Equal({Menu.DGV_BACKCOLOR_CHECKBOX_SELECTION_UP, Menu.DGV_BACKCOLOR_CHECKBOX_SELECTION_UP},
                               {Menu.DGV_Mig.Rows(0).DefaultCellStyle.BackColor, Menu.DGV_Mig(17, 0).Style.BackColor})
              End Sub)
    End Sub

    <Fact>
    Public Sub AlarmClick_DecodesTheAlarmOfTheClickedJob()
        Ui.Go(Sub()
                  Start()
                  Open("mig_v4_electromig330.log")
                  ' CurrentCell is set to the same cell before each handler call, in the same
                  ' place a real click would leave it.
                  Menu.DGV_Mig.CurrentCell = Menu.DGV_Mig(17, 1)
                  Ui.Run(Menu, "DGV_Mig_CellContentClick", Menu.DGV_Mig, New DataGridViewCellEventArgs(17, 1))
                  Menu.DGV_Mig.CurrentCell = Menu.DGV_Mig(17, 0)
                  Ui.Run(Menu, "DGV_Mig_CellContentClick", Menu.DGV_Mig, New DataGridViewCellEventArgs(17, 0))
                  ' Row 1 carries the alarm (YES) and row 0 carries none (NO), so the two clicks
                  ' must yield exactly one message, the decoded alarm of row 1.
                  Assert.Equal({STR_PRIMARY_THERMAL_PROTECTION(0)}, Ui.Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub Setting_SaveAndRestoreRefreshTheGridAndTheLanguage()
        Ui.Go(Sub()
                  Start()
                  Open("mig_v4_electromig330.log")
                  Ui.OnForm.Enqueue(Sub(f)
                                        Dim s = DirectCast(f, FrmMigSetting)
                                        ' A dot typed in a wire or gas price cell is kept, as a comma.
                                        For Each handler In {"DGV_Wire_KeyPress", "DGV_Gas_KeyPress"}
                                            Dim dot As New KeyPressEventArgs("."c)
                                            Ui.Run(s, handler, Nothing, dot)
                                            ' The handler changes KeyChar from "." to "," and
                                            ' leaves Handled False, so the key is still typed.
                                            Assert.Equal({",", "False"}, {CStr(dot.KeyChar), CStr(dot.Handled)})
                                        Next
                                        ' An emptied time box: SAVE shows the error and the window still answers.
                                        s.TB_GasChange.Text = ""
                                        Ui.Click(s, "BT_Save_Click")
                                        ' Exactly one message is expected for the empty box, and
                                        ' the form is still used after it.
                                        Assert.Single(Ui.Messages)
                                        s.TB_GasChange.Text = "2"
                                        ' The filter is typed with a comma, "2,5", in the same
                                        ' form the grid shows numbers.
                                        s.TB_FilterJob.Text = "2,5"
                                        s.CB_Language.SelectedIndex = 1
                                        Ui.Click(s, "BT_Save_Click")
                                        Ui.Click(s, "BT_Back_Click")
                                    End Sub)
                  Ui.Click(Menu, "MSB_Setting_Click")
                  ' Only the 3 s job passes a 2.5 s filter, and the menu speaks the new language.
                  Assert.Equal(1, Menu.DGV_Mig.RowCount)
                  ' The index into STR_OPEN is the language, and it follows
                  ' CB_Language.SelectedIndex = 1.
                  Assert.Equal(STR_OPEN(1), Menu.MSB_Open.Text)
                  Ui.OnForm.Enqueue(Sub(f)
                                        Ui.Click(f, "BT_Restores_Click")
                                        Ui.Click(f, "BT_Back_Click")
                                    End Sub)
                  Ui.Click(Menu, "MSB_Setting_Click")
                  ' Restoring brings back the two rows and language 0, so the filter and the
                  ' language were both reset.
                  Assert.Equal(2, Menu.DGV_Mig.RowCount)
                  Assert.Equal(STR_OPEN(0), Menu.MSB_Open.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub Setting_SavedPricesComeBackAfterANewStart()
        Dim brlWork As String = Nothing
        Ui.Go(Sub()
                  Start()
                  InSetting(Sub(s)
                                Ui.Click(s, "BT_Save_Click")
                                Ui.Click(s, "BT_Back_Click")
                            End Sub)
                  NewStart()
                  ' The Ar/CO2 price is stored as the text "1,53": a job pays 1,53 per 200 l.
                  Assert.Equal(1.53 / 200, MModuleMig.CodeGasPrice("1", 0))
                  ' The save kept the BRL prices, so BRL can be chosen.
                  InSetting(Sub(s)
                                ' Currency index 3 is the one whose work price must read "31,82"
                                ' once it is chosen.
                                ChooseCurrency(s, 3)
                                brlWork = s.TB_Work.Text
                                Ui.Click(s, "BT_Back_Click")
                            End Sub)
              End Sub)
        ' brlWork is filled inside the lambda and checked only after Ui.Go has returned.
        Assert.Equal("31,82", brlWork)
    End Sub

    <Fact>
    Public Sub Setting_ASecondSaveKeepsTheFirst()
        Dim eurWork As String = Nothing
        Ui.Go(Sub()
                  Start()
                  InSetting(Sub(s)
                                s.TB_Work.Text = "80"
                                Ui.Click(s, "BT_Save_Click")
                                ' Switching to currency 1 and saving again must not overwrite the
                                ' work price of 80 that was saved for currency 0.
                                ChooseCurrency(s, 1)
                                Ui.Click(s, "BT_Save_Click")
                                ChooseCurrency(s, 0)
                                eurWork = s.TB_Work.Text
                                Ui.Click(s, "BT_Back_Click")
                            End Sub)
              End Sub)
        Assert.Equal("80", eurWork)
    End Sub

    <Fact>
    Public Sub SummaryAndPrint_ShowTheSelectedJobsCosts()
        Dim total As String = Nothing, report As String = Nothing, break As String = Nothing
        Ui.Go(Sub()
                  Start()
                  Open("mig_v4_electromig330.log")
                  SelectJob(0)
                  Ui.OnForm.Enqueue(Sub(f)
                                        Dim s = DirectCast(f, FrmMigSummaryData)
                                        ' Total is ticked and then unticked before wire and gas
                                        ' are ticked, so the total shown is the sum of those two
                                        ' alone.
                                        s.CB_Total.Checked = True
                                        s.CB_Total.Checked = False
                                        s.CB_Wire.Checked = True
                                        s.CB_Gas.Checked = True
                                        total = s.TB_TotalPrice.Text
                                        ' This is queued from inside the summary form's steps,
                                        ' before BT_Print_Click, so it takes the report form that
                                        ' the print opens.
                                        Ui.OnForm.Enqueue(Sub(r)
                                                              report = DirectCast(r, FrmMigSummaryDataReport).ReportViewer1.Controls.OfType(Of TextBox)().First().Text
                                                              r.Close()
                                                          End Sub)
                                        Ui.Click(s, "BT_Print_Click")
                                        s.Close()
                                    End Sub)
                  Ui.Click(Menu, "MSB_SummaryData_Click")
                  ' Jobs 2 and 4: the break spans job 3 (1 s and its 599 s break) and job 4's 599 s.
                  Open("mig_rules.log")
                  ' Row 1 is job 2 and row 3 is job 4; job 3 is left out, so its time counts
                  ' toward the break.
                  SelectJob(1) : SelectJob(3)
                  Ui.OnForm.Enqueue(Sub(f)
                                        break = DirectCast(f, FrmMigSummaryData).TB_BreakTimeConsumer.Text
                                        f.Close()
                                    End Sub)
                  Ui.Click(Menu, "MSB_SummaryData_Click")
              End Sub)
        ' Wire 0.005488 and gas 0.00384 of the one job.
        Assert.Equal("0,009328", total)
        Assert.Contains("0,009328", report)
        ' 1 + 599 + 599 = 1199 s, which is 19 min 59 s.
        Assert.Equal("00:19:59", break)
    End Sub

    <Fact>
    Public Sub ManualSetting_AppliesTheChoiceAndRecomputesTheCosts()
        Ui.Go(Sub()
                  Start()
                  Open("mig_v3_technomig243.log")
                  ' The cost is read before any change, to show that the manual choice is what
                  ' fills it.
                  Dim gasBefore = Cell(20, 0)
                  SelectJob(0)
                  Assert.True(Menu.MSB_MigManualSetting.Enabled)
                  ' The choice is written into the MIG_ManualSetting fields before the dialog is
                  ' opened, and btnConfirmation_Click applies it.
                  MIG_ManualSetting.SelectMaterial = 0
                  MIG_ManualSetting.SelectWire = 3
                  MIG_ManualSetting.SelectGas = 2
                  Ui.OnForm.Enqueue(Sub(f) Ui.Click(f, "btnConfirmation_Click"))
                  Ui.Click(Menu, "MSB_MigManualSetting_Click")
                  ' Job 1 (manual, all codes 0) now has FE, 1.0 mm and CO2 with their costs.
                  Assert.Equal({"1", "4", "3"}, {MIG_StrRowDataDGV(0, 9), MIG_StrRowDataDGV(0, 10), MIG_StrRowDataDGV(0, 11)})
                  Assert.Equal("0", gasBefore)
                  Assert.NotEqual("0", Cell(18, 0))
                  ' Column 20 goes from "0" to "0,3" once the job has a material, a wire and a
                  ' gas.
                  Assert.Equal("0,3", Cell(20, 0))
                  ' The selection is cleared with the counters.
                  Assert.Equal({False, False}, {CBool(Menu.DGV_Mig(1, 0).Value), Menu.MSB_MigManualSetting.Enabled})
                  ' After the manual setting is applied, the tick, the menu item's enabled state
                  ' and both counters are all back to zero.
                  Assert.Equal({0, 0}, {MIG_ValueDataDGV.JobsNumberSelected, MIG_ManualSetting.nSelectProcessManual})
                  ' A 1.6 mm wire has its weight too.
                  SelectJob(0)
                  MIG_ManualSetting.SelectWire = 5
                  Ui.OnForm.Enqueue(Sub(f) Ui.Click(f, "btnConfirmation_Click"))
                  Ui.Click(Menu, "MSB_MigManualSetting_Click")
                  ' Wire choice 5 is stored as code "6" in column 10, just as choice 3 was stored
                  ' as "4".
                  Assert.Equal("6", MIG_StrRowDataDGV(0, 10))
                  Assert.NotEqual("0", Cell(18, 0))
              End Sub)
    End Sub

    <Fact>
    Public Sub Export_WritesTheSelectedJobsToXlsx()
        ' A GUID in the file name keeps runs from clashing in the shared temp folder.
        Dim file As String = Path.Combine(Path.GetTempPath(), "mig_export_" & Guid.NewGuid().ToString("N") & ".xlsx")
        Ui.Go(Sub()
                  Start()
                  Open("mig_v4_electromig330.log")
                  SelectJob(1)
                  Ui.Files.Enqueue(file)
                  Ui.Click(Menu, "MSB_ExportFile_Click")
                  ' Exactly one message, the creation notice, is expected.
                  Assert.Equal({"Excel file created"}, Ui.Messages)
              End Sub)
        Using book As New XLWorkbook(file)
            Dim sheet = book.Worksheet(1)
            Assert.Equal(Menu.DGV_Mig.Columns(0).HeaderText, sheet.Cell(1, 1).GetString())
            Assert.True(sheet.Cell(1, 1).Style.Font.Bold)
            Assert.Equal({"2", "MIG AB PULSE", "YES", "0,3"}, {sheet.Cell(2, 1).GetString(), sheet.Cell(2, 9).GetString(), sheet.Cell(2, 18).GetString(), sheet.Cell(2, 21).GetString()})
            ' Only job 2 was ticked, so the sheet has one data row under the header.
            Assert.True(sheet.Cell(3, 1).IsEmpty())
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub GraphicInfoAndViewers_Open()
        Dim points As Integer, info As String = Nothing
        Ui.Go(Sub()
                  Start()
                  Open("mig_v4_electromig330.log")
                  SelectJob(0) : SelectJob(1)
                  Ui.OnForm.Enqueue(Sub(f)
                                        Dim g = DirectCast(f, FrmMigGraphic)
                                        ' The points of every series are added up, so the test
                                        ' needs only that some series received data.
                                        points = g.CHT.Series.Sum(Function(s) s.Points.Count)
                                        Ui.Click(g, "MSB_Back_Click")
                                    End Sub)
                  Ui.Click(Menu, "MSB_Graphic_Click")
                  Ui.OnForm.Enqueue(Sub(f)
                                        info = DirectCast(f, FrmInfo).L_ApplicationTitle.Text
                                        f.Close()
                                    End Sub)
                  Ui.Click(Menu, "MSB_Info_Click")
                  ' Each viewer form stays open after its handler, so its grid can be read below.
                  For Each viewer In {"MSB_StrRowData_Click", "MSB_StrRowDataFilter_Click", "MSB_StrRowDataDGV_Click"}
                      Ui.Click(Menu, viewer)
                  Next
                  ' The raw-data viewer shows MIG_ValueData.MaxRows rows, not just the rows that
                  ' hold samples.
                  Assert.Equal(MIG_ValueData.MaxRows, MyProject.Forms.FrmMigViewValueData.Controls.OfType(Of DataGridView)().First().RowCount)
                  Assert.Equal("10:00:00.5", MyProject.Forms.FrmMigViewValueDataFilter.Controls.OfType(Of DataGridView)().First()(4, 1).Value)
                  Assert.Equal("2", MyProject.Forms.FrmMigViewValueDataDGV.DGV_ViewValueDataDGV(1, 1).Value)
                  ' The viewers are default instances, so they are closed here so that they do not
                  ' carry over into another test.
                  MyProject.Forms.FrmMigViewValueData.Close()
                  MyProject.Forms.FrmMigViewValueDataFilter.Close()
                  MyProject.Forms.FrmMigViewValueDataDGV.Close()
              End Sub)
        Assert.True(points > 0)
        ' info is filled inside the lambda and compared after Ui.Go returns.
        Assert.Equal(STR_TITLE_PROJECT, info)
    End Sub
End Class
