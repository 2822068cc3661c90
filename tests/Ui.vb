Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Plays the user at the program's own modal dialogs: a timer answers the open/save dialogs
''' with queued paths, notes and confirms every message box, and hands other modal forms to
''' queued actions.
''' </summary>
Friend Module Ui
    Public ReadOnly Files As New Queue(Of String)
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly OnForm As New Queue(Of Action(Of Form))
    Private WithEvents Clock As New Windows.Forms.Timer With {.Interval = 100}

    ''' <summary>Forms to leave alone: the ones the test itself drives.</summary>
    Private ReadOnly Driven As New HashSet(Of Form)

    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private UiThread As Thread

    ''' <summary>What a queued action threw: its dialog is closed and the test fails with it.</summary>
    Private ActionFailure As Exception

    ''' <summary>
    ''' Runs a test body on the one thread that owns every form, as the program's own thread does.
    ''' </summary>
    Public Sub Go(body As Action)
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      For Each a In Work.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub) With {.IsBackground = True}
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.Start()
        End If
        Dim failure As Exception = Nothing
        ActionFailure = Nothing
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         Try
                             body()
                             If ActionFailure IsNot Nothing Then failure = ActionFailure
                         Catch ex As Exception
                             failure = If(ActionFailure, If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex))
                         Finally
                             Clock.Stop()
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Public Sub Reset(ParamArray driven() As Form)
        Files.Clear() : Messages.Clear() : OnForm.Clear()
        Ui.Driven.Clear()
        For Each f In driven : Ui.Driven.Add(f) : Next
        Clock.Start()
    End Sub

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        ' A message box comes first, and alone: a dialog that shows one while it loads gets its
        ' action on a later tick, once it has finished loading.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().OrderByDescending(Function(o) o.GetType().FullName.EndsWith("MessageBoxForm")).ToList()
            If Driven.Contains(f) OrElse Not f.Visible OrElse Not f.Modal Then Continue For
            Dim kind As String = f.GetType().FullName
            If kind.EndsWith("MessageBoxForm") Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.AcceptButton.PerformClick()
                Return
            ElseIf kind.EndsWith("DialogForm") AndAlso Files.Count > 0 Then
                FileNameBox(f).Text = Files.Dequeue()
                f.AcceptButton.PerformClick()
            ElseIf OnForm.Count > 0 AndAlso Not kind.StartsWith("System.") Then
                ' Run after this tick, so a dialog the action opens is answered too.
                ' A closed dialog is hidden, not disposed: its next showing is a new one to answer.
                Driven.Add(f)
                AddHandler f.FormClosed, Sub() Driven.Remove(f)
                Dim action = OnForm.Dequeue()
                f.BeginInvoke(New Action(Sub()
                                             Try
                                                 action(f)
                                             Catch ex As Exception
                                                 ActionFailure = If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex)
                                                 f.Close()
                                             End Try
                                         End Sub))
            End If
        Next
    End Sub

    Private Function FileNameBox(c As Control) As ComboBox
        For Each child As Control In c.Controls
            Dim box = TryCast(child, ComboBox)
            If box IsNot Nothing AndAlso box.GetType() Is GetType(ComboBox) AndAlso box.DropDownStyle = ComboBoxStyle.DropDown Then Return box
            box = FileNameBox(child)
            If box IsNot Nothing Then Return box
        Next
        Return Nothing
    End Function

    ''' <summary>Calls a private handler of a form, as the control it handles would.</summary>
    Public Sub Click(target As Object, handler As String)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {target, EventArgs.Empty})
    End Sub

    ''' <summary>Clicks the middle of a grid cell as the grid receives a mouse click.</summary>
    Public Sub ClickCell(grid As DataGridView, col As Integer, row As Integer)
        Dim cell = grid.GetCellDisplayRectangle(col, row, False)
        Dim at As New MouseEventArgs(MouseButtons.Left, 1, cell.X + cell.Width \ 2, cell.Y + cell.Height \ 2, 0)
        For Each stage In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            Run(grid, stage, at)
        Next
    End Sub

    Public Sub Run(target As Object, method As String, ParamArray args() As Object)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    Public Function Sample(name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Logs", name)
    End Function
End Module
