' Draws a chart from the rows of the shared filtered data table. Current, voltage and wire speed
' are selectable line series placed on a primary and a secondary Y axis. On load, PNL_Create scans
' the rows once and fills the time lists, the job tables and ValueCHT. CHT_Create then builds the
' series, the single chart area and the job annotations from that state, so PNL_Create must run
' first. The series boxes, time lists and measure box all rebuild the chart through CHT_Create. In
' measure mode, a mouse press and release on the chart mark a row range that CalcoloMisure
' summarises into labels, and zoom and measure switch each other off.
Imports Microsoft.Office.Interop

Public Class FrmMigGraphic

    ''' <summary>
    ''' Margin added above the highest and below the lowest value on the primary Y axis. Declared
    ''' Object, so MaxY1 + MARGINE_ASSE_Y is resolved at run time. With 10 and a current maximum of
    ''' 250, the axis tops out at 260.
    ''' </summary>
    Dim MARGINE_ASSE_Y As Object = 10
    ''' <summary>
    ''' Same kind of margin, applied wherever the secondary axis range is set.
    ''' </summary>
    Dim MARGINE_ASSE_Y2 As Object = 10
    Dim CHT_COLOR_AXIS_X As Color = Color.Gray
    Dim CHT_COLOR_AXIS_Y As Color = Color.Gray
    Dim CHT_COLOR_AXIS_Y2 As Color = Color.Gray
    ''' <summary>
    ''' Index of the only chart area CHT_Create adds. Every axis, cursor and annotation lookup goes
    ''' through ChartAreas(SerieArea), and the step-box handlers use index 0, which is the same
    ''' area.
    ''' </summary>
    Dim SerieArea As Integer = 0
    Dim SerieLineSize As Integer = 3
    ''' <summary>
    ''' Label formats for the series and their axes: current as a whole number, voltage and wire
    ''' speed with one decimal.
    ''' </summary>
    Dim SerieCurrentLabelFormat As String = "0"
    Dim SerieVoltageLabelFormat As String = "0.0"
    Dim SerieWireSpeedLabelFormat As String = "0.0"
    ''' <summary>
    ''' Copies the voltage format. This works because field initializers run in declaration order,
    ''' so SerieVoltageLabelFormat already holds its text.
    ''' </summary>
    Dim SerieVoltageSpeedLabelFormat As String = SerieVoltageLabelFormat
    ''' <summary>
    ''' Every point is drawn with the Dw marker style, and CHT_MouseMove switches only the hovered
    ''' point to the Up style.
    ''' </summary>
    Dim RifMarkerSize As Integer = 5
    Dim RifMarkerStyleDw As Windows.Forms.DataVisualization.Charting.MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
    Dim RifMarkerStyleUp As Windows.Forms.DataVisualization.Charting.MarkerStyle = DataVisualization.Charting.MarkerStyle.Star10
    ''' <summary>
    ''' Shared working state between PNL_Create, CHT_Create, the annotation builders and the measure
    ''' handlers. As a Structure held in a field, its members are changed in place.
    ''' </summary>
    Dim ValueCHT As S_ValueCHT
    ''' <summary>
    ''' Job tables indexed by job number from 1 and filled by PNL_Create. XPointStartJob holds the
    ''' kept-row position where each job starts, XItemStartJob that start's raw row index, and
    ''' XItemEndJob the raw row used as the end of the previous job.
    ''' </summary>
    Dim XPointStartJob(MAX_JOBS_GRAPHIC) As Integer
    Dim XItemStartJob(MAX_JOBS_GRAPHIC) As Integer
    Dim XItemEndJob(MAX_JOBS_GRAPHIC) As Integer
    Dim LineInitJobColor As Color = Color.Black
    Dim LineInitJobSize As Integer = 2
    ''' <summary>
    ''' One vertical line per job number, reused on every rebuild. CHT_Create clears the chart's
    ''' annotation list before CHT_Annotation adds them again, so an instance is not in the list
    ''' twice. CHT_Annotation starts at job 2, so VerticalJob1 is not added.
    ''' </summary>
    Dim VerticalJob1 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim VerticalJob2 As New DataVisualization.Charting.VerticalLineAnnotation
    ''' <summary>
    ''' Callouts that show the pause before each job from 2 on. They are added hidden and shown
    ''' through CB_TimeBreak.
    ''' </summary>
    Dim AnnotationJob2 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob3 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob3 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob4 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob4 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob5 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob5 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob6 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob6 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob7 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob7 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob8 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob8 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob9 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob9 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob10 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob10 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob11 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob11 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob12 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob12 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob13 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob13 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob14 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob14 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob15 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob15 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob16 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob16 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob17 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob17 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob18 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob18 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob19 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob19 As New DataVisualization.Charting.CalloutAnnotation
    Dim VerticalJob20 As New DataVisualization.Charting.VerticalLineAnnotation
    Dim AnnotationJob20 As New DataVisualization.Charting.CalloutAnnotation
    Dim oRlaJob1 As New System.Windows.Forms.DataVisualization.Charting.RectangleAnnotation
    Dim oRlaJob2 As New System.Windows.Forms.DataVisualization.Charting.RectangleAnnotation

    Dim m_Rnd As New Random
    Dim Rand As New Random

    ''' <summary>
    ''' Each channel comes from Next(0, 255), whose upper bound is exclusive, so components range
    ''' from 0 to 254 and alpha is always fully opaque.
    ''' </summary>
    Public Function RandomRGBColor() As Color
        Return Color.FromArgb(255, m_Rnd.Next(0, 255), m_Rnd.Next(0, 255), m_Rnd.Next(0, 255))
    End Function

    Private Sub MSB_Back_Click(sender As Object, e As EventArgs) Handles MSB_Back.Click
        Me.Close()
    End Sub

    Private Sub FrmGraphic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = STR_TITLE_PROJECT & " - " & STR_GRAPHIC(MIG_SettingValue.Type_Language)
        Me.BackColor = Color.White
        CHT_Init()
        PNL_Init()
        SS_Init()
        FrmGraphic_ChangeLanguage()
        ' Order matters: PNL_Create fills ValueCHT, the job tables and the time lists that
        ' CHT_Create reads, so it must run before the first chart build.
        PNL_Create()
        CHT_Create()
        ' Each assignment that changes a box's state raises its CheckedChanged handler, which
        ' colours the box and runs CHT_Create and Measure_Create again.
        CB_Current.Checked = True
        CB_Voltage.Checked = True
        CB_WireFeedSpeed.Checked = False
    End Sub

    ''' <summary>
    ''' Loads an image file into the chart's named image list and uses it as the area background.
    ''' The area's reference is cleared before the old images are disposed, so the area never names
    ''' a disposed image. Image.FromFile keeps the file locked until that image is disposed on a
    ''' later call.
    ''' </summary>
    Private Sub SetChartImage(ByVal area As DataVisualization.Charting.ChartArea, ByVal imgpath As String)

        area.BackImage = ""
        For Each img As DataVisualization.Charting.NamedImage In CHT.Images
            img.Dispose()
        Next
        CHT.Images.Clear()
        ' The image is registered under the fixed name Close.png whatever file is loaded, and
        ' BackImage refers to it by that name.
        CHT.Images.Add(New DataVisualization.Charting.NamedImage("Close.png", Image.FromFile(imgpath)))
        area.BackImage = "Close.png"
    End Sub

    Private Sub PNL_Init()

        ' Styles every group box with FD_GB and every label, check box and button with FD_Label.
        ' Only the unit label's text depends on a setting.
        With PNL
            .AutoScroll = True
            .Dock = DockStyle.Top
            .Anchor = (AnchorStyles.Left Or AnchorStyles.Top)
            'DATI
            Me.GB_Data.Font = FD_GB.Font
            Me.GB_Data.ForeColor = FD_GB.Color
            Me.L_nJob.Font = FD_Label.Font
            Me.L_nJob.ForeColor = FD_Label.Color
            Me.L_Date.Font = FD_Label.Font
            Me.L_Date.ForeColor = FD_Label.Color
            Me.L_StrStartTime.Font = FD_Label.Font
            Me.L_StrStartTime.ForeColor = FD_Label.Color
            Me.L_StrEndTime.Font = FD_Label.Font
            Me.L_StrEndTime.ForeColor = FD_Label.Color

            'Setting
            Me.GB_Setting.Font = FD_GB.Font
            Me.GB_Setting.ForeColor = FD_GB.Color
            Me.L_StrStepAsseX.Font = FD_Label.Font
            Me.L_StrStepAsseX.ForeColor = FD_Label.Color
            Me.L_StrStepAsseY.Font = FD_Label.Font
            Me.L_StrStepAsseY.ForeColor = FD_Label.Color
            Me.L_StrStepAsseY2.Font = FD_Label.Font
            Me.L_StrStepAsseY2.ForeColor = FD_Label.Color
            Me.CB_TimeBreak.Font = FD_Label.Font
            Me.CB_TimeBreak.ForeColor = FD_Label.Color
            'Item
            Me.GB_Item.Font = FD_GB.Font
            Me.GB_Item.ForeColor = FD_GB.Color
            Me.CB_Current.Font = FD_Label.Font
            Me.CB_Current.ForeColor = FD_Label.Color
            Me.CB_Voltage.Font = FD_Label.Font
            Me.CB_Voltage.ForeColor = FD_Label.Color
            Me.CB_WireFeedSpeed.Font = FD_Label.Font
            Me.CB_WireFeedSpeed.ForeColor = FD_Label.Color

            'Zoom
            Me.GB_Zoom.Font = FD_GB.Font
            Me.GB_Zoom.ForeColor = FD_GB.Color
            Me.BT_ZoomRestart.Font = FD_Label.Font
            Me.BT_ZoomRestart.ForeColor = FD_Label.Color

            'Measure
            Me.GB_Measure.Font = FD_GB.Font
            Me.GB_Measure.ForeColor = FD_GB.Color
            Me.L_Avg.Font = FD_Label.Font
            Me.L_Avg.ForeColor = FD_Label.Color
            Me.L_Max.Font = FD_Label.Font
            Me.L_Max.ForeColor = FD_Label.Color
            Me.L_Min.Font = FD_Label.Font
            Me.L_Min.ForeColor = FD_Label.Color
            Me.L_A.Font = FD_Label.Font
            Me.L_A.ForeColor = FD_Label.Color
            Me.L_V.Font = FD_Label.Font
            Me.L_V.ForeColor = FD_Label.Color
            Me.L_mmin.Font = FD_Label.Font
            Me.L_mmin.ForeColor = FD_Label.Color
            ' The wire-speed unit follows the measuring system, matching the K_INCH scaling
            ' applied when wire speed is plotted and measured.
            If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
                Me.L_mmin.Text = STR_UNIT_INMIN(1)
            Else
                Me.L_mmin.Text = STR_UNIT_MMIN(1)
            End If
            Me.L_AvgCurrent.Font = FD_Label.Font
            Me.L_AvgCurrent.ForeColor = FD_Label.Color
            Me.L_AvgVoltage.Font = FD_Label.Font
            Me.L_AvgVoltage.ForeColor = FD_Label.Color
            Me.L_AvgWireSpeed.Font = FD_Label.Font
            Me.L_AvgWireSpeed.ForeColor = FD_Label.Color
            Me.L_MaxCurrent.Font = FD_Label.Font
            Me.L_MaxCurrent.ForeColor = FD_Label.Color
            Me.L_MaxVoltage.Font = FD_Label.Font
            Me.L_MaxVoltage.ForeColor = FD_Label.Color
            Me.L_MaxWireSpeed.Font = FD_Label.Font
            Me.L_MaxWireSpeed.ForeColor = FD_Label.Color
            Me.L_MinCurrent.Font = FD_Label.Font
            Me.L_MinCurrent.ForeColor = FD_Label.Color
            Me.L_MinVoltage.Font = FD_Label.Font
            Me.L_MinVoltage.ForeColor = FD_Label.Color
            Me.L_MinWireSpeed.Font = FD_Label.Font
            Me.L_MinWireSpeed.ForeColor = FD_Label.Color

        End With
    End Sub

    Private Sub CHT_Init()
        With CHT
            ' Fills the space left between PNL docked at the top and SS docked at the bottom.
            .Enabled = True
            .Dock = DockStyle.Fill
            .Anchor = (AnchorStyles.Left Or AnchorStyles.Top)
        End With
    End Sub

    Private Sub SS_Init()
        With SS
            .AutoSize = False
            .Dock = DockStyle.Bottom
            ' The status strip shows the file name held by the menu form's open-file dialog.
            SSL_FileName.Text = FrmMigMenu.OFD.FileName
        End With
    End Sub

    Private Sub PNL_Create()

        ' Scans the filtered rows once. Every row whose column 29 is True adds its column 3 text
        ' to both time lists and is counted. Rows with column 29 False are counted as gaps. These
        ' counters later map combo positions, plotted points and raw row indexes onto each other.
        Dim FirstItem As Boolean = False
        Me.CB_StartTime.Items.Clear()
        Me.CB_EndTime.Items.Clear()

        ' Assigning Nothing sets the integers to 0 and the flag to False. The job counter restarts
        ' at 1 because slot 0 is not used.
        ValueCHT.ItemStartTime = Nothing
        ValueCHT.ItemEndTime = Nothing
        ValueCHT.nPointAsseX = Nothing
        ValueCHT.nPointAsseX_Real = Nothing
        ValueCHT.nPointAsseX_Jump = Nothing
        ValueCHT.PointAsseX_Jump = Nothing
        ValueCHT.nLineStartJob = 1
        For nJump As Integer = 0 To 19
            XPointStartJob(nJump) = Nothing
            XItemStartJob(nJump) = Nothing
            XItemEndJob(nJump) = Nothing
        Next

        For i As Integer = 0 To MIG_ValueDataFilter.MaxRows - 1
            If MIG_StrRowDataFilter(i, 29) = True Then

                ' A kept row whose column 4 holds 30 or 31 disables the wire-speed box. No code in
                ' this form enables it again.
                If MIG_StrRowDataFilter(i, 4) = 30 Or MIG_StrRowDataFilter(i, 4) = 31 Then
                    CB_WireFeedSpeed.Enabled = False
                End If

                'Test Prima Riga
                If FirstItem = False Then
                    ' The first kept row fixes ItemStartTime and the date. It also zeroes the gap
                    ' counter, so rows skipped before it add nothing to nPointAsseX.
                    FirstItem = True
                    ValueCHT.ItemStartTime = i
                    ValueCHT.WeldingDate = UCase(String.Copy(MIG_StrRowDataFilter(i, 2)))
                    ValueCHT.nPointAsseX_Jump = 0
                    ValueCHT.nPointAsseX = 0
                End If

                ' Gaps are added only once another kept row follows. So nPointAsseX spans from the
                ' first to the last kept row, inner gaps included, while nPointAsseX_Real counts
                ' kept rows only. Example: flags F, T, T, F, T, F on rows 0 to 5 give
                ' ItemStartTime 1, nPointAsseX 4 and nPointAsseX_Real 3.
                If ValueCHT.PointAsseX_Jump = True Then
                    ValueCHT.nPointAsseX += ValueCHT.nPointAsseX_Jump
                    ValueCHT.PointAsseX_Jump = False
                    ValueCHT.nPointAsseX_Jump = 0
                End If

                ' A row whose column 0 is 0 opens a job. Starts are stored from index 1 and the
                ' guard stops at 20, so at most 20 starts are kept and index 0 is never written.
                ' XPointStartJob takes the number of kept rows before this one, which is the row's
                ' zero-based position among kept rows.
                If CInt(MIG_StrRowDataFilter(i, 0)) = 0 And ValueCHT.nLineStartJob <= MAX_JOBS_GRAPHIC Then
                    XPointStartJob(ValueCHT.nLineStartJob) = ValueCHT.nPointAsseX_Real
                    XItemStartJob(ValueCHT.nLineStartJob) = i
                    ValueCHT.nLineStartJob += 1
                End If
                ' This is written after the counter may have moved on, so XItemEndJob(n) ends up
                ' holding the last row read before job n's start row. Once the counter passes 20,
                ' later rows are not stored.
                If ValueCHT.nLineStartJob <= MAX_JOBS_GRAPHIC Then XItemEndJob(ValueCHT.nLineStartJob) = i

                'CB SelectTime
                CB_StartTime.Items.Add(MIG_StrRowDataFilter(i, 3))
                CB_EndTime.Items.Add(MIG_StrRowDataFilter(i, 3))

                ValueCHT.nPointAsseX += 1
                ValueCHT.nPointAsseX_Real += 1

            Else
                ' A row with column 29 False stays out of the lists and only marks a pending gap.
                ValueCHT.PointAsseX_Jump = True
                ValueCHT.nPointAsseX_Jump += 1
            End If
        Next

        ' With the example above, this gives 1 + (4 - 1) = 4, the raw index of the last kept row.
        ValueCHT.ItemEndTime = ValueCHT.ItemStartTime + (ValueCHT.nPointAsseX - 1)

        'Data
        Me.TB_WeldingJobs.Text = MIG_ValueDataFilter.nJobSelected
        ' Shows the stored column 2 text with "20" in front of it.
        Me.TB_WeldingDate.Text = "20" & ValueCHT.WeldingDate

        'SelectTime
        Me.CB_StartTime.SelectedIndex = 0
        Me.CB_EndTime.SelectedIndex = ValueCHT.nPointAsseX_Real - 1

        'Setting
        Me.TB_StepAsseX.Text = STEP_ASSEX
        Me.TB_StepAsseY.Text = STEP_ASSEY
        Me.TB_StepAsseY2.Text = 5

        Me.CB_TimeBreak.Checked = False

        'Zoom
        Me.CB_Zoom.Checked = False
        Me.HSB_Zoom.Enabled = False
        Me.BT_ZoomRestart.Enabled = False

        'Misure
        Me.CB_Measure.Checked = False

    End Sub

    Private Sub CHT_Create()

        Dim Value As Double

        ' Each MinY starts at 1000 and each MaxY at 0. The loops below lower or raise them over
        ' every kept row, not only the selected time range, so the axis limits stay the same when
        ' the range is narrowed. With no kept rows, these starting values are used as they are.
        Dim MinY1 As Double = 1000
        Dim MaxY1 As Double = 0

        Dim MinY2 As Double = 1000
        Dim MaxY2 As Double = 0

        Dim MinY3 As Double = 1000
        Dim MaxY3 As Double = 0

        ' The number of plotted points, taken from the kept-row count before the X step below, so
        ' it holds the point count whichever series are plotted.
        Dim PointCount As Integer = 0
        ' Every call rebuilds the series, the area and the annotations from scratch, which also
        ' drops any zoom or cursor state of the previous area.
        Me.CHT.Series.Clear()
        Me.CHT.ChartAreas.Clear()
        Me.CHT.Annotations.Clear()

        ' Unchecked before the callouts are rebuilt hidden, so after a rebuild the box and the
        ' callouts agree.
        Me.CB_TimeBreak.Checked = False

        '################## SERIE SALDABURA CORRENTE ###############################################
        If CB_Current.Checked = True Then

            For i As Integer = 0 To MIG_ValueDataFilter.MaxRows - 1
                If MIG_StrRowDataFilter(i, 29) = True Then
                    Value = MIG_StrRowDataFilter(i, 10)

                    If MinY1 >= Value Then
                        MinY1 = Value
                    End If

                    If MaxY1 <= Value Then
                        MaxY1 = Value
                    End If
                End If
            Next

            'Insert Series
            Me.CHT.Series.Add(SerieCurrent)
            ' Current always uses the primary Y axis.
            With CHT.Series(SerieCurrent)
                .Color = FD_CurrentY.Color
                .BorderWidth = SerieLineSize
                .ChartType = DataVisualization.Charting.SeriesChartType.Line
                .BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Solid
                .Font = FD_CurrentY.Font
                .LabelForeColor = FD_CurrentY.Color
                .LabelFormat = SerieCurrentLabelFormat

                .YValueType = DataVisualization.Charting.ChartValueType.Double
                .YAxisType = DataVisualization.Charting.AxisType.Primary

                .MarkerSize = RifMarkerSize
                .MarkerStyle = RifMarkerStyleDw
            End With
        End If


        '################## SERIE TENSIONE DI SALDATURA ###############################################
        If CB_Voltage.Checked = True Then

            For i As Integer = 0 To MIG_ValueDataFilter.MaxRows - 1
                If MIG_StrRowDataFilter(i, 29) = True Then
                    Value = MIG_StrRowDataFilter(i, 11)

                    If MinY2 >= Value Then
                        MinY2 = Value
                    End If

                    If MaxY2 <= Value Then
                        MaxY2 = Value
                    End If
                End If
            Next

            'Insert Series
            Me.CHT.Series.Add(SerieVoltage)
            With CHT.Series(SerieVoltage)
                .Color = FD_VoltageY.Color
                .BorderWidth = SerieLineSize
                .ChartType = DataVisualization.Charting.SeriesChartType.Line
                .BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Solid
                .Font = FD_VoltageY.Font
                .LabelForeColor = FD_VoltageY.Color
                .LabelFormat = SerieVoltageLabelFormat

                .YValueType = DataVisualization.Charting.ChartValueType.Double
                ' Voltage moves to the secondary axis only when current already holds the primary
                ' one.
                If CB_Current.Checked = True Then
                    .YAxisType = DataVisualization.Charting.AxisType.Secondary
                Else
                    .YAxisType = DataVisualization.Charting.AxisType.Primary
                End If

                .MarkerSize = RifMarkerSize
                .MarkerStyle = RifMarkerStyleDw
            End With
        End If

        '################## SERIE VELOCITA' SALDATURA ###############################################
        If CB_WireFeedSpeed.Checked = True Then

            For i As Integer = 0 To MIG_ValueDataFilter.MaxRows - 1
                If MIG_StrRowDataFilter(i, 29) = True Then
                    Value = MIG_StrRowDataFilter(i, 9)
                    If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
                        ' In inch mode the value is scaled by K_INCH and rounded by
                        ' Convert.ToInt32, which rounds halves to the even integer. So 12.5
                        ' becomes 12 and 13.5 becomes 14.
                        Value = Convert.ToInt32(Value * K_INCH)
                    End If

                    If MinY3 >= Value Then
                        MinY3 = Value
                    End If

                    If MaxY3 <= Value Then
                        MaxY3 = Value
                    End If
                End If
            Next

            'Insert Series
            Me.CHT.Series.Add(SerieWireSpeed)
            With CHT.Series(SerieWireSpeed)
                .Color = FD_SpeedY.Color
                .BorderWidth = SerieLineSize
                .ChartType = DataVisualization.Charting.SeriesChartType.Line
                .BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Solid
                .Font = FD_SpeedY.Font
                .LabelForeColor = FD_SpeedY.Color
                .LabelFormat = SerieWireSpeedLabelFormat
                .YValueType = DataVisualization.Charting.ChartValueType.Double
                ' Wire speed takes the primary axis only when neither current nor voltage is
                ' shown.
                If CB_Current.Checked = True Then
                    .YAxisType = DataVisualization.Charting.AxisType.Secondary
                Else
                    If CB_Voltage.Checked = True Then
                        .YAxisType = DataVisualization.Charting.AxisType.Secondary
                    Else
                        .YAxisType = DataVisualization.Charting.AxisType.Primary
                    End If
                End If

                .MarkerSize = RifMarkerSize
                .MarkerStyle = RifMarkerStyleDw

            End With
        End If

        '################## CREAZIONE DELL'AREA ###################################################
        CHT.ChartAreas.Add(SerieArea)

        'Setting
        With CHT.ChartAreas(SerieArea)
            .BackColor = CD_Chart.Color

            'Asse X
            With .AxisX
                .MajorGrid.Enabled = True
                .MajorGrid.LineColor = CHT_COLOR_AXIS_X
                .LabelStyle.Font = FD_TimeX.Font
                .LabelStyle.ForeColor = FD_TimeX.Color
                .LabelStyle.Format = STR_UNIT_HHMMSSF(1)
                .LabelStyle.Angle = -45
                .TitleFont = FD_TimeX.Font
                .TitleForeColor = FD_TimeX.Color
                .Title = STR_UNIT_HHMMSSF(1)
                .ScaleView.ZoomReset()
            End With

            'Asse Y
            .AxisY.ScaleView.ZoomReset()
            .AxisY2.ScaleView.ZoomReset()

            'Zoom
            PointCount = ValueCHT.nPointAsseX_Real
            If PointCount < 10 Then
                Me.TB_StepAsseX.Text = 1
            ElseIf PointCount > 200 Then
                Me.TB_StepAsseX.Text = Fix(PointCount / 20)
            Else
                Me.TB_StepAsseX.Text = 5
            End If
            .AxisX.Interval = CInt(Me.TB_StepAsseX.Text)

            ' Axis setup follows the series placement chosen above. Current owns AxisY whenever it
            ' is shown, and the branches below cover voltage alone, wire speed alone, or both.
            If CB_Current.Checked = True Then
                'Asse Y
                With .AxisY
                    .MajorGrid.Enabled = True
                    .MajorGrid.LineColor = CHT_COLOR_AXIS_Y
                    .LabelStyle.Font = FD_CurrentY.Font
                    .LabelStyle.ForeColor = FD_CurrentY.Color
                    .LabelStyle.Format = SerieCurrentLabelFormat
                    .LabelStyle.Angle = 0
                    .TitleFont = FD_CurrentY.Font
                    .TitleForeColor = FD_CurrentY.Color
                    .Title = STR_UNIT_A(1)
                    ' Example: currents from 80 to 250 with a margin of 10 give an axis from 70 to
                    ' 260.
                    .Maximum = MaxY1 + MARGINE_ASSE_Y
                    .Minimum = MinY1 - MARGINE_ASSE_Y

                    'Zoom
                    .Interval = CInt(Me.TB_StepAsseY.Text)
                End With
            End If

            ' Voltage without wire speed gets AxisY when current is off. Otherwise it gets AxisY2
            ' with the secondary margin and the Y2 step box.
            If CB_Voltage.Checked = True And CB_WireFeedSpeed.Checked = False Then
                If CHT.Series(SerieVoltage).YAxisType = DataVisualization.Charting.AxisType.Primary Then
                    'Asse Y
                    With .AxisY
                        .MajorGrid.Enabled = True
                        .MajorGrid.LineColor = CHT_COLOR_AXIS_Y
                        .LabelStyle.Font = FD_VoltageY.Font
                        .LabelStyle.ForeColor = FD_VoltageY.Color
                        .LabelStyle.Format = SerieVoltageLabelFormat
                        .LabelStyle.Angle = 0
                        .TitleFont = FD_VoltageY.Font
                        .TitleForeColor = FD_VoltageY.Color
                        .Title = STR_UNIT_V(1)
                        .Maximum = MaxY2 + MARGINE_ASSE_Y
                        .Minimum = MinY2 - MARGINE_ASSE_Y

                        'Zoom
                        .Interval = CInt(Me.TB_StepAsseY.Text)
                    End With
                Else
                    'Asse Y
                    With .AxisY2
                        .MajorGrid.Enabled = True
                        .MajorGrid.LineColor = CHT_COLOR_AXIS_Y2
                        .LabelStyle.Font = FD_VoltageY.Font
                        .LabelStyle.ForeColor = FD_VoltageY.Color
                        .LabelStyle.Format = SerieVoltageLabelFormat
                        .LabelStyle.Angle = 0
                        .TitleFont = FD_VoltageY.Font
                        .TitleForeColor = FD_VoltageY.Color
                        .Title = STR_UNIT_V(1)
                        .Maximum = MaxY2 + MARGINE_ASSE_Y2
                        .Minimum = MinY2 - MARGINE_ASSE_Y2

                        'Zoom
                        .Interval = CInt(Me.TB_StepAsseY2.Text)
                    End With
                End If
            ElseIf CB_Voltage.Checked = False And CB_WireFeedSpeed.Checked = True Then
                ' Wire speed without voltage follows the same rule: AxisY when current is off,
                ' AxisY2 when current holds AxisY.
                If CHT.Series(SerieWireSpeed).YAxisType = DataVisualization.Charting.AxisType.Primary Then
                    'Asse Y
                    With .AxisY
                        .MajorGrid.Enabled = True
                        .MajorGrid.LineColor = CHT_COLOR_AXIS_Y
                        .LabelStyle.Font = FD_SpeedY.Font
                        .LabelStyle.ForeColor = FD_SpeedY.Color
                        .LabelStyle.Format = SerieWireSpeedLabelFormat
                        .LabelStyle.Angle = 0
                        .TitleFont = FD_SpeedY.Font
                        .TitleForeColor = FD_SpeedY.Color
                        If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
                            .Title = STR_UNIT_INMIN(1)
                        Else
                            .Title = STR_UNIT_MMIN(1)
                        End If
                        .Maximum = MaxY3 + MARGINE_ASSE_Y
                        .Minimum = MinY3 - MARGINE_ASSE_Y

                        'Zoom
                        .Interval = CInt(Me.TB_StepAsseY.Text)
                    End With
                Else
                    'Asse Y
                    With .AxisY2
                        .MajorGrid.Enabled = True
                        .MajorGrid.LineColor = CHT_COLOR_AXIS_Y2
                        .LabelStyle.Font = FD_SpeedY.Font
                        .LabelStyle.ForeColor = FD_SpeedY.Color
                        .LabelStyle.Format = SerieWireSpeedLabelFormat
                        .LabelStyle.Angle = 0
                        .TitleFont = FD_SpeedY.Font
                        .TitleForeColor = FD_SpeedY.Color
                        If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
                            .Title = STR_UNIT_INMIN(1)
                        Else
                            .Title = STR_UNIT_MMIN(1)
                        End If
                        .Maximum = MaxY3 + MARGINE_ASSE_Y2
                        .Minimum = MinY3 - MARGINE_ASSE_Y2

                        'Zoom
                        .Interval = CInt(Me.TB_StepAsseY2.Text)
                    End With
                End If
            ElseIf CB_Voltage.Checked = True And CB_WireFeedSpeed.Checked = True Then
                ' With current on, voltage and wire speed both sit on AxisY2 and share it, so the
                ' range spans the larger maximum and the smaller minimum. Example: voltage 18 to
                ' 28 and wire speed 5 to 12 with a margin of 10 give 38 at the top and -5 at the
                ' bottom.
                If CHT.Series(SerieVoltage).YAxisType = DataVisualization.Charting.AxisType.Secondary And CHT.Series(SerieWireSpeed).YAxisType = DataVisualization.Charting.AxisType.Secondary Then
                    'Asse Y
                    With .AxisY2
                        .MajorGrid.Enabled = True
                        .MajorGrid.LineColor = CHT_COLOR_AXIS_Y2
                        .LabelStyle.Font = FD_VoltageSpeedY.Font
                        .LabelStyle.ForeColor = FD_VoltageSpeedY.Color
                        .LabelStyle.Format = SerieVoltageSpeedLabelFormat
                        .LabelStyle.Angle = 0
                        .TitleFont = FD_VoltageSpeedY.Font
                        .TitleForeColor = FD_VoltageSpeedY.Color
                        If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
                            .Title = STR_UNIT_V(1) & " / " & STR_UNIT_INMIN(1)
                        Else
                            .Title = STR_UNIT_V(1) & " / " & STR_UNIT_MMIN(1)
                        End If
                        If MaxY3 > MaxY2 Then
                            .Maximum = MaxY3 + MARGINE_ASSE_Y2
                        Else
                            .Maximum = MaxY2 + MARGINE_ASSE_Y2
                        End If
                        If MinY3 < MinY2 Then
                            .Minimum = MinY3 - MARGINE_ASSE_Y2
                        Else
                            .Minimum = MinY2 - MARGINE_ASSE_Y2
                        End If

                        'Zoom
                        .Interval = CInt(Me.TB_StepAsseY2.Text)
                    End With
                Else
                    'Priorità al campo Voltaggio 
                    If CHT.Series(SerieVoltage).YAxisType = DataVisualization.Charting.AxisType.Primary Then
                        'Asse Y
                        With .AxisY
                            ' This branch runs only with current off. There voltage is on the
                            ' primary axis and wire speed on the secondary, so voltage fills AxisY
                            ' and wire speed AxisY2.
                            .MajorGrid.Enabled = True
                            .MajorGrid.LineColor = CHT_COLOR_AXIS_Y
                            .LabelStyle.Font = FD_VoltageY.Font
                            .LabelStyle.ForeColor = FD_VoltageY.Color
                            .LabelStyle.Format = SerieVoltageLabelFormat
                            .LabelStyle.Angle = 0
                            .TitleFont = FD_VoltageY.Font
                            .TitleForeColor = FD_VoltageY.Color
                            .Title = STR_UNIT_V(1)
                            .Maximum = MaxY2 + MARGINE_ASSE_Y
                            .Minimum = MinY2 - MARGINE_ASSE_Y

                            'Zoom
                            .Interval = CInt(Me.TB_StepAsseY.Text)
                        End With
                        'Asse Y2
                        With .AxisY2
                            .MajorGrid.Enabled = True
                            .MajorGrid.LineColor = CHT_COLOR_AXIS_Y2
                            .LabelStyle.Font = FD_SpeedY.Font
                            .LabelStyle.ForeColor = FD_SpeedY.Color
                            .LabelStyle.Format = SerieWireSpeedLabelFormat
                            .LabelStyle.Angle = 0
                            .TitleFont = FD_SpeedY.Font
                            .TitleForeColor = FD_SpeedY.Color
                            If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
                                .Title = STR_UNIT_INMIN(1)
                            Else
                                .Title = STR_UNIT_MMIN(1)
                            End If
                            .Maximum = MaxY3 + MARGINE_ASSE_Y2
                            .Minimum = MinY3 - MARGINE_ASSE_Y2

                            'Zoom
                            .Interval = CInt(Me.TB_StepAsseY2.Text)
                        End With
                    End If
                End If
            End If
        End With

        'Legenda
        With CHT.Legends(0)
            ' The legend is hidden. Each series is told apart by its colour, which its axis labels
            ' and its checked box also use.
            .Enabled = False
        End With

        ' Maps the selected combo positions onto raw rows. The start position is added to
        ' ItemStartTime, and the end is pulled back from ItemEndTime by the number of kept rows
        ' after the selected end. Example: ItemStartTime 40, ItemEndTime 139, 100 kept rows, start
        ' position 5 and end position 89 give rows 45 to 129.
        Dim ItemStart As Integer = ValueCHT.ItemStartTime + CB_StartTime.SelectedIndex
        Dim ItemEnd As Integer = ValueCHT.ItemEndTime - (ValueCHT.nPointAsseX_Real - 1 - CB_EndTime.SelectedIndex)

        ' With no selection, the range falls back to the first or last kept row, and the box shows
        ' that row's time text.
        If CB_StartTime.SelectedIndex = -1 Then
            ItemStart = ValueCHT.ItemStartTime
            Me.CB_StartTime.Text = MIG_StrRowDataFilter(ItemStart, 3)
        End If

        If CB_EndTime.SelectedIndex = -1 Then
            ItemEnd = ValueCHT.ItemEndTime
            Me.CB_EndTime.Text = MIG_StrRowDataFilter(ItemEnd, 3)
        End If

        ' Only rows flagged in column 29 become points, each with its column 3 text as the X
        ' value. Points are therefore placed in order, which is why job lines and measurements
        ' count positions from the selected start.
        For i As Integer = ItemStart To ItemEnd

            If MIG_StrRowDataFilter(i, 29) = True Then
                '###### SERIE CORRENTE DI SALDATURA ###############################################
                If CB_Current.Checked = True Then
                    Value = MIG_StrRowDataFilter(i, 10)
                    CHT.Series(SerieCurrent).Points.AddXY(MIG_StrRowDataFilter(i, 3), Value)
                End If

                '###### SERIE TENSIONE DI SALDATURA ###############################################
                If CB_Voltage.Checked = True Then
                    Value = MIG_StrRowDataFilter(i, 11)
                    CHT.Series(SerieVoltage).Points.AddXY(MIG_StrRowDataFilter(i, 3), Value)
                End If

                '###### SERIE VELOCITA' DI SALDATURA ###############################################
                If CB_WireFeedSpeed.Checked = True Then
                    Value = MIG_StrRowDataFilter(i, 9)
                    If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
                        ' Same scaling and rounding as the range scan above, so the points fit the
                        ' axis limits computed there.
                        Value = Convert.ToInt32(Value * K_INCH)
                    End If
                    CHT.Series(SerieWireSpeed).Points.AddXY(MIG_StrRowDataFilter(i, 3), Value)
                End If
            End If
        Next

        ' Job markers are added after the points. Their X anchors subtract the selected start
        ' position, so they line up with the trimmed data.
        CHT_Annotation()

        ' Zoom becomes available once a chart exists.
        Me.CB_Zoom.Enabled = True

    End Sub

    ''' <summary>
    ''' Adds a dashed line and a hidden break-time callout for each job from 2 up to nJobSelected,
    ''' stopping at 20; job 1 gets no marker. Each job reads its own slots in the tables PNL_Create
    ''' filled.
    ''' </summary>
    Private Sub CHT_Annotation()
        Dim nJob As Integer = 2

        If MIG_ValueDataFilter.nJobSelected >= 2 Then
            Me.LineVerticalJob(VerticalJob2, nJob)
            Me.CalloutAnnotationJob(AnnotationJob2, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 3 Then
            nJob = 3
            Me.LineVerticalJob(VerticalJob3, nJob)
            Me.CalloutAnnotationJob(AnnotationJob3, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 4 Then
            nJob = 4
            Me.LineVerticalJob(VerticalJob4, nJob)
            Me.CalloutAnnotationJob(AnnotationJob4, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 5 Then
            nJob = 5
            Me.LineVerticalJob(VerticalJob5, nJob)
            Me.CalloutAnnotationJob(AnnotationJob5, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 6 Then
            nJob = 6
            Me.LineVerticalJob(VerticalJob6, nJob)
            Me.CalloutAnnotationJob(AnnotationJob6, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 7 Then
            nJob = 7
            Me.LineVerticalJob(VerticalJob7, nJob)
            Me.CalloutAnnotationJob(AnnotationJob7, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 8 Then
            nJob = 8
            Me.LineVerticalJob(VerticalJob8, nJob)
            Me.CalloutAnnotationJob(AnnotationJob8, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 9 Then
            nJob = 9
            Me.LineVerticalJob(VerticalJob9, nJob)
            Me.CalloutAnnotationJob(AnnotationJob9, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 10 Then
            nJob = 10
            Me.LineVerticalJob(VerticalJob10, nJob)
            Me.CalloutAnnotationJob(AnnotationJob10, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 11 Then
            nJob = 11
            Me.LineVerticalJob(VerticalJob11, nJob)
            Me.CalloutAnnotationJob(AnnotationJob11, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 12 Then
            nJob = 12
            Me.LineVerticalJob(VerticalJob12, nJob)
            Me.CalloutAnnotationJob(AnnotationJob12, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 13 Then
            nJob = 13
            Me.LineVerticalJob(VerticalJob13, nJob)
            Me.CalloutAnnotationJob(AnnotationJob13, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 14 Then
            nJob = 14
            Me.LineVerticalJob(VerticalJob14, nJob)
            Me.CalloutAnnotationJob(AnnotationJob14, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 15 Then
            nJob = 15
            Me.LineVerticalJob(VerticalJob15, nJob)
            Me.CalloutAnnotationJob(AnnotationJob15, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 16 Then
            nJob = 16
            Me.LineVerticalJob(VerticalJob16, nJob)
            Me.CalloutAnnotationJob(AnnotationJob16, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 17 Then
            nJob = 17
            Me.LineVerticalJob(VerticalJob17, nJob)
            Me.CalloutAnnotationJob(AnnotationJob17, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 18 Then
            nJob = 18
            Me.LineVerticalJob(VerticalJob18, nJob)
            Me.CalloutAnnotationJob(AnnotationJob18, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 19 Then
            nJob = 19
            Me.LineVerticalJob(VerticalJob19, nJob)
            Me.CalloutAnnotationJob(AnnotationJob19, nJob, 0)
        End If
        If MIG_ValueDataFilter.nJobSelected >= 20 Then
            nJob = 20
            Me.LineVerticalJob(VerticalJob20, nJob)
            Me.CalloutAnnotationJob(AnnotationJob20, nJob, 0)
        End If
    End Sub

    ''' <summary>
    ''' Configures one reused line annotation for job nJob and adds it to the chart.
    ''' </summary>
    Private Sub LineVerticalJob(ByRef nLineJob As DataVisualization.Charting.VerticalLineAnnotation, ByRef nJob As Integer)

        With nLineJob
            ' Binding the line to the area's axes makes AnchorX a data position rather than a
            ' percentage of the chart. IsInfinitive lets the line run across the whole plot
            ' height.
            .AxisX = CHT.ChartAreas(SerieArea).AxisX
            .AxisY = CHT.ChartAreas(SerieArea).AxisY
            .ClipToChartArea = CHT.ChartAreas(SerieArea).Name
            .Visible = True

            .IsSizeAlwaysRelative = False
            .IsInfinitive = True
            .LineWidth = LineInitJobSize
            .LineColor = LineInitJobColor
            .LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dash
            ' This is the job's start position taken from PNL_Create, as a one-based point number
            ' counted from the selected start.
            .AnchorX = XPointStartJob(nJob) + 1 - CB_StartTime.SelectedIndex 'PUNTO DI INIZIO
            CHT.Annotations.Add(nLineJob)
        End With
    End Sub

    ''' <summary>
    ''' Builds the break-time callout for job nAnnotation. The text is the time between the raw row
    ''' stored in XItemEndJob and the job's start row, and the box is pinned at the job line.
    ''' </summary>
    Private Sub CalloutAnnotationJob(ByRef nCallJob As DataVisualization.Charting.CalloutAnnotation, ByRef nAnnotation As Integer, ByRef yPos As Integer)

        Dim ValueTsStart As Double
        Dim ValueTsEnd As Double
        Dim ValueDiff As Double
        Dim sSaldatura As String
        Dim sSaldatura1 As String
        Dim sTempoSaldatura As String
        Dim tP As TimeSpan

        ' Both times come from the first eight characters of column 3 and must parse as a
        ' TimeSpan. These steps run before the Try, so a short or unparsable text is not reported
        ' by its message box.
        sSaldatura = MIG_StrRowDataFilter(XItemEndJob(nAnnotation), 3).Substring(0, 8)
        sSaldatura1 = MIG_StrRowDataFilter(XItemStartJob(nAnnotation), 3).Substring(0, 8)

        ValueTsStart = TimeSpan.Parse(sSaldatura).TotalSeconds
        ValueTsEnd = TimeSpan.Parse(sSaldatura1).TotalSeconds

        ' This is the later time minus the earlier one: from row XItemEndJob(n), the last row of
        ' job n-1, to job n's first row. Example: 10:15:30 to 10:17:05 gives 95, shown as
        ' 00:01:35. Only the time of day is read, so a pair that crosses midnight has one day
        ' added: 23:59:50 to 00:00:20 gives 30.
        ValueDiff = ValueTsEnd - ValueTsStart
        If ValueDiff < 0 Then ValueDiff += 86400


        ' The seconds value is converted to Integer for the constructor, and TimeSpan.ToString
        ' prints it as hours, minutes and seconds.
        tP = New TimeSpan(0, 0, ValueDiff)
        sTempoSaldatura = tP.ToString

        Try
            With nCallJob
                .Text = STR_BREAK_TIME(MIG_SettingValue.Type_Language) & Environment.NewLine & sTempoSaldatura & Environment.NewLine & STR_UNIT_HHMMSS(1)
                .AxisX = CHT.ChartAreas(SerieArea).AxisX
                .AxisY = CHT.ChartAreas(SerieArea).AxisY
                .ClipToChartArea = CHT.ChartAreas(SerieArea).Name
                ' Created hidden; CB_TimeBreak_CheckedChanged flips it into view.
                .Visible = False
                .IsSizeAlwaysRelative = False
                .BackColor = Color.Moccasin
                .LineWidth = 1
                .LineColor = Color.Black
                .LineDashStyle = DataVisualization.Charting.ChartDashStyle.Solid
                .CalloutStyle = DataVisualization.Charting.CalloutStyle.RoundedRectangle
                ' BottomCenter puts the box's bottom centre on the anchor, so the callout sits
                ' above the point at the job start.
                .AnchorAlignment = ContentAlignment.BottomCenter
                .AnchorX = XPointStartJob(nAnnotation) + 1 - CB_StartTime.SelectedIndex 'PUNTO DI INIZIO

                ' The height comes from the first shown series, in the order current, voltage,
                ' wire speed. It is read from the raw row just before the job's start row and
                ' rounded by CInt. With no series checked, AnchorY keeps its previous value.
                If CB_Current.Checked = True Then
                    .AnchorY = CInt(MIG_StrRowDataFilter(XItemStartJob(nAnnotation) - 1, 10))
                ElseIf CB_Voltage.Checked = True Then
                    .AnchorY = CInt(MIG_StrRowDataFilter(XItemStartJob(nAnnotation) - 1, 11))
                ElseIf CB_WireFeedSpeed.Checked = True Then
                    .AnchorY = CInt(MIG_StrRowDataFilter(XItemStartJob(nAnnotation) - 1, 9))
                End If

                CHT.Annotations.Add(nCallJob)
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, STR_ERROR(MIG_SettingValue.Type_Language), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a fixed-size red marker labelled T at a job's start on the primary axes. The marker can
    ''' be selected but not moved, resized or edited. Its X anchor is the stored kept-row position,
    ''' without the start offset used by the line and the callout.
    ''' </summary>
    Private Sub RectangleJob(ByRef nRectJob As DataVisualization.Charting.RectangleAnnotation, ByRef nJob As Integer)

        With nRectJob
            .Text = "T"
            .AxisX = CHT.ChartAreas(SerieArea).AxisX
            .AxisY = CHT.ChartAreas(SerieArea).AxisY
            .ClipToChartArea = CHT.ChartAreas(SerieArea).Name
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

            CHT.Annotations.Add(nRectJob)
        End With

    End Sub

    ''' <summary>
    ''' When measuring is off, hovering over a point clears every label and marker in that point's
    ''' series, then labels the hovered point with its value and unit. Labels in other series stay
    ''' until the pointer rests on one of their points or the chart is rebuilt.
    ''' </summary>
    Private Sub CHT_MouseMove(sender As Object, e As MouseEventArgs) Handles CHT.MouseMove
        If CB_Measure.Checked = False Then
            Dim oResult As DataVisualization.Charting.HitTestResult = CHT.HitTest(e.X, e.Y)

            ' Anything but a data point restores the default cursor and leaves the labels as they
            ' are.
            If (oResult.ChartElementType <> DataVisualization.Charting.ChartElementType.DataPoint) Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' Series are matched by the same SerieCurrent, SerieVoltage and SerieWireSpeed names
            ' used when CHT_Create added them.
            If oResult.Series.Name = SerieCurrent Then
                With CHT.Series(SerieCurrent)
                    For i As Integer = 0 To .Points.Count - 1
                        .Points(i).Label = String.Empty
                        .Points(i).MarkerStyle = RifMarkerStyleDw
                    Next

                    With CHT.Series(SerieCurrent).Points(oResult.PointIndex)
                        ' The label joins the Y value with the short unit text at index 0 of the
                        ' unit array.
                        .Label = .YValues(0) & STR_UNIT_A(0)
                        .Font = FD_CurrentRif.Font
                        .LabelForeColor = FD_CurrentRif.Color
                        .LabelBackColor = FD_CurrentY.Color
                        .MarkerStyle = RifMarkerStyleUp
                    End With
                    Me.Cursor = Cursors.Hand
                End With
            End If

            If oResult.Series.Name = SerieVoltage Then
                With CHT.Series(SerieVoltage)
                    For i As Integer = 0 To .Points.Count - 1
                        .Points(i).Label = String.Empty
                        .Points(i).MarkerStyle = RifMarkerStyleDw
                    Next

                    With CHT.Series(SerieVoltage).Points(oResult.PointIndex)
                        .Label = .YValues(0) & STR_UNIT_V(0)
                        .Font = FD_VoltageRif.Font
                        .LabelForeColor = FD_VoltageRif.Color
                        .LabelBackColor = FD_VoltageY.Color
                        .MarkerStyle = RifMarkerStyleUp
                    End With
                    Me.Cursor = Cursors.Hand
                End With
            End If

            If oResult.Series.Name = SerieWireSpeed Then
                With CHT.Series(SerieWireSpeed)
                    For i As Integer = 0 To .Points.Count - 1
                        .Points(i).Label = String.Empty
                        .Points(i).MarkerStyle = RifMarkerStyleDw
                    Next

                    With CHT.Series(SerieWireSpeed).Points(oResult.PointIndex)
                        If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
                            .Label = .YValues(0) & STR_UNIT_INMIN(0)
                        Else
                            .Label = .YValues(0) & STR_UNIT_MMIN(0)
                        End If

                        .Font = FD_SpeedRif.Font
                        .LabelForeColor = FD_SpeedRif.Color
                        .LabelBackColor = FD_SpeedY.Color
                        .MarkerStyle = RifMarkerStyleUp
                    End With
                    Me.Cursor = Cursors.Hand
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Press and release form a two-step measurement. OnlyOneMeasure 0 means waiting for a press; 1
    ''' means a start is stored and the release will close the range. Pressing with measure off
    ''' resets it to 0.
    ''' </summary>
    Private Sub CHT_MouseDown(sender As Object, e As MouseEventArgs) Handles CHT.MouseDown

        If CB_Measure.Checked = True Then
            ' Cursor positions are in axis units, so the X value is a point position on the
            ' plotted data.
            ValueCHT.ValueX = CHT.ChartAreas(SerieArea).CursorX.Position
            ValueCHT.ValueY = CHT.ChartAreas(SerieArea).CursorY.Position

            If ValueCHT.OnlyOneMeasure = 0 Then
                ' The cursor position is taken as a one-based point number counted from the
                ' selected start, so 1 is subtracted and the start index added to get an offset
                ' from the first kept row. CalcoloMisure adds that offset to ItemStartTime.
                ValueCHT.ValueDa = CInt(ValueCHT.ValueX.ToString) - 1 + CB_StartTime.SelectedIndex

                ' Positions outside the selected range are moved back by one step only. Example:
                ' with start position 5, a press at cursor position 0 gives 4, which becomes 5.
                If ValueCHT.ValueDa < CB_StartTime.SelectedIndex Then
                    ValueCHT.ValueDa += 1
                ElseIf ValueCHT.ValueDa > CB_EndTime.SelectedIndex Then
                    ValueCHT.ValueDa -= 1
                End If

                ValueCHT.OnlyOneMeasure = 1
            End If
        Else
            ValueCHT.OnlyOneMeasure = 0
        End If

    End Sub

    ''' <summary>
    ''' The release stores the end the same way as the press, then runs CalcoloMisure, which orders
    ''' the two ends itself. Without a stored start, nothing is measured.
    ''' </summary>
    Private Sub CHT_MouseUp(sender As Object, e As MouseEventArgs) Handles CHT.MouseUp

        If CB_Measure.Checked = True Then
            ValueCHT.ValueX = CHT.ChartAreas(SerieArea).CursorX.Position
            ValueCHT.ValueY = CHT.ChartAreas(SerieArea).CursorY.Position

            If ValueCHT.OnlyOneMeasure = 1 Then
                ValueCHT.ValueA = CInt(ValueCHT.ValueX.ToString) - 1 + CB_StartTime.SelectedIndex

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

    Private Sub CHT_AxisViewChanged(sender As Object, e As Windows.Forms.DataVisualization.Charting.ViewEventArgs) Handles CHT.AxisViewChanged

    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only for user choices, so a new start or end time rebuilds
    ''' the chart. The indexes set in code by PNL_Create do not.
    ''' </summary>
    Private Sub CB_StartTime_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CB_StartTime.SelectionChangeCommitted
        CHT_Create()
    End Sub

    Private Sub CB_EndTime_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CB_EndTime.SelectionChangeCommitted
        Me.CHT_Create()
    End Sub

    ''' <summary>
    ''' Empty text and "0" are skipped; any other text is converted with CInt and used as the X
    ''' label step.
    ''' </summary>
    Private Sub TB_StepAsseX_TextChanged(sender As Object, e As EventArgs) Handles TB_StepAsseX.TextChanged
        If Me.TB_StepAsseX.Text <> "" And Me.TB_StepAsseX.Text <> "0" Then
            CHT.ChartAreas(SerieArea).AxisX.Interval = CInt(Me.TB_StepAsseX.Text)
        End If
    End Sub

    Private Sub TB_StepAsseX_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_StepAsseX.KeyPress
        ' Lets through digits and backspace, character code 8. Every other key is marked handled
        ' and dropped.
        If Not (IsNumeric(e.KeyChar)) And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TB_StepAsseY_TextChanged(sender As Object, e As EventArgs) Handles TB_StepAsseY.TextChanged
        If Me.TB_StepAsseY.Text <> "" And Me.TB_StepAsseY.Text <> "0" Then
            ' Index 0 is the same area as SerieArea.
            CHT.ChartAreas(0).AxisY.Interval = CInt(Me.TB_StepAsseY.Text)
        End If
    End Sub

    Private Sub TB_StepAsseY_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_StepAsseY.KeyPress
        If Not (IsNumeric(e.KeyChar)) And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TB_StepAsseY2_TextChanged(sender As Object, e As EventArgs) Handles TB_StepAsseY2.TextChanged
        If Me.TB_StepAsseY2.Text <> "" And Me.TB_StepAsseY2.Text <> "0" Then
            CHT.ChartAreas(0).AxisY2.Interval = CInt(Me.TB_StepAsseY2.Text)
        End If
    End Sub

    Private Sub TB_StepAsseY2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_StepAsseY2.KeyPress
        If Not (IsNumeric(e.KeyChar)) And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' When checked, the box takes its series colour; when unchecked, it turns grey and its three
    ''' measure labels are reset to "0". The chart and measure state are then rebuilt. The labels
    ''' are enabled again only while measuring is on.
    ''' </summary>
    Private Sub CB_Voltage_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Voltage.CheckedChanged
        If CB_Voltage.Checked = False Then
            Me.CB_Voltage.BackColor = Me.PNL.BackColor
            Me.CB_Voltage.ForeColor = SystemColors.ControlText

            'Misure
            Me.L_AvgVoltage.Enabled = False
            Me.L_AvgVoltage.Text = "0"
            Me.L_MaxVoltage.Enabled = False
            Me.L_MaxVoltage.Text = "0"
            Me.L_MinVoltage.Enabled = False
            Me.L_MinVoltage.Text = "0"

        Else
            Me.CB_Voltage.BackColor = FD_VoltageY.Color
            Me.CB_Voltage.ForeColor = Color.White

            'Misure
            If CB_Measure.Checked = True Then
                Me.L_AvgVoltage.Enabled = True
                Me.L_MaxVoltage.Enabled = True
                Me.L_MinVoltage.Enabled = True
            End If
        End If

        CHT_Create()
        Measure_Create()


    End Sub

    ''' <summary>
    ''' Same pattern as the voltage box, for the current series and its labels.
    ''' </summary>
    Private Sub CB_Current_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Current.CheckedChanged
        If CB_Current.Checked = False Then
            Me.CB_Current.BackColor = Me.PNL.BackColor
            Me.CB_Current.ForeColor = SystemColors.ControlText

            'Misure
            Me.L_AvgCurrent.Enabled = False
            Me.L_AvgCurrent.Text = "0"
            Me.L_MaxCurrent.Enabled = False
            Me.L_MaxCurrent.Text = "0"
            Me.L_MinCurrent.Enabled = False
            Me.L_MinCurrent.Text = "0"
        Else
            Me.CB_Current.BackColor = FD_CurrentY.Color
            Me.CB_Current.ForeColor = Color.White

            'Misure
            If CB_Measure.Checked = True Then
                Me.L_AvgCurrent.Enabled = True
                Me.L_MaxCurrent.Enabled = True
                Me.L_MinCurrent.Enabled = True
            End If
        End If

        CHT_Create()
        Measure_Create()

    End Sub

    ''' <summary>
    ''' Same pattern as the voltage box, for the wire-speed series and its labels.
    ''' </summary>
    Private Sub CB_WireFeedSpeed_CheckedChanged(sender As Object, e As EventArgs) Handles CB_WireFeedSpeed.CheckedChanged
        If CB_WireFeedSpeed.Checked = False Then
            Me.CB_WireFeedSpeed.BackColor = Me.PNL.BackColor
            Me.CB_WireFeedSpeed.ForeColor = SystemColors.ControlText


            'Misure
            Me.L_AvgWireSpeed.Enabled = False
            Me.L_AvgWireSpeed.Text = "0"
            Me.L_MaxWireSpeed.Enabled = False
            Me.L_MaxWireSpeed.Text = "0"
            Me.L_MinWireSpeed.Enabled = False
            Me.L_MinWireSpeed.Text = "0"
        Else
            Me.CB_WireFeedSpeed.BackColor = FD_SpeedY.Color
            Me.CB_WireFeedSpeed.ForeColor = Color.White

            'Misure
            If CB_Measure.Checked = True Then
                Me.L_AvgWireSpeed.Enabled = True
                Me.L_MaxWireSpeed.Enabled = True
                Me.L_MinWireSpeed.Enabled = True
            End If
        End If

        CHT_Create()
        Measure_Create()


    End Sub

    ''' <summary>
    ''' Zoom and measure exclude each other. While measuring, checking zoom is undone at once, and
    ''' the nested call this raises stops at the same test.
    ''' </summary>
    Private Sub CB_Zoom_CheckStateChanged(sender As Object, e As EventArgs) Handles CB_Zoom.CheckStateChanged
        If CB_Measure.Checked = True Then
            Me.CB_Zoom.Checked = False
            Exit Sub
        End If

        If Me.CB_Zoom.Checked = True Then
            Me.BT_ZoomRestart.Enabled = True
            Me.HSB_Zoom.Enabled = True
            Me.HSB_Zoom.Minimum = 0
            ' The bar spans 0 to nPointAsseX, and its value is the maximum minus the view size, so
            ' the right end means the widest view.
            Me.HSB_Zoom.Maximum = ValueCHT.nPointAsseX
            Me.CHT.Cursor = Cursors.Hand

            ' With no zoom applied the view size is NaN, so the comparison is False and the bar
            ' starts at its maximum.
            If CHT.ChartAreas(SerieArea).AxisX.ScaleView.Size > -1 Then
                Me.HSB_Zoom.Value = Me.HSB_Zoom.Maximum - CHT.ChartAreas(SerieArea).AxisX.ScaleView.Size
            Else
                Me.HSB_Zoom.Value = ValueCHT.nPointAsseX
            End If

            ' A LargeChange of 1 lets the bar reach its Maximum, since a scroll bar's highest
            ' value is Maximum - LargeChange + 1.
            Me.HSB_Zoom.LargeChange = 1
            Me.HSB_Zoom.SmallChange = 1

            With CHT.ChartAreas(SerieArea)
                ' Enables drag-to-zoom on X and Y, with the scroll bars drawn inside the area.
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
            ' Turning zoom off disables the cursors and the zoom, then restores the full view on
            ' all three axes.
            Me.BT_ZoomRestart.Enabled = False
            Me.HSB_Zoom.Enabled = False
            Me.CHT.Cursor = Cursors.Default

            With CHT.ChartAreas(SerieArea)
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
        If Me.CB_Zoom.Checked = True Then
            ' Shrinks the X view as the bar moves right. With Maximum 300, a new value of 200
            ' shows 100 points at a time.
            CHT.ChartAreas(SerieArea).AxisX.ScaleView.Size = Me.HSB_Zoom.Maximum - e.NewValue
            ' When Value reads 0, the view is reset to the full range.
            If Me.HSB_Zoom.Value = "0" Then
                CHT.ChartAreas(SerieArea).AxisX.ScaleView.ZoomReset()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Restores the full view on all three axes without leaving zoom mode.
    ''' </summary>
    Private Sub BT_ZoomRestart_Click(sender As Object, e As EventArgs) Handles BT_ZoomRestart.Click
        CHT.ChartAreas(SerieArea).AxisX.ScaleView.ZoomReset()
        CHT.ChartAreas(SerieArea).AxisY.ScaleView.ZoomReset()
        CHT.ChartAreas(SerieArea).AxisY2.ScaleView.ZoomReset()
    End Sub

    ''' <summary>
    ''' Empty; the zoom box is handled in CB_Zoom_CheckStateChanged, which fires for the same
    ''' changes.
    ''' </summary>
    Private Sub CB_Zoom_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Zoom.CheckedChanged

    End Sub

    Private Sub CB_Measure_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Measure.CheckedChanged
        ' Rebuilds the chart first, so Measure_Create sets cursors and views on the new area.
        CHT_Create()
        Measure_Create()
    End Sub

    ''' <summary>
    ''' Applies the measure box state to the labels and the chart area. Measuring enables the labels
    ''' of the shown series and the X cursor selection, turns off zooming and moves every view to
    ''' position 0. Turning it off resets all nine labels to "0" and disables the cursor.
    ''' </summary>
    Private Sub Measure_Create()

        ' Zoom wins over measure. Unchecking the measure box raises CB_Measure_CheckedChanged,
        ' which rebuilds the chart and calls this method again, and that call stops at the same
        ' test.
        If Me.CB_Zoom.Checked = True Then
            Me.CB_Measure.Checked = False
            Exit Sub
        End If

        If Me.CB_Measure.Checked = True Then
            If CB_Current.Checked = True Then
                Me.L_AvgCurrent.Enabled = True
                Me.L_MaxCurrent.Enabled = True
                Me.L_MinCurrent.Enabled = True
            End If

            If CB_Voltage.Checked = True Then
                Me.L_AvgVoltage.Enabled = True
                Me.L_MaxVoltage.Enabled = True
                Me.L_MinVoltage.Enabled = True
            End If

            If CB_WireFeedSpeed.Checked = True Then
                Me.L_AvgWireSpeed.Enabled = True
                Me.L_MaxWireSpeed.Enabled = True
                Me.L_MinWireSpeed.Enabled = True
            End If

            With CHT.ChartAreas(SerieArea)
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
                .AxisX.ScrollBar.ButtonStyle = DataVisualization.Charting.ScrollBarButtonStyles.All

            End With

        Else
            'CURRENT
            Me.L_AvgCurrent.Enabled = False
            Me.L_AvgCurrent.Text = "0"
            Me.L_MaxCurrent.Enabled = False
            Me.L_MaxCurrent.Text = "0"
            Me.L_MinCurrent.Enabled = False
            Me.L_MinCurrent.Text = "0"

            'VOLTAGE
            Me.L_AvgVoltage.Enabled = False
            Me.L_AvgVoltage.Text = "0"
            Me.L_MaxVoltage.Enabled = False
            Me.L_MaxVoltage.Text = "0"
            Me.L_MinVoltage.Enabled = False
            Me.L_MinVoltage.Text = "0"

            'VELOCITA' DI FILO
            Me.L_AvgWireSpeed.Enabled = False
            Me.L_AvgWireSpeed.Text = "0"
            Me.L_MaxWireSpeed.Enabled = False
            Me.L_MaxWireSpeed.Text = "0"
            Me.L_MinWireSpeed.Enabled = False
            Me.L_MinWireSpeed.Text = "0"

            With CHT.ChartAreas(SerieArea)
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
    ''' Computes the average, maximum and minimum of columns 10, 11 and 9 over the rows between the
    ''' two measured ends. Results go only to the labels of the checked series.
    ''' </summary>
    Private Sub CalcoloMisure()

        Dim nCurrent As Integer
        ' Each minimum starts at 10000 and each maximum at 0. They are replaced during the loop,
        ' which runs at least once because the ends are ordered first.
        Dim nCurrent_Min As Integer = 10000
        Dim nCurrent_Max As Integer = 0
        Dim nCurrent_Sum As Integer = 0

        Dim nVoltage As Double
        Dim nVoltage_Min As Double = 10000
        Dim nVoltage_Max As Double = 0
        Dim nVoltage_Sum As Double = 0

        Dim nWirespeed As Double
        Dim nWirespeed_Min As Double = 10000
        Dim nWirespeed_Max As Double = 0
        Dim nWirespeed_Sum As Double = 0

        Dim ValueDa As Double

        Dim d As Double

        'CONTROLLO INCREMENTALE
        If ValueCHT.ValueDa > ValueCHT.ValueA Then
            d = ValueCHT.ValueDa
            ValueCHT.ValueDa = ValueCHT.ValueA
            ValueCHT.ValueA = d
        End If


        ' The range is inclusive and read by raw index from ItemStartTime, including rows whose
        ' column 29 is False. All three columns are read whichever series are checked. Column 9
        ' gets the same 39.37 scaling as the plotted wire speed.
        For ValueDa = ValueCHT.ValueDa To ValueCHT.ValueA
            '################## CALCOLO CURRENT  ###############################################
            nCurrent = MIG_StrRowDataFilter(ValueCHT.ItemStartTime + ValueDa, 10)
            nCurrent_Sum = nCurrent_Sum + (nCurrent)

            If nCurrent > nCurrent_Max Then
                nCurrent_Max = nCurrent
            End If

            If nCurrent < nCurrent_Min Then
                nCurrent_Min = nCurrent
            End If

            '################## CALCOLO VOLTAGE  ###############################################
            nVoltage = MIG_StrRowDataFilter(ValueCHT.ItemStartTime + ValueDa, 11)
            nVoltage_Sum = nVoltage_Sum + (nVoltage)

            If nVoltage > nVoltage_Max Then
                nVoltage_Max = nVoltage
            End If

            If nVoltage < nVoltage_Min Then
                nVoltage_Min = nVoltage
            End If

            '################## CALCOLO WIRE SPEED  ###############################################
            nWirespeed = MIG_StrRowDataFilter(ValueCHT.ItemStartTime + ValueDa, 9)
            If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
                nWirespeed = Convert.ToInt32(nWirespeed * K_INCH)
            End If
            nWirespeed_Sum = nWirespeed_Sum + (nWirespeed)

            If nWirespeed > nWirespeed_Max Then
                nWirespeed_Max = nWirespeed
            End If

            If nWirespeed < nWirespeed_Min Then
                nWirespeed_Min = nWirespeed
            End If

        Next


        '###### SERIE CORRENTE  ############################################################################################################
        If CB_Current.Checked = True Then
            With L_AvgCurrent
                ' The range is inclusive, so the divisor is the row count. Example: ends 10 and 14
                ' over currents 100, 110, 120, 130 and 140 give 600 / 5 = 120, with a maximum of
                ' 140 and a minimum of 100.
                Dim Divisore As Double = ValueCHT.ValueA - ValueCHT.ValueDa + 1
                Dim ValR As Single = (nCurrent_Sum / Divisore)
                ' The "#" format prints nothing for zero, so zero is written directly to keep a
                ' visible 0. The other labels below use the same test.
                If ValR = 0 Then
                    .Text = ValR
                Else
                    .Text = ValR.ToString("#")
                End If
            End With

            With L_MaxCurrent
                If nCurrent_Max = 0 Then
                    .Text = nCurrent_Max
                Else
                    .Text = nCurrent_Max.ToString("#")
                End If
            End With

            With L_MinCurrent

                If nCurrent_Min = 0 Then
                    .Text = nCurrent_Min
                Else
                    .Text = nCurrent_Min.ToString("#")
                End If
            End With
        End If


        '###### SERIE TENSIONE  ############################################################################################################
        If CB_Voltage.Checked = True Then

            With L_AvgVoltage
                Dim Divisore As Double = ValueCHT.ValueA - ValueCHT.ValueDa + 1
                Dim ValR As Single = (nVoltage_Sum / Divisore)
                If ValR = 0 Then
                    .Text = ValR
                Else
                    ' "#.##" shows up to two decimals and drops trailing zeros, so 21.50 prints as
                    ' 21.5.
                    .Text = ValR.ToString("#.##")
                End If
            End With

            With L_MaxVoltage

                If nVoltage_Max = 0 Then
                    .Text = Str(nVoltage_Max)
                Else
                    .Text = nVoltage_Max.ToString("#.##")
                End If
            End With

            With L_MinVoltage
                If nVoltage_Min = 0 Then
                    .Text = nVoltage_Min
                Else
                    .Text = nVoltage_Min.ToString("#.##")
                End If

            End With


        End If


        '###### SERIE VELOCITA' DI SALDATURA ################################################################################################

        If CB_WireFeedSpeed.Checked = True Then


            With L_AvgWireSpeed
                Dim Divisore As Double = ValueCHT.ValueA - ValueCHT.ValueDa + 1
                Dim ValR As Single = (nWirespeed_Sum / Divisore)
                If ValR = 0 Then
                    .Text = ValR
                Else
                    .Text = ValR.ToString("#.##")
                End If

            End With

            With L_MaxWireSpeed

                If nWirespeed_Max = 0 Then
                    .Text = nWirespeed_Max
                Else
                    .Text = nWirespeed_Max.ToString("#.##")
                End If
            End With

            With L_MinWireSpeed


                If nWirespeed_Min = 0 Then
                    .Text = nWirespeed_Min
                Else
                    .Text = nWirespeed_Min.ToString("#.##")
                End If

            End With
        End If


    End Sub

    ''' <summary>
    ''' Every text is picked from the shared string arrays by the language index. The three series
    ''' names are shown in upper case.
    ''' </summary>
    Private Sub FrmGraphic_ChangeLanguage()
        Me.GB_Data.Text = STR_DATA(MIG_SettingValue.Type_Language)
        Me.L_nJob.Text = STR_NJOB(MIG_SettingValue.Type_Language)
        Me.L_Date.Text = STR_DATE(MIG_SettingValue.Type_Language)
        Me.L_StrStartTime.Text = STR_START_TIME(MIG_SettingValue.Type_Language)
        Me.L_StrEndTime.Text = STR_END_TIME(MIG_SettingValue.Type_Language)

        Me.GB_Setting.Text = STR_SETTING(MIG_SettingValue.Type_Language)
        Me.L_StrStepAsseX.Text = STR_STEP_X_AXIS(MIG_SettingValue.Type_Language)
        Me.L_StrStepAsseY.Text = STR_STEP_Y_AXIS(MIG_SettingValue.Type_Language)
        Me.L_StrStepAsseY2.Text = STR_STEP_Y2_AXIS(MIG_SettingValue.Type_Language)
        Me.CB_TimeBreak.Text = STR_BREAK_TIME(MIG_SettingValue.Type_Language)

        Me.GB_Item.Text = STR_ITEM(MIG_SettingValue.Type_Language)
        CB_Current.Text = UCase(STR_CURRENT(MIG_SettingValue.Type_Language))
        CB_Voltage.Text = UCase(STR_VOLTAGE(MIG_SettingValue.Type_Language))
        CB_WireFeedSpeed.Text = UCase(STR_WIRE_SPEED(MIG_SettingValue.Type_Language))

        Me.GB_Zoom.Text = STR_ZOOM(MIG_SettingValue.Type_Language)
        Me.BT_ZoomRestart.Text = STR_RESET(MIG_SettingValue.Type_Language)

        Me.GB_Measure.Text = STR_MEASURE(MIG_SettingValue.Type_Language)

    End Sub

    Private Sub CB_TimeBreak_CheckedChanged(sender As Object, e As EventArgs) Handles CB_TimeBreak.CheckedChanged
        ' Not inverts each callout rather than following CB_TimeBreak.Checked. This
        ' matches the box only because CHT_Create clears it whenever the callouts are recreated
        ' hidden. Callouts for jobs never added to the chart are flipped too, with no visible
        ' effect.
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

    Structure S_ValueCHT

        ''' <summary>
        ''' Raw row index of the first row whose column 29 is True.
        ''' </summary>
        Dim ItemStartTime As Integer
        ''' <summary>
        ''' Raw row index of the last such row, derived from ItemStartTime and nPointAsseX.
        ''' </summary>
        Dim ItemEndTime As Integer
        ''' <summary>
        ''' Last cursor position read in measure mode.
        ''' </summary>
        Dim ValueX As Double
        Dim ValueY As Double
        ''' <summary>
        ''' Measure range ends as offsets from ItemStartTime, set on mouse press and release.
        ''' </summary>
        Dim ValueDa As Double
        Dim ValueA As Double
        ''' <summary>
        ''' Rows from the first to the last kept row, including the gaps between them.
        ''' </summary>
        Dim nPointAsseX As Integer
        ''' <summary>
        ''' Kept rows only; this equals the number of items in each time list.
        ''' </summary>
        Dim nPointAsseX_Real As Integer
        ''' <summary>
        ''' Gap rows seen since the last kept row, and the flag that a gap is waiting to be added.
        ''' </summary>
        Dim nPointAsseX_Jump As Integer
        Dim PointAsseX_Jump As Boolean
        ''' <summary>
        ''' Next free slot in the job tables, counting from 1.
        ''' </summary>
        Dim nLineStartJob As Integer
        ''' <summary>
        ''' 0 while waiting for a mouse press in measure mode, 1 after it.
        ''' </summary>
        Dim OnlyOneMeasure As Byte
        ''' <summary>
        ''' Column 2 text of the first kept row, in upper case.
        ''' </summary>
        Dim WeldingDate As String
        Dim WeldingJob As Integer

    End Structure

End Class
