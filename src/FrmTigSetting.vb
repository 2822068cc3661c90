' Edits the TIG settings kept in an XML file under the user profile: language, currency, setup and
' gas-change times, job time filter, and the energy, work and AR_100 gas prices with the gas flow.
' FrmSetting_OpenConfig reads the file's first MainTig row into xRowOpen and into the shared
' TIG_SettingValue. The Init methods copy TIG_SettingValue into the controls, and
' FrmSetting_SaveConfig writes the controls back as a one-row file. Prices are stored for four
' currencies, but only the selected currency's set lives in TIG_SettingValue, and switching
' currency reloads that set from xRowOpen. OpenConfig must run before saving, restoring or
' switching currency, because it sets AppDataPath and xRowOpen.
Imports System.ComponentModel
Imports System.Data.SqlTypes
Imports System.Drawing.Drawing2D
Imports System.IO

Public Class FrmTigSetting
    ''' <summary>
    ''' Holds the user-profile folder first and then the full settings file path. Only
    ''' FrmSetting_OpenConfig sets it, and every method here that reads or writes the file uses it.
    ''' </summary>
    Dim AppDataPath As String

    ''' <summary>
    ''' These back colors are read each time an Init method runs, not applied once. A change made
    ''' before that run shows on the next load or restore, and for the text boxes also on a currency
    ''' change.
    ''' </summary>
    Public CB_BACKCOLOR As System.Drawing.Color = System.Drawing.Color.White
    Public TB_BACKCOLOR As System.Drawing.Color = System.Drawing.Color.White
    Public L_BACKCOLOR As System.Drawing.Color = Me.BackColor

    ''' <summary>
    ''' The MainTig row last read by OpenConfig or written by SaveConfig. SaveConfig uses it as the
    ''' template for the new row, and a currency switch takes its prices from it, so both need it
    ''' set first.
    ''' </summary>
    Private xRowOpen As DS_Settings.MainTigRow
    ''' <summary>
    ''' The flag passed to FrmTigMenu_Update when Back is pressed. It is set True when a save or
    ''' load finds a different job time filter, and whenever defaults are written. It is reset to
    ''' False each time the form loads, so only changes made while this form is open count.
    ''' </summary>
    Private ClearJobSelection As Boolean

    Private Sub FrmSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The caption uses the language current at load; a later language choice in the combo does
        ' not update it.
        Me.Text = STR_TITLE_PROJECT & " - " & STR_SETTING(TIG_SettingValue.Type_Language)

        ' The controls are filled from TIG_SettingValue, not from the file, so whatever is in
        ' memory when the form loads is what is shown.
        CB_Language_Init()
        CB_Currency_Init()

        L_Init()
        TB_Init()

        DGV_Gas_Init()

        ' The text is set after the Init methods, which only style the labels and leave their text
        ' to the two ChangeText methods.
        FrmSetting_ChangeTextLanguage()

        FrmSetting_ChangeTextCurrency()

        ClearJobSelection = False

    End Sub

    Private Sub FrmSetting_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' The grid sets a current cell when it first displays, so clearing the selection here
        ' rather than in Load is what leaves no cell highlighted.
        DGV_ClearSelection()

    End Sub

    Private Sub BT_Save_Click(sender As Object, e As EventArgs) Handles BT_Save.Click

        Try
            Call FrmSetting_SaveConfig()
        Catch ex As InvalidCastException
            ' An empty or unreadable value: nothing is written to the file. The values assigned
            ' before it stay in memory, as the combo boxes' choices do until Save.
            MessageBox.Show(ex.Message, STR_ERROR(TIG_SettingValue.Type_Language), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub BT_Restores_Click(sender As Object, e As EventArgs) Handles BT_Restores.Click

        ' Writes the default row to the file first, so the following OpenConfig reads the defaults
        ' back into xRowOpen and TIG_SettingValue. The Init calls then show those values, so they
        ' must come after that reload. ClearJobSelection ends True through SaveRestore.
        Call FrmSetting_SaveRestore()

        Call FrmSetting_OpenConfig()

        Call CB_Language_Init()
        Call CB_Currency_Init()

        Call L_Init()
        Call TB_Init()

        Call DGV_Gas_Init()

        ' Runs after DGV_Gas_Init has rebuilt the row, so the new row is left unselected.
        Call DGV_ClearSelection()
        Call FrmSetting_ChangeTextLanguage()

        Call FrmSetting_ChangeTextCurrency()

    End Sub

    Private Sub BT_Back_Click(sender As Object, e As EventArgs) Handles BT_Back.Click

        Me.Close()

        ' ClearJobSelection is still readable after Close, so the value set while this form was
        ' open reaches the menu; the second argument is always False here.
        FrmTigMenu.FrmTigMenu_Update(ClearJobSelection, False)

    End Sub

    ''' <summary>
    ''' Builds a one-row DS_Settings from xRowOpen plus the current control values, mirrors each
    ''' value into TIG_SettingValue, writes the file, and makes the new row xRowOpen. Empty or
    ''' non-numeric input can raise InvalidCastException, which the shown caller BT_Save_Click
    ''' catches.
    ''' </summary>
    Public Sub FrmSetting_SaveConfig()

        ' A new dataset on every save means the written file holds just this one row instead of
        ' adding to what was read.
        Dim ds As New DS_Settings

        Dim row = ds.MainTig.NewMainTigRow

        ' Every column is first copied from the row of the last open or save. This keeps the prices
        ' of the currencies not selected now, since only the selected currency is overwritten below.
        ' xRowOpen must already be set by OpenConfig before the first save.
        row.FLOW_LT_GAS_AR_100 = xRowOpen.FLOW_LT_GAS_AR_100
        row.JOBTIME_FILTER = xRowOpen.JOBTIME_FILTER
        row.PRICE_BRL_ENERGY = xRowOpen.PRICE_BRL_ENERGY
        row.PRICE_BRL_LT_GAS_AR_100 = xRowOpen.PRICE_BRL_LT_GAS_AR_100
        row.PRICE_BRL_WORK = xRowOpen.PRICE_BRL_WORK
        row.PRICE_EUR_ENERGY = xRowOpen.PRICE_EUR_ENERGY
        row.PRICE_EUR_LT_GAS_AR_100 = xRowOpen.PRICE_EUR_LT_GAS_AR_100
        row.PRICE_EUR_WORK = xRowOpen.PRICE_EUR_WORK
        row.PRICE_GBP_ENERGY = xRowOpen.PRICE_GBP_ENERGY
        row.PRICE_GBP_LT_GAS_AR_100 = xRowOpen.PRICE_GBP_LT_GAS_AR_100
        row.PRICE_GBP_WORK = xRowOpen.PRICE_GBP_WORK
        row.PRICE_USD_ENERGY = xRowOpen.PRICE_USD_ENERGY
        row.PRICE_USD_LT_GAS_AR_100 = xRowOpen.PRICE_USD_LT_GAS_AR_100
        row.PRICE_USD_WORK = xRowOpen.PRICE_USD_WORK
        row.TIME_GAS = xRowOpen.TIME_GAS
        row.TIME_SETUP = xRowOpen.TIME_SETUP
        row.TYPE_CURRENCY = xRowOpen.TYPE_CURRENCY
        row.TYPE_LANGUAGE = xRowOpen.TYPE_LANGUAGE

        ' Combo positions are stored directly as the language and currency values.
        row.TYPE_LANGUAGE = CB_Language.SelectedIndex
        TIG_SettingValue.Type_Language = CB_Language.SelectedIndex

        row.TYPE_CURRENCY = CB_Currency.SelectedIndex
        TIG_SettingValue.Type_Currency = CB_Currency.SelectedIndex

        row.TIME_SETUP = TB_MachineSetup.Text
        TIG_SettingValue.Change_Time_Setup = TB_MachineSetup.Text

        row.TIME_GAS = TB_GasChange.Text
        TIG_SettingValue.Change_Time_Gas = TB_GasChange.Text

        ' The job selection is flagged only when the filter text differs from the value in memory;
        ' changing the filter from 30 to 45 sets the flag, while saving 30 again leaves it
        ' unchanged.
        If TIG_SettingValue.JobTimeFilter <> TB_FilterJob.Text Then ClearJobSelection = True
        row.JOBTIME_FILTER = TB_FilterJob.Text
        TIG_SettingValue.JobTimeFilter = TB_FilterJob.Text

        ' Row 0 is the grid's only row, since DGV_Gas_Init adds exactly one. Cell 2 holds the flow
        ' and cell 1 the price, as text written by DGV_Gas_Init or typed by the user.
        TIG_SettingValue.Flow_Gas_AR_100 = DGV_Gas.Rows.Item(0).Cells.Item(2).Value
        row.FLOW_LT_GAS_AR_100 = DGV_Gas.Rows.Item(0).Cells.Item(2).Value

        ' TIG_SettingValue takes the prices whatever the currency, while the row below stores them
        ' only under the selected currency's columns.
        TIG_SettingValue.Price_Energy = TB_Energy.Text
        TIG_SettingValue.Price_Work = TB_Work.Text

        TIG_SettingValue.Price_Gas_AR_100 = DGV_Gas.Rows.Item(0).Cells.Item(1).Value

        ' Uses the currency just taken from the combo. With USD selected, the three USD columns
        ' get the screen values and the EUR, GBP and BRL columns keep what was copied from
        ' xRowOpen. A currency value outside the four leaves every price column as copied.
        If TIG_SettingValue.Type_Currency = TYPE_CURRENCY_EUR Then

            row.PRICE_EUR_ENERGY = TB_Energy.Text
            row.PRICE_EUR_WORK = TB_Work.Text
            row.PRICE_EUR_LT_GAS_AR_100 = DGV_Gas.Rows.Item(0).Cells.Item(1).Value

        ElseIf TIG_SettingValue.Type_Currency = TYPE_CURRENCY_GBP Then

            row.PRICE_GBP_ENERGY = TB_Energy.Text
            row.PRICE_GBP_WORK = TB_Work.Text
            row.PRICE_GBP_LT_GAS_AR_100 = DGV_Gas.Rows.Item(0).Cells.Item(1).Value

        ElseIf TIG_SettingValue.Type_Currency = TYPE_CURRENCY_USD Then

            row.PRICE_USD_ENERGY = TB_Energy.Text
            row.PRICE_USD_WORK = TB_Work.Text
            row.PRICE_USD_LT_GAS_AR_100 = DGV_Gas.Rows.Item(0).Cells.Item(1).Value

        ElseIf TIG_SettingValue.Type_Currency = TYPE_CURRENCY_BRL Then

            row.PRICE_BRL_ENERGY = CDbl(TB_Energy.Text)
            row.PRICE_BRL_WORK = CDbl(TB_Work.Text)
            row.PRICE_BRL_LT_GAS_AR_100 = CDbl(DGV_Gas.Rows.Item(0).Cells.Item(1).Value)

        End If

        ' WriteXml replaces any existing file and, with IgnoreSchema, writes only the data.
        ' xRowOpen moves to the new row only after the write returns, so a failed write leaves it
        ' on the previous row.
        ds.MainTig.AddMainTigRow(row)

        ds.WriteXml(AppDataPath, XmlWriteMode.IgnoreSchema)
        xRowOpen = row

    End Sub

    ''' <summary>
    ''' Returns True only when the file exists, has a row, and every field of that row could be read
    ''' into TIG_SettingValue. It returns False when the file is missing (nothing is created), has
    ''' no row (a warning is shown), or cannot be read (defaults are written over it).
    ''' </summary>
    Public Function FrmSetting_OpenConfig() As Boolean

        ' The folder is the user profile plus the running assembly's name; it is created when
        ' absent, so later writes to AppDataPath have a directory.
        Dim AppName As String = Reflection.Assembly.GetExecutingAssembly().GetName().Name

        AppDataPath = Environment.GetFolderPath(System.Environment.SpecialFolder.UserProfile) & "\\" & AppName

        'Se la cartella non esiste, la crea
        If Not Directory.Exists(AppDataPath) Then Directory.CreateDirectory(AppDataPath)

        'Poi, definisci il percorso nella cartella AppDataPath
        AppDataPath = AppDataPath & "\\" & STR_SETTING_USER_DATA_TIG_INI

        Dim F_Info = New FileInfo(AppDataPath)
        If F_Info.Exists Then

            Dim ds As New DS_Settings()
            ' IgnoreSchema reads the data into DS_Settings' existing tables and skips any inline
            ' schema; only the first MainTig row is used below.
            ds.ReadXml(AppDataPath, XmlReadMode.IgnoreSchema)

            If ds.MainTig.Rows.Count > 0 Then

                ' Any exception while reading the row ends in the Catch; this includes the typed
                ' accessors throwing on a field that is null in the file.
                Try

                    ' Kept as the template for later saves and currency switches.
                    xRowOpen = ds.MainTig.Rows.Item(0)

                    TIG_SettingValue.Type_Language = xRowOpen.TYPE_LANGUAGE
                    TIG_SettingValue.Type_Currency = xRowOpen.TYPE_CURRENCY
                    TIG_SettingValue.Change_Time_Setup = xRowOpen.TIME_SETUP
                    TIG_SettingValue.Change_Time_Gas = xRowOpen.TIME_GAS

                    ' The comparison runs before JobTimeFilter is overwritten, so the flag shows a
                    ' difference between the in-memory filter and the file.
                    If xRowOpen.JOBTIME_FILTER <> TIG_SettingValue.JobTimeFilter Then ClearJobSelection = True
                    TIG_SettingValue.JobTimeFilter = xRowOpen.JOBTIME_FILTER

                    TIG_SettingValue.Flow_Gas_AR_100 = xRowOpen.FLOW_LT_GAS_AR_100

                    ' Only the stored currency's prices are loaded. The other currencies' prices
                    ' stay in xRowOpen until a currency switch pulls them out.
                    If TIG_SettingValue.Type_Currency = TYPE_CURRENCY_EUR Then

                        TIG_SettingValue.Price_Work = xRowOpen.PRICE_EUR_WORK
                        TIG_SettingValue.Price_Energy = xRowOpen.PRICE_EUR_ENERGY
                        TIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_EUR_LT_GAS_AR_100

                    ElseIf TIG_SettingValue.Type_Currency = TYPE_CURRENCY_GBP Then

                        TIG_SettingValue.Price_Work = xRowOpen.PRICE_GBP_WORK
                        TIG_SettingValue.Price_Energy = xRowOpen.PRICE_GBP_ENERGY
                        TIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_GBP_LT_GAS_AR_100

                    ElseIf TIG_SettingValue.Type_Currency = TYPE_CURRENCY_USD Then

                        TIG_SettingValue.Price_Work = xRowOpen.PRICE_USD_WORK
                        TIG_SettingValue.Price_Energy = xRowOpen.PRICE_USD_ENERGY
                        TIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_USD_LT_GAS_AR_100

                    ElseIf TIG_SettingValue.Type_Currency = TYPE_CURRENCY_BRL Then

                        TIG_SettingValue.Price_Work = xRowOpen.PRICE_BRL_WORK
                        TIG_SettingValue.Price_Energy = xRowOpen.PRICE_BRL_ENERGY
                        TIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_BRL_LT_GAS_AR_100

                    End If

                    Return True

                Catch

                    ' Only the file is reset here, not the values in memory, so the defaults take
                    ' effect when the file is next read.
                    FrmSetting_SaveRestore()

                    Return False

                End Try

            Else

                ' A file with no MainTig row is left as it is.
                MessageBox.Show("INI file reading error", "Setting", MessageBoxButtons.OK,
                MessageBoxIcon.Warning)

                Return False

            End If

        End If

        ' Reached when the file does not exist. AppDataPath is set by now, so SaveRestore can
        ' create the file there.
        Return False

    End Function

    ''' <summary>
    ''' Writes one row of RESTART_ constants over the file, covering every currency at once, and
    ''' flags the job selection for clearing. It changes neither TIG_SettingValue nor xRowOpen,
    ''' which is why BT_Restores_Click reads the file back afterwards.
    ''' </summary>
    Public Sub FrmSetting_SaveRestore()

        Dim ds As New DS_Settings

        Dim row = ds.MainTig.NewMainTigRow

        row.TYPE_LANGUAGE = RESTART_TYPE_LANGUAGE
        row.TYPE_CURRENCY = RESTART_TYPE_CURRENCY
        row.TIME_SETUP = RESTART_TIME_SETUP '6 min.
        row.TIME_GAS = RESTART_TIME_GAS '2 min.
        row.JOBTIME_FILTER = RESTART_JOBTIME_FILTER
        row.FLOW_LT_GAS_AR_100 = RESTART_FLOW_LT_GAS_AR_100
        row.PRICE_EUR_ENERGY = RESTART_PRICE_EUR_ENERGY
        row.PRICE_EUR_WORK = RESTART_PRICE_EUR_WORK
        row.PRICE_EUR_LT_GAS_AR_100 = RESTART_PRICE_EUR_LT_GAS_AR_100
        row.PRICE_GBP_ENERGY = RESTART_PRICE_GBP_ENERGY
        row.PRICE_GBP_WORK = RESTART_PRICE_GBP_WORK
        row.PRICE_GBP_LT_GAS_AR_100 = RESTART_PRICE_GBP_LT_GAS_AR_100
        row.PRICE_USD_ENERGY = RESTART_PRICE_USD_ENERGY
        row.PRICE_USD_WORK = RESTART_PRICE_USD_WORK
        row.PRICE_USD_LT_GAS_AR_100 = RESTART_PRICE_USD_LT_GAS_AR_100
        row.PRICE_BRL_ENERGY = RESTART_PRICE_BRL_ENERGY
        row.PRICE_BRL_WORK = RESTART_PRICE_BRL_WORK
        row.PRICE_BRL_LT_GAS_AR_100 = RESTART_PRICE_BRL_LT_GAS_AR_100

        ds.MainTig.AddMainTigRow(row)

        ds.WriteXml(AppDataPath, XmlWriteMode.IgnoreSchema)

        ' Set even when the default filter equals the current one.
        ClearJobSelection = True

    End Sub

    ''' <summary>
    ''' The file is read only to check that a row exists. The prices themselves come from xRowOpen,
    ''' the row as last loaded or saved, so edits in the text boxes that have not been saved are lost when
    ''' the currency changes.
    ''' </summary>
    Private Sub FrmSetting_ChangeValueCurrencyOrWeight()

        ' The file must exist here, because ReadXml throws on a missing path.
        Dim ds As New DS_Settings()
        ds.ReadXml(AppDataPath, XmlReadMode.IgnoreSchema)
        If ds.MainTig.Rows.Count > 0 Then

            ' Branches on TIG_SettingValue.Type_Currency, which the caller sets first; a value
            ' outside the four leaves the prices unchanged.
            If TIG_SettingValue.Type_Currency = TYPE_CURRENCY_EUR Then

                TIG_SettingValue.Price_Work = xRowOpen.PRICE_EUR_WORK
                TIG_SettingValue.Price_Energy = xRowOpen.PRICE_EUR_ENERGY
                TIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_EUR_LT_GAS_AR_100

            ElseIf TIG_SettingValue.Type_Currency = TYPE_CURRENCY_GBP Then

                TIG_SettingValue.Price_Work = xRowOpen.PRICE_GBP_WORK
                TIG_SettingValue.Price_Energy = xRowOpen.PRICE_GBP_ENERGY
                TIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_GBP_LT_GAS_AR_100

            ElseIf TIG_SettingValue.Type_Currency = TYPE_CURRENCY_USD Then

                TIG_SettingValue.Price_Work = xRowOpen.PRICE_USD_WORK
                TIG_SettingValue.Price_Energy = xRowOpen.PRICE_USD_ENERGY
                TIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_USD_LT_GAS_AR_100

            ElseIf TIG_SettingValue.Type_Currency = TYPE_CURRENCY_BRL Then

                TIG_SettingValue.Price_Work = xRowOpen.PRICE_BRL_WORK
                TIG_SettingValue.Price_Energy = xRowOpen.PRICE_BRL_ENERGY
                TIG_SettingValue.Price_Gas_AR_100 = xRowOpen.PRICE_BRL_LT_GAS_AR_100

            End If

        End If

    End Sub


