Imports System.IO
Imports System.Reflection
Imports Microsoft.Data.Sqlite
Imports Shopping_List_Predictor.ShoppingDataSetShowDatabaseTableAdapters
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test gets a folder of its own with a fresh database made from src/ShoppingLP.sql. The
' program's |DataDirectory| and the current folder, where the backups go, both point there.
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "slp-test-" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "ShoppingLP.sdf"))
            connection.Open()
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ShoppingLP.sql"))
                command.ExecuteNonQuery()
            End Using
        End Using
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Dispose()
        Next
        Environment.CurrentDirectory = Path.GetTempPath()
        SqliteConnection.ClearAllPools()
        Directory.Delete(Folder, True)
    End Sub

    ' A food stored as Step 1 would store it, added the given number of days ago.
    Protected Shared Sub AddFood(food As String, daysAgo As Double, price As Single, totalBought As Single, stock As Single, Optional toBuy As Integer = 0)
        Call New TableFoodTableAdapter().Insert(food, Now.AddDays(-daysAgo), Nothing, Nothing, price, toBuy, totalBought, stock, 0)
    End Sub

    Protected Shared Function StoredFood(food As String) As ShoppingDataSetShowDatabase.TableFoodRow
        Return New TableFoodTableAdapter().GetData().Single(Function(row) row.Food = food)
    End Function

    Protected Shared Function StoredConstants() As ShoppingDataSetShowDatabase.TableConstantsRow
        Return New TableConstantsTableAdapter().GetData().Single()
    End Function

    ' Runs the form's message loop until the condition holds, for at most the given seconds.
    Protected Shared Function PumpUntil(condition As Func(Of Boolean), Optional seconds As Double = 15) As Boolean
        Dim deadline As Date = Now.AddSeconds(seconds)
        Do Until condition() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    ' Runs the action; a message box with this title that it shows is read and closed from inside
    ' its own modal loop. Gives back the message, or Nothing if none was shown.
    Protected Shared Function MessageShownBy(title As String, action As Action) As String
        Dim message As String = Nothing
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = title AndAlso f.Modal)
                If box IsNot Nothing Then
                    closer.Stop()
                    message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Close()
                End If
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return message
    End Function

    ' Types into a grid cell as a user would, leaving the edit pending.
    Protected Shared Sub TypeInto(grid As DataGridView, row As Integer, column As Integer, text As String)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
    End Sub

    ' Raises a control's event as a user would, through its protected On... method.
    Protected Shared Sub Raise(target As Object, onMethod As String, args As EventArgs)
        target.GetType().GetMethod(onMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {args})
    End Sub
End Class
