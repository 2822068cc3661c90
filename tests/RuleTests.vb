Imports System.Threading

''' <summary>
''' The rules the MIG and TIG jobs rest on: alarm tables, gas codes, number formatting.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub DecodeAlarm_PicksTheTableOfTheFirmware()
        MIG_SettingValue.Type_Language = 0
        ' ELECTROMIG 330 reads the first table, where 2 is the secondary thermal protection.
        Assert.Equal(STR_SECONDARY_THERMAL_PROTECTION(0), MModuleMig.DecodeAlarm(2, FW_ELECTROMIG_330))
        ' ELECTROMIG 230 reads the second table, which has no code 2.
        Assert.Equal(STR_ALARM(0), MModuleMig.DecodeAlarm(2, FW_ELECTROMIG_230))
        Assert.Equal(STR_THERMAL_PROTECTION(0), MModuleMig.DecodeAlarm(1, FW_ELECTROMIG_230))
        ' TIG has one table whatever the firmware; code 100 gives no text.
        TIG_SettingValue.Type_Language = 1
        Assert.Equal(STR_PRIMARY_THERMAL_PROTECTION(1), MModuleTig.DecodeAlarm(2, "S00601"))
        Assert.Null(MModuleTig.DecodeAlarm(100, "S00601"))
    End Sub

    <Fact>
    Public Sub GasCode2_FollowsTheFirmwareOfTheRow()
        MIG_SettingValue.Flow_Gas_ARCO2_9208 = 12
        MIG_SettingValue.Flow_Gas_ARCO2_7525 = 15
        MIG_SettingValue.Price_Gas_ARCO2_9208 = 40
        MIG_SettingValue.Price_Gas_ARCO2_7525 = 60
        MIG_StrRowDataFilter(3, 1) = FW_ELECTROMIG_330 & "1.7.1"
        MIG_StrRowDataFilter(4, 1) = FW_TECHNOMIG_243
        MIG_StrRowDataFilter(5, 1) = FW_INVERPULSE_6040
        Assert.Equal(12.0, MModuleMig.CodeGasFlow("2", 3))
        Assert.Equal(0.2, MModuleMig.CodeGasPrice("2", 3))
        Assert.Equal(15.0, MModuleMig.CodeGasFlow("2", 4))
        Assert.Equal(0.3, MModuleMig.CodeGasPrice("2", 4))
        ' Every firmware that shows 92/08 is priced at 92/08.
        Assert.Equal({12.0, 0.2}, {MModuleMig.CodeGasFlow("2", 5), MModuleMig.CodeGasPrice("2", 5)})
        Assert.Equal(0.0, MModuleMig.CodeGasFlow("9", 4))
        TIG_SettingValue.Price_Gas_AR_100 = 50
        Assert.Equal(0.25, MModuleTig.CodeGasPrice())
    End Sub

    <Fact>
    Public Sub FormatNumDecimal_KeepsThousandsAfterTheCommaSwitch()
        Ui.Go(Sub()
                  ' The menu switches this thread's decimal separator to "," on load.
                  Dim menu = WeldingDataManagement.My.MyProject.Forms.FrmMigMenu
                  If Not menu.Visible Then menu.Show()
                  Assert.Equal(",", Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator)
                  Assert.Equal("1234,5", FormatNumDecimal(1234.5, 2))
                  Assert.Equal("999,25", FormatNumDecimal(999.25, 2))
                  Assert.Equal("1235", FormatNumDecimal(1234.5, 0))
              End Sub)
    End Sub
End Class