#Region "CB"

    ''' <summary>
    ''' Items are added in value order from TYPE_LANGUAGE_MIN to TYPE_LANGUAGE_MAX. Save and the
    ''' change handler store SelectedIndex directly as Type_Language, so an item's position is taken
    ''' as its language value. Setting SelectedIndex here does not raise SelectionChangeCommitted,
    ''' which fires only on a user's choice.
    ''' </summary>
    Private Sub CB_Language_Init()

        With CB_Language

            ' Cleared first so repeated calls, as from restore, do not duplicate the entries.
            .Items.Clear()

            .Font = FD_ComboBox.Font
            .ForeColor = FD_ComboBox.Color
            .BackColor = CB_BACKCOLOR

            'TYPE LANGUAGE
            For I_R As Byte = TYPE_LANGUAGE_MIN To TYPE_LANGUAGE_MAX Step 1

                .Items.Add("   " & STR_TYPE_LANGUAGE(I_R))

            Next

            ' Throws ArgumentOutOfRangeException if Type_Language is not a valid position in the
            ' list.
            .SelectedIndex = TIG_SettingValue.Type_Language

        End With

    End Sub

    ''' <summary>
    ''' Applies the language to TIG_SettingValue and to the form's text at once, before any save;
    ''' the file keeps the old language until Save.
    ''' </summary>
    Private Sub CB_Language_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CB_Language.SelectionChangeCommitted

        TIG_SettingValue.Type_Language = CB_Language.SelectedIndex

        FrmSetting_ChangeTextLanguage()

    End Sub

    ''' <summary>
    ''' Same scheme as CB_Language_Init: positions are the currency values, the list is cleared
    ''' before refilling, and Type_Currency must be a valid position.
    ''' </summary>
    Private Sub CB_Currency_Init()

        With CB_Currency

            .Items.Clear()

            .Font = FD_ComboBox.Font
            .ForeColor = FD_ComboBox.Color
            .BackColor = CB_BACKCOLOR

            'TYPE CURRENCY
            For I_R As Byte = TYPE_CURRENCY_MIN To TYPE_CURRENCY_MAX Step 1

                .Items.Add("  " & STR_TYPE_CURRENCY(I_R))

            Next

            .SelectedIndex = TIG_SettingValue.Type_Currency

        End With

    End Sub

    ''' <summary>
    ''' The order matters. The new currency is set first, its prices are then loaded from xRowOpen,
    ''' the unit text is updated, and only then do TB_Init and DGV_Gas_Init copy TIG_SettingValue
    ''' into the controls. TB_Init also refills the time and filter boxes and DGV_Gas_Init the flow
    ''' cell, so unsaved edits there are discarded too.
    ''' </summary>
    Private Sub CB_Currency_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CB_Currency.SelectionChangeCommitted

        TIG_SettingValue.Type_Currency = CB_Currency.SelectedIndex

        Call FrmSetting_ChangeValueCurrencyOrWeight()

        Call FrmSetting_ChangeTextCurrency()

        Call TB_Init()
        Call DGV_Gas_Init()
        Call DGV_ClearSelection()

    End Sub

