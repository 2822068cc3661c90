Imports System.Reflection
Imports WeldingDataManagement.My

''' <summary>
''' Runs a start or close job of the program in a process of its own, for StartAndCloseTests:
''' those jobs end the process they run in. Each prints what it saw and then lets the program end
''' itself; a job that doesn't end the process hangs, and the test's time limit catches it.
''' </summary>
Module Program
    Sub Main(args() As String)
        Select Case args(0)
            Case "start"
                ' The program's own start: My.Application makes FrmSelect its main form.
                Once(Sub()
                         Dim selection = MyProject.Forms.FrmSelect
                         Press(selection, "Button1_Click")
                         Console.WriteLine("MIG menu: " & MyProject.Forms.FrmMigMenu.Visible)
                         Press(selection, "Button2_Click")
                         Console.WriteLine("TIG menu: " & MyProject.Forms.FrmTigMenu.Visible & ", select: " & selection.Visible)
                         MyProject.Forms.FrmTigMenu.Close()
                     End Sub)
                MyProject.Application.Run(args)
            Case "select-close"
                Once(Sub() MyProject.Forms.FrmSelect.Close())
                MyProject.Application.Run(args)
            Case "mig-close"
                Once(Sub() Press(MyProject.Forms.FrmMigMenu, "MSB_Close_Click"))
                System.Windows.Forms.Application.Run(MyProject.Forms.FrmMigMenu)
            Case "tig-close"
                Once(Sub() Press(MyProject.Forms.FrmTigMenu, "MSB_CloseTig_Click"))
                System.Windows.Forms.Application.Run(MyProject.Forms.FrmTigMenu)
        End Select
    End Sub

    Private Sub Once(job As Action)
        Dim handler As EventHandler = Nothing
        handler = Sub()
                      RemoveHandler System.Windows.Forms.Application.Idle, handler
                      job()
                  End Sub
        AddHandler System.Windows.Forms.Application.Idle, handler
    End Sub

    Private Sub Press(target As Object, handler As String)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {target, EventArgs.Empty})
    End Sub
End Module
