Imports System.IO
Imports ClosedXML.Excel
Imports WeldingDataManagement.My

''' <summary>
''' The MIG jobs, each run from FrmMigMenu through its own handlers.
''' </summary>
Public Class MigMenuTests
    Private Menu As FrmMigMenu

    ''' <summary>Shows the menu, with the saved settings, and plays the user at its dialogs.</summary>
    Private Sub Start()
        Menu = MyProject.Forms.FrmMigMenu
        If Not Menu.Visible Then Menu.Show()
        MyProject.Forms.FrmMigSetting.FrmSetting_OpenConfig()
        Ui.Reset(Menu)
    End Sub

    Private Sub Open(log As String)
        Ui.Files.Enqueue(Ui.Sample(log))
        Ui.Click(Menu, "MSB_Open_Click")
    End Sub

    Private Sub SelectJob(row As Integer)
        Ui.Run(Menu, "DGV_Mig_CellContentClick", Menu.DGV_Mig, New DataGridViewCellEventArgs(1, row))
    End Sub

    Private Function Cell(col As Integer, row As Integer) As String
        Return Menu.DGV_Mig(col, row).Value.ToString()
    End Function

    <Fact>
    Public Sub Open_ReadsEveryLayoutAndRefusesAnInvalidFile()
        Ui.Go(Sub()
                  Start()
                  Open("mig_v4_electromig330.log")
                  ' The second job lasts under a second and the job-time filter 0 drops it.
                  Assert.Equal(2, Menu.DGV_Mig.RowCount)
                  Assert.Equal({"1", "False", "S00503", "24-05-13", "10:00:00.0", "3", "8,5", "168", "20,6", "NO"},
                               {Cell(0, 0), Cell(1, 0), Cell(2, 0), Cell(3, 0), Cell(4, 0), Cell(6, 0), Cell(13, 0), Cell(14, 0), Cell(15, 0), Cell(17, 0)})
                  ' Wire, gas, energy and work of the first job: 8 samples of 0.5 s.
                  Assert.Equal({"0,003544", "0,005488", "0,4", "0,00384", "0,00384", "0,000883", "0,044448"},
                               {Cell(18, 0), Cell(19, 0), Cell(20, 0), Cell(21, 0), Cell(22, 0), Cell(23, 0), Cell(24, 0)})
                  Assert.Equal("YES", Cell(17, 1))
                  Assert.Equal("ELECTROMIG 330", Menu.TSSL_Name.Text)
                  Assert.IsType(Of Bitmap)(Menu.DGV_Mig(8, 0).Value)

                  Open("mig_v1_electromig330.log")
                  Assert.Equal(2, Menu.DGV_Mig.RowCount)
                  Open("mig_v2_technomig243.log")
                  Assert.Equal({"1", "2"}, {Cell(0, 0), Cell(0, 1)})
                  Open("mig_v3_technomig243.log")
                  Assert.Equal("TECHNOMIG 243 LINE 2", Menu.TSSL_Name.Text)
                  Assert.Equal("63", Cell(7, 1))

                  Open("mig_invalid_fieldcount.log")
                  Assert.Equal({STR_FILEERROR(MIG_SettingValue.Type_Language)}, Ui.Messages)
              End Sub)
    End Sub
End Class
