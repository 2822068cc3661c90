Imports System.IO

Public Class FrmMigSetting

#Region "VARIABLES"

    ''' <summary>
    ''' Empty until FrmSetting_OpenConfig runs. It first holds the settings folder under the user
    ''' profile and then the full file path. SaveConfig, SaveRestore and
    ''' FrmSetting_ChangeValueCurrencyOrWeight all read or write the file at this path, so each of
    ''' them depends on OpenConfig having run on this same form instance.
    ''' </summary>
    Dim AppDataPath As String
    ''' <summary>
    ''' Public so the colour can be set from outside before the Init methods apply it.
    ''' </summary>
    Public CB_BACKCOLOR As Color = Color.White
    ''' <summary>
    ''' TB_Init copies this colour to every text box. A value set from outside after Load shows only
    ''' after the next TB_Init, which runs after a currency, weight or measure change and after
    ''' Restores.
    ''' </summary>
    Public TB_BACKCOLOR As Color = Color.White
    ''' <summary>
    ''' Read once, from whatever BackColor the form has when this instance is constructed. L_Init
    ''' then copies it to every label it styles.
    ''' </summary>
    Public L_BACKCOLOR As Color = Me.BackColor

    ''' <summary>
    ''' The row read by the last successful open or written by the last save. Save copies from it,
    ''' and currency or weight switches reload from it.
    ''' </summary>
    Private xRowOpen As DS_Settings.MainMigRow

    ''' <summary>
    ''' Passed to the menu on Back to tell it to clear its job selection.
    ''' </summary>
    Dim ClearJobSelection As Boolean

#End Region

#Region "FORM"

    ''' <summary>
    ''' Load does not read the file. It relies on MIG_SettingValue already holding the settings,
    ''' since every Init below reads from it.
    ''' </summary>
    Private Sub FrmSetting_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The title text follows the language index already in MIG_SettingValue.
        Me.Text = STR_TITLE_PROJECT & " - " & STR_SETTING(MIG_SettingValue.Type_Language)
        ' Each Init restyles its controls and refills them from MIG_SettingValue. None of them
        ' reads the settings file, and setting SelectedIndex in the combo box Inits does not raise
        ' the SelectionChangeCommitted handlers below.
        CB_Language_Init()
        CB_Currency_Init()
        CB_Measure_Init()
        CB_Weight_Init()
        L_Init()
        TB_Init()
        ' Both grid Inits clear their grid and add seven rows in a fixed order. SaveConfig later
        ' reads those rows by position 0 to 6, so the row order in the Init methods and in
        ' SaveConfig must stay the same.
        DGV_Gas_Init()
        DGV_Wire_Init()

        ' These three methods only set label, header and button texts. The weight method rebuilds
        ' the wire price header that the currency method has just written, and both produce the
        ' same text.
        FrmSetting_ChangeTextLanguage()
        FrmSetting_ChangeTextCurrency()
        FrmSetting_ChangeTextWeight()

        ' Discards any flag raised by an earlier open, so only changes made while this window is
        ' open reach the menu.
        ClearJobSelection = False

    End Sub

    ''' <summary>
    ''' Done on Shown rather than Load, because a DataGridView selects its first cell when first
    ''' displayed and would undo a clear done earlier.
    ''' </summary>
    Private Sub FrmSetting_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DGV_ClearSelection()
    End Sub

#End Region

#Region "BUTTO SAVE - RESTORES - BACK"

    ''' <summary>
    ''' The new values go both to the file and to MIG_SettingValue, but the controls are not rebuilt
    ''' after a save. Edited wire cells therefore keep the text that was typed until the next Init
    ''' reformats them.
    ''' </summary>
    Private Sub BT_Save_Click(sender As Object, e As EventArgs) Handles BT_Save.Click
        Try
            ' Only InvalidCastException is caught here. Any other exception from SaveConfig, such
            ' as one from the file write or from a missing xRowOpen, is not caught in this
            ' handler. WriteXml is the last step of the save, so a conversion failure leaves the
            ' file as it was.
            FrmSetting_SaveConfig()
        Catch ex As InvalidCastException
            ' An empty or unreadable value: nothing is written to the file. The values assigned
            ' before it stay in memory, as the combo boxes' choices do until Save.
            MessageBox.Show(ex.Message, STR_ERROR(MIG_SettingValue.Type_Language), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Defaults are written to the file first, then read back so MIG_SettingValue and xRowOpen hold
    ''' them. Only after that are the controls rebuilt, because every Init reads MIG_SettingValue.
    ''' </summary>
    Private Sub BT_Restores_Click(sender As Object, e As EventArgs) Handles BT_Restores.Click
        ' SaveRestore writes to AppDataPath as it stands, so OpenConfig must already have run once
        ' on this form. OpenConfig then rebuilds the same path from scratch before it reads the
        ' file back.
        FrmSetting_SaveRestore()
        ' The Boolean result is not checked. After a successful write, OpenConfig returns True
        ' with the defaults loaded into MIG_SettingValue and xRowOpen. ClearJobSelection is
        ' already True from SaveRestore, so the menu is told to clear its selection when the user
        ' goes Back.
        FrmSetting_OpenConfig()
        CB_Language_Init()
        CB_Currency_Init()
        CB_Measure_Init()
        CB_Weight_Init()
        L_Init()
        TB_Init()
        DGV_Gas_Init()
        DGV_Wire_Init()

        ' The grids were just refilled while the window is visible, so any cell selected during
        ' the refill is cleared here, as Shown does on first display.
        DGV_ClearSelection()

        ' Only the language and currency texts are refreshed here. The wire price header still
        ' follows the restored weight, because the currency method also builds it. The density
        ' header in wire column 2 keeps the unit text it had before the restore.
        FrmSetting_ChangeTextLanguage()
        FrmSetting_ChangeTextCurrency()

    End Sub

    ''' <summary>
    ''' If the user leaves without saving, any language, currency, measure or weight chosen here
    ''' stays in MIG_SettingValue, with the prices and densities reloaded for that choice. The file
    ''' keeps the last saved values, and edits typed into the text boxes and grids are dropped.
    ''' </summary>
    Private Sub BT_Back_Click(sender As Object, e As EventArgs) Handles BT_Back.Click
        'exit button click
        Me.Close()
        ' Reads the flag after Close. The second argument is always False from this window.
        FrmMigMenu.FrmMigMenu_Update(ClearJobSelection, False)
    End Sub

#End Region

#Region "INI FILE - SAVE / OPEN / RESTORE "

    ''' <summary>
    ''' Precondition: OpenConfig has set AppDataPath and xRowOpen on this instance, and both grids
    ''' hold their seven rows. The method builds a complete new row in three layers: everything from
    ''' xRowOpen, then the type indexes and times from the controls, then the values for the
    ''' selected currency and weight unit from the grids and text boxes.
    ''' </summary>
    Public Sub FrmSetting_SaveConfig()

        ' Builds a fresh one-row dataset and overwrites the settings file. Each value is also
        ' pushed into MIG_SettingValue so the rest of the program sees it without reopening the
        ' file.
        Dim DSMain As New DS_Settings
        ' NewMainMigRow gives a detached row. It joins the table only at AddMainMigRow near the
        ' end, so if any assignment throws, the dataset stays empty and nothing reaches WriteXml.
        Dim DRXmlWrite As DS_Settings.MainMigRow = DSMain.MainMig.NewMainMigRow

        ' Copy the stored row first. WriteXml below replaces the whole file with this one row, so
        ' any column not copied here and not overwritten from the controls is written out empty.
        ' Only the prices for the selected currency and weight unit, and the densities for the
        ' selected weight unit, are taken from the controls. The other combinations keep the
        ' values read at the last open or written by the last save.
        DRXmlWrite.FLOW_LT_GAS_ARCO2 = xRowOpen.FLOW_LT_GAS_ARCO2
        ' All seven flow columns copied here are overwritten from the gas grid further down,
        ' because flow has no currency or weight variant in the file.
        DRXmlWrite.FLOW_LT_GAS_ARCO2_7525 = xRowOpen.FLOW_LT_GAS_ARCO2_7525
        DRXmlWrite.FLOW_LT_GAS_ARCO2_9208 = xRowOpen.FLOW_LT_GAS_ARCO2_9208
        DRXmlWrite.FLOW_LT_GAS_ARCO2_9802 = xRowOpen.FLOW_LT_GAS_ARCO2_9802
        DRXmlWrite.FLOW_LT_GAS_ARO2_9802 = xRowOpen.FLOW_LT_GAS_ARO2_9802
        DRXmlWrite.FLOW_LT_GAS_AR_100 = xRowOpen.FLOW_LT_GAS_AR_100
        DRXmlWrite.FLOW_LT_GAS_CO2_100 = xRowOpen.FLOW_LT_GAS_CO2_100
        DRXmlWrite.JOBTIME_FILTER = xRowOpen.JOBTIME_FILTER
        ' There are 92 price columns in all: 4 currencies × (energy + work + 7 kg wire + 7 lb wire
        ' + 7 gas) = 4 × 23. One save replaces 16 of them from the controls, namely energy, work,
        ' seven wire prices for the selected weight and seven gas prices. The other 76 keep the
        ' values copied here.
        DRXmlWrite.PRICE_BRL_ENERGY = xRowOpen.PRICE_BRL_ENERGY
        DRXmlWrite.PRICE_BRL_KG_WIRE_ALMG5 = xRowOpen.PRICE_BRL_KG_WIRE_ALMG5
        DRXmlWrite.PRICE_BRL_KG_WIRE_ALMGMN = xRowOpen.PRICE_BRL_KG_WIRE_ALMGMN
        DRXmlWrite.PRICE_BRL_KG_WIRE_ALSI5 = xRowOpen.PRICE_BRL_KG_WIRE_ALSI5
        DRXmlWrite.PRICE_BRL_KG_WIRE_CUAL8 = xRowOpen.PRICE_BRL_KG_WIRE_CUAL8
        DRXmlWrite.PRICE_BRL_KG_WIRE_CUSI3 = xRowOpen.PRICE_BRL_KG_WIRE_CUSI3
        DRXmlWrite.PRICE_BRL_KG_WIRE_FE = xRowOpen.PRICE_BRL_KG_WIRE_FE
        DRXmlWrite.PRICE_BRL_KG_WIRE_SS = xRowOpen.PRICE_BRL_KG_WIRE_SS
        DRXmlWrite.PRICE_BRL_LB_WIRE_ALMG5 = xRowOpen.PRICE_BRL_LB_WIRE_ALMG5
        DRXmlWrite.PRICE_BRL_LB_WIRE_ALMGMN = xRowOpen.PRICE_BRL_LB_WIRE_ALMGMN
        DRXmlWrite.PRICE_BRL_LB_WIRE_ALSI5 = xRowOpen.PRICE_BRL_LB_WIRE_ALSI5
        DRXmlWrite.PRICE_BRL_LB_WIRE_CUAL8 = xRowOpen.PRICE_BRL_LB_WIRE_CUAL8
        DRXmlWrite.PRICE_BRL_LB_WIRE_CUSI3 = xRowOpen.PRICE_BRL_LB_WIRE_CUSI3
        DRXmlWrite.PRICE_BRL_LB_WIRE_FE = xRowOpen.PRICE_BRL_LB_WIRE_FE
        DRXmlWrite.PRICE_BRL_LB_WIRE_SS = xRowOpen.PRICE_BRL_LB_WIRE_SS
        DRXmlWrite.PRICE_BRL_LT_GAS_ARCO2 = xRowOpen.PRICE_BRL_LT_GAS_ARCO2
        DRXmlWrite.PRICE_BRL_LT_GAS_ARCO2_7525 = xRowOpen.PRICE_BRL_LT_GAS_ARCO2_7525
        DRXmlWrite.PRICE_BRL_LT_GAS_ARCO2_9208 = xRowOpen.PRICE_BRL_LT_GAS_ARCO2_9208
        DRXmlWrite.PRICE_BRL_LT_GAS_ARCO2_9802 = xRowOpen.PRICE_BRL_LT_GAS_ARCO2_9802
        DRXmlWrite.PRICE_BRL_LT_GAS_ARO2_9802 = xRowOpen.PRICE_BRL_LT_GAS_ARO2_9802
        DRXmlWrite.PRICE_BRL_LT_GAS_AR_100 = xRowOpen.PRICE_BRL_LT_GAS_AR_100
        DRXmlWrite.PRICE_BRL_LT_GAS_CO2_100 = xRowOpen.PRICE_BRL_LT_GAS_CO2_100
        DRXmlWrite.PRICE_BRL_WORK = xRowOpen.PRICE_BRL_WORK
        DRXmlWrite.PRICE_EUR_ENERGY = xRowOpen.PRICE_EUR_ENERGY
        DRXmlWrite.PRICE_EUR_KG_WIRE_ALMG5 = xRowOpen.PRICE_EUR_KG_WIRE_ALMG5
        DRXmlWrite.PRICE_EUR_KG_WIRE_ALMGMN = xRowOpen.PRICE_EUR_KG_WIRE_ALMGMN
        DRXmlWrite.PRICE_EUR_KG_WIRE_ALSI5 = xRowOpen.PRICE_EUR_KG_WIRE_ALSI5
        DRXmlWrite.PRICE_EUR_KG_WIRE_CUAL8 = xRowOpen.PRICE_EUR_KG_WIRE_CUAL8
        DRXmlWrite.PRICE_EUR_KG_WIRE_CUSI3 = xRowOpen.PRICE_EUR_KG_WIRE_CUSI3
        DRXmlWrite.PRICE_EUR_KG_WIRE_FE = xRowOpen.PRICE_EUR_KG_WIRE_FE
        DRXmlWrite.PRICE_EUR_KG_WIRE_SS = xRowOpen.PRICE_EUR_KG_WIRE_SS
        DRXmlWrite.PRICE_EUR_LB_WIRE_ALMG5 = xRowOpen.PRICE_EUR_LB_WIRE_ALMG5
        DRXmlWrite.PRICE_EUR_LB_WIRE_ALMGMN = xRowOpen.PRICE_EUR_LB_WIRE_ALMGMN
        DRXmlWrite.PRICE_EUR_LB_WIRE_ALSI5 = xRowOpen.PRICE_EUR_LB_WIRE_ALSI5
        DRXmlWrite.PRICE_EUR_LB_WIRE_CUAL8 = xRowOpen.PRICE_EUR_LB_WIRE_CUAL8
        DRXmlWrite.PRICE_EUR_LB_WIRE_CUSI3 = xRowOpen.PRICE_EUR_LB_WIRE_CUSI3
        DRXmlWrite.PRICE_EUR_LB_WIRE_FE = xRowOpen.PRICE_EUR_LB_WIRE_FE
        DRXmlWrite.PRICE_EUR_LB_WIRE_SS = xRowOpen.PRICE_EUR_LB_WIRE_SS
        DRXmlWrite.PRICE_EUR_LT_GAS_ARCO2 = xRowOpen.PRICE_EUR_LT_GAS_ARCO2
        DRXmlWrite.PRICE_EUR_LT_GAS_ARCO2_7525 = xRowOpen.PRICE_EUR_LT_GAS_ARCO2_7525
        DRXmlWrite.PRICE_EUR_LT_GAS_ARCO2_9208 = xRowOpen.PRICE_EUR_LT_GAS_ARCO2_9208
        DRXmlWrite.PRICE_EUR_LT_GAS_ARCO2_9802 = xRowOpen.PRICE_EUR_LT_GAS_ARCO2_9802
        DRXmlWrite.PRICE_EUR_LT_GAS_ARO2_9802 = xRowOpen.PRICE_EUR_LT_GAS_ARO2_9802
        DRXmlWrite.PRICE_EUR_LT_GAS_AR_100 = xRowOpen.PRICE_EUR_LT_GAS_AR_100
        DRXmlWrite.PRICE_EUR_LT_GAS_CO2_100 = xRowOpen.PRICE_EUR_LT_GAS_CO2_100
        DRXmlWrite.PRICE_EUR_WORK = xRowOpen.PRICE_EUR_WORK
        DRXmlWrite.PRICE_GBP_ENERGY = xRowOpen.PRICE_GBP_ENERGY
        DRXmlWrite.PRICE_GBP_KG_WIRE_ALMG5 = xRowOpen.PRICE_GBP_KG_WIRE_ALMG5
        DRXmlWrite.PRICE_GBP_KG_WIRE_ALMGMN = xRowOpen.PRICE_GBP_KG_WIRE_ALMGMN
        DRXmlWrite.PRICE_GBP_KG_WIRE_ALSI5 = xRowOpen.PRICE_GBP_KG_WIRE_ALSI5
        DRXmlWrite.PRICE_GBP_KG_WIRE_CUAL8 = xRowOpen.PRICE_GBP_KG_WIRE_CUAL8
        DRXmlWrite.PRICE_GBP_KG_WIRE_CUSI3 = xRowOpen.PRICE_GBP_KG_WIRE_CUSI3
        DRXmlWrite.PRICE_GBP_KG_WIRE_FE = xRowOpen.PRICE_GBP_KG_WIRE_FE
        DRXmlWrite.PRICE_GBP_KG_WIRE_SS = xRowOpen.PRICE_GBP_KG_WIRE_SS
        DRXmlWrite.PRICE_GBP_LB_WIRE_ALMG5 = xRowOpen.PRICE_GBP_LB_WIRE_ALMG5
        DRXmlWrite.PRICE_GBP_LB_WIRE_ALMGMN = xRowOpen.PRICE_GBP_LB_WIRE_ALMGMN
        DRXmlWrite.PRICE_GBP_LB_WIRE_ALSI5 = xRowOpen.PRICE_GBP_LB_WIRE_ALSI5
        DRXmlWrite.PRICE_GBP_LB_WIRE_CUAL8 = xRowOpen.PRICE_GBP_LB_WIRE_CUAL8
        DRXmlWrite.PRICE_GBP_LB_WIRE_CUSI3 = xRowOpen.PRICE_GBP_LB_WIRE_CUSI3
        DRXmlWrite.PRICE_GBP_LB_WIRE_FE = xRowOpen.PRICE_GBP_LB_WIRE_FE
        DRXmlWrite.PRICE_GBP_LB_WIRE_SS = xRowOpen.PRICE_GBP_LB_WIRE_SS
        DRXmlWrite.PRICE_GBP_LT_GAS_ARCO2 = xRowOpen.PRICE_GBP_LT_GAS_ARCO2
        DRXmlWrite.PRICE_GBP_LT_GAS_ARCO2_7525 = xRowOpen.PRICE_GBP_LT_GAS_ARCO2_7525
        DRXmlWrite.PRICE_GBP_LT_GAS_ARCO2_9208 = xRowOpen.PRICE_GBP_LT_GAS_ARCO2_9208
        DRXmlWrite.PRICE_GBP_LT_GAS_ARCO2_9802 = xRowOpen.PRICE_GBP_LT_GAS_ARCO2_9802
        DRXmlWrite.PRICE_GBP_LT_GAS_ARO2_9802 = xRowOpen.PRICE_GBP_LT_GAS_ARO2_9802
        DRXmlWrite.PRICE_GBP_LT_GAS_AR_100 = xRowOpen.PRICE_GBP_LT_GAS_AR_100
        DRXmlWrite.PRICE_GBP_LT_GAS_CO2_100 = xRowOpen.PRICE_GBP_LT_GAS_CO2_100
        DRXmlWrite.PRICE_GBP_WORK = xRowOpen.PRICE_GBP_WORK
        DRXmlWrite.PRICE_USD_ENERGY = xRowOpen.PRICE_USD_ENERGY
        DRXmlWrite.PRICE_USD_KG_WIRE_ALMG5 = xRowOpen.PRICE_USD_KG_WIRE_ALMG5
        DRXmlWrite.PRICE_USD_KG_WIRE_ALMGMN = xRowOpen.PRICE_USD_KG_WIRE_ALMGMN
        DRXmlWrite.PRICE_USD_KG_WIRE_ALSI5 = xRowOpen.PRICE_USD_KG_WIRE_ALSI5
        DRXmlWrite.PRICE_USD_KG_WIRE_CUAL8 = xRowOpen.PRICE_USD_KG_WIRE_CUAL8
        DRXmlWrite.PRICE_USD_KG_WIRE_CUSI3 = xRowOpen.PRICE_USD_KG_WIRE_CUSI3
        DRXmlWrite.PRICE_USD_KG_WIRE_FE = xRowOpen.PRICE_USD_KG_WIRE_FE
        DRXmlWrite.PRICE_USD_KG_WIRE_SS = xRowOpen.PRICE_USD_KG_WIRE_SS
        DRXmlWrite.PRICE_USD_LB_WIRE_ALMG5 = xRowOpen.PRICE_USD_LB_WIRE_ALMG5
        DRXmlWrite.PRICE_USD_LB_WIRE_ALMGMN = xRowOpen.PRICE_USD_LB_WIRE_ALMGMN
        DRXmlWrite.PRICE_USD_LB_WIRE_ALSI5 = xRowOpen.PRICE_USD_LB_WIRE_ALSI5
        DRXmlWrite.PRICE_USD_LB_WIRE_CUAL8 = xRowOpen.PRICE_USD_LB_WIRE_CUAL8
        DRXmlWrite.PRICE_USD_LB_WIRE_CUSI3 = xRowOpen.PRICE_USD_LB_WIRE_CUSI3
        DRXmlWrite.PRICE_USD_LB_WIRE_FE = xRowOpen.PRICE_USD_LB_WIRE_FE
        DRXmlWrite.PRICE_USD_LB_WIRE_SS = xRowOpen.PRICE_USD_LB_WIRE_SS
        DRXmlWrite.PRICE_USD_LT_GAS_ARCO2 = xRowOpen.PRICE_USD_LT_GAS_ARCO2
        DRXmlWrite.PRICE_USD_LT_GAS_ARCO2_7525 = xRowOpen.PRICE_USD_LT_GAS_ARCO2_7525
        DRXmlWrite.PRICE_USD_LT_GAS_ARCO2_9208 = xRowOpen.PRICE_USD_LT_GAS_ARCO2_9208
        DRXmlWrite.PRICE_USD_LT_GAS_ARCO2_9802 = xRowOpen.PRICE_USD_LT_GAS_ARCO2_9802
        DRXmlWrite.PRICE_USD_LT_GAS_ARO2_9802 = xRowOpen.PRICE_USD_LT_GAS_ARO2_9802
        DRXmlWrite.PRICE_USD_LT_GAS_AR_100 = xRowOpen.PRICE_USD_LT_GAS_AR_100
        DRXmlWrite.PRICE_USD_LT_GAS_CO2_100 = xRowOpen.PRICE_USD_LT_GAS_CO2_100
        DRXmlWrite.PRICE_USD_WORK = xRowOpen.PRICE_USD_WORK
        ' Of the 14 density columns, the 7 for the selected weight unit are replaced from the wire
        ' grid below. The other 7 keep these copied values.
        DRXmlWrite.PS_KG_WIRE_ALMG5 = xRowOpen.PS_KG_WIRE_ALMG5
        DRXmlWrite.PS_KG_WIRE_ALMGMN = xRowOpen.PS_KG_WIRE_ALMGMN
        DRXmlWrite.PS_KG_WIRE_ALSI5 = xRowOpen.PS_KG_WIRE_ALSI5
        DRXmlWrite.PS_KG_WIRE_CUAL8 = xRowOpen.PS_KG_WIRE_CUAL8
        DRXmlWrite.PS_KG_WIRE_CUSI3 = xRowOpen.PS_KG_WIRE_CUSI3
        DRXmlWrite.PS_KG_WIRE_FE = xRowOpen.PS_KG_WIRE_FE
        DRXmlWrite.PS_KG_WIRE_SS = xRowOpen.PS_KG_WIRE_SS
        DRXmlWrite.PS_LB_WIRE_ALMG5 = xRowOpen.PS_LB_WIRE_ALMG5
        DRXmlWrite.PS_LB_WIRE_ALMGMN = xRowOpen.PS_LB_WIRE_ALMGMN
        DRXmlWrite.PS_LB_WIRE_ALSI5 = xRowOpen.PS_LB_WIRE_ALSI5
        DRXmlWrite.PS_LB_WIRE_CUAL8 = xRowOpen.PS_LB_WIRE_CUAL8
        DRXmlWrite.PS_LB_WIRE_CUSI3 = xRowOpen.PS_LB_WIRE_CUSI3
        DRXmlWrite.PS_LB_WIRE_FE = xRowOpen.PS_LB_WIRE_FE
        DRXmlWrite.PS_LB_WIRE_SS = xRowOpen.PS_LB_WIRE_SS
        ' The three change times, the four type indexes and the job filter copied in this block
        ' are all assigned again from the controls below, so their final values come from the
        ' form.
        DRXmlWrite.TIME_GAS = xRowOpen.TIME_GAS
        DRXmlWrite.TIME_SETUP = xRowOpen.TIME_SETUP
        DRXmlWrite.TIME_WIRE = xRowOpen.TIME_WIRE
        DRXmlWrite.TYPE_CURRENCY = xRowOpen.TYPE_CURRENCY
        DRXmlWrite.TYPE_LANGUAGE = xRowOpen.TYPE_LANGUAGE
        DRXmlWrite.TYPE_MEASURE = xRowOpen.TYPE_MEASURE
        DRXmlWrite.TYPE_WEIGHT = xRowOpen.TYPE_WEIGHT

        ' The file stores the combo box index, not the displayed text. The item order filled by
        ' each Init method therefore defines what each stored number means, and it must not
        ' change.
        DRXmlWrite.TYPE_LANGUAGE = CB_Language.SelectedIndex
        MIG_SettingValue.Type_Language = CB_Language.SelectedIndex

        DRXmlWrite.TYPE_CURRENCY = CB_Currency.SelectedIndex
        ' The currency and weight stored here decide which price and density columns get the
        ' control values. The branches below test MIG_SettingValue, not the combo boxes, so these
        ' assignments must come before those branches.
        MIG_SettingValue.Type_Currency = CB_Currency.SelectedIndex

        DRXmlWrite.TYPE_MEASURE = CB_Measure.SelectedIndex
        MIG_SettingValue.Type_Measure = CB_Measure.SelectedIndex


        DRXmlWrite.TYPE_WEIGHT = CB_Weight.SelectedIndex
        ' TYPE_WEIGHT_KG and TYPE_WEIGHT_LB are the two indexes that CB_Weight_Init fills, and the
        ' density and wire price branches below compare against them.
        MIG_SettingValue.Type_Weight = CB_Weight.SelectedIndex

        ' Text is converted to the column type when assigned. An empty or non-numeric box throws
        ' here, and nothing is written to the file.
        DRXmlWrite.TIME_SETUP = TB_MachineSetup.Text
        MIG_SettingValue.Change_Time_Setup = TB_MachineSetup.Text

        DRXmlWrite.TIME_WIRE = TB_MaterialWireChange.Text
        MIG_SettingValue.Change_Time_Wire = TB_MaterialWireChange.Text

        DRXmlWrite.TIME_GAS = TB_GasChange.Text
        MIG_SettingValue.Change_Time_Gas = TB_GasChange.Text

        'FILTER JOB
        If MIG_SettingValue.JobTimeFilter <> TB_FilterJob.Text Then
            ' The comparison runs before JobTimeFilter is overwritten two lines down, so it sees
            ' the old value. Once raised, the flag stays True until the next Load resets it, and
            ' BT_Back passes it to the menu.
            ClearJobSelection = True
        End If
        DRXmlWrite.JOBTIME_FILTER = TB_FilterJob.Text
        MIG_SettingValue.JobTimeFilter = TB_FilterJob.Text

        'SAVE VALUES WIRE
        MIG_SettingValue.Ps_Wire_FE = DGV_Wire.Rows(0).Cells(2).Value
        ' Column 2 of the wire grid holds the densities for the selected weight unit, as filled by
        ' DGV_Wire_Init. Rows 0 to 6 are FE, SS, ALMG5, ALSI5, CUAL8, CUSI3 and ALMGMN, in that
        ' order.
        MIG_SettingValue.Ps_Wire_SS = DGV_Wire.Rows(1).Cells(2).Value
        MIG_SettingValue.Ps_Wire_ALMG5 = DGV_Wire.Rows(2).Cells(2).Value
        MIG_SettingValue.Ps_Wire_ALSI5 = DGV_Wire.Rows(3).Cells(2).Value
        MIG_SettingValue.Ps_Wire_CUAL8 = DGV_Wire.Rows(4).Cells(2).Value
        MIG_SettingValue.Ps_Wire_CUSI3 = DGV_Wire.Rows(5).Cells(2).Value
        MIG_SettingValue.Ps_Wire_ALMGMN = DGV_Wire.Rows(6).Cells(2).Value
        'SAVE VALUES GAS
        MIG_SettingValue.Flow_Gas_ARCO2 = DGV_Gas.Rows(0).Cells(2).Value
        ' The gas rows are ARCO2, ARCO2_9208, ARCO2_7525, CO2_100, ARO2_9802, ARCO2_9802 and
        ' AR_100, in the order DGV_Gas_Init adds them. The columns copied at the top are listed in
        ' another order, so each line names its column explicitly.
        MIG_SettingValue.Flow_Gas_ARCO2_9208 = DGV_Gas.Rows(1).Cells(2).Value
        MIG_SettingValue.Flow_Gas_ARCO2_7525 = DGV_Gas.Rows(2).Cells(2).Value
        MIG_SettingValue.Flow_Gas_CO2_100 = DGV_Gas.Rows(3).Cells(2).Value
        MIG_SettingValue.Flow_Gas_ARO2_9802 = DGV_Gas.Rows(4).Cells(2).Value
        MIG_SettingValue.Flow_Gas_ARCO2_9802 = DGV_Gas.Rows(5).Cells(2).Value
        MIG_SettingValue.Flow_Gas_AR_100 = DGV_Gas.Rows(6).Cells(2).Value

        ' Type_Weight is 1 for lb and 0 for kg. Any other value updates neither density set in the
        ' file.
        If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_LB Then
            'SAVE VALUES WIRE
            DRXmlWrite.PS_LB_WIRE_FE = DGV_Wire.Rows(0).Cells(2).Value
            DRXmlWrite.PS_LB_WIRE_SS = DGV_Wire.Rows(1).Cells(2).Value
            DRXmlWrite.PS_LB_WIRE_ALMG5 = DGV_Wire.Rows(2).Cells(2).Value
            DRXmlWrite.PS_LB_WIRE_ALSI5 = DGV_Wire.Rows(3).Cells(2).Value
            DRXmlWrite.PS_LB_WIRE_CUAL8 = DGV_Wire.Rows(4).Cells(2).Value
            DRXmlWrite.PS_LB_WIRE_CUSI3 = DGV_Wire.Rows(5).Cells(2).Value
            DRXmlWrite.PS_LB_WIRE_ALMGMN = DGV_Wire.Rows(6).Cells(2).Value
        ElseIf MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
            'SAVE VALUES WIRE
            DRXmlWrite.PS_KG_WIRE_FE = DGV_Wire.Rows(0).Cells(2).Value
            DRXmlWrite.PS_KG_WIRE_SS = DGV_Wire.Rows(1).Cells(2).Value
            DRXmlWrite.PS_KG_WIRE_ALMG5 = DGV_Wire.Rows(2).Cells(2).Value
            DRXmlWrite.PS_KG_WIRE_ALSI5 = DGV_Wire.Rows(3).Cells(2).Value
            DRXmlWrite.PS_KG_WIRE_CUAL8 = DGV_Wire.Rows(4).Cells(2).Value
            DRXmlWrite.PS_KG_WIRE_CUSI3 = DGV_Wire.Rows(5).Cells(2).Value
            DRXmlWrite.PS_KG_WIRE_ALMGMN = DGV_Wire.Rows(6).Cells(2).Value
        End If

        'SAVE VALUES GAS
        DRXmlWrite.FLOW_LT_GAS_ARCO2 = DGV_Gas.Rows(0).Cells(2).Value
        ' Flows are written to the one FLOW_LT set whatever the currency or weight, which is why
        ' the earlier copies of these columns never reach the file.
        DRXmlWrite.FLOW_LT_GAS_ARCO2_9208 = DGV_Gas.Rows(1).Cells(2).Value
        DRXmlWrite.FLOW_LT_GAS_ARCO2_7525 = DGV_Gas.Rows(2).Cells(2).Value
        DRXmlWrite.FLOW_LT_GAS_CO2_100 = DGV_Gas.Rows(3).Cells(2).Value
        DRXmlWrite.FLOW_LT_GAS_ARO2_9802 = DGV_Gas.Rows(4).Cells(2).Value
        DRXmlWrite.FLOW_LT_GAS_ARCO2_9802 = DGV_Gas.Rows(5).Cells(2).Value
        DRXmlWrite.FLOW_LT_GAS_AR_100 = DGV_Gas.Rows(6).Cells(2).Value

        ' MIG_SettingValue holds only one price set at a time, for the current currency and
        ' weight, so these assignments need no branch. The file keeps a separate set for each
        ' currency and weight combination, chosen in the branches below.
        MIG_SettingValue.Price_Energy = TB_Energy.Text
        MIG_SettingValue.Price_Work = TB_Work.Text

        ' Column 1 in both grids holds prices and column 2 holds densities or flows, matching the
        ' headers built in FrmSetting_ChangeTextCurrency and FrmSetting_ChangeTextWeight.
        MIG_SettingValue.Price_Wire_FE = DGV_Wire.Rows(0).Cells(1).Value
        MIG_SettingValue.Price_Wire_SS = DGV_Wire.Rows(1).Cells(1).Value
        MIG_SettingValue.Price_Wire_ALMG5 = DGV_Wire.Rows(2).Cells(1).Value
        MIG_SettingValue.Price_Wire_ALSI5 = DGV_Wire.Rows(3).Cells(1).Value
        MIG_SettingValue.Price_Wire_CUAL8 = DGV_Wire.Rows(4).Cells(1).Value
        MIG_SettingValue.Price_Wire_CUSI3 = DGV_Wire.Rows(5).Cells(1).Value
        MIG_SettingValue.Price_Wire_ALMGMN = DGV_Wire.Rows(6).Cells(1).Value

        MIG_SettingValue.Price_Gas_ARCO2 = DGV_Gas.Rows(0).Cells(1).Value
        MIG_SettingValue.Price_Gas_ARCO2_9208 = DGV_Gas.Rows(1).Cells(1).Value
        MIG_SettingValue.Price_Gas_ARCO2_7525 = DGV_Gas.Rows(2).Cells(1).Value
        MIG_SettingValue.Price_Gas_CO2_100 = DGV_Gas.Rows(3).Cells(1).Value
        MIG_SettingValue.Price_Gas_ARO2_9802 = DGV_Gas.Rows(4).Cells(1).Value
        MIG_SettingValue.Price_Gas_ARCO2_9802 = DGV_Gas.Rows(5).Cells(1).Value
        MIG_SettingValue.Price_Gas_AR_100 = DGV_Gas.Rows(6).Cells(1).Value

        ' Currency index 0 to 3 is EUR, GBP, USD, BRL, matching the order filled in
        ' CB_Currency_Init. Any other value writes no prices.
        If MIG_SettingValue.Type_Currency = TYPE_CURRENCY_EUR Then 'EUR

            ' Energy and work are not split by weight unit, so each currency keeps exactly one
            ' energy price and one work price.
            DRXmlWrite.PRICE_EUR_ENERGY = TB_Energy.Text
            DRXmlWrite.PRICE_EUR_WORK = TB_Work.Text

            ' If Type_Weight is neither kg nor lb, the wire prices for this currency keep the
            ' values copied from xRowOpen. Energy, work and gas are still taken from the controls.
            If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                DRXmlWrite.PRICE_EUR_KG_WIRE_FE = DGV_Wire.Rows(0).Cells(1).Value
                DRXmlWrite.PRICE_EUR_KG_WIRE_SS = DGV_Wire.Rows(1).Cells(1).Value
                DRXmlWrite.PRICE_EUR_KG_WIRE_ALMG5 = DGV_Wire.Rows(2).Cells(1).Value
                DRXmlWrite.PRICE_EUR_KG_WIRE_ALSI5 = DGV_Wire.Rows(3).Cells(1).Value
                DRXmlWrite.PRICE_EUR_KG_WIRE_CUAL8 = DGV_Wire.Rows(4).Cells(1).Value
                DRXmlWrite.PRICE_EUR_KG_WIRE_CUSI3 = DGV_Wire.Rows(5).Cells(1).Value
                DRXmlWrite.PRICE_EUR_KG_WIRE_ALMGMN = DGV_Wire.Rows(6).Cells(1).Value
            ElseIf MIG_SettingValue.Type_Weight = TYPE_WEIGHT_LB Then
                DRXmlWrite.PRICE_EUR_LB_WIRE_FE = DGV_Wire.Rows(0).Cells(1).Value
                DRXmlWrite.PRICE_EUR_LB_WIRE_SS = DGV_Wire.Rows(1).Cells(1).Value
                DRXmlWrite.PRICE_EUR_LB_WIRE_ALMG5 = DGV_Wire.Rows(2).Cells(1).Value
                DRXmlWrite.PRICE_EUR_LB_WIRE_ALSI5 = DGV_Wire.Rows(3).Cells(1).Value
                DRXmlWrite.PRICE_EUR_LB_WIRE_CUAL8 = DGV_Wire.Rows(4).Cells(1).Value
                DRXmlWrite.PRICE_EUR_LB_WIRE_CUSI3 = DGV_Wire.Rows(5).Cells(1).Value
                DRXmlWrite.PRICE_EUR_LB_WIRE_ALMGMN = DGV_Wire.Rows(6).Cells(1).Value
            End If

            ' CDbl makes the conversion explicit here. The other lines rely on implicit conversion
            ' from the cell value to the column type. Either way, text that is not a number raises
            ' the InvalidCastException that BT_Save_Click catches.
            DRXmlWrite.PRICE_EUR_LT_GAS_ARCO2 = CDbl(DGV_Gas.Rows(0).Cells(1).Value)
            DRXmlWrite.PRICE_EUR_LT_GAS_ARCO2_9208 = DGV_Gas.Rows(1).Cells(1).Value
            DRXmlWrite.PRICE_EUR_LT_GAS_ARCO2_7525 = DGV_Gas.Rows(2).Cells(1).Value
            DRXmlWrite.PRICE_EUR_LT_GAS_CO2_100 = DGV_Gas.Rows(3).Cells(1).Value
            DRXmlWrite.PRICE_EUR_LT_GAS_ARO2_9802 = DGV_Gas.Rows(4).Cells(1).Value
            DRXmlWrite.PRICE_EUR_LT_GAS_ARCO2_9802 = DGV_Gas.Rows(5).Cells(1).Value
            DRXmlWrite.PRICE_EUR_LT_GAS_AR_100 = DGV_Gas.Rows(6).Cells(1).Value

        ElseIf MIG_SettingValue.Type_Currency = TYPE_CURRENCY_GBP Then   'GBP

            ' Same layout as the EUR branch, writing only the GBP columns. The EUR, USD and BRL
            ' prices keep the values copied from xRowOpen.
            DRXmlWrite.PRICE_GBP_ENERGY = TB_Energy.Text
            DRXmlWrite.PRICE_GBP_WORK = TB_Work.Text

            If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                DRXmlWrite.PRICE_GBP_KG_WIRE_FE = DGV_Wire.Rows(0).Cells(1).Value
                DRXmlWrite.PRICE_GBP_KG_WIRE_SS = DGV_Wire.Rows(1).Cells(1).Value
                DRXmlWrite.PRICE_GBP_KG_WIRE_ALMG5 = DGV_Wire.Rows(2).Cells(1).Value
                DRXmlWrite.PRICE_GBP_KG_WIRE_ALSI5 = DGV_Wire.Rows(3).Cells(1).Value
                DRXmlWrite.PRICE_GBP_KG_WIRE_CUAL8 = DGV_Wire.Rows(4).Cells(1).Value
                DRXmlWrite.PRICE_GBP_KG_WIRE_CUSI3 = DGV_Wire.Rows(5).Cells(1).Value
                DRXmlWrite.PRICE_GBP_KG_WIRE_ALMGMN = DGV_Wire.Rows(6).Cells(1).Value
            ElseIf MIG_SettingValue.Type_Weight = TYPE_WEIGHT_LB Then
                DRXmlWrite.PRICE_GBP_LB_WIRE_FE = DGV_Wire.Rows(0).Cells(1).Value
                DRXmlWrite.PRICE_GBP_LB_WIRE_SS = DGV_Wire.Rows(1).Cells(1).Value
                DRXmlWrite.PRICE_GBP_LB_WIRE_ALMG5 = DGV_Wire.Rows(2).Cells(1).Value
                DRXmlWrite.PRICE_GBP_LB_WIRE_ALSI5 = DGV_Wire.Rows(3).Cells(1).Value
                DRXmlWrite.PRICE_GBP_LB_WIRE_CUAL8 = DGV_Wire.Rows(4).Cells(1).Value
                DRXmlWrite.PRICE_GBP_LB_WIRE_CUSI3 = DGV_Wire.Rows(5).Cells(1).Value
                DRXmlWrite.PRICE_GBP_LB_WIRE_ALMGMN = DGV_Wire.Rows(6).Cells(1).Value
            End If

            DRXmlWrite.PRICE_GBP_LT_GAS_ARCO2 = DGV_Gas.Rows(0).Cells(1).Value
            DRXmlWrite.PRICE_GBP_LT_GAS_ARCO2_9208 = DGV_Gas.Rows(1).Cells(1).Value
            DRXmlWrite.PRICE_GBP_LT_GAS_ARCO2_7525 = DGV_Gas.Rows(2).Cells(1).Value
            DRXmlWrite.PRICE_GBP_LT_GAS_CO2_100 = DGV_Gas.Rows(3).Cells(1).Value
            DRXmlWrite.PRICE_GBP_LT_GAS_ARO2_9802 = DGV_Gas.Rows(4).Cells(1).Value
            DRXmlWrite.PRICE_GBP_LT_GAS_ARCO2_9802 = DGV_Gas.Rows(5).Cells(1).Value
            DRXmlWrite.PRICE_GBP_LT_GAS_AR_100 = DGV_Gas.Rows(6).Cells(1).Value

        ElseIf MIG_SettingValue.Type_Currency = TYPE_CURRENCY_USD Then  ' USD

            ' Same layout again for USD. Only one currency branch runs per save, so only one
            ' currency's prices change at a time.
            DRXmlWrite.PRICE_USD_ENERGY = TB_Energy.Text
            DRXmlWrite.PRICE_USD_WORK = TB_Work.Text

            If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                DRXmlWrite.PRICE_USD_KG_WIRE_FE = DGV_Wire.Rows(0).Cells(1).Value
                DRXmlWrite.PRICE_USD_KG_WIRE_SS = DGV_Wire.Rows(1).Cells(1).Value
                DRXmlWrite.PRICE_USD_KG_WIRE_ALMG5 = DGV_Wire.Rows(2).Cells(1).Value
                DRXmlWrite.PRICE_USD_KG_WIRE_ALSI5 = DGV_Wire.Rows(3).Cells(1).Value
                DRXmlWrite.PRICE_USD_KG_WIRE_CUAL8 = DGV_Wire.Rows(4).Cells(1).Value
                DRXmlWrite.PRICE_USD_KG_WIRE_CUSI3 = DGV_Wire.Rows(5).Cells(1).Value
                DRXmlWrite.PRICE_USD_KG_WIRE_ALMGMN = DGV_Wire.Rows(6).Cells(1).Value
            ElseIf MIG_SettingValue.Type_Weight = TYPE_WEIGHT_LB Then
                DRXmlWrite.PRICE_USD_LB_WIRE_FE = DGV_Wire.Rows(0).Cells(1).Value
                DRXmlWrite.PRICE_USD_LB_WIRE_SS = DGV_Wire.Rows(1).Cells(1).Value
                DRXmlWrite.PRICE_USD_LB_WIRE_ALMG5 = DGV_Wire.Rows(2).Cells(1).Value
                DRXmlWrite.PRICE_USD_LB_WIRE_ALSI5 = DGV_Wire.Rows(3).Cells(1).Value
                DRXmlWrite.PRICE_USD_LB_WIRE_CUAL8 = DGV_Wire.Rows(4).Cells(1).Value
                DRXmlWrite.PRICE_USD_LB_WIRE_CUSI3 = DGV_Wire.Rows(5).Cells(1).Value
                DRXmlWrite.PRICE_USD_LB_WIRE_ALMGMN = DGV_Wire.Rows(6).Cells(1).Value
            End If

            DRXmlWrite.PRICE_USD_LT_GAS_ARCO2 = DGV_Gas.Rows(0).Cells(1).Value
            DRXmlWrite.PRICE_USD_LT_GAS_ARCO2_9208 = DGV_Gas.Rows(1).Cells(1).Value
            DRXmlWrite.PRICE_USD_LT_GAS_ARCO2_7525 = DGV_Gas.Rows(2).Cells(1).Value
            DRXmlWrite.PRICE_USD_LT_GAS_CO2_100 = DGV_Gas.Rows(3).Cells(1).Value
            DRXmlWrite.PRICE_USD_LT_GAS_ARO2_9802 = DGV_Gas.Rows(4).Cells(1).Value
            DRXmlWrite.PRICE_USD_LT_GAS_ARCO2_9802 = DGV_Gas.Rows(5).Cells(1).Value
            DRXmlWrite.PRICE_USD_LT_GAS_AR_100 = DGV_Gas.Rows(6).Cells(1).Value

        ElseIf MIG_SettingValue.Type_Currency = TYPE_CURRENCY_BRL Then  ' BRL

            ' CDbl parses with the current culture. Under a culture that uses a comma as the
            ' decimal separator, "12,50" becomes 12.5. Under a culture where the comma groups
            ' thousands, the same text becomes 1250. The grid key filters turn a typed dot into
            ' that comma.
            DRXmlWrite.PRICE_BRL_ENERGY = CDbl(TB_Energy.Text)
            DRXmlWrite.PRICE_BRL_WORK = CDbl(TB_Work.Text)

            If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                DRXmlWrite.PRICE_BRL_KG_WIRE_FE = CDbl(DGV_Wire.Rows(0).Cells(1).Value)
                DRXmlWrite.PRICE_BRL_KG_WIRE_SS = CDbl(DGV_Wire.Rows(1).Cells(1).Value)
                DRXmlWrite.PRICE_BRL_KG_WIRE_ALMG5 = CDbl(DGV_Wire.Rows(2).Cells(1).Value)
                DRXmlWrite.PRICE_BRL_KG_WIRE_ALSI5 = CDbl(DGV_Wire.Rows(3).Cells(1).Value)
                DRXmlWrite.PRICE_BRL_KG_WIRE_CUAL8 = CDbl(DGV_Wire.Rows(4).Cells(1).Value)
                DRXmlWrite.PRICE_BRL_KG_WIRE_CUSI3 = CDbl(DGV_Wire.Rows(5).Cells(1).Value)
                DRXmlWrite.PRICE_BRL_KG_WIRE_ALMGMN = CDbl(DGV_Wire.Rows(6).Cells(1).Value)
            ElseIf MIG_SettingValue.Type_Weight = TYPE_WEIGHT_LB Then
                DRXmlWrite.PRICE_BRL_LB_WIRE_FE = CDbl(DGV_Wire.Rows(0).Cells(1).Value)
                DRXmlWrite.PRICE_BRL_LB_WIRE_SS = CDbl(DGV_Wire.Rows(1).Cells(1).Value)
                DRXmlWrite.PRICE_BRL_LB_WIRE_ALMG5 = CDbl(DGV_Wire.Rows(2).Cells(1).Value)
                DRXmlWrite.PRICE_BRL_LB_WIRE_ALSI5 = CDbl(DGV_Wire.Rows(3).Cells(1).Value)
                DRXmlWrite.PRICE_BRL_LB_WIRE_CUAL8 = CDbl(DGV_Wire.Rows(4).Cells(1).Value)
                DRXmlWrite.PRICE_BRL_LB_WIRE_CUSI3 = CDbl(DGV_Wire.Rows(5).Cells(1).Value)
                DRXmlWrite.PRICE_BRL_LB_WIRE_ALMGMN = CDbl(DGV_Wire.Rows(6).Cells(1).Value)
            End If

            DRXmlWrite.PRICE_BRL_LT_GAS_ARCO2 = CDbl(DGV_Gas.Rows(0).Cells(1).Value)
            DRXmlWrite.PRICE_BRL_LT_GAS_ARCO2_9208 = CDbl(DGV_Gas.Rows(1).Cells(1).Value)
            DRXmlWrite.PRICE_BRL_LT_GAS_ARCO2_7525 = CDbl(DGV_Gas.Rows(2).Cells(1).Value)
            DRXmlWrite.PRICE_BRL_LT_GAS_CO2_100 = CDbl(DGV_Gas.Rows(3).Cells(1).Value)
            DRXmlWrite.PRICE_BRL_LT_GAS_ARO2_9802 = CDbl(DGV_Gas.Rows(4).Cells(1).Value)
            DRXmlWrite.PRICE_BRL_LT_GAS_ARCO2_9802 = CDbl(DGV_Gas.Rows(5).Cells(1).Value)
            DRXmlWrite.PRICE_BRL_LT_GAS_AR_100 = CDbl(DGV_Gas.Rows(6).Cells(1).Value)
        End If

        ' IgnoreSchema on both write and read: the file holds bare rows, and columns unknown to
        ' DS_Settings are dropped on reading.
        DSMain.MainMig.AddMainMigRow(DRXmlWrite)
        DSMain.WriteXml(AppDataPath, XmlWriteMode.IgnoreSchema)
        ' xRowOpen now refers to the row just written. A later currency or weight switch therefore
        ' reloads from the saved values, including the combinations saved in earlier sessions that
        ' are not shown now.
        xRowOpen = DRXmlWrite

    End Sub

    ''' <summary>
    ''' Sets AppDataPath and xRowOpen. Only Save assigns xRowOpen too, so this must have
    ''' run on this instance before Save, Restores, or a currency or weight change; otherwise those
    ''' paths hit an empty path or a null row. Load does not call it.
    ''' </summary>
    Public Function FrmSetting_OpenConfig() As Boolean

        ' The folder is named after the running assembly, so an assembly with a different name
        ' reads and writes a different settings folder.
        Dim assemblyName As String = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name
        ' In VB the literal "\\" is two backslash characters, since VB strings have no escape
        ' sequences. The doubled separator still resolves to the intended folder in Windows paths.
        AppDataPath = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\\" & assemblyName
        If Not Directory.Exists(AppDataPath) Then
            ' The settings folder under the user profile is created even when no settings file
            ' exists yet.
            Directory.CreateDirectory(AppDataPath)
        End If
        ' From here on AppDataPath is the full file path used by every read and write in this
        ' class.
        AppDataPath = AppDataPath & "\\" & STR_SETTING_USER_DATA_MIG_INI

        ' A missing file only returns False. No defaults are written here, and xRowOpen and
        ' MIG_SettingValue are left unchanged.
        If (New FileInfo(AppDataPath)).Exists Then
            ' A new dataset is read on each call, so nothing from an earlier open is reused except
            ' through xRowOpen and MIG_SettingValue.
            Dim ds As New DS_Settings
            ' This read is outside the Try, so a malformed file throws to the caller instead of
            ' being replaced by defaults.
            ds.ReadXml(AppDataPath, XmlReadMode.IgnoreSchema)
            ' This count check protects the Rows(0) access below. A file that parses but contains
            ' no MainMig element reaches the Else branch instead.
            If ds.MainMig.Rows.Count > 0 Then
                ' The Try covers only the reading of the row's fields. Any exception while reading
                ' them sends control to the Catch, which overwrites the file with defaults.
                Try

                    ' Only the first row is used; any further rows in the file are ignored.
                    xRowOpen = ds.MainMig.Rows(0)

                    ' The type indexes are loaded first because every branch below chooses its
                    ' price and density columns by these values.
                    MIG_SettingValue.Type_Language = xRowOpen.TYPE_LANGUAGE
                    MIG_SettingValue.Type_Currency = xRowOpen.TYPE_CURRENCY
                    MIG_SettingValue.Type_Measure = xRowOpen.TYPE_MEASURE
                    MIG_SettingValue.Type_Weight = xRowOpen.TYPE_WEIGHT

                    MIG_SettingValue.Change_Time_Setup = xRowOpen.TIME_SETUP
                    MIG_SettingValue.Change_Time_Wire = xRowOpen.TIME_WIRE
                    MIG_SettingValue.Change_Time_Gas = xRowOpen.TIME_GAS

                    'FITER JOB
                    If xRowOpen.JOBTIME_FILTER <> MIG_SettingValue.JobTimeFilter Then
                        ' The comparison is with the value MIG_SettingValue held before this open.
                        ' On Restores, the flag is already True from SaveRestore, whatever this
                        ' comparison finds.
                        ClearJobSelection = True
                    End If
                    MIG_SettingValue.JobTimeFilter = xRowOpen.JOBTIME_FILTER

                    ' Only the densities for the stored weight unit are loaded. With a weight
                    ' index other than kg or lb, the Ps_Wire values keep their earlier contents.
                    If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_LB Then
                        'SAVE VALUES WIRE
                        MIG_SettingValue.Ps_Wire_FE = xRowOpen.PS_LB_WIRE_FE
                        MIG_SettingValue.Ps_Wire_SS = xRowOpen.PS_LB_WIRE_SS
                        MIG_SettingValue.Ps_Wire_ALMG5 = xRowOpen.PS_LB_WIRE_ALMG5
                        MIG_SettingValue.Ps_Wire_ALSI5 = xRowOpen.PS_LB_WIRE_ALSI5
                        MIG_SettingValue.Ps_Wire_CUAL8 = xRowOpen.PS_LB_WIRE_CUAL8
                        MIG_SettingValue.Ps_Wire_CUSI3 = xRowOpen.PS_LB_WIRE_CUSI3
                        MIG_SettingValue.Ps_Wire_ALMGMN = xRowOpen.PS_LB_WIRE_ALMGMN
                    ElseIf MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                        'SAVE VALUES WIRE
                        MIG_SettingValue.Ps_Wire_FE = xRowOpen.PS_KG_WIRE_FE
                        MIG_SettingValue.Ps_Wire_SS = xRowOpen.PS_KG_WIRE_SS
                        MIG_SettingValue.Ps_Wire_ALMG5 = xRowOpen.PS_KG_WIRE_ALMG5
                        MIG_SettingValue.Ps_Wire_ALSI5 = xRowOpen.PS_KG_WIRE_ALSI5
                        MIG_SettingValue.Ps_Wire_CUAL8 = xRowOpen.PS_KG_WIRE_CUAL8
                        MIG_SettingValue.Ps_Wire_CUSI3 = xRowOpen.PS_KG_WIRE_CUSI3
                        MIG_SettingValue.Ps_Wire_ALMGMN = xRowOpen.PS_KG_WIRE_ALMGMN
                    End If

                    'SAVE VALUES GAS
                    MIG_SettingValue.Flow_Gas_ARCO2 = xRowOpen.FLOW_LT_GAS_ARCO2
                    ' All seven flows are loaded unconditionally, because the file has a single
                    ' flow set.
                    MIG_SettingValue.Flow_Gas_ARCO2_9208 = xRowOpen.FLOW_LT_GAS_ARCO2_9208
                    MIG_SettingValue.Flow_Gas_ARCO2_7525 = xRowOpen.FLOW_LT_GAS_ARCO2_7525
                    MIG_SettingValue.Flow_Gas_CO2_100 = xRowOpen.FLOW_LT_GAS_CO2_100
                    MIG_SettingValue.Flow_Gas_ARO2_9802 = xRowOpen.FLOW_LT_GAS_ARO2_9802
                    MIG_SettingValue.Flow_Gas_ARCO2_9802 = xRowOpen.FLOW_LT_GAS_ARCO2_9802
                    MIG_SettingValue.Flow_Gas_AR_100 = xRowOpen.FLOW_LT_GAS_AR_100

                    ' Only the prices for the stored currency and weight pair go into
                    ' MIG_SettingValue. The other 76 price columns stay in xRowOpen, where a later
                    ' currency or weight switch finds them.
                    If MIG_SettingValue.Type_Currency = TYPE_CURRENCY_EUR Then 'EUR
                        MIG_SettingValue.Price_Work = xRowOpen.PRICE_EUR_WORK
                        MIG_SettingValue.Price_Energy = xRowOpen.PRICE_EUR_ENERGY

                        If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                            MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_EUR_KG_WIRE_FE
                            MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_EUR_KG_WIRE_SS
                            MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_EUR_KG_WIRE_ALMG5
                            MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_EUR_KG_WIRE_ALSI5
                            MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_EUR_KG_WIRE_CUAL8
                            MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_EUR_KG_WIRE_CUSI3
                            MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_EUR_KG_WIRE_ALMGMN
                        ElseIf MIG_SettingValue.Type_Weight = TYPE_WEIGHT_LB Then
                            MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_EUR_LB_WIRE_FE
                            MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_EUR_LB_WIRE_SS
                            MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_EUR_LB_WIRE_ALMG5
                            MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_EUR_LB_WIRE_ALSI5
                            MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_EUR_LB_WIRE_CUAL8
                            MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_EUR_LB_WIRE_CUSI3
                            MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_EUR_LB_WIRE_ALMGMN
                        End If

                        MIG_SettingValue.Price_Gas_ARCO2 = xRowOpen.PRICE_EUR_LT_GAS_ARCO2
                        MIG_SettingValue.Price_Gas_ARCO2_9208 = xRowOpen.PRICE_EUR_LT_GAS_ARCO2_9208
                        MIG_SettingValue.Price_Gas_ARCO2_7525 = xRowOpen.PRICE_EUR_LT_GAS_ARCO2_7525
                        MIG_SettingValue.Price_Gas_CO2_100 = xRowOpen.PRICE_EUR_LT_GAS_CO2_100
                        MIG_SettingValue.Price_Gas_ARO2_9802 = xRowOpen.PRICE_EUR_LT_GAS_ARO2_9802
                        MIG_SettingValue.Price_Gas_ARCO2_9802 = xRowOpen.PRICE_EUR_LT_GAS_ARCO2_9802
                        MIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_EUR_LT_GAS_AR_100

                    ElseIf MIG_SettingValue.Type_Currency = TYPE_CURRENCY_GBP Then   'GBP
                        MIG_SettingValue.Price_Work = xRowOpen.PRICE_GBP_WORK
                        MIG_SettingValue.Price_Energy = xRowOpen.PRICE_GBP_ENERGY

                        If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                            MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_GBP_KG_WIRE_FE
                            MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_GBP_KG_WIRE_SS
                            MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_GBP_KG_WIRE_ALMG5
                            MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_GBP_KG_WIRE_ALSI5
                            MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_GBP_KG_WIRE_CUAL8
                            MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_GBP_KG_WIRE_CUSI3
                            MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_GBP_KG_WIRE_ALMGMN
                        ElseIf MIG_SettingValue.Type_Weight = TYPE_WEIGHT_LB Then
                            MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_GBP_LB_WIRE_FE
                            MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_GBP_LB_WIRE_SS
                            MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_GBP_LB_WIRE_ALMG5
                            MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_GBP_LB_WIRE_ALSI5
                            MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_GBP_LB_WIRE_CUAL8
                            MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_GBP_LB_WIRE_CUSI3
                            MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_GBP_LB_WIRE_ALMGMN
                        End If

                        MIG_SettingValue.Price_Gas_ARCO2 = xRowOpen.PRICE_GBP_LT_GAS_ARCO2
                        MIG_SettingValue.Price_Gas_ARCO2_9208 = xRowOpen.PRICE_GBP_LT_GAS_ARCO2_9208
                        MIG_SettingValue.Price_Gas_ARCO2_7525 = xRowOpen.PRICE_GBP_LT_GAS_ARCO2_7525
                        MIG_SettingValue.Price_Gas_CO2_100 = xRowOpen.PRICE_GBP_LT_GAS_CO2_100
                        MIG_SettingValue.Price_Gas_ARO2_9802 = xRowOpen.PRICE_GBP_LT_GAS_ARO2_9802
                        MIG_SettingValue.Price_Gas_ARCO2_9802 = xRowOpen.PRICE_GBP_LT_GAS_ARCO2_9802
                        MIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_GBP_LT_GAS_AR_100
                    ElseIf MIG_SettingValue.Type_Currency = TYPE_CURRENCY_USD Then   'USD
                        MIG_SettingValue.Price_Work = xRowOpen.PRICE_USD_WORK
                        MIG_SettingValue.Price_Energy = xRowOpen.PRICE_USD_ENERGY

                        If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                            MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_USD_KG_WIRE_FE
                            MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_USD_KG_WIRE_SS
                            MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_USD_KG_WIRE_ALMG5
                            MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_USD_KG_WIRE_ALSI5
                            MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_USD_KG_WIRE_CUAL8
                            MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_USD_KG_WIRE_CUSI3
                            MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_USD_KG_WIRE_ALMGMN
                        ElseIf MIG_SettingValue.Type_Weight = TYPE_WEIGHT_LB Then
                            MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_USD_LB_WIRE_FE
                            MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_USD_LB_WIRE_SS
                            MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_USD_LB_WIRE_ALMG5
                            MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_USD_LB_WIRE_ALSI5
                            MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_USD_LB_WIRE_CUAL8
                            MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_USD_LB_WIRE_CUSI3
                            MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_USD_LB_WIRE_ALMGMN
                        End If

                        MIG_SettingValue.Price_Gas_ARCO2 = xRowOpen.PRICE_USD_LT_GAS_ARCO2
                        MIG_SettingValue.Price_Gas_ARCO2_9208 = xRowOpen.PRICE_USD_LT_GAS_ARCO2_9208
                        MIG_SettingValue.Price_Gas_ARCO2_7525 = xRowOpen.PRICE_USD_LT_GAS_ARCO2_7525
                        MIG_SettingValue.Price_Gas_CO2_100 = xRowOpen.PRICE_USD_LT_GAS_CO2_100
                        MIG_SettingValue.Price_Gas_ARO2_9802 = xRowOpen.PRICE_USD_LT_GAS_ARO2_9802
                        MIG_SettingValue.Price_Gas_ARCO2_9802 = xRowOpen.PRICE_USD_LT_GAS_ARCO2_9802
                        MIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_USD_LT_GAS_AR_100
                    ElseIf MIG_SettingValue.Type_Currency = TYPE_CURRENCY_BRL Then   'BRL
                        MIG_SettingValue.Price_Work = xRowOpen.PRICE_BRL_WORK
                        MIG_SettingValue.Price_Energy = xRowOpen.PRICE_BRL_ENERGY

                        If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                            MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_BRL_KG_WIRE_FE
                            MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_BRL_KG_WIRE_SS
                            MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_BRL_KG_WIRE_ALMG5
                            MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_BRL_KG_WIRE_ALSI5
                            MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_BRL_KG_WIRE_CUAL8
                            MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_BRL_KG_WIRE_CUSI3
                            MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_BRL_KG_WIRE_ALMGMN
                        ElseIf MIG_SettingValue.Type_Weight = TYPE_WEIGHT_LB Then
                            MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_BRL_LB_WIRE_FE
                            MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_BRL_LB_WIRE_SS
                            MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_BRL_LB_WIRE_ALMG5
                            MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_BRL_LB_WIRE_ALSI5
                            MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_BRL_LB_WIRE_CUAL8
                            MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_BRL_LB_WIRE_CUSI3
                            MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_BRL_LB_WIRE_ALMGMN
                        End If

                        MIG_SettingValue.Price_Gas_ARCO2 = xRowOpen.PRICE_BRL_LT_GAS_ARCO2
                        MIG_SettingValue.Price_Gas_ARCO2_9208 = xRowOpen.PRICE_BRL_LT_GAS_ARCO2_9208
                        MIG_SettingValue.Price_Gas_ARCO2_7525 = xRowOpen.PRICE_BRL_LT_GAS_ARCO2_7525
                        MIG_SettingValue.Price_Gas_CO2_100 = xRowOpen.PRICE_BRL_LT_GAS_CO2_100
                        MIG_SettingValue.Price_Gas_ARO2_9802 = xRowOpen.PRICE_BRL_LT_GAS_ARO2_9802
                        MIG_SettingValue.Price_Gas_ARCO2_9802 = xRowOpen.PRICE_BRL_LT_GAS_ARCO2_9802
                        MIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_BRL_LT_GAS_AR_100
                    End If
                    ' True is returned only when every field read in this block succeeded.
                    Return True

                Catch
                    ' The file is rewritten with defaults, but MIG_SettingValue keeps the fields
                    ' assigned before the failure, mixed with its older values, and xRowOpen
                    ' refers to the row that failed. SaveRestore also sets ClearJobSelection.
                    ' Reopen the file to load the defaults.
                    FrmSetting_SaveRestore()
                    Return False
                End Try
            Else
                ' The file exists but holds no row. It is left as is, and xRowOpen keeps its
                ' previous value.
                MessageBox.Show("INI file reading error", "Setting", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' The message text is fixed in English and does not follow Type_Language.
                Return False
            End If
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Writes a full default row, covering every currency and both weight units, over the file at
    ''' AppDataPath. MIG_SettingValue is not changed here; reopen the file to load these values.
    ''' </summary>
    Public Sub FrmSetting_SaveRestore()

        ' Every one of the 121 columns gets a RESTART_ value: 4 type indexes, 3 times, 1 filter,
        ' 14 densities, 7 flows and 92 prices. The written row therefore leaves no column empty.
        Dim DSMain As New DS_Settings
        Dim DRXmlWrite As DS_Settings.MainMigRow = DSMain.MainMig.NewMainMigRow

        ' Index 0 of each combo box: the first language, EUR, the first length unit and kg.
        DRXmlWrite.TYPE_LANGUAGE = RESTART_TYPE_LANGUAGE
        DRXmlWrite.TYPE_CURRENCY = RESTART_TYPE_CURRENCY
        DRXmlWrite.TYPE_MEASURE = RESTART_TYPE_MEASURE
        DRXmlWrite.TYPE_WEIGHT = RESTART_TYPE_WEIGHT

        DRXmlWrite.TIME_SETUP = RESTART_TIME_SETUP
        DRXmlWrite.TIME_WIRE = RESTART_TIME_WIRE
        DRXmlWrite.TIME_GAS = RESTART_TIME_GAS

        ' A filter of 0 seconds.
        DRXmlWrite.JOBTIME_FILTER = RESTART_JOBTIME_FILTER

        ' Both the kg and the lb density sets are written, so a weight switch after reopening
        ' finds values for either unit.
        DRXmlWrite.PS_KG_WIRE_FE = RESTART_PS_KG_WIRE_FE
        DRXmlWrite.PS_KG_WIRE_SS = RESTART_PS_KG_WIRE_SS
        DRXmlWrite.PS_KG_WIRE_ALMG5 = RESTART_PS_KG_WIRE_ALMG5
        DRXmlWrite.PS_KG_WIRE_ALSI5 = RESTART_PS_KG_WIRE_ALSI5
        DRXmlWrite.PS_KG_WIRE_CUAL8 = RESTART_PS_KG_WIRE_CUAL8
        DRXmlWrite.PS_KG_WIRE_CUSI3 = RESTART_PS_KG_WIRE_CUSI3
        DRXmlWrite.PS_KG_WIRE_ALMGMN = RESTART_PS_KG_WIRE_ALMGMN

        DRXmlWrite.PS_LB_WIRE_FE = RESTART_PS_LB_WIRE_FE
        DRXmlWrite.PS_LB_WIRE_SS = RESTART_PS_LB_WIRE_SS
        DRXmlWrite.PS_LB_WIRE_ALMG5 = RESTART_PS_LB_WIRE_ALMG5
        DRXmlWrite.PS_LB_WIRE_ALSI5 = RESTART_PS_LB_WIRE_ALSI5
        DRXmlWrite.PS_LB_WIRE_CUAL8 = RESTART_PS_LB_WIRE_CUAL8
        DRXmlWrite.PS_LB_WIRE_CUSI3 = RESTART_PS_LB_WIRE_CUSI3
        DRXmlWrite.PS_LB_WIRE_ALMGMN = RESTART_PS_LB_WIRE_ALMGMN

        DRXmlWrite.FLOW_LT_GAS_ARCO2 = RESTART_FLOW_LT_GAS_ARCO2
        DRXmlWrite.FLOW_LT_GAS_ARCO2_9208 = RESTART_FLOW_LT_GAS_ARCO2_9208
        DRXmlWrite.FLOW_LT_GAS_ARCO2_7525 = RESTART_FLOW_LT_GAS_ARCO2_7525
        DRXmlWrite.FLOW_LT_GAS_CO2_100 = RESTART_FLOW_LT_GAS_CO2_100
        DRXmlWrite.FLOW_LT_GAS_ARO2_9802 = RESTART_FLOW_LT_GAS_ARO2_9802
        DRXmlWrite.FLOW_LT_GAS_ARCO2_9802 = RESTART_FLOW_LT_GAS_ARCO2_9802
        DRXmlWrite.FLOW_LT_GAS_AR_100 = RESTART_FLOW_LT_GAS_AR_100

        ' The notes at the end of the following wire price lines do not change what is written.
        ' Each column simply takes its own RESTART_ constant.
        DRXmlWrite.PRICE_EUR_ENERGY = RESTART_PRICE_EUR_ENERGY
        DRXmlWrite.PRICE_EUR_WORK = RESTART_PRICE_EUR_WORK
        DRXmlWrite.PRICE_EUR_KG_WIRE_FE = RESTART_PRICE_EUR_KG_WIRE_FE 'USED  - TAKE SAME OF LB 
        DRXmlWrite.PRICE_EUR_KG_WIRE_SS = RESTART_PRICE_EUR_KG_WIRE_SS      'SOURCE - TAKE SAME OF LB
        DRXmlWrite.PRICE_EUR_KG_WIRE_ALMG5 = RESTART_PRICE_EUR_KG_WIRE_ALMG5  'SOURCE
        DRXmlWrite.PRICE_EUR_KG_WIRE_ALSI5 = RESTART_PRICE_EUR_KG_WIRE_ALSI5  'SOURCE
        DRXmlWrite.PRICE_EUR_KG_WIRE_CUAL8 = RESTART_PRICE_EUR_KG_WIRE_CUAL8  'USED
        DRXmlWrite.PRICE_EUR_KG_WIRE_CUSI3 = RESTART_PRICE_EUR_KG_WIRE_CUSI3  'TAKE SAME OF CUAL8
        DRXmlWrite.PRICE_EUR_KG_WIRE_ALMGMN = RESTART_PRICE_EUR_KG_WIRE_ALMGMN 'SOURCE
        DRXmlWrite.PRICE_EUR_LB_WIRE_FE = RESTART_PRICE_EUR_LB_WIRE_FE   'USED
        DRXmlWrite.PRICE_EUR_LB_WIRE_SS = RESTART_PRICE_EUR_LB_WIRE_SS  'USED 
        DRXmlWrite.PRICE_EUR_LB_WIRE_ALMG5 = RESTART_PRICE_EUR_LB_WIRE_ALMG5    'SOURCE
        DRXmlWrite.PRICE_EUR_LB_WIRE_ALSI5 = RESTART_PRICE_EUR_LB_WIRE_ALSI5    'SOURCE
        DRXmlWrite.PRICE_EUR_LB_WIRE_CUAL8 = RESTART_PRICE_EUR_LB_WIRE_CUAL8    'USED
        DRXmlWrite.PRICE_EUR_LB_WIRE_CUSI3 = RESTART_PRICE_EUR_LB_WIRE_CUSI3   'TAKE SAME OF CUAL8
        DRXmlWrite.PRICE_EUR_LB_WIRE_ALMGMN = RESTART_PRICE_EUR_LB_WIRE_ALMGMN   'SOURCE
        DRXmlWrite.PRICE_EUR_LT_GAS_ARCO2 = RESTART_PRICE_EUR_LT_GAS_ARCO2
        DRXmlWrite.PRICE_EUR_LT_GAS_ARCO2_9208 = RESTART_PRICE_EUR_LT_GAS_ARCO2_9208
        DRXmlWrite.PRICE_EUR_LT_GAS_ARCO2_7525 = RESTART_PRICE_EUR_LT_GAS_ARCO2_7525
        DRXmlWrite.PRICE_EUR_LT_GAS_CO2_100 = RESTART_PRICE_EUR_LT_GAS_CO2_100
        DRXmlWrite.PRICE_EUR_LT_GAS_ARO2_9802 = RESTART_PRICE_EUR_LT_GAS_ARO2_9802
        DRXmlWrite.PRICE_EUR_LT_GAS_ARCO2_9802 = RESTART_PRICE_EUR_LT_GAS_ARCO2_9802
        DRXmlWrite.PRICE_EUR_LT_GAS_AR_100 = RESTART_PRICE_EUR_LT_GAS_AR_100

        DRXmlWrite.PRICE_GBP_ENERGY = RESTART_PRICE_GBP_ENERGY
        DRXmlWrite.PRICE_GBP_WORK = RESTART_PRICE_GBP_WORK
        DRXmlWrite.PRICE_GBP_KG_WIRE_FE = RESTART_PRICE_GBP_KG_WIRE_FE   'USED  - 
        DRXmlWrite.PRICE_GBP_KG_WIRE_SS = RESTART_PRICE_GBP_KG_WIRE_SS   'USED  - 
        DRXmlWrite.PRICE_GBP_KG_WIRE_ALMG5 = RESTART_PRICE_GBP_KG_WIRE_ALMG5   'CALCULATE
        DRXmlWrite.PRICE_GBP_KG_WIRE_ALSI5 = RESTART_PRICE_GBP_KG_WIRE_ALSI5   'CALCULATE
        DRXmlWrite.PRICE_GBP_KG_WIRE_CUAL8 = RESTART_PRICE_GBP_KG_WIRE_CUAL8   'USED  - 
        DRXmlWrite.PRICE_GBP_KG_WIRE_CUSI3 = RESTART_PRICE_GBP_KG_WIRE_CUSI3   'TAKE SAME OF CUAL8
        DRXmlWrite.PRICE_GBP_KG_WIRE_ALMGMN = RESTART_PRICE_GBP_KG_WIRE_ALMGMN 'CALCULATE
        DRXmlWrite.PRICE_GBP_LB_WIRE_FE = RESTART_PRICE_GBP_LB_WIRE_FE    'USED  - 
        DRXmlWrite.PRICE_GBP_LB_WIRE_SS = RESTART_PRICE_GBP_LB_WIRE_SS   'USED  -
        DRXmlWrite.PRICE_GBP_LB_WIRE_ALMG5 = RESTART_PRICE_GBP_LB_WIRE_ALMG5   'CALCULATE
        DRXmlWrite.PRICE_GBP_LB_WIRE_ALSI5 = RESTART_PRICE_GBP_LB_WIRE_ALSI5   'CALCULATE
        DRXmlWrite.PRICE_GBP_LB_WIRE_CUAL8 = RESTART_PRICE_GBP_LB_WIRE_CUAL8   'USED  - 
        DRXmlWrite.PRICE_GBP_LB_WIRE_CUSI3 = RESTART_PRICE_GBP_LB_WIRE_CUSI3   'TAKE SAME OF CUAL8
        DRXmlWrite.PRICE_GBP_LB_WIRE_ALMGMN = RESTART_PRICE_GBP_LB_WIRE_ALMGMN  'CALCULATE
        DRXmlWrite.PRICE_GBP_LT_GAS_ARCO2 = RESTART_PRICE_GBP_LT_GAS_ARCO2
        DRXmlWrite.PRICE_GBP_LT_GAS_ARCO2_9208 = RESTART_PRICE_GBP_LT_GAS_ARCO2_9208
        DRXmlWrite.PRICE_GBP_LT_GAS_ARCO2_7525 = RESTART_PRICE_GBP_LT_GAS_ARCO2_7525
        DRXmlWrite.PRICE_GBP_LT_GAS_CO2_100 = RESTART_PRICE_GBP_LT_GAS_CO2_100
        DRXmlWrite.PRICE_GBP_LT_GAS_ARO2_9802 = RESTART_PRICE_GBP_LT_GAS_ARO2_9802
        DRXmlWrite.PRICE_GBP_LT_GAS_ARCO2_9802 = RESTART_PRICE_GBP_LT_GAS_ARCO2_9802
        DRXmlWrite.PRICE_GBP_LT_GAS_AR_100 = RESTART_PRICE_GBP_LT_GAS_AR_100

        DRXmlWrite.PRICE_USD_ENERGY = RESTART_PRICE_USD_ENERGY
        DRXmlWrite.PRICE_USD_WORK = RESTART_PRICE_USD_WORK
        DRXmlWrite.PRICE_USD_KG_WIRE_FE = RESTART_PRICE_USD_KG_WIRE_FE   'USED  - TAKE SAME OF LB 
        DRXmlWrite.PRICE_USD_KG_WIRE_SS = RESTART_PRICE_USD_KG_WIRE_SS     'SOURCE - TAKE SAME OF LB
        DRXmlWrite.PRICE_USD_KG_WIRE_ALMG5 = RESTART_PRICE_USD_KG_WIRE_ALMG5  'SOURCE
        DRXmlWrite.PRICE_USD_KG_WIRE_ALSI5 = RESTART_PRICE_USD_KG_WIRE_ALSI5  'SOURCE
        DRXmlWrite.PRICE_USD_KG_WIRE_CUAL8 = RESTART_PRICE_USD_KG_WIRE_CUAL8  'USED
        DRXmlWrite.PRICE_USD_KG_WIRE_CUSI3 = RESTART_PRICE_USD_KG_WIRE_CUSI3  'TAKE SAME OF CUAL8
        DRXmlWrite.PRICE_USD_KG_WIRE_ALMGMN = RESTART_PRICE_USD_KG_WIRE_ALMGMN  'SOURCE
        DRXmlWrite.PRICE_USD_LB_WIRE_FE = RESTART_PRICE_USD_LB_WIRE_FE  'USED
        DRXmlWrite.PRICE_USD_LB_WIRE_SS = RESTART_PRICE_USD_LB_WIRE_SS  'USED 
        DRXmlWrite.PRICE_USD_LB_WIRE_ALMG5 = RESTART_PRICE_USD_LB_WIRE_ALMG5    'SOURCE
        DRXmlWrite.PRICE_USD_LB_WIRE_ALSI5 = RESTART_PRICE_USD_LB_WIRE_ALSI5    'SOURCE
        DRXmlWrite.PRICE_USD_LB_WIRE_CUAL8 = RESTART_PRICE_USD_LB_WIRE_CUAL8    'USED
        DRXmlWrite.PRICE_USD_LB_WIRE_CUSI3 = RESTART_PRICE_USD_LB_WIRE_CUSI3   'TAKE SAME OF CUAL8
        DRXmlWrite.PRICE_USD_LB_WIRE_ALMGMN = RESTART_PRICE_USD_LB_WIRE_ALMGMN   'SOURCE
        DRXmlWrite.PRICE_USD_LT_GAS_ARCO2 = RESTART_PRICE_USD_LT_GAS_ARCO2
        DRXmlWrite.PRICE_USD_LT_GAS_ARCO2_9208 = RESTART_PRICE_USD_LT_GAS_ARCO2_9208
        DRXmlWrite.PRICE_USD_LT_GAS_ARCO2_7525 = RESTART_PRICE_USD_LT_GAS_ARCO2_7525
        DRXmlWrite.PRICE_USD_LT_GAS_CO2_100 = RESTART_PRICE_USD_LT_GAS_CO2_100
        DRXmlWrite.PRICE_USD_LT_GAS_ARO2_9802 = RESTART_PRICE_USD_LT_GAS_ARO2_9802
        DRXmlWrite.PRICE_USD_LT_GAS_ARCO2_9802 = RESTART_PRICE_USD_LT_GAS_ARCO2_9802
        DRXmlWrite.PRICE_USD_LT_GAS_AR_100 = RESTART_PRICE_USD_LT_GAS_AR_100

        DRXmlWrite.PRICE_BRL_ENERGY = RESTART_PRICE_BRL_ENERGY
        DRXmlWrite.PRICE_BRL_WORK = RESTART_PRICE_BRL_WORK
        DRXmlWrite.PRICE_BRL_KG_WIRE_FE = RESTART_PRICE_BRL_KG_WIRE_FE        'USED  - TAKE SAME OF LB 
        DRXmlWrite.PRICE_BRL_KG_WIRE_SS = RESTART_PRICE_BRL_KG_WIRE_SS      'SOURCE - TAKE SAME OF LB
        DRXmlWrite.PRICE_BRL_KG_WIRE_ALMG5 = RESTART_PRICE_BRL_KG_WIRE_ALMG5    'SOURCE
        DRXmlWrite.PRICE_BRL_KG_WIRE_ALSI5 = RESTART_PRICE_BRL_KG_WIRE_ALSI5      'SOURCE
        DRXmlWrite.PRICE_BRL_KG_WIRE_CUAL8 = RESTART_PRICE_BRL_KG_WIRE_CUAL8      'USED 
        DRXmlWrite.PRICE_BRL_KG_WIRE_CUSI3 = RESTART_PRICE_BRL_KG_WIRE_CUSI3      'TAKE SAME OF CUAL8
        DRXmlWrite.PRICE_BRL_KG_WIRE_ALMGMN = RESTART_PRICE_BRL_KG_WIRE_ALMGMN    'SOURCE
        DRXmlWrite.PRICE_BRL_LB_WIRE_FE = RESTART_PRICE_BRL_LB_WIRE_FE         'USED 
        DRXmlWrite.PRICE_BRL_LB_WIRE_SS = RESTART_PRICE_BRL_LB_WIRE_SS      'USED 
        DRXmlWrite.PRICE_BRL_LB_WIRE_ALMG5 = RESTART_PRICE_BRL_LB_WIRE_ALMG5      'SOURCE
        DRXmlWrite.PRICE_BRL_LB_WIRE_ALSI5 = RESTART_PRICE_BRL_LB_WIRE_ALSI5      'SOURCE
        DRXmlWrite.PRICE_BRL_LB_WIRE_CUAL8 = RESTART_PRICE_BRL_LB_WIRE_CUAL8      'USED 
        DRXmlWrite.PRICE_BRL_LB_WIRE_CUSI3 = RESTART_PRICE_BRL_LB_WIRE_CUSI3     'TAKE SAME OF CUAL8
        DRXmlWrite.PRICE_BRL_LB_WIRE_ALMGMN = RESTART_PRICE_BRL_LB_WIRE_ALMGMN    'SOURCE
        DRXmlWrite.PRICE_BRL_LT_GAS_ARCO2 = RESTART_PRICE_BRL_LT_GAS_ARCO2
        DRXmlWrite.PRICE_BRL_LT_GAS_ARCO2_9208 = RESTART_PRICE_BRL_LT_GAS_ARCO2_9208
        DRXmlWrite.PRICE_BRL_LT_GAS_ARCO2_7525 = RESTART_PRICE_BRL_LT_GAS_ARCO2_7525
        DRXmlWrite.PRICE_BRL_LT_GAS_CO2_100 = RESTART_PRICE_BRL_LT_GAS_CO2_100
        DRXmlWrite.PRICE_BRL_LT_GAS_ARO2_9802 = RESTART_PRICE_BRL_LT_GAS_ARO2_9802
        DRXmlWrite.PRICE_BRL_LT_GAS_ARCO2_9802 = RESTART_PRICE_BRL_LT_GAS_ARCO2_9802
        DRXmlWrite.PRICE_BRL_LT_GAS_AR_100 = RESTART_PRICE_BRL_LT_GAS_AR_100

        DSMain.MainMig.AddMainMigRow(DRXmlWrite)
        ' Unlike SaveConfig, this method leaves xRowOpen on the previous row. Reopening the file
        ' is what makes currency and weight switches reload the defaults, as BT_Restores_Click
        ' does.
        DSMain.WriteXml(AppDataPath, XmlWriteMode.IgnoreSchema)

        ' Defaults may change the job-time filter, so the menu is always told to clear its
        ' selection after a restore.
        ClearJobSelection = True

    End Sub

    ''' <summary>
    ''' Values are reloaded from xRowOpen, the row of the last open or save, not from the file read
    ''' here. The file read only checks that a row exists, and ReadXml throws if the file is
    ''' missing. Unsaved edits in the grids and text boxes are lost on a currency or weight switch.
    ''' </summary>
    Private Sub FrmSetting_ChangeValueCurrencyOrWeight()

        Dim ds As New DS_Settings
        ds.ReadXml(AppDataPath, XmlReadMode.IgnoreSchema)
        ' If the file holds no row, nothing is reloaded. The controls rebuilt afterwards then show
        ' the previous currency's or unit's values under the new headers.
        If ds.MainMig.Rows.Count > 0 Then

            ' Densities depend only on the weight unit, so a currency switch reloads the same
            ' densities. Flows are not reloaded at all, since no flow column varies by currency or
            ' weight.
            If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_LB Then
                'SAVE VALUES WIRE
                MIG_SettingValue.Ps_Wire_FE = xRowOpen.PS_LB_WIRE_FE
                MIG_SettingValue.Ps_Wire_SS = xRowOpen.PS_LB_WIRE_SS
                MIG_SettingValue.Ps_Wire_ALMG5 = xRowOpen.PS_LB_WIRE_ALMG5
                MIG_SettingValue.Ps_Wire_ALSI5 = xRowOpen.PS_LB_WIRE_ALSI5
                MIG_SettingValue.Ps_Wire_CUAL8 = xRowOpen.PS_LB_WIRE_CUAL8
                MIG_SettingValue.Ps_Wire_CUSI3 = xRowOpen.PS_LB_WIRE_CUSI3
                MIG_SettingValue.Ps_Wire_ALMGMN = xRowOpen.PS_LB_WIRE_ALMGMN
            ElseIf MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                'SAVE VALUES WIRE
                MIG_SettingValue.Ps_Wire_FE = xRowOpen.PS_KG_WIRE_FE
                MIG_SettingValue.Ps_Wire_SS = xRowOpen.PS_KG_WIRE_SS
                MIG_SettingValue.Ps_Wire_ALMG5 = xRowOpen.PS_KG_WIRE_ALMG5
                MIG_SettingValue.Ps_Wire_ALSI5 = xRowOpen.PS_KG_WIRE_ALSI5
                MIG_SettingValue.Ps_Wire_CUAL8 = xRowOpen.PS_KG_WIRE_CUAL8
                MIG_SettingValue.Ps_Wire_CUSI3 = xRowOpen.PS_KG_WIRE_CUSI3
                MIG_SettingValue.Ps_Wire_ALMGMN = xRowOpen.PS_KG_WIRE_ALMGMN
            End If

            ' Unlike OpenConfig, each wire price branch here uses Else, so any weight index other
            ' than kg loads the lb prices.
            If MIG_SettingValue.Type_Currency = TYPE_CURRENCY_EUR Then 'EUR
                MIG_SettingValue.Price_Work = xRowOpen.PRICE_EUR_WORK
                MIG_SettingValue.Price_Energy = xRowOpen.PRICE_EUR_ENERGY

                If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                    MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_EUR_KG_WIRE_FE
                    MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_EUR_KG_WIRE_SS
                    MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_EUR_KG_WIRE_ALMG5
                    MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_EUR_KG_WIRE_ALSI5
                    MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_EUR_KG_WIRE_CUAL8
                    MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_EUR_KG_WIRE_CUSI3
                    MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_EUR_KG_WIRE_ALMGMN
                Else
                    MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_EUR_LB_WIRE_FE
                    MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_EUR_LB_WIRE_SS
                    MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_EUR_LB_WIRE_ALMG5
                    MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_EUR_LB_WIRE_ALSI5
                    MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_EUR_LB_WIRE_CUAL8
                    MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_EUR_LB_WIRE_CUSI3
                    MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_EUR_LB_WIRE_ALMGMN
                End If

                MIG_SettingValue.Price_Gas_ARCO2 = xRowOpen.PRICE_EUR_LT_GAS_ARCO2
                MIG_SettingValue.Price_Gas_ARCO2_9208 = xRowOpen.PRICE_EUR_LT_GAS_ARCO2_9208
                MIG_SettingValue.Price_Gas_ARCO2_7525 = xRowOpen.PRICE_EUR_LT_GAS_ARCO2_7525
                MIG_SettingValue.Price_Gas_CO2_100 = xRowOpen.PRICE_EUR_LT_GAS_CO2_100
                MIG_SettingValue.Price_Gas_ARO2_9802 = xRowOpen.PRICE_EUR_LT_GAS_ARO2_9802
                MIG_SettingValue.Price_Gas_ARCO2_9802 = xRowOpen.PRICE_EUR_LT_GAS_ARCO2_9802
                MIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_EUR_LT_GAS_AR_100

            ElseIf MIG_SettingValue.Type_Currency = TYPE_CURRENCY_GBP Then   'GBP
                MIG_SettingValue.Price_Work = xRowOpen.PRICE_GBP_WORK
                MIG_SettingValue.Price_Energy = xRowOpen.PRICE_GBP_ENERGY

                If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                    MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_GBP_KG_WIRE_FE
                    MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_GBP_KG_WIRE_SS
                    MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_GBP_KG_WIRE_ALMG5
                    MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_GBP_KG_WIRE_ALSI5
                    MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_GBP_KG_WIRE_CUAL8
                    MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_GBP_KG_WIRE_CUSI3
                    MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_GBP_KG_WIRE_ALMGMN
                Else
                    MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_GBP_LB_WIRE_FE
                    MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_GBP_LB_WIRE_SS
                    MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_GBP_LB_WIRE_ALMG5
                    MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_GBP_LB_WIRE_ALSI5
                    MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_GBP_LB_WIRE_CUAL8
                    MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_GBP_LB_WIRE_CUSI3
                    MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_GBP_LB_WIRE_ALMGMN
                End If

                MIG_SettingValue.Price_Gas_ARCO2 = xRowOpen.PRICE_GBP_LT_GAS_ARCO2
                MIG_SettingValue.Price_Gas_ARCO2_9208 = xRowOpen.PRICE_GBP_LT_GAS_ARCO2_9208
                MIG_SettingValue.Price_Gas_ARCO2_7525 = xRowOpen.PRICE_GBP_LT_GAS_ARCO2_7525
                MIG_SettingValue.Price_Gas_CO2_100 = xRowOpen.PRICE_GBP_LT_GAS_CO2_100
                MIG_SettingValue.Price_Gas_ARO2_9802 = xRowOpen.PRICE_GBP_LT_GAS_ARO2_9802
                MIG_SettingValue.Price_Gas_ARCO2_9802 = xRowOpen.PRICE_GBP_LT_GAS_ARCO2_9802
                MIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_GBP_LT_GAS_AR_100
            ElseIf MIG_SettingValue.Type_Currency = TYPE_CURRENCY_USD Then   'USD
                MIG_SettingValue.Price_Work = xRowOpen.PRICE_USD_WORK
                MIG_SettingValue.Price_Energy = xRowOpen.PRICE_USD_ENERGY

                If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                    MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_USD_KG_WIRE_FE
                    MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_USD_KG_WIRE_SS
                    MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_USD_KG_WIRE_ALMG5
                    MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_USD_KG_WIRE_ALSI5
                    MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_USD_KG_WIRE_CUAL8
                    MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_USD_KG_WIRE_CUSI3
                    MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_USD_KG_WIRE_ALMGMN
                Else
                    MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_USD_LB_WIRE_FE
                    MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_USD_LB_WIRE_SS
                    MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_USD_LB_WIRE_ALMG5
                    MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_USD_LB_WIRE_ALSI5
                    MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_USD_LB_WIRE_CUAL8
                    MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_USD_LB_WIRE_CUSI3
                    MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_USD_LB_WIRE_ALMGMN
                End If

                MIG_SettingValue.Price_Gas_ARCO2 = xRowOpen.PRICE_USD_LT_GAS_ARCO2
                MIG_SettingValue.Price_Gas_ARCO2_9208 = xRowOpen.PRICE_USD_LT_GAS_ARCO2_9208
                MIG_SettingValue.Price_Gas_ARCO2_7525 = xRowOpen.PRICE_USD_LT_GAS_ARCO2_7525
                MIG_SettingValue.Price_Gas_CO2_100 = xRowOpen.PRICE_USD_LT_GAS_CO2_100
                MIG_SettingValue.Price_Gas_ARO2_9802 = xRowOpen.PRICE_USD_LT_GAS_ARO2_9802
                MIG_SettingValue.Price_Gas_ARCO2_9802 = xRowOpen.PRICE_USD_LT_GAS_ARCO2_9802
                MIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_USD_LT_GAS_AR_100
            ElseIf MIG_SettingValue.Type_Currency = TYPE_CURRENCY_BRL Then   'BRL
                MIG_SettingValue.Price_Work = xRowOpen.PRICE_BRL_WORK
                MIG_SettingValue.Price_Energy = xRowOpen.PRICE_BRL_ENERGY

                If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_KG Then
                    MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_BRL_KG_WIRE_FE
                    MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_BRL_KG_WIRE_SS
                    MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_BRL_KG_WIRE_ALMG5
                    MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_BRL_KG_WIRE_ALSI5
                    MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_BRL_KG_WIRE_CUAL8
                    MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_BRL_KG_WIRE_CUSI3
                    MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_BRL_KG_WIRE_ALMGMN
                Else
                    MIG_SettingValue.Price_Wire_FE = xRowOpen.PRICE_BRL_LB_WIRE_FE
                    MIG_SettingValue.Price_Wire_SS = xRowOpen.PRICE_BRL_LB_WIRE_SS
                    MIG_SettingValue.Price_Wire_ALMG5 = xRowOpen.PRICE_BRL_LB_WIRE_ALMG5
                    MIG_SettingValue.Price_Wire_ALSI5 = xRowOpen.PRICE_BRL_LB_WIRE_ALSI5
                    MIG_SettingValue.Price_Wire_CUAL8 = xRowOpen.PRICE_BRL_LB_WIRE_CUAL8
                    MIG_SettingValue.Price_Wire_CUSI3 = xRowOpen.PRICE_BRL_LB_WIRE_CUSI3
                    MIG_SettingValue.Price_Wire_ALMGMN = xRowOpen.PRICE_BRL_LB_WIRE_ALMGMN
                End If

                MIG_SettingValue.Price_Gas_ARCO2 = xRowOpen.PRICE_BRL_LT_GAS_ARCO2
                MIG_SettingValue.Price_Gas_ARCO2_9208 = xRowOpen.PRICE_BRL_LT_GAS_ARCO2_9208
                MIG_SettingValue.Price_Gas_ARCO2_7525 = xRowOpen.PRICE_BRL_LT_GAS_ARCO2_7525
                MIG_SettingValue.Price_Gas_CO2_100 = xRowOpen.PRICE_BRL_LT_GAS_CO2_100
                MIG_SettingValue.Price_Gas_ARO2_9802 = xRowOpen.PRICE_BRL_LT_GAS_ARO2_9802
                MIG_SettingValue.Price_Gas_ARCO2_9802 = xRowOpen.PRICE_BRL_LT_GAS_ARCO2_9802
                MIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_BRL_LT_GAS_AR_100
            End If

        End If

    End Sub

#End Region

#Region "FORM - CB"

    ''' <summary>
    ''' Called from Load and from Restores. Items.Clear keeps repeated calls from duplicating the
    ''' entries.
    ''' </summary>
    Private Sub CB_Language_Init()
        With CB_Language
            .Items.Clear()
            ' Font and colour come from FD_ComboBox and CB_BACKCOLOR, so each combo box Init
            ' restyles its control as well as refilling it.
            .Font = FD_ComboBox.Font
            .ForeColor = FD_ComboBox.Color
            .BackColor = CB_BACKCOLOR
            ' The list is rebuilt from STR_TYPE_LANGUAGE, replacing the four designer items with
            ' two entries. A stored Type_Language outside 0 to 1 makes the SelectedIndex
            ' assignment throw.
            For I As Byte = TYPE_LANGUAGE_MIN To TYPE_LANGUAGE_MAX
                ' The leading spaces only indent the displayed text. The stored value is the
                ' index, so the padding never reaches the file.
                .Items.Add("   " & STR_TYPE_LANGUAGE(I))
            Next
            .SelectedIndex = MIG_SettingValue.Type_Language
        End With
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only on a user choice, not when the Init methods set
    ''' SelectedIndex, so re-initialising never re-enters this handler. The new value takes effect
    ''' in memory at once; the file changes only on Save.
    ''' </summary>
    Private Sub CB_Language_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CB_Language.SelectionChangeCommitted
        MIG_SettingValue.Type_Language = CB_Language.SelectedIndex
        FrmSetting_ChangeTextLanguage()
    End Sub

    Private Sub CB_Currency_Init()
        With CB_Currency
            .Items.Clear()
            .Font = FD_ComboBox.Font
            .ForeColor = FD_ComboBox.Color
            .BackColor = CB_BACKCOLOR
            ' Four entries, indexes 0 to 3, which are the currency codes used by save and load. A
            ' stored value outside that range throws on SelectedIndex.
            For I As Byte = TYPE_CURRENCY_MIN To TYPE_CURRENCY_MAX
                .Items.Add("  " & STR_TYPE_CURRENCY(I))
            Next
            .SelectedIndex = MIG_SettingValue.Type_Currency
        End With
    End Sub

    ''' <summary>
    ''' Order matters. The type is stored first, then the prices are reloaded for the new currency,
    ''' then the headers and controls are rebuilt from those reloaded values.
    ''' </summary>
    Private Sub CB_Currency_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CB_Currency.SelectionChangeCommitted
        MIG_SettingValue.Type_Currency = CB_Currency.SelectedIndex
        ' The prices for the new currency are read from xRowOpen. The densities are reloaded too,
        ' with unchanged values, since the weight unit has not changed.
        FrmSetting_ChangeValueCurrencyOrWeight()
        ' The currency texts must be rebuilt because the gas price header chooses its pressure
        ' line by currency and the energy and work unit labels carry the currency unit.
        FrmSetting_ChangeTextCurrency()
        TB_Init()
        ' The gas grid is rebuilt here because gas prices depend on currency. Unsaved gas edits
        ' are lost on a currency switch.
        DGV_Gas_Init()
        DGV_Wire_Init()
        DGV_ClearSelection()
    End Sub

    Private Sub CB_Measure_Init()
        With CB_Measure
            .Items.Clear()
            .Font = FD_ComboBox.Font
            .ForeColor = FD_ComboBox.Color
            .BackColor = CB_BACKCOLOR
            ' Entries run from TYPE_MEASURE_MIN to TYPE_MEASURE_MAX. Save stores the selected
            ' index as TYPE_MEASURE.
            For I As Byte = TYPE_MEASURE_MIN To TYPE_MEASURE_MAX
                .Items.Add("  " & STR_TYPE_MEASURE(I))
            Next
            .SelectedIndex = MIG_SettingValue.Type_Measure
        End With
    End Sub

    ''' <summary>
    ''' Measure only affects the text boxes and the wire grid. No values are reloaded.
    ''' </summary>
    Private Sub CB_Measure_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CB_Measure.SelectionChangeCommitted
        MIG_SettingValue.Type_Measure = CB_Measure.SelectedIndex
        ' TB_Init and DGV_Wire_Init as shown do not read Type_Measure. What these calls do here is
        ' refill the text boxes and the wire grid from MIG_SettingValue, which discards unsaved
        ' edits in them.
        TB_Init()
        DGV_Wire_Init()
        DGV_ClearSelection()
    End Sub

    Private Sub CB_Weight_Init()
        With CB_Weight
            .Items.Clear()
            .Font = FD_ComboBox.Font
            .ForeColor = FD_ComboBox.Color
            .BackColor = CB_BACKCOLOR
            ' Two entries: index 0 is kg and index 1 is lb, as used in the save and load branches.
            For I As Byte = TYPE_WEIGHT_MIN To TYPE_WEIGHT_MAX
                .Items.Add("  " & STR_TYPE_WEIGHT(I))
            Next
            .SelectedIndex = MIG_SettingValue.Type_Weight
        End With
    End Sub

    ''' <summary>
    ''' Same order as the currency change: store the type, reload the kg or lb values, relabel, then
    ''' rebuild the controls.
    ''' </summary>
    Private Sub CB_Weight_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CB_Weight.SelectionChangeCommitted
        MIG_SettingValue.Type_Weight = CB_Weight.SelectedIndex
        FrmSetting_ChangeValueCurrencyOrWeight()
        ' Relabels the wire price and density headers for the new unit. The gas headers do not
        ' depend on weight.
        FrmSetting_ChangeTextWeight()
        TB_Init()
        ' The gas grid is not rebuilt because no gas value depends on weight, so unsaved gas edits
        ' survive a weight switch.
        DGV_Wire_Init()
        DGV_ClearSelection()
    End Sub

#End Region

#Region "FORM - L ( LABELS )"

    ''' <summary>
    ''' Captions use FD_Label and the unit labels beside the inputs use FD_Measure. Every label here
    ''' takes L_BACKCOLOR. Only styling is set; the texts come from FrmSetting_ChangeTextLanguage
    ''' and FrmSetting_ChangeTextCurrency.
    ''' </summary>
    Private Sub L_Init()
        ' LABEL SETTINGS OPTIONS
        L_Language.Font = FD_Label.Font
        L_Language.ForeColor = FD_Label.Color
        L_Language.BackColor = L_BACKCOLOR

        L_Energy.Font = FD_Label.Font
        L_Energy.ForeColor = FD_Label.Color
        L_Energy.BackColor = L_BACKCOLOR

        L_EnergyMeasure.Font = FD_Measure.Font
        L_EnergyMeasure.ForeColor = FD_Measure.Color
        L_EnergyMeasure.BackColor = L_BACKCOLOR

        L_Work.Font = FD_Label.Font
        L_Work.ForeColor = FD_Label.Color
        L_Work.BackColor = L_BACKCOLOR

        L_WorkMeasure.Font = FD_Measure.Font
        L_WorkMeasure.ForeColor = FD_Measure.Color
        L_WorkMeasure.BackColor = L_BACKCOLOR

        L_FilterBy.Font = FD_Label.Font
        L_FilterBy.ForeColor = FD_Label.Color
        L_FilterBy.BackColor = L_BACKCOLOR

        L_FilterByMeasure.Font = FD_Measure.Font
        L_FilterByMeasure.ForeColor = FD_Measure.Color
        L_FilterByMeasure.BackColor = L_BACKCOLOR

        ' LABEL CURRENCY

        L_Currency.Font = FD_Label.Font
        L_Currency.ForeColor = FD_Label.Color
        L_Currency.BackColor = L_BACKCOLOR

        ' LABEL MISC

        L_MachineSetup.Font = FD_Label.Font
        L_MachineSetup.ForeColor = FD_Label.Color
        L_MachineSetup.BackColor = L_BACKCOLOR

        L_MachineSetupMeasure.Font = FD_Measure.Font
        L_MachineSetupMeasure.ForeColor = FD_Measure.Color
        L_MachineSetupMeasure.BackColor = L_BACKCOLOR

        L_MaterialWireChange.Font = FD_Label.Font
        L_MaterialWireChange.ForeColor = FD_Label.Color
        L_MaterialWireChange.BackColor = L_BACKCOLOR

        L_MaterialWireChangeMeasure.Font = FD_Measure.Font
        L_MaterialWireChangeMeasure.ForeColor = FD_Measure.Color
        L_MaterialWireChangeMeasure.BackColor = L_BACKCOLOR

        L_GasChange.Font = FD_Label.Font
        L_GasChange.ForeColor = FD_Label.Color
        L_GasChange.BackColor = L_BACKCOLOR

        L_GasChangeMeasure.Font = FD_Measure.Font
        L_GasChangeMeasure.ForeColor = FD_Measure.Color
        L_GasChangeMeasure.BackColor = L_BACKCOLOR

    End Sub

#End Region

#Region "FORM - TB ( TEXTBOX ) "

    ''' <summary>
    ''' Each call both styles and refills all six boxes from MIG_SettingValue. That is why it is
    ''' called again after Restores and after every currency, weight or measure change.
    ''' </summary>
    Private Sub TB_Init()

        TB_Energy.Font = FD_TextEdit.Font
        TB_Energy.ForeColor = FD_TextEdit.Color
        TB_Energy.BackColor = TB_BACKCOLOR
        ' Numbers are shown through an implicit conversion to text using the current culture's
        ' decimal separator.
        TB_Energy.Text = MIG_SettingValue.Price_Energy

        TB_Work.Font = FD_TextEdit.Font
        TB_Work.ForeColor = FD_TextEdit.Color
        TB_Work.BackColor = TB_BACKCOLOR
        TB_Work.Text = MIG_SettingValue.Price_Work

        TB_FilterJob.Font = FD_TextEdit.Font
        TB_FilterJob.ForeColor = FD_TextEdit.Color
        TB_FilterJob.BackColor = TB_BACKCOLOR
        ' The job filter has a single value in the file, so the same text appears whatever the
        ' currency or weight.
        TB_FilterJob.Text = MIG_SettingValue.JobTimeFilter

        TB_MachineSetup.Font = FD_TextEdit.Font
        TB_MachineSetup.ForeColor = FD_TextEdit.Color
        TB_MachineSetup.BackColor = TB_BACKCOLOR
        ' The change times are shown as stored, with no rounding, and Save reads them back through
        ' the same implicit conversion.
        TB_MachineSetup.Text = MIG_SettingValue.Change_Time_Setup

        TB_MaterialWireChange.Font = FD_TextEdit.Font
        TB_MaterialWireChange.ForeColor = FD_TextEdit.Color
        TB_MaterialWireChange.BackColor = TB_BACKCOLOR
        TB_MaterialWireChange.Text = MIG_SettingValue.Change_Time_Wire

        TB_GasChange.Font = FD_TextEdit.Font
        TB_GasChange.ForeColor = FD_TextEdit.Color
        TB_GasChange.BackColor = TB_BACKCOLOR
        TB_GasChange.Text = MIG_SettingValue.Change_Time_Gas

    End Sub

    Private Sub TB_Energy_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Energy.KeyPress
        ' All six text boxes share one key filter, so they accept the same characters.
        OnlyIntegerAndDecimalNumbers(e)
    End Sub

    Private Sub TB_Work_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Work.KeyPress
        OnlyIntegerAndDecimalNumbers(e)
    End Sub

    Private Sub TB_FilterJob_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_FilterJob.KeyPress
        OnlyIntegerAndDecimalNumbers(e)
    End Sub

    Private Sub TB_MachineSetup_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_MachineSetup.KeyPress
        OnlyIntegerAndDecimalNumbers(e)
    End Sub

    Private Sub TB_MaterialWireChange_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_MaterialWireChange.KeyPress
        OnlyIntegerAndDecimalNumbers(e)
    End Sub

    Private Sub TB_GasChange_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_GasChange.KeyPress
        OnlyIntegerAndDecimalNumbers(e)
    End Sub

#End Region

#Region "FORM - DGV"

    Private Sub DGV_ClearSelection()
        DGV_Gas.ClearSelection()
        DGV_Wire.ClearSelection()
    End Sub

    ''' <summary>
    ''' Rows.Clear comes first so that re-running the init after a currency, weight or measure
    ''' change replaces the seven rows instead of appending to them.
    ''' </summary>
    Private Sub DGV_Init_Setting(ByRef DGVTemp As DataGridView)

        With DGVTemp

            ' After Rows.Clear the grid is empty, so the next Rows.Add in each grid Init lands at
            ' index 0.
            .Rows.Clear()

            .Enabled = True
            .BackgroundColor = FrmMigMenu.DGV_BACKCOLOR
            .BorderStyle = BorderStyle.Fixed3D

            .ScrollBars = ScrollBars.Both

            ' Users cannot add or delete rows. This keeps exactly the seven rows that SaveConfig
            ' reads by index 0 to 6.
            .AllowUserToAddRows = False         'ROWS NEW
            .AllowUserToDeleteRows = False      'ROWS REMOVE
            .AllowUserToOrderColumns = False    'COLUMNS MOVE
            .AllowUserToResizeColumns = False   'COLUMNS SIZE 
            .AllowUserToResizeRows = False      'ROW SIZE 

            ' With MultiSelect off and CellSelect mode, one cell is current at a time. The
            ' EditingControlShowing handlers test that cell's column to decide whether to attach a
            ' key filter.
            .ReadOnly = False
            .MultiSelect = False
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None

            .RowHeadersVisible = False
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Sunken
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            ' Header colours from ColumnHeadersDefaultCellStyle only take effect with visual
            ' styles turned off. Otherwise the system theme draws the headers.
            .EnableHeadersVisualStyles = False

            With .ColumnHeadersDefaultCellStyle
                .Font = FrmMigMenu.FD_DGVHeader.Font
                .ForeColor = FrmMigMenu.FD_DGVHeader.Color
                .BackColor = FrmMigMenu.DGV_BACKCOLOR_HEADERS
                .Alignment = DataGridViewContentAlignment.MiddleCenter
            End With

            ' RowHeadersVisible was just set to False, so this block is skipped.
            If .RowHeadersVisible Then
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
                .SelectionBackColor = FrmMigMenu.DGV_BACKCOLOR_selection_line
                .SelectionForeColor = FrmMigMenu.DGV_FORECOLOR_selection_line
                .Alignment = DataGridViewContentAlignment.MiddleCenter
            End With

            ' RowHeadersWidthSizeMode was set to DisableResizing above, so this condition holds
            ' and the width becomes 34, even though the row headers are hidden.
            If .RowHeadersWidthSizeMode <> DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders Then
                .RowHeadersWidth = 34
            End If
            ' Always true here, because the mode was set to DisableResizing above, so the header
            ' height is fixed at 34.
            If .ColumnHeadersHeightSizeMode <> DataGridViewColumnHeadersHeightSizeMode.AutoSize Then
                .ColumnHeadersHeight = 34
            End If

            ' Always true here, because AutoSizeRowsMode is set to None a few lines above.
            If .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None Then

                ' RowTemplate.Height applies to rows added afterwards. It is set here, before
                ' DGV_Wire_Init and DGV_Gas_Init add their rows, so every row gets this height.
                .RowTemplate.Height = 40
                ' The three columns come from the designer: 0 for the icon, 1 for the price and 2
                ' for the density or flow. Indexes 0 to 2 are used throughout this class.
                .Columns(0).Width = 80
                .Columns(1).Width = 60
                .Columns(2).Width = 60
                ' With the designer divider width of 1 on columns 0 and 1: 80 + 1 + 60 + 1 + 60 =
                ' 202 pixels.
                .Width = DGVTemp.Columns(0).Width + DGVTemp.Columns(0).DividerWidth + DGVTemp.Columns(1).Width + DGVTemp.Columns(1).DividerWidth + DGVTemp.Columns(2).Width
                ' Sized for exactly seven rows: 34 + 40 * 7 + 5 = 319 pixels. Adding a material or
                ' gas means changing this 7 too.
                .Height = .ColumnHeadersHeight + (.RowTemplate.Height * 7) + 5

            End If

        End With

    End Sub

    Private Sub DGV_Wire_Init()

        ' DGV_Init_Setting clears the rows, so it must run before the rows are added below. If the
        ' order were reversed, the new rows would be wiped.
        DGV_Init_Setting(DGV_Wire)

        With DGV_Wire

            ' Rows.Add appends an empty row at the next index. The Rows(0) to Rows(6) references
            ' that follow rely on the grid having been emptied just before.
            .Rows.Add()
            ' Column 0 shows an image from the project resources. Only columns 1 and 2 are read
            ' back by SaveConfig.
            .Rows(0).Cells(0).Value = My.Resources.ICON_FE_S
            ' Rounded to two decimals for display. Saving reads the text back, so a stored value
            ' with more decimals is truncated to two on the next Save.
            .Rows(0).Cells(1).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Price_Wire_FE, 2), 2)
            ' Densities get the same two-decimal rounding as prices. For example, Math.Round turns
            ' 7.856 into 7.86 before formatting, and Save later reads the formatted text back.
            .Rows(0).Cells(2).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Ps_Wire_FE, 2), 2)

            .Rows.Add()
            .Rows(1).Cells(0).Value = My.Resources.ICON_SS_S
            .Rows(1).Cells(1).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Price_Wire_SS, 2), 2)
            .Rows(1).Cells(2).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Ps_Wire_SS, 2), 2)

            .Rows.Add()
            .Rows(2).Cells(0).Value = My.Resources.ICON_ALMG5_S
            .Rows(2).Cells(1).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Price_Wire_ALMG5, 2), 2)
            .Rows(2).Cells(2).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Ps_Wire_ALMG5, 2), 2)

            .Rows.Add()
            .Rows(3).Cells(0).Value = My.Resources.ICON_ALSI5_S
            .Rows(3).Cells(1).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Price_Wire_ALSI5, 2), 2)
            .Rows(3).Cells(2).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Ps_Wire_ALSI5, 2), 2)

            .Rows.Add()
            .Rows(4).Cells(0).Value = My.Resources.ICON_CUAL8_S
            .Rows(4).Cells(1).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Price_Wire_CUAL8, 2), 2)
            .Rows(4).Cells(2).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Ps_Wire_CUAL8, 2), 2)

            .Rows.Add()
            .Rows(5).Cells(0).Value = My.Resources.ICON_CUSI3_S
            .Rows(5).Cells(1).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Price_Wire_CUSI3, 2), 2)
            .Rows(5).Cells(2).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Ps_Wire_CUSI3, 2), 2)

            .Rows.Add()
            .Rows(6).Cells(0).Value = My.Resources.ICON_ALMGMN_S
            .Rows(6).Cells(1).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Price_Wire_ALMGMN, 2), 2)
            .Rows(6).Cells(2).Value = FormatNumDecimal(Math.Round(MIG_SettingValue.Ps_Wire_ALMGMN, 2), 2)

        End With

    End Sub

    ''' <summary>
    ''' The editing TextBox is reused from cell to cell, so the handler is removed before it is
    ''' added again. Without this, every edit would add one more subscription. Only the price column
    ''' (1) gets the key filter; column 2 edits are not filtered.
    ''' </summary>
    Private Sub DGV_Wire_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DGV_Wire.EditingControlShowing
        RemoveHandler e.Control.KeyPress, AddressOf DGV_Wire_KeyPress
        ' CurrentCellAddress.X is the column index of the cell now being edited. Only column 1,
        ' the price, gets the filter.
        If DGV_Wire.CurrentCellAddress.X = 1 Then
            AddHandler e.Control.KeyPress, AddressOf DGV_Wire_KeyPress
        End If
    End Sub

    ''' <summary>
    ''' Attached in two ways: through Handles for key presses on the grid itself, and through
    ''' AddHandler on the price cell's editing box. Changing e.KeyChar changes the character that is
    ''' inserted. For example, typing "." inserts "," and typing "a" is swallowed.
    ''' </summary>
    Private Sub DGV_Wire_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DGV_Wire.KeyPress
        Dim Key As Short = Asc(e.KeyChar)
        ' A dot is turned into a comma, so a comma is the only decimal separator a user can type
        ' into the price cell. Backspace (8) and comma (44) pass; every other non-digit key is
        ' swallowed.
        If Key = 46 Then e.KeyChar = ","
        ' IsNumeric on a single character is True for the digits 0 to 9. Not, And and <> here have
        ' no side effects, so evaluating every part is harmless.
        If Not IsNumeric(e.KeyChar) And (Key <> 8) And (e.KeyChar <> ",") Then e.Handled = True
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Allows digits, backspace and comma. Another comma is rejected once the text contains one
        ' after its first character.
        Dim Key As Short = Asc(e.KeyChar)
        If Not IsNumeric(e.KeyChar) And (Key <> 8) And (Key <> 44) Then e.Handled = True
        ' Example: with Text "12,5", IndexOf returns 2, so a second comma is rejected. With Text
        ' ",5", IndexOf returns 0, so another comma is still accepted.
        If (Key = 44) AndAlso
            (TextBox1.Text.IndexOf(",") > 0) Then
            e.Handled = True
        End If
    End Sub

    ' DGV GAS
    Private Sub DGV_Gas_Init()

        ' Shares the same styling and sizing as the wire grid, including the fixed height for
        ' seven rows.
        DGV_Init_Setting(DGV_Gas)

        With DGV_Gas

            .Rows.Add()
            .Rows(0).Cells(0).Value = My.Resources.ICON_ARCO2_S
            ' Gas values are shown unrounded, unlike the wire grid.
            .Rows(0).Cells(1).Value = CStr(MIG_SettingValue.Price_Gas_ARCO2)
            ' CStr uses the current culture. A flow of 12.5 therefore shows as "12,5" under a
            ' culture with a comma decimal separator, matching the comma that the key filter
            ' inserts.
            .Rows(0).Cells(2).Value = CStr(MIG_SettingValue.Flow_Gas_ARCO2)

            .Rows.Add()
            .Rows(1).Cells(0).Value = My.Resources.ICON_ARCO2_9208_S
            .Rows(1).Cells(1).Value = CStr(MIG_SettingValue.Price_Gas_ARCO2_9208)
            .Rows(1).Cells(2).Value = CStr(MIG_SettingValue.Flow_Gas_ARCO2_9208)

            .Rows.Add()
            .Rows(2).Cells(0).Value = My.Resources.ICON_ARCO2_7525_S
            .Rows(2).Cells(1).Value = CStr(MIG_SettingValue.Price_Gas_ARCO2_7525)
            .Rows(2).Cells(2).Value = CStr(MIG_SettingValue.Flow_Gas_ARCO2_7525)

            .Rows.Add()
            .Rows(3).Cells(0).Value = My.Resources.ICON_CO2_100_S
            .Rows(3).Cells(1).Value = CStr(MIG_SettingValue.Price_Gas_CO2_100)
            .Rows(3).Cells(2).Value = CStr(MIG_SettingValue.Flow_Gas_CO2_100)

            .Rows.Add()
            .Rows(4).Cells(0).Value = My.Resources.ICON_ARO2_9802_S
            .Rows(4).Cells(1).Value = CStr(MIG_SettingValue.Price_Gas_ARO2_9802)
            .Rows(4).Cells(2).Value = CStr(MIG_SettingValue.Flow_Gas_ARO2_9802)

            .Rows.Add()
            .Rows(5).Cells(0).Value = My.Resources.ICON_ARCO2_9802_S
            .Rows(5).Cells(1).Value = CStr(MIG_SettingValue.Price_Gas_ARCO2_9802)
            .Rows(5).Cells(2).Value = CStr(MIG_SettingValue.Flow_Gas_ARCO2_9802)

            .Rows.Add()
            .Rows(6).Cells(0).Value = My.Resources.ICON_AR_100_S
            .Rows(6).Cells(1).Value = CStr(MIG_SettingValue.Price_Gas_AR_100)
            .Rows(6).Cells(2).Value = CStr(MIG_SettingValue.Flow_Gas_AR_100)

        End With

    End Sub

    ''' <summary>
    ''' Works like the wire handler. Only the gas price column gets the filter, so the flow column
    ''' accepts any key.
    ''' </summary>
    Private Sub DGV_Gas_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DGV_Gas.EditingControlShowing
        RemoveHandler e.Control.KeyPress, AddressOf DGV_Gas_KeyPress
        If DGV_Gas.CurrentCellAddress.X = 1 Then
            AddHandler e.Control.KeyPress, AddressOf DGV_Gas_KeyPress
        End If
    End Sub

    Private Sub DGV_Gas_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DGV_Gas.KeyPress
        Dim Key As Short = Asc(e.KeyChar)
        ' Same rule as the wire grid: a typed dot becomes a comma, and digits, backspace and comma
        ' are the only keys that pass.
        If Key = 46 Then e.KeyChar = ","
        If Not IsNumeric(e.KeyChar) And (Key <> 8) And (e.KeyChar <> ",") Then e.Handled = True
    End Sub

