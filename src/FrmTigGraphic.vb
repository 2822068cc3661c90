' Plots the filtered measurement rows as current and voltage lines against each row's time text,
' and adds dashed job-start lines, break-time callouts, hover labels, zoom and a dragged range
' measurement. On load, PNL_Create scans MVariablesTig.TIG_StrRowDataFilter for rows whose column
' 25 is true. It fills the start and end time combos, ValueCHT and the three per-job arrays.
' CHT_Create then clears and rebuilds the series, the chart area and the annotations from that
' shared state, and most check box and combo handlers call it again. Measuring takes a mouse down
' and then a mouse up, which set ValueDa and ValueA before CalcoloMisure reads the rows between
' them.
Option Explicit On
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing
''' <summary>
''' Reads shared data and settings from MVariablesTig. Fonts and colours come from the FD_* and CD_*
''' values, and captions from the STR_* arrays indexed by the language setting. The status strip
''' shows the file name held by FrmTigMenu.OFD.
''' </summary>
Public Class FrmTigGraphic
    ''' <summary>
    ''' Holds the scan results from PNL_Create and the measurement state kept between mouse events.
    ''' Every handler reads and writes the one ValueCHT field, so a rebuild or a new scan changes
    ''' what the others see.
    ''' </summary>
    Structure S_ValueCHT
        ''' <summary>
        ''' Index into the filter table of the first row whose column 25 is true. CHT_Create and
        ''' CalcoloMisure add offsets to it to reach rows.
        ''' </summary>
        Dim ItemStartTime As Integer
        ''' <summary>
        ''' Index of the last included row, computed as ItemStartTime plus nPointAsseX minus 1 at
        ''' the end of PNL_Create.
        ''' </summary>
        Dim ItemEndTime As Integer
        ''' <summary>
        ''' ValueX and ValueY hold the chart cursor position read on mouse down and again on mouse
        ''' up, in axis units.
        ''' </summary>
        Dim ValueX As Double
        Dim ValueY As Double
        ''' <summary>
        ''' ValueDa and ValueA are the zero-based point indexes, counted from ItemStartTime, where
        ''' the dragged measure range starts and ends. CalcoloMisure swaps them when they are
        ''' reversed.
        ''' </summary>
        Dim ValueDa As Double
        Dim ValueA As Double
        ''' <summary>
        ''' Count of rows from the first included row to the latest included row, gaps included,
        ''' because pending gaps are added when the next included row arrives.
        ''' </summary>
        Dim nPointAsseX As Integer
        ''' <summary>
        ''' Count of included rows only. It is the number of items in each time combo and the
        ''' zero-based point position of the next included row.
        ''' </summary>
        Dim nPointAsseX_Real As Integer
        ''' <summary>
        ''' nPointAsseX_Jump counts excluded rows seen since the last included row, and
        ''' PointAsseX_Jump records that such a gap is pending.
        ''' </summary>
        Dim nPointAsseX_Jump As Integer
        Dim PointAsseX_Jump As Boolean
        ''' <summary>
        ''' Next free job slot in the XPointStartJob, XItemStartJob and XItemEndJob arrays.
        ''' PNL_Create starts it at 1.
        ''' </summary>
        Dim nLineStartJob As Integer
        ''' <summary>
        ''' Set to 0 or 1. A value of 1 means a mouse down in measure mode has stored ValueDa and is
        ''' waiting for the mouse up that stores ValueA.
        ''' </summary>
        Dim OnlyOneMeasure As Byte
        Dim WeldingDate As String
        Dim WeldingJob As Integer
    End Structure

    'TYPE CHART INITALIZATION
    Private MARGINE_ASSE_Y = 10
    ''' <summary>
    ''' The same margin for the secondary axis, which carries voltage when current is also shown.
    ''' </summary>
    Private MARGINE_ASSE_Y2 = 10
    Private CHT_COLOR_AXIS_X As System.Drawing.Color = Color.Gray
    Private CHT_COLOR_AXIS_Y As System.Drawing.Color = Color.Gray
    Private CHT_COLOR_AXIS_Y2 As System.Drawing.Color = Color.Gray
    'VALUE SERIE CHART
    Private SerieArea As Integer = 0
    Private SerieLineSize As Integer = 3
    ''' <summary>
    ''' Numeric format strings for point labels and axis labels: current shows whole numbers and
    ''' voltage one decimal.
    ''' </summary>
    Private SerieCurrentLabelFormat As String = "0"

    Private SerieVoltageLabelFormat As String = "0.0"
    Private SerieWireSpeedLabelFormat As String = "0.0"
    ''' <summary>
    ''' Field initializers run in declaration order, so this takes the voltage format already
    ''' assigned above.
    ''' </summary>
    Private SerieVoltageSpeedLabelFormat As String = SerieVoltageLabelFormat
    'VALUE SERIE CHART
    Private RifMarkerSize As Integer = 5
    Private RifMarkerStyleDw As System.Windows.Forms.DataVisualization.Charting.MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
    Private RifMarkerStyleUp As System.Windows.Forms.DataVisualization.Charting.MarkerStyle = DataVisualization.Charting.MarkerStyle.Star10
    Private ValueCHT As S_ValueCHT
    ''' <summary>
    ''' Slot n holds the zero-based plotted point position of job n's first row. PNL_Create fills
    ''' slots from 1 upward, and LineVerticalJob and CalloutAnnotationJob read them.
    ''' </summary>
    Private XPointStartJob(MAX_JOBS_GRAPHIC) As Integer
    ''' <summary>
    ''' Slot n holds the table row index of job n's first row. CalloutAnnotationJob reads that row's
    ''' time and the row just before it for the callout height.
    ''' </summary>
    Private XItemStartJob(MAX_JOBS_GRAPHIC) As Integer
    ''' <summary>
    ''' PNL_Create writes each included row into the slot of the next job not yet found. Slot n
    ''' therefore ends up holding the last included row before job n's first row, which is where job
    ''' n-1 ends.
    ''' </summary>
    Private XItemEndJob(MAX_JOBS_GRAPHIC) As Integer
    ''' <summary>
    ''' Colour and width of the dashed vertical line drawn at each job start.
    ''' </summary>
    Private LineInitJobColor As Color = Color.Black
    Private LineInitJobSize As Integer = 2
    Private VerticalJob1 As VerticalLineAnnotation = New VerticalLineAnnotation
    ''' <summary>
    ''' Slots 2 to 20 each pair a dashed line with a break callout. Because these are fields,
    ''' CHT_Annotation re-adds the same objects after every Annotations.Clear in CHT_Create, and
    ''' CB_TimeBreak toggles the callouts' visibility directly.
    ''' </summary>
    Private VerticalJob2 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob2 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob3 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob3 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob4 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob4 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob5 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob5 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob6 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob6 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob7 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob7 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob8 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob8 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob9 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob9 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob10 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob10 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob11 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob11 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob12 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob12 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob13 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob13 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob14 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob14 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob15 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob15 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob16 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob16 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob17 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob17 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob18 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob18 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob19 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob19 As CalloutAnnotation = New CalloutAnnotation
    Private VerticalJob20 As VerticalLineAnnotation = New VerticalLineAnnotation
    Private AnnotationJob20 As CalloutAnnotation = New CalloutAnnotation
    Private oRlaJob1 As RectangleAnnotation = New RectangleAnnotation
    Private oRlaJob2 As RectangleAnnotation = New RectangleAnnotation

    Private m_Rnd As Random = New Random()
    Private Rand As Random = New Random

    ''' <summary>
    ''' Random.Next excludes its upper bound, so each colour channel falls between 0 and 254, while
    ''' alpha is fixed at 255 for an opaque colour.
    ''' </summary>
    Public Function RandomRGBColor() As Color
        Return Color.FromArgb(255, m_Rnd.Next(0, 255), m_Rnd.Next(0, 255), m_Rnd.Next(0, 255))
    End Function
    'BACK
    Private Sub MSB_Back_Click(sender As Object, e As EventArgs) Handles MSB_Back.Click
        Me.Close()
    End Sub
    'FORM TILTE\BACK COLOR
    Private Sub FrmGraphic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The title joins the project name with the localized word for graphic, selected by the
        ' current language setting.
        Me.Text = STR_TITLE_PROJECT + " - " + STR_GRAPHIC(MVariablesTig.TIG_SettingValue.Type_Language)
        Me.BackColor = Color.White

        ' The order matters. Layout setup comes first, then PNL_Create fills ValueCHT, the job
        ' arrays and the combo selections, and CHT_Create reads all of them to build the chart.
        CHT_Init()
        PNL_Init()
        SS_Init()

        FrmGraphic_ChangeLanguage()

        'ASSE X STEP - ASSE Y STEP
        PNL_Create()
        'COLLEGAMENTO VALORI E CREAZIONE DEL GRAFICO
        CHT_Create()

        ' Changing these raises CheckedChanged, and those handlers call CHT_Create and
        ' Measure_Create again with the boxes' new values.
        CB_Current.Checked = True
        CB_Voltage.Checked = True
    End Sub
    'SET CHART IMAGE
    Private Sub SetChartImage(ByVal area As ChartArea, ByVal imgpath As String)
        ' The background name is cleared first, so the area no longer refers to an image while the
        ' old named images are disposed and removed.
        area.BackImage = ""
        For Each img As NamedImage In CHT_Tig.Images
            img.Dispose()
        Next
        CHT_Tig.Images.Clear()
        ' Image.FromFile throws when the path does not exist or is not a readable image, and in
        ' that case the area keeps the empty background set above.
        CHT_Tig.Images.Add(New NamedImage("Close.png", Image.FromFile(imgpath)))
        area.BackImage = "Close.png"
    End Sub
    'INIT PNL
    Private Sub PNL_Init()
        ' The panel docks at the top and scrolls, so its group boxes stay reachable when the
        ' window is narrower than they are.
        With PNL
            .AutoScroll = True
            .Dock = DockStyle.Top
            .Anchor = AnchorStyles.Left Or AnchorStyles.Top
        End With

        ' Group boxes take the FD_GB font and colour. Labels and check boxes take the FD_Label
        ' ones.
        GB_Data.Font = FD_GB.Font
        GB_Data.ForeColor = FD_GB.Color
        L_nJob.Font = FD_Label.Font
        L_nJob.ForeColor = FD_Label.Color
        L_Date.Font = FD_Label.Font
        L_Date.ForeColor = FD_Label.Color
        L_StrStartTime.Font = FD_Label.Font
        L_StrStartTime.ForeColor = FD_Label.Color
        L_StrEndTime.Font = FD_Label.Font
        L_StrEndTime.ForeColor = FD_Label.Color

        GB_Setting.Font = FD_GB.Font
        GB_Setting.ForeColor = FD_GB.Color
        L_StrStepAsseX.Font = FD_Label.Font
        L_StrStepAsseX.ForeColor = FD_Label.Color
        L_StrStepAsseY.Font = FD_Label.Font
        L_StrStepAsseY.ForeColor = FD_Label.Color
        L_StrStepAsseY2.Font = FD_Label.Font
        L_StrStepAsseY2.ForeColor = FD_Label.Color
        CB_TimeBreak.Font = FD_Label.Font
        CB_TimeBreak.ForeColor = FD_Label.Color

        GB_Item.Font = FD_GB.Font
        GB_Item.ForeColor = FD_GB.Color
        CB_Current.Font = FD_Label.Font
        CB_Current.ForeColor = FD_Label.Color
        CB_Voltage.Font = FD_Label.Font
        CB_Voltage.ForeColor = FD_Label.Color

        GB_Zoom.Font = FD_GB.Font
        GB_Zoom.ForeColor = FD_GB.Color
        BT_ZoomRestart.Font = FD_Label.Font
        BT_ZoomRestart.ForeColor = FD_Label.Color

        GB_Measure.Font = FD_GB.Font
        GB_Measure.ForeColor = FD_GB.Color
        L_Avg.Font = FD_Label.Font
        L_Avg.ForeColor = FD_Label.Color
        L_Max.Font = FD_Label.Font
        L_Max.ForeColor = FD_Label.Color
        L_Min.Font = FD_Label.Font
        L_Min.ForeColor = FD_Label.Color
        L_A.Font = FD_Label.Font
        L_A.ForeColor = FD_Label.Color
        L_V.Font = FD_Label.Font
        L_V.ForeColor = FD_Label.Color

        L_AvgCurrent.Font = FD_Label.Font
        L_AvgCurrent.ForeColor = FD_Label.Color
        L_AvgVoltage.Font = FD_Label.Font
        L_AvgVoltage.ForeColor = FD_Label.Color
        L_MaxCurrent.Font = FD_Label.Font
        L_MaxCurrent.ForeColor = FD_Label.Color
        L_MaxVoltage.Font = FD_Label.Font
        L_MaxVoltage.ForeColor = FD_Label.Color
        L_MinCurrent.Font = FD_Label.Font
        L_MinCurrent.ForeColor = FD_Label.Color
        L_MinVoltage.Font = FD_Label.Font
        L_MinVoltage.ForeColor = FD_Label.Color
    End Sub
    'INIT CHT
    Private Sub CHT_Init()
        With CHT_Tig
            .Enabled = True
            ' Fill docking lets the chart take whatever space the top panel and the bottom status
            ' strip leave.
            .Dock = DockStyle.Fill
            .Anchor = AnchorStyles.Left Or AnchorStyles.Top
        End With
    End Sub
    'INIT SS
    Private Sub SS_Init()
        With SS
            .AutoSize = False
            .Dock = DockStyle.Bottom
            ' Shows the path chosen in the menu form's open file dialog, read through its default
            ' form instance.
            SSL_FileName.Text = FrmTigMenu.OFD.FileName
        End With
    End Sub
    'ASSE X STEP - ASSE Y STEP
    Private Sub PNL_Create()
        ' flagstart becomes true at the first included row, so the start row, date and span
        ' counters are set only once.
        Dim flagstart As Boolean = False
        CB_StartTime.Items.Clear()
        CB_EndTime.Items.Clear()
        ' Every counter and slot is reset so that a repeated scan starts from nothing.
        ' nLineStartJob starts at 1 because slot 0 is never filled.
        ValueCHT.ItemStartTime = 0
        ValueCHT.ItemEndTime = 0
        ValueCHT.nPointAsseX = 0
        ValueCHT.nPointAsseX_Real = 0
        ValueCHT.nPointAsseX_Jump = 0
        ValueCHT.PointAsseX_Jump = 0
        ValueCHT.nLineStartJob = 1
        For i As Integer = 0 To 19
            XPointStartJob(i) = 0
            XItemStartJob(i) = 0
            XItemEndJob(i) = 0
        Next
        ' Column 25 must convert with CBool, for example "True" or "1". Any other text throws
        ' InvalidCastException and stops the scan.
        For x As Integer = 0 To MVariablesTig.TIG_ValueDataFilter.MaxRows - 1
            If CBool(MVariablesTig.TIG_StrRowDataFilter(x, 25)) = True Then
                If flagstart = False Then
                    flagstart = True
                    ' The first included row fixes ItemStartTime and the welding date, which comes
                    ' from column 2.
                    ValueCHT.ItemStartTime = x
                    ValueCHT.WeldingDate = UCase(String.Copy(MVariablesTig.TIG_StrRowDataFilter(x, 2)))
                    ' Excluded rows before the first included row have raised the gap count.
                    ' Zeroing it here keeps them out of the span, even though the pending flag
                    ' still lets the step below run once and add nothing.
                    ValueCHT.nPointAsseX_Jump = 0
                    ValueCHT.nPointAsseX = 0
                End If
                ' When excluded rows separate this row from the previous included one, their count
                ' is added so nPointAsseX spans the gap. Example: if rows 2, 3 and 5 are included,
                ' the span after row 5 is 4 while the real count is 3.
                If ValueCHT.PointAsseX_Jump Then
                    ValueCHT.nPointAsseX += ValueCHT.nPointAsseX_Jump
                    ValueCHT.PointAsseX_Jump = False
                    ValueCHT.nPointAsseX_Jump = 0
                End If
                ' A row whose column 0 converts to 0 is taken as the first row of a job. Slots
                ' start at 1, so slot n holds the nth job start, and at most 20 starts are
                ' recorded. XPointStartJob stores how many included rows came before that row,
                ' which is its zero-based position among the plotted points.
                If CInt(MVariablesTig.TIG_StrRowDataFilter(x, 0)) = 0 And ValueCHT.nLineStartJob <= MAX_JOBS_GRAPHIC Then
                    XPointStartJob(ValueCHT.nLineStartJob) = ValueCHT.nPointAsseX_Real
                    XItemStartJob(ValueCHT.nLineStartJob) = x
                    ValueCHT.nLineStartJob += 1
                End If
                ' While job n is the next slot to fill, every included row is written into
                ' XItemEndJob(n). The value left there is the last row before job n's own start
                ' row.
                If ValueCHT.nLineStartJob <= MAX_JOBS_GRAPHIC Then XItemEndJob(ValueCHT.nLineStartJob) = x

                ' Both combos list column 3 of each included row. Combo index k is the kth
                ' included row, and CHT_Create turns the chosen indexes back into row offsets.
                CB_StartTime.Items.Add(MVariablesTig.TIG_StrRowDataFilter(x, 3))
                CB_EndTime.Items.Add(MVariablesTig.TIG_StrRowDataFilter(x, 3))

                ValueCHT.nPointAsseX += 1
                ValueCHT.nPointAsseX_Real += 1
            Else
                ' An excluded row adds to the pending gap. It reaches nPointAsseX only if a later
                ' included row follows it, so trailing excluded rows are never counted.
                ValueCHT.PointAsseX_Jump = True
                ValueCHT.nPointAsseX_Jump += 1
            End If
        Next
        ' Example: with rows 2, 3 and 5 included, ItemStartTime is 2, nPointAsseX is 4 and
        ' ItemEndTime is 5, the last included row. With no included rows it becomes -1.
        ValueCHT.ItemEndTime = ValueCHT.ItemStartTime + (ValueCHT.nPointAsseX - 1)

        'COMPONENT INITIALIZATION
        TB_WeldingJobs.Text = MVariablesTig.TIG_ValueDataFilter.nJobSelected
        ' Prefixes "20" to the text taken from column 2.
        TB_WeldingDate.Text = "20" + ValueCHT.WeldingDate
        ' The whole range is selected at first. With no included rows the start combo is empty,
        ' and setting index 0 throws ArgumentOutOfRangeException.
        CB_StartTime.SelectedIndex = 0
        CB_EndTime.SelectedIndex = ValueCHT.nPointAsseX_Real - 1
        ' Assigning these texts raises their TextChanged handlers, which write each value as an
        ' interval into the chart area at index 0.
        TB_StepAsseX.Text = STEP_ASSEX
        TB_StepAsseY.Text = STEP_ASSEY
        TB_StepAsseY2.Text = 5
        ' Break callouts, zoom and measure all start off, and the zoom scroll bar and reset button
        ' stay disabled until zoom is checked.
        CB_TimeBreak.Checked = False
        CB_Zoom.Checked = False
        HSB_Zoom.Enabled = False
        BT_ZoomRestart.Enabled = False
        CB_Measure.Checked = False
    End Sub
    'COLLEGAMENTO VALORI E CREAZIONE DEL GRAFICO
    Private Sub CHT_Create()
        Dim vValore As Double
        ' Starting values of 1000 for the minimum and 0 for the maximum let the first reading
        ' replace both, as long as readings fall between 0 and 1000.
        Dim vValoreMin As Double = 1000
        Dim vValoreMax As Double = 0
        Dim vValoreSecMin As Double = 1000
        Dim vValoreSecMax As Double = 0
        ' vPointAsseX is counted only inside the current branch. With current unchecked it stays
        ' 0, and the X step chosen below becomes 1.
        Dim vPointAsseX As Integer = 0

        ' Series, area and annotations are all rebuilt on each call. Clearing the annotations is
        ' what lets the reused job objects be added again without duplicates.
        CHT_Tig.Series.Clear()
        CHT_Tig.ChartAreas.Clear()
        CHT_Tig.Annotations.Clear()
        ' Unchecking the box here, when it was checked, toggles every callout through its handler.
        ' CalloutAnnotationJob then creates the drawn callouts hidden, so the box and the callouts
        ' both end up off.
        CB_TimeBreak.Checked = False

        '·······················································
        ' B. Calculate Y-Max value to set the vertical scale
        If CB_Current.Checked Then
            For i As Integer = 0 To MVariablesTig.TIG_ValueDataFilter.MaxRows - 1
                If CBool(MVariablesTig.TIG_StrRowDataFilter(i, 25)) = True Then
                    vValore = CDbl(MVariablesTig.TIG_StrRowDataFilter(i, 8))
                    ' vValoreMin keeps the smaller reading and vValoreMax the larger, starting
                    ' from 1000 and 0. The axis lines below use them in that sense. Example:
                    ' currents from 80 to 150 give vValoreMin 80, vValoreMax 150, and an axis from
                    ' 70 to 160 with margin 10.
                    If vValoreMin >= vValore Then vValoreMin = vValore
                    If vValoreMax <= vValore Then vValoreMax = vValore
                    vPointAsseX += 1
                End If
            Next
            ' The series is created and later found by the name in SerieCurrent. CHT_MouseMove
            ' compares hit series against the same name.
            CHT_Tig.Series.Add(SerieCurrent)
            With CHT_Tig.Series(SerieCurrent)
                'Setting Type of value
                .Color = FD_CurrentY.Color
                .BorderWidth = SerieLineSize
                .ChartType = SeriesChartType.Line
                .BorderDashStyle = ChartDashStyle.Solid
                'Setting font of value
                .Font = FD_CurrentY.Font
                .LabelForeColor = FD_CurrentY.Color
                .LabelFormat = SerieCurrentLabelFormat
                .YValueType = ChartValueType.Double
                .YAxisType = AxisType.Primary
                'Setting marker of retroreflector
                .MarkerSize = RifMarkerSize
                .MarkerStyle = RifMarkerStyleDw
            End With
        End If

        If CB_Voltage.Checked Then
            For i As Integer = 0 To MVariablesTig.TIG_ValueDataFilter.MaxRows - 1
                If CBool(MVariablesTig.TIG_StrRowDataFilter(i, 25)) = True Then
                    ' Column 9 feeds the voltage min and max. These are tracked separately so
                    ' voltage gets its own axis range.
                    vValore = CDbl(MVariablesTig.TIG_StrRowDataFilter(i, 9))
                    If vValoreSecMin >= vValore Then vValoreSecMin = vValore
                    If vValoreSecMax <= vValore Then vValoreSecMax = vValore
                End If
            Next

            CHT_Tig.Series.Add(SerieVoltage)
            With CHT_Tig.Series(SerieVoltage)
                'Setting Type of value 
                .Color = FD_VoltageY.Color
                .BorderWidth = SerieLineSize
                .ChartType = SeriesChartType.Line
                .BorderDashStyle = ChartDashStyle.Solid
                .Font = FD_VoltageY.Font
                .LabelForeColor = FD_VoltageY.Color
                .LabelFormat = SerieVoltageLabelFormat
                .YValueType = ChartValueType.Double
                ' When current is also shown, voltage moves to the secondary axis so each line
                ' keeps its own scale. Shown alone, it uses the primary axis.
                If CB_Current.Checked Then
                    .YAxisType = AxisType.Secondary
                Else
                    .YAxisType = AxisType.Primary
                End If
                .MarkerSize = RifMarkerSize
                .MarkerStyle = RifMarkerStyleDw
            End With
        End If

        '·······················································
        ' C. Create a new ChartArea
        CHT_Tig.ChartAreas.Add(SerieArea)
        With CHT_Tig.ChartAreas(SerieArea) ' actual chart area

            .BackColor = CD_Chart.Color

            'setup the X axis (time axis)
            .AxisX.MajorGrid.Enabled = True
            .AxisX.MajorGrid.LineColor = CHT_COLOR_AXIS_X
            .AxisX.LabelStyle.Font = FD_TimeX.Font
            .AxisX.LabelStyle.ForeColor = FD_TimeX.Color
            ' The X labels are the time strings from column 3, shown at a 45 degree slant so long
            ' times do not overlap.
            .AxisX.LabelStyle.Format = STR_UNIT_HHMMSSF(1)
            .AxisX.LabelStyle.Angle = -45
            .AxisX.TitleFont = FD_TimeX.Font
            .AxisX.TitleForeColor = FD_TimeX.Color
            .AxisX.Title = STR_UNIT_HHMMSSF(1)

            ' Any zoom left on the previous area is dropped, so a rebuild always starts from the
            ' full view.
            .AxisX.ScaleView.ZoomReset()
            .AxisY.ScaleView.ZoomReset()
            .AxisY2.ScaleView.ZoomReset()

            ' The X step depends on the number of plotted points: below 10 it is 1, above 200 it
            ' is one twentieth, and otherwise it is 5. Example: 450 points give Fix(22.5), which
            ' is 22.
            If vPointAsseX < 10 Then
                TB_StepAsseX.Text = 1
            ElseIf vPointAsseX > 200 Then
                TB_StepAsseX.Text = Fix(vPointAsseX / 20)
            Else
                TB_StepAsseX.Text = 5
            End If
            .AxisX.Interval = CInt(TB_StepAsseX.Text)

            If CB_Current.Checked Then
                .AxisY.MajorGrid.Enabled = True
                .AxisY.MajorGrid.LineColor = CHT_COLOR_AXIS_Y
                .AxisY.LabelStyle.Font = FD_CurrentY.Font
                .AxisY.LabelStyle.ForeColor = FD_CurrentY.Color
                .AxisY.LabelStyle.Format = SerieCurrentLabelFormat
                .AxisY.LabelStyle.Angle = 0
                .AxisY.TitleFont = FD_CurrentY.Font
                .AxisY.TitleForeColor = FD_CurrentY.Color
                .AxisY.Title = STR_UNIT_A(1)
                ' With margin 10, currents from 80 to 150 give an axis from 70 to 160.
                .AxisY.Maximum = vValoreMax + MARGINE_ASSE_Y
                .AxisY.Minimum = vValoreMin - MARGINE_ASSE_Y
                .AxisY.Interval = CInt(TB_StepAsseY.Text)
            End If

            If CB_Voltage.Checked Then
                ' AxisType.Primary is 0 and Secondary is 1, so this branch runs only when voltage
                ' was put on the secondary axis because current is also shown.
                If CInt(CHT_Tig.Series(SerieVoltage).YAxisType) Then
                    .AxisY2.MajorGrid.Enabled = True
                    .AxisY2.MajorGrid.LineColor = CHT_COLOR_AXIS_Y2
                    .AxisY2.LabelStyle.Font = FD_VoltageY.Font
                    .AxisY2.LabelStyle.ForeColor = FD_VoltageY.Color
                    .AxisY2.LabelStyle.Format = SerieVoltageLabelFormat
                    .AxisY2.LabelStyle.Angle = 0
                    .AxisY2.TitleFont = FD_VoltageY.Font
                    .AxisY2.TitleForeColor = FD_VoltageY.Color
                    .AxisY2.Title = STR_UNIT_V(1)
                    .AxisY2.Maximum = vValoreSecMax + MARGINE_ASSE_Y2
                    .AxisY2.Minimum = vValoreSecMin - MARGINE_ASSE_Y2
                    ' The secondary axis uses its own step box, while voltage alone on the primary
                    ' axis uses the Y step box.
                    .AxisY2.Interval = CInt(TB_StepAsseY2.Text)
                Else
                    .AxisY.MajorGrid.Enabled = True
                    .AxisY.MajorGrid.LineColor = CHT_COLOR_AXIS_Y
                    .AxisY.LabelStyle.Font = FD_VoltageY.Font
                    .AxisY.LabelStyle.ForeColor = FD_VoltageY.Color
                    .AxisY.LabelStyle.Format = SerieVoltageLabelFormat
                    .AxisY.LabelStyle.Angle = 0
                    .AxisY.TitleFont = FD_VoltageY.Font
                    .AxisY.TitleForeColor = FD_VoltageY.Color
                    .AxisY.Title = STR_UNIT_V(1)
                    ' Voltage alone takes the primary axis with the primary margin, so its limits
                    ' come from the voltage readings, not the current ones.
                    .AxisY.Maximum = vValoreSecMax + MARGINE_ASSE_Y
                    .AxisY.Minimum = vValoreSecMin - MARGINE_ASSE_Y
                    .AxisY.Interval = CInt(TB_StepAsseY.Text)
                End If
            End If
        End With

        ' The legend is hidden. Each item check box takes its series colour when checked, which
        ' shows the same information.
        CHT_Tig.Legends(0).Enabled = False

        'START\END TIME ITEM ---------------
        Dim nStart As Integer = ValueCHT.ItemStartTime + CB_StartTime.SelectedIndex
        ' The rows after the chosen end item are taken off ItemEndTime. Example: with ItemEndTime
        ' 59, 50 items and end index 45, plotting ends at row 59 minus 4, which is 55.
        Dim nFinish As Integer = ValueCHT.ItemEndTime - (ValueCHT.nPointAsseX_Real - 1 - CB_EndTime.SelectedIndex)
        ' An index of -1 means no item is selected. The range then falls back to the first or last
        ' included row, and the combo shows that row's time text.
        If CB_StartTime.SelectedIndex = -1 Then
            nStart = ValueCHT.ItemStartTime
            CB_StartTime.Text = MVariablesTig.TIG_StrRowDataFilter(nStart, 3)
        End If
        If CB_EndTime.SelectedIndex = -1 Then
            nFinish = ValueCHT.ItemEndTime
            CB_EndTime.Text = MVariablesTig.TIG_StrRowDataFilter(nFinish, 3)
        End If

        'SERIALS ITEM ---------------
        For x As Integer = nStart To nFinish
            If CBool(MVariablesTig.TIG_StrRowDataFilter(x, 25)) = True Then
                If CB_Current.Checked Then
                    vValore = CDbl(MVariablesTig.TIG_StrRowDataFilter(x, 8))
                    ' The X values are strings, so the chart numbers the points 1, 2, 3 along X
                    ' and uses the strings as axis labels. That is why annotation anchors use the
                    ' point position plus 1.
                    CHT_Tig.Series(SerieCurrent).Points.AddXY(MVariablesTig.TIG_StrRowDataFilter(x, 3), vValore)
                End If
                If CB_Voltage.Checked Then
                    vValore = CDbl(MVariablesTig.TIG_StrRowDataFilter(x, 9))
                    CHT_Tig.Series(SerieVoltage).Points.AddXY(MVariablesTig.TIG_StrRowDataFilter(x, 3), vValore)
                End If
            End If
        Next
        ' The annotations come after the area and series exist because they bind to this area's
        ' axes and its name.
        CHT_Annotation()
        CB_Zoom.Enabled = True
    End Sub
    'JOB START LINES AND BREAK TIME CALLOUTS
    Private Sub CHT_Annotation()
        ' A line and a callout are drawn for each job from 2 up to nJobSelected. Job 1 has no
        ' break before it, and slot 20 is the last one these fields cover.
        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 2 Then
            LineVerticalJob(VerticalJob2, 2)
            CalloutAnnotationJob(AnnotationJob2, 2, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 3 Then
            LineVerticalJob(VerticalJob3, 3)
            CalloutAnnotationJob(AnnotationJob3, 3, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 4 Then
            LineVerticalJob(VerticalJob4, 4)
            CalloutAnnotationJob(AnnotationJob4, 4, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 5 Then
            LineVerticalJob(VerticalJob5, 5)
            CalloutAnnotationJob(AnnotationJob5, 5, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 6 Then
            LineVerticalJob(VerticalJob6, 6)
            CalloutAnnotationJob(AnnotationJob6, 6, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 7 Then
            LineVerticalJob(VerticalJob7, 7)
            CalloutAnnotationJob(AnnotationJob7, 7, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 8 Then
            LineVerticalJob(VerticalJob8, 8)
            CalloutAnnotationJob(AnnotationJob8, 8, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 9 Then
            LineVerticalJob(VerticalJob9, 9)
            CalloutAnnotationJob(AnnotationJob9, 9, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 10 Then
            LineVerticalJob(VerticalJob10, 10)
            CalloutAnnotationJob(AnnotationJob10, 10, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 11 Then
            LineVerticalJob(VerticalJob11, 11)
            CalloutAnnotationJob(AnnotationJob11, 11, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 12 Then
            LineVerticalJob(VerticalJob12, 12)
            CalloutAnnotationJob(AnnotationJob12, 12, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 13 Then
            LineVerticalJob(VerticalJob13, 13)
            CalloutAnnotationJob(AnnotationJob13, 13, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 14 Then
            LineVerticalJob(VerticalJob14, 14)
            CalloutAnnotationJob(AnnotationJob14, 14, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 15 Then
            LineVerticalJob(VerticalJob15, 15)
            CalloutAnnotationJob(AnnotationJob15, 15, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 16 Then
            LineVerticalJob(VerticalJob16, 16)
            CalloutAnnotationJob(AnnotationJob16, 16, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 17 Then
            LineVerticalJob(VerticalJob17, 17)
            CalloutAnnotationJob(AnnotationJob17, 17, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 18 Then
            LineVerticalJob(VerticalJob18, 18)
            CalloutAnnotationJob(AnnotationJob18, 18, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 19 Then
            LineVerticalJob(VerticalJob19, 19)
            CalloutAnnotationJob(AnnotationJob19, 19, 0)
        End If

        If MVariablesTig.TIG_ValueDataFilter.nJobSelected >= 20 Then
            LineVerticalJob(VerticalJob20, 20)
            CalloutAnnotationJob(AnnotationJob20, 20, 0)
        End If

    End Sub
    'INIT LINE VERTICAL
    Private Sub LineVerticalJob(ByRef nLineJob As VerticalLineAnnotation, ByRef nJob As Integer)
        ' Configures the reused annotation object passed in and adds it to the chart, anchored in
        ' X axis units at job nJob's first plotted point.
        With nLineJob
            ' Binding to this area's axes makes AnchorX an axis value. Clipping keeps the line
            ' inside the plot when the view is zoomed.
            .AxisX = CHT_Tig.ChartAreas(SerieArea).AxisX
            .AxisY = CHT_Tig.ChartAreas(SerieArea).AxisY
            .ClipToChartArea = CHT_Tig.ChartAreas(SerieArea).Name
            .Visible = True
            .IsSizeAlwaysRelative = False
            ' An infinite line spans the whole plot height, so no Y anchor or height is needed.
            .IsInfinitive = True

            .LineWidth = LineInitJobSize
            .LineColor = LineInitJobColor
            .LineDashStyle = ChartDashStyle.Dash

            ' This is the one-based point number of the job's first row, counted from the chosen
            ' start time.
            .AnchorX = XPointStartJob(nJob) + 1 - CB_StartTime.SelectedIndex
            ' Example: a job whose first row sits at point position 30, with start index 10, gets
            ' AnchorX 21, which is the 21st plotted point.
            CHT_Tig.Annotations.Add(nLineJob)
        End With

    End Sub
    'INIT CALL
    Private Sub CalloutAnnotationJob(ByRef nCallJob As CalloutAnnotation, ByRef nAnnotation As Integer, ByRef yPos As Integer)
        ' Reads the first eight characters of the column 3 time text at the end of job n-1 and at
        ' the start of job n. Both are parsed as hh:mm:ss outside the Try, so text that is too
        ' short or does not parse raises out of this method.
        Dim ItEnd As String = MVariablesTig.TIG_StrRowDataFilter(XItemEndJob(nAnnotation), 3).Substring(0, 8)
        Dim ItStart As String = MVariablesTig.TIG_StrRowDataFilter(XItemStartJob(nAnnotation), 3).Substring(0, 8)
        Dim DtEnd As Double = TimeSpan.Parse(ItEnd).TotalSeconds
        Dim DtStart As Double = TimeSpan.Parse(ItStart).TotalSeconds
        ' The break is the start of job n minus the end of job n-1, in seconds. Example: 10:15:30
        ' to 10:17:05 gives 95 s, shown as 00:01:35. A break across midnight has one day added:
        ' 23:59:50 to 00:00:20 gives 30 s.
        Dim Dt As Double = DtStart - DtEnd
        If Dt < 0 Then Dt += 86400
        ' Dt holds whole seconds because only hh:mm:ss was parsed. After the midnight correction
        ' it falls between 0 and 86399.
        Dim TS As New TimeSpan(0, 0, Dt)

        Try

            With nCallJob
                ' The callout shows three lines: the localized break label, the duration as
                ' hh:mm:ss, and the unit text.
                .Text = STR_BREAK_TIME(MVariablesTig.TIG_SettingValue.Type_Language) + Environment.NewLine + TS.ToString() + Environment.NewLine + STR_UNIT_HHMMSS(1)
                .AxisX = CHT_Tig.ChartAreas(SerieArea).AxisX
                .AxisY = CHT_Tig.ChartAreas(SerieArea).AxisY
                .ClipToChartArea = CHT_Tig.ChartAreas(SerieArea).Name
                ' Callouts start hidden. CB_TimeBreak_CheckedChanged flips their visibility.
                .Visible = False
                .IsSizeAlwaysRelative = False
                .BackColor = Color.Moccasin

                .LineWidth = 1
                .LineColor = Color.Black
                .LineDashStyle = ChartDashStyle.Solid

                .CalloutStyle = CalloutStyle.RoundedRectangle
                .AnchorAlignment = ContentAlignment.BottomCenter
                ' It uses the same X as the job's dashed line, so the box points at the line.
                .AnchorX = XPointStartJob(nAnnotation) + 1 - CB_StartTime.SelectedIndex

                ' The callout height is the reading in the row just before the job's first row.
                ' Current is used when shown and voltage otherwise, which matches whichever series
                ' is on the primary axis.
                If CB_Current.Checked = True Then
                    .AnchorY = CInt(MVariablesTig.TIG_StrRowDataFilter(XItemStartJob(nAnnotation) - 1, 8))
                ElseIf CB_Voltage.Checked = True Then
                    .AnchorY = CInt(MVariablesTig.TIG_StrRowDataFilter(XItemStartJob(nAnnotation) - 1, 9))
                End If
            End With

            CHT_Tig.Annotations.Add(nCallJob)
        Catch ex As Exception
            ' Any failure while setting up this callout is shown in a message box, and this
            ' callout is then not added to the chart.
            MessageBox.Show(ex.Message, STR_ERROR(MVariablesTig.TIG_SettingValue.Type_Language), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a red "T" box at job nJob's point position. Unlike the lines, it uses XPointStartJob
    ''' without the plus-1 offset and a fixed Y anchor. It can be selected but not moved, resized or
    ''' edited.
    ''' </summary>
    Private Sub RectangleJob(ByRef nRectJob As RectangleAnnotation, ByRef nJob As Integer)
        With nRectJob
            .Text = "T"
            .AxisX = CHT_Tig.ChartAreas(SerieArea).AxisX
            .AxisY = CHT_Tig.ChartAreas(SerieArea).AxisY
            .ClipToChartArea = CHT_Tig.ChartAreas(SerieArea).Name
            .Visible = True
            .Width = 10
            .Height = 10

            .BackColor = Color.Red

            .AnchorX = XPointStartJob(nJob)
            .AnchorY = 104

            .AllowSelecting = True
            .AllowMoving = False
            .AllowPathEditing = False
            .AllowTextEditing = False
            .AllowResizing = False
        End With
        CHT_Tig.Annotations.Add(nRectJob)
    End Sub
    'HOVER MOUSE
    Private Sub CHT_MouseMove(sender As Object, e As MouseEventArgs) Handles CHT_Tig.MouseMove
        ' Hover labels work only outside measure mode, where the cursor is free. Moving off a data
        ' point restores the default cursor and changes nothing else.
        If CB_Measure.Checked = False Then
            Dim result As HitTestResult = Me.CHT_Tig.HitTest(e.X, e.Y)

            If result.ChartElementType <> DataVisualization.Charting.ChartElementType.DataPoint Then
                Me.Cursor = Cursors.Default
                Return
            End If

            ' Every point in the hovered series loses its label and gets the Dw marker first, so
            ' only one point of that series is labelled at a time. The labelled point shows its Y
            ' value with the unit and the Up marker.
            If result.Series.Name = SerieCurrent Then
                With CHT_Tig.Series(SerieCurrent)
                    For i = 0 To .Points.Count - 1
                        .Points(i).Label = String.Empty
                        .Points(i).MarkerStyle = RifMarkerStyleDw
                    Next
                End With
                With CHT_Tig.Series(SerieCurrent).Points(result.PointIndex)
                    .Label = .YValues(0) & STR_UNIT_A(0)
                    .Font = FD_CurrentRif.Font
                    .LabelForeColor = FD_CurrentRif.Color
                    .LabelBackColor = FD_CurrentY.Color
                    .MarkerStyle = RifMarkerStyleUp
                End With
                Me.Cursor = Cursors.Hand
            End If

            If result.Series.Name = SerieVoltage Then
                With CHT_Tig.Series(SerieVoltage)
                    For i = 0 To .Points.Count - 1
                        .Points(i).Label = String.Empty
                        .Points(i).MarkerStyle = RifMarkerStyleDw
                    Next
                End With
                With CHT_Tig.Series(SerieVoltage).Points(result.PointIndex)
                    .Label = .YValues(0) & STR_UNIT_V(0)
                    .Font = FD_VoltageRif.Font
                    .LabelForeColor = FD_VoltageRif.Color
                    .LabelBackColor = FD_VoltageY.Color
                    .MarkerStyle = RifMarkerStyleUp
                End With
                Me.Cursor = Cursors.Hand
            End If

            ' For this series, labels and markers are only cleared. No point is highlighted and
            ' the cursor is not changed.
            If result.Series.Name = SerieWireSpeed Then
                With CHT_Tig.Series(SerieWireSpeed)
                    For i = 0 To .Points.Count - 1
                        .Points(i).Label = String.Empty
                        .Points(i).MarkerStyle = RifMarkerStyleDw
                    Next
                End With
            End If
        End If
    End Sub
    'MOUSE DOWN
    Private Sub CHT_MouseDown(sender As Object, e As MouseEventArgs) Handles CHT_Tig.MouseDown
        If CB_Measure.Checked = True Then
            ' Measure_Create enables the X cursor in measure mode, so its position is a point
            ' number along X in axis units.
            ValueCHT.ValueX = CHT_Tig.ChartAreas(SerieArea).CursorX.Position
            ValueCHT.ValueY = CHT_Tig.ChartAreas(SerieArea).CursorY.Position

            If ValueCHT.OnlyOneMeasure = 0 Then
                ' The cursor X position counts points from the chosen start, so minus 1 plus the
                ' start index is a zero-based point index from ItemStartTime. When it falls just
                ' outside the chosen start and end indexes it is moved back by one step only.
                ValueCHT.ValueDa = CInt(ValueCHT.ValueX.ToString()) - 1 + CB_StartTime.SelectedIndex
                ' Example: with start index 10, a cursor at 1 gives 10. A cursor at 0, left of the
                ' first point, gives 9, which is raised to 10.
                If ValueCHT.ValueDa < CB_StartTime.SelectedIndex Then
                    ValueCHT.ValueDa += 1
                ElseIf ValueCHT.ValueDa > CB_EndTime.SelectedIndex Then
                    ValueCHT.ValueDa -= 1
                End If
                ValueCHT.OnlyOneMeasure = 1

            End If
        Else
            ' Leaving measure mode clears the flag, so the next measurement starts with a fresh
            ' mouse down.
            ValueCHT.OnlyOneMeasure = 0
        End If
    End Sub
    'MOUSE UP
    Private Sub CHT_MouseUp(sender As Object, e As MouseEventArgs) Handles CHT_Tig.MouseUp
        If CB_Measure.Checked = True Then
            ValueCHT.ValueX = CHT_Tig.ChartAreas(SerieArea).CursorX.Position
            ValueCHT.ValueY = CHT_Tig.ChartAreas(SerieArea).CursorY.Position

            ' The end is taken only after a mouse down has stored the start. Clearing the flag
            ' before CalcoloMisure lets the next press begin a new range.
            If ValueCHT.OnlyOneMeasure = 1 Then
                ValueCHT.ValueA = CInt(ValueCHT.ValueX.ToString()) - 1 + CB_StartTime.SelectedIndex
                If ValueCHT.ValueA < CB_StartTime.SelectedIndex Then
                    ValueCHT.ValueA += 1
                ElseIf ValueCHT.ValueA > CB_EndTime.SelectedIndex Then
                    ValueCHT.ValueA -= 1
                End If
                ValueCHT.OnlyOneMeasure = 0
                CalcoloMisure()
            End If
        End If
    End Sub
    'SCROLL BAR CHANGE
    Private Sub CHT_AxisViewChanged(sender As Object, e As ViewEventArgs) Handles CHT_Tig.AxisViewChanged

    End Sub
    'ITEM START TIME CHANGE
    Private Sub CB_StartTime_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CB_StartTime.SelectionChangeCommitted
        ' Rebuilding reads the new index as the first plotted row and places the job lines and
        ' callouts again relative to it.
        CHT_Create()
    End Sub
    'ITEM END TIME CHANGE
    Private Sub CB_EndTime_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CB_EndTime.SelectionChangeCommitted
        ' Rebuilding reads the new end index to find the last plotted row.
        CHT_Create()
    End Sub

    'CHANGE SETTING STEP ASSE X
    '***********************************************************************************
    Private Sub TB_StepAsseX_TextChanged(sender As Object, e As EventArgs) Handles TB_StepAsseX.TextChanged
        ' Empty text is skipped because CInt("") throws, and "0" is skipped as well, so the
        ' previous interval stays.
        If TB_StepAsseX.Text <> "" And TB_StepAsseX.Text <> "0" Then
            CHT_Tig.ChartAreas(SerieArea).AxisX.Interval = CInt(TB_StepAsseX.Text)
        End If
    End Sub
    'CHANGE SETTING STEP ASSE X
    '***********************************************************************************
    Private Sub TB_StepAsseX_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_StepAsseX.KeyPress
        ' Digits and backspace are let through, and every other key is dropped by marking it
        ' handled.
        If IsNumeric(e.KeyChar) = False And Not (Asc(e.KeyChar) = Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    'CHANGE SETTING STEP ASSE Y1
    '***********************************************************************************
    Private Sub TB_StepAsseY_TextChanged(sender As Object, e As EventArgs) Handles TB_StepAsseY.TextChanged
        If TB_StepAsseY.Text <> "" And TB_StepAsseY.Text <> "0" Then
            ' Sets the interval of the primary Y axis in the chart area at index 0, which is the
            ' area CHT_Create builds.
            CHT_Tig.ChartAreas(0).AxisY.Interval = CInt(TB_StepAsseY.Text)
        End If
    End Sub
    'CHANGE SETTING STEP ASSE Y1
    '***********************************************************************************
    Private Sub TB_StepAsseY_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_StepAsseY.KeyPress
        ' Same key filter as the X step box: digits and backspace only.
        If IsNumeric(e.KeyChar) = False And Not (Asc(e.KeyChar) = Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    'CHANGE SETTING STEP ASSE Y2 Voltage
    '***********************************************************************************
    Private Sub TB_StepAsseY2_TextChanged(sender As Object, e As EventArgs) Handles TB_StepAsseY2.TextChanged
        If TB_StepAsseY2.Text <> "" And TB_StepAsseY2.Text <> "0" Then
            ' This interval is used only when voltage sits on the secondary axis, that is, when
            ' current is also shown.
            CHT_Tig.ChartAreas(0).AxisY2.Interval = CInt(TB_StepAsseY2.Text)
        End If
    End Sub
    'CHANGE SETTING STEP ASSE Y2 Voltage
    '***********************************************************************************
    Private Sub TB_StepAsseY2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_StepAsseY2.KeyPress
        ' Same key filter as the other step boxes.
        If IsNumeric(e.KeyChar) = False And Not (Asc(e.KeyChar) = Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    'CHANGE ITEM VOLTAGE CHECKED
    '***********************************************************************************
    Private Sub CB_Voltage_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Voltage.CheckedChanged
        ' When unchecked, the voltage readouts are zeroed and disabled. When checked, the box
        ' takes the voltage series colour, and the readouts are enabled only if measure mode is
        ' on.
        If CB_Voltage.Checked = False Then
            CB_Voltage.BackColor = PNL.BackColor
            CB_Voltage.ForeColor = SystemColors.ControlText
            L_AvgVoltage.Enabled = False
            L_AvgVoltage.Text = "0"
            L_MaxVoltage.Enabled = False
            L_MaxVoltage.Text = "0"
            L_MinVoltage.Enabled = False
            L_MinVoltage.Text = "0"
        Else
            CB_Voltage.BackColor = FD_VoltageY.Color
            CB_Voltage.ForeColor = Color.White
            If CB_Measure.Checked = True Then
                L_AvgVoltage.Enabled = True
                L_MaxVoltage.Enabled = True
                L_MinVoltage.Enabled = True
            End If
        End If

        ' CHT_Create replaces the chart area, which loses its cursor settings. Measure_Create then
        ' applies measure mode to the new area.
        CHT_Create()
        Measure_Create()
    End Sub
    'CHANGE ITEM CURRENT CHECKED
    '***********************************************************************************
    Private Sub CB_Current_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Current.CheckedChanged
        ' The same handling for current: readouts zeroed and disabled when unchecked, and the box
        ' coloured like the current series when checked.
        If CB_Current.Checked = False Then
            CB_Current.BackColor = PNL.BackColor
            CB_Current.ForeColor = SystemColors.ControlText
            L_AvgCurrent.Enabled = False
            L_AvgCurrent.Text = "0"
            L_MaxCurrent.Enabled = False
            L_MaxCurrent.Text = "0"
            L_MinCurrent.Enabled = False
            L_MinCurrent.Text = "0"
        Else
            CB_Current.BackColor = FD_CurrentY.Color
            CB_Current.ForeColor = Color.White
            If CB_Measure.Checked = True Then
                L_AvgCurrent.Enabled = True
                L_MaxCurrent.Enabled = True
                L_MinCurrent.Enabled = True
            End If
        End If
        ' Rebuild first, then apply measure state to the new chart area.
        CHT_Create()
        Measure_Create()
    End Sub

    'CHANGE ZOOM CHECKED
    '***********************************************************************************
    Private Sub CB_Zoom_CheckStateChanged(sender As Object, e As EventArgs) Handles CB_Zoom.CheckStateChanged
        ' Zoom and measure cannot both be on. Unchecking zoom re-enters this handler, which still
        ' sees measure on and returns at once.
        If CB_Measure.Checked = True Then
            CB_Zoom.Checked = False
            Return
        End If

        If CB_Zoom.Checked Then
            Dim VminScr As Integer = 0
            ' The scroll bar runs from 0 to the row span, and its value is the span minus the view
            ' size. Example: with a span of 100 and a view of 40 points, the bar sits at 60.
            Dim VmaxScr As Integer = ValueCHT.nPointAsseX

            BT_ZoomRestart.Enabled = True
            HSB_Zoom.Enabled = True
            HSB_Zoom.Maximum = VmaxScr
            HSB_Zoom.Minimum = VminScr
            CHT_Tig.Cursor = Cursors.Hand

            If CHT_Tig.ChartAreas(SerieArea).AxisX.ScaleView.Size > -1 Then
                HSB_Zoom.Value = CInt(HSB_Zoom.Maximum - CHT_Tig.ChartAreas(SerieArea).AxisX.ScaleView.Size)
            Else
                HSB_Zoom.Value = VminScr
            End If
            HSB_Zoom.LargeChange = 1
            HSB_Zoom.SmallChange = 1

            With CHT_Tig.ChartAreas(SerieArea)
                ' Turning on the X and Y cursors with selection lets a drag on the chart zoom into
                ' the chosen range, with scroll bars drawn inside the plot.
                .CursorX.IsUserEnabled = True
                .CursorX.IsUserSelectionEnabled = True
                .AxisX.ScaleView.Zoomable = True
                .AxisX.ScrollBar.IsPositionedInside = True

                .CursorY.IsUserEnabled = True
                .CursorY.IsUserSelectionEnabled = True
                .AxisY.ScaleView.Zoomable = True
                .AxisY.ScrollBar.IsPositionedInside = True
            End With
        Else
            ' Turning zoom off disables both cursors and zooming and restores the full view on all
            ' three axes.
            BT_ZoomRestart.Enabled = False
            HSB_Zoom.Enabled = False
            CHT_Tig.Cursor = Cursors.Default

            With CHT_Tig.ChartAreas(SerieArea)
                .CursorX.IsUserEnabled = False
                .CursorX.IsUserSelectionEnabled = False
                .AxisX.ScaleView.Zoomable = False
                .AxisX.ScrollBar.IsPositionedInside = False

                .CursorY.IsUserEnabled = False
                .CursorY.IsUserSelectionEnabled = False
                .AxisY.ScaleView.Zoomable = False
                .AxisY.ScrollBar.IsPositionedInside = False

                .AxisX.ScaleView.ZoomReset()
                .AxisY.ScaleView.ZoomReset()
                .AxisY2.ScaleView.ZoomReset()
            End With
        End If
    End Sub
    Private Sub HSB_Zoom_Scroll(sender As Object, e As ScrollEventArgs) Handles HSB_Zoom.Scroll
        If CB_Zoom.Checked Then
            ' Moving the bar right narrows the view: the view size is the maximum minus the new
            ' value. A value of 0 resets to the full view.
            CHT_Tig.ChartAreas(SerieArea).AxisX.ScaleView.Size = HSB_Zoom.Maximum - e.NewValue

            If HSB_Zoom.Value = "0" Then
                CHT_Tig.ChartAreas(SerieArea).AxisX.ScaleView.ZoomReset()
            End If
        End If
    End Sub
    Private Sub BT_ZoomRestart_Click(sender As Object, e As EventArgs) Handles BT_ZoomRestart.Click
        ' Restores the full view on all axes while zoom stays enabled.
        CHT_Tig.ChartAreas(SerieArea).AxisX.ScaleView.ZoomReset()
        CHT_Tig.ChartAreas(SerieArea).AxisY.ScaleView.ZoomReset()
        CHT_Tig.ChartAreas(SerieArea).AxisY2.ScaleView.ZoomReset()
    End Sub
    Private Sub CB_Zoom_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Zoom.CheckedChanged

    End Sub

    ''' <summary>
    ''' The chart is rebuilt first so measure mode is applied to a fresh area with no zoom left on
    ''' it.
    ''' </summary>
    Private Sub CB_Measure_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Measure.CheckedChanged
        CHT_Create()
        Measure_Create()
    End Sub
    Private Sub Measure_Create()
        ' When zoom is on, the measure box is unchecked. Its CheckedChanged handler runs again,
        ' rebuilds the chart and stops here a second time.
        If CB_Zoom.Checked = True Then
            CB_Measure.Checked = False
            Return
        End If
        ' Measure mode enables the readouts for the checked items and a user X cursor with range
        ' selection. Zooming is off and every axis view is scrolled back to position 0.
        If CB_Measure.Checked = True Then
            If CB_Current.Checked Then
                L_AvgCurrent.Enabled = True
                L_MaxCurrent.Enabled = True
                L_MinCurrent.Enabled = True
            End If
            If CB_Voltage.Checked Then
                L_AvgVoltage.Enabled = True
                L_MaxVoltage.Enabled = True
                L_MinVoltage.Enabled = True
            End If
            With CHT_Tig.ChartAreas(SerieArea)
                'RESET ZOOM
                .CursorX.IsUserEnabled = True
                .CursorX.IsUserSelectionEnabled = True

                .AxisX.ScaleView.Zoomable = False
                .AxisX.ScaleView.Position = 0
                .AxisX.ScrollBar.IsPositionedInside = False

                .AxisY.ScaleView.Zoomable = False
                .AxisY.ScaleView.Position = 0
                .AxisY.ScrollBar.IsPositionedInside = False

                .AxisY2.ScaleView.Zoomable = False
                .AxisY2.ScaleView.Position = 0
                .AxisY2.ScrollBar.IsPositionedInside = False

                .AxisX.ScrollBar.ButtonStyle = ScrollBarButtonStyles.All
            End With
        Else
            ' Leaving measure mode zeroes and disables all six readouts and turns the X cursor
            ' off.
            L_AvgCurrent.Enabled = False
            L_AvgCurrent.Text = "0"
            L_MaxCurrent.Enabled = False
            L_MaxCurrent.Text = "0"
            L_MinCurrent.Enabled = False
            L_MinCurrent.Text = "0"
            L_AvgVoltage.Enabled = False
            L_AvgVoltage.Text = "0"
            L_MaxVoltage.Enabled = False
            L_MaxVoltage.Text = "0"
            L_MinVoltage.Enabled = False
            L_MinVoltage.Text = "0"

            With CHT_Tig.ChartAreas(SerieArea)
                'RESET ZOOM
                .CursorX.IsUserEnabled = False
                .CursorX.IsUserSelectionEnabled = False

                .AxisX.ScaleView.Zoomable = False
                .AxisX.ScaleView.Position = 0
                .AxisX.ScrollBar.IsPositionedInside = False

                .AxisY.ScaleView.Zoomable = False
                .AxisY.ScaleView.Position = 0
                .AxisY.ScrollBar.IsPositionedInside = False

                .AxisY2.ScaleView.Zoomable = False
                .AxisY2.ScaleView.Position = 0
                .AxisY2.ScrollBar.IsPositionedInside = False
            End With
        End If
    End Sub

    ''' <summary>
    ''' Computes the average, maximum and minimum current and voltage over points ValueDa to ValueA
    ''' inclusive, reading rows ItemStartTime plus each index. Both columns are always read, but
    ''' only checked items are displayed.
    ''' </summary>
    Private Sub CalcoloMisure()
        Dim i As Double
        Dim Ia As Integer

        ' The maximum starts at 0 and the minimum at 10000, so the first reading replaces both
        ' when readings fall in that range.
        Dim ImisureMAX As Integer = 0
        Dim ImisureMIN As Integer = 10000
        Dim ImisureSUM As Integer = 0
        Dim Vi As Double
        Dim VmisureMAX As Double = 0
        Dim VmisureMIN As Double = 10000
        Dim VmisureSUM As Double = 0

        '***********************************************************************************
        If ValueCHT.ValueDa > ValueCHT.ValueA Then
            Dim buf As Double = ValueCHT.ValueDa
            ValueCHT.ValueDa = ValueCHT.ValueA
            ValueCHT.ValueA = buf
        End If
        For i = ValueCHT.ValueDa To ValueCHT.ValueA
            ' Column 8 text is converted to Integer, so current readings with decimals are rounded
            ' before they are summed and compared.
            Ia = MVariablesTig.TIG_StrRowDataFilter(ValueCHT.ItemStartTime + i, 8)
            ImisureSUM += Ia
            If Ia > ImisureMAX Then
                ImisureMAX = Ia
            End If
            If Ia < ImisureMIN Then
                ImisureMIN = Ia
            End If
            Vi = MVariablesTig.TIG_StrRowDataFilter(ValueCHT.ItemStartTime + i, 9)
            VmisureSUM += Vi
            If Vi > VmisureMAX Then
                VmisureMAX = Vi
            End If
            If Vi < VmisureMIN Then
                VmisureMIN = Vi
            End If
        Next

        If CB_Current.Checked Then
            ' The count includes both ends. Example: three rows reading 100, 110 and 120 give a
            ' sum of 330 and an average of 110.
            Dim nItem As Double = (ValueCHT.ValueA - ValueCHT.ValueDa) + 1
            Dim nAvg As Single = ImisureSUM / nItem
            ' For a Single, Nothing means 0. Zero is shown as plain "0" because the "#" format
            ' turns zero into empty text.
            If nAvg = Nothing Then
                L_AvgCurrent.Text = nAvg
            Else
                L_AvgCurrent.Text = nAvg.ToString("#")
            End If
            If ImisureMAX = Nothing Then
                L_MaxCurrent.Text = ImisureMAX
            Else
                L_MaxCurrent.Text = ImisureMAX.ToString("#")
            End If
            If ImisureMIN = Nothing Then
                L_MinCurrent.Text = ImisureMIN
            Else
                L_MinCurrent.Text = ImisureMIN.ToString("#")
            End If
        End If

        If CB_Voltage.Checked Then
            Dim nItem As Double = (ValueCHT.ValueA - ValueCHT.ValueDa) + 1
            Dim nAvg As Single = VmisureSUM / nItem
            If nAvg = Nothing Then
                L_AvgVoltage.Text = nAvg
            Else
                ' The "#.##" format shows at most two decimals with no leading zero. For example,
                ' 12.5 shows as "12.5" and 0.5 as ".5".
                L_AvgVoltage.Text = nAvg.ToString("#.##")
            End If
            If VmisureMAX = Nothing Then
                ' For zero, Str returns the number with a leading space, reserved for the sign of
                ' a non-negative value.
                L_MaxVoltage.Text = Str(VmisureMAX)
            Else
                L_MaxVoltage.Text = VmisureMAX.ToString("#.##")
            End If
            If VmisureMIN = Nothing Then
                L_MinVoltage.Text = VmisureMIN
            Else
                L_MinVoltage.Text = VmisureMIN.ToString("#.##")
            End If

        End If
    End Sub

    Private Sub FrmGraphic_ChangeLanguage()
        ' Every caption comes from a string array indexed by the language setting. The item check
        ' boxes are shown in upper case.
        GB_Data.Text = STR_DATA(MVariablesTig.TIG_SettingValue.Type_Language)
        L_nJob.Text = STR_NJOB(MVariablesTig.TIG_SettingValue.Type_Language)
        L_Date.Text = STR_DATE(MVariablesTig.TIG_SettingValue.Type_Language)
        L_StrStartTime.Text = STR_START_TIME(MVariablesTig.TIG_SettingValue.Type_Language)
        L_StrEndTime.Text = STR_END_TIME(MVariablesTig.TIG_SettingValue.Type_Language)

        GB_Setting.Text = STR_SETTING(MVariablesTig.TIG_SettingValue.Type_Language)
        L_StrStepAsseX.Text = STR_STEP_X_AXIS(MVariablesTig.TIG_SettingValue.Type_Language)
        L_StrStepAsseY.Text = STR_STEP_Y_AXIS(MVariablesTig.TIG_SettingValue.Type_Language)
        L_StrStepAsseY2.Text = STR_STEP_Y2_AXIS(MVariablesTig.TIG_SettingValue.Type_Language)
        CB_TimeBreak.Text = STR_BREAK_TIME(MVariablesTig.TIG_SettingValue.Type_Language)

        GB_Item.Text = STR_ITEM(MVariablesTig.TIG_SettingValue.Type_Language)
        CB_Current.Text = UCase(STR_CURRENT(MVariablesTig.TIG_SettingValue.Type_Language))
        CB_Voltage.Text = UCase(STR_VOLTAGE(MVariablesTig.TIG_SettingValue.Type_Language))

        GB_Zoom.Text = STR_ZOOM(MVariablesTig.TIG_SettingValue.Type_Language)
        BT_ZoomRestart.Text = STR_RESET(MVariablesTig.TIG_SettingValue.Type_Language)

        GB_Measure.Text = STR_MEASURE(MVariablesTig.TIG_SettingValue.Type_Language)
    End Sub

    'CHANGE SHOW TIME BREAK
    '***********************************************************************************
    Private Sub CB_TimeBreak_CheckedChanged(sender As Object, e As EventArgs) Handles CB_TimeBreak.CheckedChanged
        ' Each callout is toggled rather than set from Checked. The box and the callouts stay in
        ' step because CHT_Create unchecks the box before the drawn callouts are recreated hidden.
        ' Callouts for undrawn slots are toggled too, but they are not in the chart.
        AnnotationJob2.Visible = Not AnnotationJob2.Visible
        AnnotationJob3.Visible = Not AnnotationJob3.Visible
        AnnotationJob4.Visible = Not AnnotationJob4.Visible
        AnnotationJob5.Visible = Not AnnotationJob5.Visible
        AnnotationJob6.Visible = Not AnnotationJob6.Visible
        AnnotationJob7.Visible = Not AnnotationJob7.Visible
        AnnotationJob8.Visible = Not AnnotationJob8.Visible
        AnnotationJob9.Visible = Not AnnotationJob9.Visible
        AnnotationJob10.Visible = Not AnnotationJob10.Visible
        AnnotationJob11.Visible = Not AnnotationJob11.Visible
        AnnotationJob12.Visible = Not AnnotationJob12.Visible
        AnnotationJob13.Visible = Not AnnotationJob13.Visible
        AnnotationJob14.Visible = Not AnnotationJob14.Visible
        AnnotationJob15.Visible = Not AnnotationJob15.Visible
        AnnotationJob16.Visible = Not AnnotationJob16.Visible
        AnnotationJob17.Visible = Not AnnotationJob17.Visible
        AnnotationJob18.Visible = Not AnnotationJob18.Visible
        AnnotationJob19.Visible = Not AnnotationJob19.Visible
        AnnotationJob20.Visible = Not AnnotationJob20.Visible
    End Sub
    '***********************************************************************************
    Private Sub CHT_Tig_Click(sender As Object, e As EventArgs) Handles CHT_Tig.Click

    End Sub


End Class