#End Region 'CB

#Region "L"

    ''' <summary>
    ''' Sets fonts and colors only: caption labels use FD_Label and unit labels FD_Measure, while
    ''' the text comes from the ChangeText methods.
    ''' </summary>
    Private Sub L_Init()

        'L Language
        L_Language.Font = FD_Label.Font
        L_Language.ForeColor = FD_Label.Color
        L_Language.BackColor = L_BACKCOLOR

        'L Energy
        L_Energy.Font = FD_Label.Font
        L_Energy.ForeColor = FD_Label.Color
        L_Energy.BackColor = L_BACKCOLOR

        'L EnergyMeasure
        L_EnergyMeasure.Font = FD_Measure.Font
        L_EnergyMeasure.ForeColor = FD_Measure.Color
        L_EnergyMeasure.BackColor = L_BACKCOLOR

        'L Work
        L_Work.Font = FD_Label.Font
        L_Work.ForeColor = FD_Label.Color
        L_Work.BackColor = L_BACKCOLOR

        'L WorkMeasure
        L_WorkMeasure.Font = FD_Measure.Font
        L_WorkMeasure.ForeColor = FD_Measure.Color
        L_WorkMeasure.BackColor = L_BACKCOLOR

        'L Filter By
        L_FilterBy.Font = FD_Label.Font
        L_FilterBy.ForeColor = FD_Label.Color
        L_FilterBy.BackColor = L_BACKCOLOR

        'L FilterByMeasure
        L_FilterByMeasure.Font = FD_Measure.Font
        L_FilterByMeasure.ForeColor = FD_Measure.Color
        L_FilterByMeasure.BackColor = L_BACKCOLOR

        'L Currency
        L_Currency.Font = FD_Label.Font
        L_Currency.ForeColor = FD_Label.Color
        L_Currency.BackColor = L_BACKCOLOR

        'L MachineSetup
        L_MachineSetup.Font = FD_Label.Font
        L_MachineSetup.ForeColor = FD_Label.Color
        L_MachineSetup.BackColor = L_BACKCOLOR

        'L MachineSetupMeasure
        L_MachineSetupMeasure.Font = FD_Measure.Font
        L_MachineSetupMeasure.ForeColor = FD_Measure.Color
        L_MachineSetupMeasure.BackColor = L_BACKCOLOR

        'L GasChange
        L_GasChange.Font = FD_Label.Font
        L_GasChange.ForeColor = FD_Label.Color
        L_GasChange.BackColor = L_BACKCOLOR

        'L GasChangeMeasure
        L_GasChangeMeasure.Font = FD_Measure.Font
        L_GasChangeMeasure.ForeColor = FD_Measure.Color
        L_GasChangeMeasure.BackColor = L_BACKCOLOR

    End Sub

