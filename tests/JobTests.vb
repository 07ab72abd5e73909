Imports System.IO
Imports Xunit

' One test a job of ../shared/JOBS.md, driving the program's own forms as a user would.
Public Class JobTests
    Inherits ProgramTest

    Private Const BackupFolder As String = "C:\Documents and Settings\"

    <Fact>
    Public Sub Step1SavesNewFoodsWithDefaultsAndStockEdits()
        AddFood("Eggs", 3, 0.2, 12, 6)
        Dim form As New FormStep1
        form.Show()
        Assert.Equal(1, form.TableFoodDataGridView.Rows.Count)
        form.ShoppingDataSetStep1.TableFood.Rows(0)("Stock") = 5
        Dim bread As DataRow = form.ShoppingDataSetStep1.TableFood.NewRow()
        bread("Food") = "Bread"
        bread("Stock") = 3
        form.ShoppingDataSetStep1.TableFood.Rows.Add(bread)
        form.TableFoodBindingNavigatorSaveItem.PerformClick()

        Assert.True(form.IsDisposed)
        Assert.Equal(5.0F, StoredFood("Eggs").Stock)
        Dim stored = StoredFood("Bread")
        Assert.InRange(stored.DateAdded, Now.AddMinutes(-1), Now)
        Assert.Equal(0.0F, stored.Price)
        Assert.Equal(3.0F, stored.Stock)
        Assert.Equal(3.0F, stored.TotalBought)
        Assert.Equal(0.0F, stored.Bought)
    End Sub

    <Fact>
    Public Sub Step1OpensWithStockRoundedAndTotalBoughtLiftedToStock()
        AddFood("Eggs", 3, 0.2, 12, 20.1234567)
        AddFood("Milk", 3, 1.1, 9, 4)
        Dim form As New FormStep1
        form.Show()
        Dim eggs As DataRow = form.ShoppingDataSetStep1.TableFood.Rows(0)
        Assert.Equal(CSng(Math.Round(20.1234567, 6)), eggs("Stock"))
        Assert.Equal(eggs("Stock"), eggs("TotalBought"))
        Assert.Equal(9.0F, form.ShoppingDataSetStep1.TableFood.Rows(1)("TotalBought"))
    End Sub

    <Fact>
    Public Sub BackupOnCloseWritesConstantsAndFoods()
        AddFood("Eggs", 2, 0.2, 12, 6, 3)
        Dim form As New Form1
        Raise(form, "OnFormClosing", New FormClosingEventArgs(CloseReason.UserClosing, False))

        Dim backup As String = BackupFolder & Environment.UserName & "\Application Data\Shopping List Predictor\"
        Assert.Equal({"12", "3", "3.5", "2", "0"}, File.ReadAllLines(backup & "TableConstants.txt"))
        Dim food As String() = File.ReadAllLines(backup & "TableFood.txt")
        Assert.Equal(10, food.Length)
        Assert.Equal("Eggs", food(0))
        Assert.Equal(3.0, CDbl(food(2)), 3)
        Assert.Equal({"", "0.2", "12", "6", "3", "0", "EndOfFile"}, food.Skip(3))
    End Sub

    <Fact>
    Public Sub Step1DataErrorShowsItsMessage()
        AddFood("Eggs", 3, 0.2, 12, 6)
        Dim form As New FormStep1
        form.Show()
        Dim message As String = MessageShownBy("Data error",
            Sub()
                form.TableFoodDataGridView.CurrentCell = form.TableFoodDataGridView.Rows(0).Cells(1)
                form.TableFoodDataGridView.BeginEdit(True)
                form.TableFoodDataGridView.EditingControl.Text = "abc"
                form.TableFoodDataGridView.EndEdit()
            End Sub)
        Assert.StartsWith("Food cannot be longer than 50 characters.", message)
    End Sub
End Class