#End Region

#Region "FORM TEXTBOX"

    ''' <summary>
    ''' Every caption here is read from an array indexed by Type_Language. CB_Language_Init keeps
    ''' that index between TYPE_LANGUAGE_MIN and TYPE_LANGUAGE_MAX, and an index outside the arrays'
    ''' bounds throws.
    ''' </summary>
    Private Sub FrmSetting_ChangeTextLanguage()

        L_Measure.Text = STR_MEASURE(MIG_SettingValue.Type_Language)
        L_Language.Text = STR_LANGUAGE(MIG_SettingValue.Type_Language)
        L_Energy.Text = STR_ENERGY(MIG_SettingValue.Type_Language)
        L_Work.Text = STR_WORK(MIG_SettingValue.Type_Language)
        L_FilterBy.Text = STR_FILTERBY(MIG_SettingValue.Type_Language)
        ' Unit labels always use index 0 and do not follow the selected language.
        L_FilterByMeasure.Text = STR_UNIT_SEC(0)
        L_Currency.Text = STR_CURRENCY(MIG_SettingValue.Type_Language)
        L_MachineSetup.Text = STR_MACHINE_SETUP(MIG_SettingValue.Type_Language)
        L_MachineSetupMeasure.Text = STR_UNIT_MIN(0)
        L_MaterialWireChange.Text = STR_WIRE_COIL_CHANGE(MIG_SettingValue.Type_Language)
        L_MaterialWireChangeMeasure.Text = STR_UNIT_MIN(0)
        L_GasChange.Text = STR_GAS_CHANGE(MIG_SettingValue.Type_Language)
        L_GasChangeMeasure.Text = STR_UNIT_MIN(0)

        ' The column 0 headers name the wire and gas columns. The price and value headers are set
        ' by the currency and weight methods, so a language change alone leaves them as they were.
        DGV_Wire.Columns(0).HeaderText = STR_WIRE(MIG_SettingValue.Type_Language)

        DGV_Gas.Columns(0).HeaderText = STR_GAS(MIG_SettingValue.Type_Language)
        ' The flow header is built as litres over minutes.
        DGV_Gas.Columns(2).HeaderText = STR_UNIT_L(0) & STR_UNIT_MIN(2)

        ' UCase turns the button captions to upper case in every language.
        BT_Back.Text = UCase(STR_BACK(MIG_SettingValue.Type_Language))
        BT_Restores.Text = UCase(STR_RESTORES(MIG_SettingValue.Type_Language))
        BT_Save.Text = UCase(STR_SAVE(MIG_SettingValue.Type_Language))

    End Sub

    Private Sub FrmSetting_ChangeTextCurrency()

        ' Built from the currency unit and STR_UNIT_KWH, so the energy label changes with currency
        ' only.
        L_EnergyMeasure.Text = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0) & STR_UNIT_KWH(2)
        L_WorkMeasure.Text = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0) & STR_UNIT_H(2)
        DGV_Wire.Columns(1).HeaderText = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0) & STR_UNIT_WEIGHT(MIG_SettingValue.Type_Weight, 2)

        ' Currencies 1 to 3 show 2900 with pressure unit 1 in the price header; currency 0 shows
        ' 200 with pressure unit 0.
        If MIG_SettingValue.Type_Currency = TYPE_CURRENCY_GBP Or MIG_SettingValue.Type_Currency = TYPE_CURRENCY_USD Or MIG_SettingValue.Type_Currency = TYPE_CURRENCY_BRL Then
            ' Environment.NewLine splits this header into two lines within the 34-pixel header
            ' height set in DGV_Init_Setting.
            DGV_Gas.Columns(1).HeaderText = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0) & STR_UNIT_L(2) & Environment.NewLine & GAS_PRESSURE_PSI & STR_UNIT_PRESSURE(1)
        Else
            DGV_Gas.Columns(1).HeaderText = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0) & STR_UNIT_L(2) & Environment.NewLine & GAS_PRESSURE_BAR & STR_UNIT_PRESSURE(0)
        End If

    End Sub

    Private Sub FrmSetting_ChangeTextWeight()

        ' The price header depends on both currency and weight, so it is rebuilt by both this
        ' method and the currency one.
        DGV_Wire.Columns(1).HeaderText = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0) & STR_UNIT_WEIGHT(MIG_SettingValue.Type_Weight, 2)
        ' Combines the weight unit with STR_UNIT_DM3, so this header changes with weight only.
        ' Currency changes do not touch it.
        DGV_Wire.Columns(2).HeaderText = STR_UNIT_WEIGHT(MIG_SettingValue.Type_Weight, 0) & STR_UNIT_DM3(2)

    End Sub

#End Region

    ''' <summary>
    ''' ShowDialog blocks until that dialog closes. Nothing in this handler rebuilds the currency
    ''' list afterwards.
    ''' </summary>
    Private Sub BT_CurrencyInsert_Click(sender As Object, e As EventArgs) Handles BT_CurrencyInsert.Click
        ' The designer keeps this button hidden, so this dialog opens only if the button is made
        ' visible elsewhere.
        FrmMigSettingCurrency.ShowDialog()
    End Sub

End Class