#End Region 'L

#Region "TB"
    ''' <summary>
    ''' Styles the five boxes and fills them from TIG_SettingValue, overwriting anything typed; it
    ''' runs on load, on restore and on a currency change.
    ''' </summary>
    Private Sub TB_Init()

        'TB Energy
        TB_Energy.Font = FD_TextEdit.Font
        TB_Energy.ForeColor = FD_TextEdit.Color
        TB_Energy.BackColor = TB_BACKCOLOR
        TB_Energy.Text = TIG_SettingValue.Price_Energy

        'TB Work
        TB_Work.Font = FD_TextEdit.Font
        TB_Work.ForeColor = FD_TextEdit.Color
        TB_Work.BackColor = TB_BACKCOLOR
        TB_Work.Text = TIG_SettingValue.Price_Work

        'TB Filter
        TB_FilterJob.Font = FD_TextEdit.Font
        TB_FilterJob.ForeColor = FD_TextEdit.Color
        TB_FilterJob.BackColor = TB_BACKCOLOR
        TB_FilterJob.Text = TIG_SettingValue.JobTimeFilter

        'TB Machine Setup
        TB_MachineSetup.Font = FD_TextEdit.Font
        TB_MachineSetup.ForeColor = FD_TextEdit.Color
        TB_MachineSetup.BackColor = TB_BACKCOLOR
        TB_MachineSetup.Text = TIG_SettingValue.Change_Time_Setup

        'TB Gas Change
        TB_GasChange.Font = FD_TextEdit.Font
        TB_GasChange.ForeColor = FD_TextEdit.Color
        TB_GasChange.BackColor = TB_BACKCOLOR
        TB_GasChange.Text = TIG_SettingValue.Change_Time_Gas

    End Sub

    ''' <summary>
    ''' Key filtering for each hooked text box goes through OnlyIntegerAndDecimalNumbers.
    ''' </summary>
    Private Sub TB_Energy_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Energy.KeyPress

        Call OnlyIntegerAndDecimalNumbers(e)

    End Sub

    Private Sub TB_Work_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Work.KeyPress

        Call OnlyIntegerAndDecimalNumbers(e)

    End Sub

    Private Sub TB_FilterJob_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_FilterJob.KeyPress

        Call OnlyIntegerAndDecimalNumbers(e)

    End Sub

    Private Sub TB_MachineSetup_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_MachineSetup.KeyPress

        Call OnlyIntegerAndDecimalNumbers(e)

    End Sub

    Private Sub TB_MaterialWireChange_KeyPress(sender As Object, e As KeyPressEventArgs)

        Call OnlyIntegerAndDecimalNumbers(e)

    End Sub

    Private Sub TB_GasChange_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_GasChange.KeyPress

        Call OnlyIntegerAndDecimalNumbers(e)

    End Sub

#End Region

#Region "DGV"

    Private Sub DGV_ClearSelection()

        DGV_Gas.ClearSelection()

    End Sub

    ''' <summary>
    ''' Resets the grid's rows and appearance. It expects at least three columns already defined,
    ''' since it sizes Columns(0) to Columns(2). The rows are cleared first so DGV_Gas_Init can add
    ''' its single row afresh each time.
    ''' </summary>
    Private Sub DGV_Init_Setting(ByRef DGVTemp As DataGridView)

        With DGVTemp

            .Rows.Clear()

            'DGV 
            .Enabled = True
            .BackgroundColor = FrmTigMenu.DGV_BACKCOLOR
            .BorderStyle = BorderStyle.Fixed3D
            .ScrollBars = ScrollBars.Both

            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .ReadOnly = False
            .MultiSelect = False
            .SelectionMode = DataGridViewSelectionMode.CellSelect

            'DGV CELL
            .CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            .RowHeadersVisible = False
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

            'DGV HEADER
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Sunken
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

            .EnableHeadersVisualStyles = False
            With .ColumnHeadersDefaultCellStyle
                .Font = FrmTigMenu.FD_DGVHeader.Font
                .ForeColor = FrmTigMenu.FD_DGVHeader.Color
                .BackColor = FrmTigMenu.DGV_BACKCOLOR_HEADERS
                .Alignment = DataGridViewContentAlignment.MiddleCenter
            End With

            If .RowHeadersVisible = True Then

                With .RowHeadersDefaultCellStyle
                    .Font = FrmTigMenu.FD_DGVHeader.Font
                    .ForeColor = FrmTigMenu.FD_DGVHeader.Color
                    .BackColor = FrmTigMenu.DGV_BACKCOLOR_HEADERS
                End With

            End If

            With .RowsDefaultCellStyle
                .Font = FrmTigMenu.FD_DGVCell.Font
                .ForeColor = FrmTigMenu.FD_DGVCell.Color
                .BackColor = FrmTigMenu.DGV_BACKCOLOR
                .SelectionBackColor = FrmTigMenu.DGV_BACKCOLOR_SELECTION_LINE
                .SelectionForeColor = FrmTigMenu.DGV_FORECOLOR_SELECTION_LINE
                .Alignment = DataGridViewContentAlignment.MiddleCenter
            End With

            ' Both size-mode checks pass with the modes set above, giving 34-pixel header sizes.
            If .RowHeadersWidthSizeMode <> DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders Then

                .RowHeadersWidth = 34

            End If

            If .ColumnHeadersHeightSizeMode <> DataGridViewColumnHeadersHeightSizeMode.AutoSize Then

                .ColumnHeadersHeight = 34

            End If

            ' Width is 80 plus a divider, plus 60 plus a divider, plus 60; with dividers of 0 that
            ' is 200 pixels. Height is 34 + 40 × 1 + 5 = 79, room for the header and exactly one
            ' row.
            If .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None Then

                .RowTemplate.Height = 40
                .Columns(0).Width = 80
                .Columns(1).Width = 60
                .Columns(2).Width = 60
                .Width = DGVTemp.Columns(0).Width + DGVTemp.Columns(0).DividerWidth + DGVTemp.Columns(1).Width + DGVTemp.Columns(1).DividerWidth + DGVTemp.Columns(2).Width
                .Height = .ColumnHeadersHeight + (.RowTemplate.Height * 1) + 5

            End If

        End With

    End Sub

    ''' <summary>
    ''' The editing control is reused between cells, so the handler is removed before it is added
    ''' again, keeping at most one copy of it attached. It is attached only while column 1, the
    ''' price, is edited, so column 2 accepts any key.
    ''' </summary>
    Private Sub DGV_Gas_EditingControlShowing1(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DGV_Gas.EditingControlShowing

        RemoveHandler e.Control.KeyPress, AddressOf DGV_Gas_KeyPress1

        If DGV_Gas.CurrentCellAddress.X = 1 Then

            AddHandler e.Control.KeyPress, AddressOf DGV_Gas_KeyPress1

        End If

    End Sub

    ''' <summary>
    ''' Turns a typed dot into a comma, then blocks every key that is not a digit, backspace (8) or
    ''' comma; typing 1.5 enters "1,5".
    ''' </summary>
    Private Sub DGV_Gas_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles DGV_Gas.KeyPress

        Dim C As Short = Asc(e.KeyChar)

        If C = 46 Then e.KeyChar = ","

        If Not IsNumeric(e.KeyChar) And C <> 8 And e.KeyChar <> "," Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Rebuilds the single row: the icon goes in cell 0, then the price and flow from
    ''' TIG_SettingValue go as text into cells 1 and 2, the cells SaveConfig reads back.
    ''' </summary>
    Private Sub DGV_Gas_Init()

        Call DGV_Init_Setting(DGV_Gas)

        DGV_Gas.Rows.Add()
        DGV_Gas.Rows.Item(0).Cells(0).Value = My.Resources.ICON_AR_100_S
        DGV_Gas.Rows.Item(0).Cells(1).Value = CStr(TIG_SettingValue.Price_Gas_AR_100)
        DGV_Gas.Rows.Item(0).Cells(2).Value = CStr(TIG_SettingValue.Flow_Gas_AR_100)

    End Sub

    ''' <summary>
    ''' Same remove-then-add pattern as above, for DGV_Gas_KeyPress.
    ''' </summary>
    Private Sub DGV_Gas_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DGV_Gas.EditingControlShowing

        RemoveHandler e.Control.KeyPress, AddressOf DGV_Gas_KeyPress

        If DGV_Gas.CurrentCellAddress.X = 1 Then

            AddHandler e.Control.KeyPress, AddressOf DGV_Gas_KeyPress

        End If

    End Sub

    ''' <summary>
    ''' Same key filter as DGV_Gas_KeyPress1: a dot becomes a comma, and only digits, backspace and
    ''' comma pass.
    ''' </summary>
    Private Sub DGV_Gas_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DGV_Gas.KeyPress

        Dim C As Short = Asc(e.KeyChar)

        If C = 46 Then e.KeyChar = ","

        If Not IsNumeric(e.KeyChar) And C <> 8 And e.KeyChar <> "," Then e.Handled = True

    End Sub

