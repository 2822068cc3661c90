' Designer half of a Windows Forms window. It declares the form's controls as WithEvents fields,
' two public colors, and a set of Double price fields, most paired with a _tmp companion. The
' constructor builds the controls through InitializeComponent, and Dispose releases the component
' container before handing off to the base form. Other partial parts of the class can attach
' handlers to the controls and read or write the price fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMigSummaryData
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles clauses on these fields receive the controls'
    ''' events. Each field stays Nothing until a control is assigned to it.
    ''' </summary>
    Friend WithEvents PB_Process6 As PictureBox
    Friend WithEvents PB_Material6 As PictureBox
    Friend WithEvents PB_Wire6 As PictureBox
    Friend WithEvents PB_Gas6 As PictureBox
    Friend WithEvents TB_StartTime As TextBox
    Friend WithEvents L_StartTimeMeasure As Label
    Friend WithEvents L_EndTimeMeasure As Label
    Friend WithEvents TB_EndTime As TextBox
    Friend WithEvents CB_Energy As CheckBox
    Friend WithEvents CB_Wire As CheckBox
    Friend WithEvents CB_Gas As CheckBox
    Friend WithEvents CB_JobTime As CheckBox
    Friend WithEvents CB_MachineSetup As CheckBox
    Friend WithEvents CB_WireCoilChange As CheckBox
    Friend WithEvents CB_GasChange As CheckBox
    Friend WithEvents CB_Total As CheckBox
    Friend WithEvents BT_Print As Button
    Friend WithEvents L_BreakTimeMeasure As Label
    Friend WithEvents TB_BreakTimeConsumer As TextBox
    Friend WithEvents L_BreakTimeName As Label
    Friend WithEvents CB_BreakTime As CheckBox
    Friend WithEvents L_BreakTimeCurrency As Label
    Friend WithEvents TB_BreakTimePrice As TextBox
    Friend WithEvents FD_Title As FontDialog
    Friend WithEvents FD_Name As FontDialog
    Friend WithEvents FD_MeasureCurrency As FontDialog
    Friend WithEvents FD_ConsumerPrice As FontDialog
    Friend WithEvents FD_Total As FontDialog
    Friend WithEvents FD_TotalCurrency As FontDialog
    Friend WithEvents TB_StartDate As TextBox
    Friend WithEvents TB_EndDate As TextBox
    Friend WithEvents L_AvgCurrent As Label
    Friend WithEvents L_AvgVoltage As Label
    Friend WithEvents TB_AvgWireSpeed1 As TextBox
    Friend WithEvents TB_AvgCurrent1 As TextBox
    Friend WithEvents TB_AvgVoltage1 As TextBox
    Friend WithEvents TB_AvgVoltage2 As TextBox
    Friend WithEvents TB_AvgCurrent2 As TextBox
    Friend WithEvents TB_AvgWireSpeed2 As TextBox
    Friend WithEvents TB_AvgVoltage3 As TextBox
    Friend WithEvents TB_AvgCurrent3 As TextBox
    Friend WithEvents TB_AvgWireSpeed3 As TextBox
    Friend WithEvents TB_AvgVoltage4 As TextBox
    Friend WithEvents TB_AvgCurrent4 As TextBox
    Friend WithEvents TB_AvgWireSpeed4 As TextBox
    Friend WithEvents TB_AvgVoltage5 As TextBox
    Friend WithEvents TB_AvgCurrent5 As TextBox
    Friend WithEvents TB_AvgWireSpeed5 As TextBox
    Friend WithEvents TB_AvgVoltage6 As TextBox
    Friend WithEvents TB_AvgCurrent6 As TextBox
    Friend WithEvents TB_AvgWireSpeed6 As TextBox
    Friend WithEvents L_AvgWireSpeed As Label

    ''' <summary>
    ''' These public instance fields are set before the constructor body runs, so callers can read
    ''' or change them once the form exists.
    ''' </summary>
    Public TITLE_BACKCOLOR As Color = Color.Gray
    ''' <summary>
    ''' The initializer runs before InitializeComponent, so this captures the form's back color as
    ''' it is at that moment, not any value the designer sets later.
    ''' </summary>
    Public TB_BACKCOLOR As Color = MyBase.BackColor

    ''' <summary>
    ''' Each Double starts at 0 until something assigns it.
    ''' </summary>
    Private EnergyPrice As Double
    Private EnergyPrice_Tmp As Double
    Private WirePrice As Double
    Private WirePrice_tmp As Double
    Private GasPrice As Double
    Private GasPrice_tmp As Double
    Private JobTimePrice As Double
    Private JobTimePrice_tmp As Double
    Private BreakTimePrice As Double
    Private BreakTimePrice_tmp As Double
    Private MachineSetupPrice As Double
    Private MachineSetupPrice_tmp As Double
    Private WireChangePrice As Double
    Private WireChangePrice_tmp As Double
    Private GasChangePrice As Double
    Private GasChangePrice_tmp As Double
    Private TotalPrice As Double

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because until then those
    ''' fields are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose call (disposing True) and only
            ' if it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
