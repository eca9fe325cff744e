Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading
Imports MySqlConnector

''' <summary>
''' Base of the screen tests: a fresh melridor_test database from db/schema.sql, the library pointed at
''' it as the program's start-up does, and every step on one UI thread, where message boxes and file dialogs are answered.
''' </summary>
Public MustInherit Class Ui
    Private Const Server As String = "Server=127.0.0.1;Port=3306;User ID=melridor;Password=melridor;CharSet=utf8mb4"
    ' Another name keeps two checkouts' test runs apart on one server.
    Private Shared ReadOnly Database As String = If(Environment.GetEnvironmentVariable("MELRIDOR_TEST_DB"), "melridor_test")
    Private Shared ReadOnly Work As New BlockingCollection(Of Action)
    Private Shared UiThread As Thread
    ''' <summary>The texts of the message boxes answered so far in this test.</summary>
    Protected ReadOnly Messages As New List(Of String)

    Protected Sub New()
        Using Cn As New MySqlConnection(Server)
            Cn.Open()
            Dim Sql As String = String.Format("DROP DATABASE IF EXISTS {0}; CREATE DATABASE {0}; USE {0}; ", Database) & _
                                File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
            Using Cmd As New MySqlCommand(Sql, Cn)
                Cmd.ExecuteNonQuery()
            End Using
        End Using
        DataManagerFactory.LocalDbType = DataManagerFactory.DbType.MySql
        DataManagerFactory.ConnectionString = Server & ";Database=" & Database
        Shc.PermissionType = 1
        Shc.SelectedID = 0
        Shc.SelectedID2 = 0
        Run(Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    f.Dispose()
                Next
                Shc.actForm = Nothing
            End Sub)
    End Sub

    ''' <summary>Runs a step on the UI thread; a message box it shows is answered with Answer.</summary>
    Protected Sub Run(ByVal Action As Action, Optional ByVal Answer As DialogResult = DialogResult.OK)
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      ' A fault in a handler fails the test instead of waiting behind an error window.
                                      Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                      For Each a As Action In Work.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            UiThread.IsBackground = True
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.Start()
        End If
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEventSlim
        Work.Add(Sub()
                     Dim T As New System.Windows.Forms.Timer With {.Interval = 50}
                     AddHandler T.Tick, Sub() AnswerMessageBoxes(Answer)
                     T.Start()
                     Try
                         Action()
                         Application.DoEvents()
                     Catch ex As Exception
                         Failure = ex
                     Finally
                         T.Dispose()
                         Done.Set()
                     End Try
                 End Sub)
        Done.Wait()
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    Private ReadOnly Ticks As New Dictionary(Of Form, Integer)

    Private Sub AnswerMessageBoxes(ByVal Answer As DialogResult)
        For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(w) w.Visible).ToList()
            Ticks(f) = If(Ticks.ContainsKey(f), Ticks(f), 0) + 1
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Answer
            ElseIf f.GetType().Name = "DialogForm" AndAlso Ticks(f) Mod 10 = 0 Then
                ' A file dialog is answered through its own buttons, on the FileName the test gave it, every
                ' half second: a click while it opens is lost, one while it closes breaks it.
                Dim Button As IButtonControl = If(Answer = DialogResult.OK, f.AcceptButton, f.CancelButton)
                Button.PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Opens a screen inside the main window, as the screens open one another.</summary>
    Protected Shared Function Open(Of T As {frmModello, New})() As T
        Global.MelriDor.My.MyProject.Forms.frmMDIHome.Show()
        Shc.OpenForm(New T, Global.MelriDor.My.MyProject.Forms.frmMDIHome, True)
        Return Shc.actForm
    End Function

    ''' <summary>Double-clicks a grid's row as a user does: the row becomes the current one, then CellDoubleClick.</summary>
    Protected Shared Sub DoubleClickRow(ByVal Grid As DataGridView, ByVal Row As Integer)
        Grid.CurrentCell = Grid.Rows(Row).Cells(1)
        Grid.Rows(Row).Selected = True
        Grid.GetType().GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Grid, {New DataGridViewCellEventArgs(1, Row)})
    End Sub

    ''' <summary>The first column of the first row of a query on the test database.</summary>
    Protected Shared Function Scalar(ByVal Sql As String) As Object
        Return DataManagerFactory.GetDataManager("SELECT 1").ExecuteScalar(Sql)
    End Function
End Class