#End Region

#Region "Lang"

    ''' <summary>
    ''' Caption text comes from tables indexed by Type_Language, while the unit text uses fixed
    ''' entries and does not follow the language. Column 1's header is left to
    ''' FrmSetting_ChangeTextCurrency because it depends on the currency.
    ''' </summary>
    Private Sub FrmSetting_ChangeTextLanguage()

        L_Language.Text = STR_LANGUAGE(TIG_SettingValue.Type_Language)
        L_Energy.Text = STR_ENERGY(TIG_SettingValue.Type_Language)
        L_Work.Text = STR_WORK(TIG_SettingValue.Type_Language)
        L_FilterBy.Text = STR_FILTERBY(TIG_SettingValue.Type_Language)
        L_FilterByMeasure.Text = STR_UNIT_SEC(0)

        L_Currency.Text = STR_CURRENCY(TIG_SettingValue.Type_Language)
        L_MachineSetup.Text = STR_MACHINE_SETUP(TIG_SettingValue.Type_Language)
        L_MachineSetupMeasure.Text = STR_UNIT_MIN(0)
        L_GasChange.Text = STR_GAS_CHANGE(TIG_SettingValue.Type_Language)
        L_GasChangeMeasure.Text = STR_UNIT_MIN(0)

        DGV_Gas.Columns(0).HeaderText = STR_GAS(TIG_SettingValue.Type_Language)
        DGV_Gas.Columns(2).HeaderText = STR_UNIT_L(0) & STR_UNIT_MIN(2)

        BT_Back.Text = UCase(STR_BACK(TIG_SettingValue.Type_Language))
        BT_Restores.Text = UCase(STR_RESTORES(TIG_SettingValue.Type_Language))
        BT_Save.Text = UCase(STR_SAVE(TIG_SettingValue.Type_Language))

    End Sub

#End Region

    ''' <summary>
    ''' Each unit label joins the currency's first entry with a per-unit entry. The price header
    ''' spans two lines: GBP, USD and BRL get GAS_PRESSURE_PSI with STR_UNIT_PRESSURE(1), while EUR
    ''' and any other value get GAS_PRESSURE_BAR with entry 0.
    ''' </summary>
    Private Sub FrmSetting_ChangeTextCurrency()

        L_EnergyMeasure.Text = STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 0) & STR_UNIT_KWH(2)
        L_WorkMeasure.Text = STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 0) & STR_UNIT_H(2)

        If TIG_SettingValue.Type_Currency = TYPE_CURRENCY_GBP Or TIG_SettingValue.Type_Currency = TYPE_CURRENCY_USD Or TIG_SettingValue.Type_Currency = TYPE_CURRENCY_BRL Then

            DGV_Gas.Columns(1).HeaderText = STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 0) & STR_UNIT_L(2) & Environment.NewLine & GAS_PRESSURE_PSI & STR_UNIT_PRESSURE(1)

        Else

            DGV_Gas.Columns(1).HeaderText = STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 0) & STR_UNIT_L(2) & Environment.NewLine & GAS_PRESSURE_BAR & STR_UNIT_PRESSURE(0)

        End If

    End Sub

    ''' <summary>
    ''' Opens FrmTigSettingCurrency modally, so this form waits until that dialog closes.
    ''' </summary>
    Private Sub BT_CurrencyInsert_Click(sender As Object, e As EventArgs) Handles BT_CurrencyInsert.Click

        FrmTigSettingCurrency.ShowDialog()

    End Sub
End Class
