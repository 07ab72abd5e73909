Imports System.IO
Imports Xunit

' One test a job of ../shared/JOBS.md, driving the program's own forms as a user would.
Public Class JobTests
    Inherits ProgramTest

    ''' <summary>
    ''' Written with backslashes as on Windows; on Linux these are not folder separators, so every
    ''' backup path built from it names one file in the current folder, which ProgramTest sets to
    ''' the test's own folder.
    ''' </summary>
    Private Const BackupFolder As String = "C:\Documents and Settings\"

    ''' <summary>
    ''' Column 2 is the stock cell. After saving, the form must be closed and the typed stock kept,
    ''' and the new Bread row must get today's date, price 0, Bought 0 and a TotalBought equal to
    ''' its stock.
    ''' </summary>
    <Fact>
    Public Sub Step1SavesNewFoodsWithDefaultsAndStockEdits()
        AddFood("Eggs", 3, 0.2, 12, 6)
        Dim form As New FormStep1
        form.Show()
        Assert.Equal(1, form.TableFoodDataGridView.Rows.Count)
        TypeInto(form.TableFoodDataGridView, 0, 2, "5")
        form.BindingNavigatorAddNewItem.PerformClick()
        TypeInto(form.TableFoodDataGridView, 1, 0, "Bread")
        TypeInto(form.TableFoodDataGridView, 1, 2, "3")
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

    ''' <summary>
    ''' Eggs has TotalBought 12, below its stock of 20, so loading lifts it to 20. Milk's stock of
    ''' 0.1234564 loads as 0.123456, and its TotalBought of 9 is already above that, so it stays 9.
    ''' </summary>
    <Fact>
    Public Sub Step1OpensWithStockRoundedAndTotalBoughtLiftedToStock()
        AddFood("Eggs", 3, 0.2, 12, 20)
        AddFood("Milk", 3, 1.1, 9, 0.1234564)
        Dim form As New FormStep1
        form.Show()
        Dim eggs As ShoppingDataSetStep1.TableFoodRow = form.ShoppingDataSetStep1.TableFood(0)
        Dim milk As ShoppingDataSetStep1.TableFoodRow = form.ShoppingDataSetStep1.TableFood(1)
        Assert.Equal({20.0F, 20.0F}, {eggs.Stock, eggs.TotalBought})
        Assert.Equal({0.123456F, 9.0F}, {milk.Stock, milk.TotalBought})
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

    ''' <summary>
    ''' Ending the edit raises the grid's data error. MessageShownBy reads and closes the resulting
    ''' box, and only the start of its message is compared.
    ''' </summary>
    <Fact>
    Public Sub Step1DataErrorShowsItsMessage()
        AddFood("Eggs", 3, 0.2, 12, 6)
        Dim form As New FormStep1
        form.Show()
        Dim message As String = MessageShownBy("Data error",
            Sub()
                TypeInto(form.TableFoodDataGridView, 0, 1, "abc")
                form.TableFoodDataGridView.EndEdit()
            End Sub)
        Assert.StartsWith("Food cannot be longer than 50 characters.", message)
    End Sub

    ''' <summary>
    ''' A fresh database holds TotalDays 12, DaysNextShop 3 and TimesPerWeek 2. The saved values are
    ''' read back through a separate TableAdapter, so they must have reached the database file.
    ''' </summary>
    <Fact>
    Public Sub Step2ShowsAndSavesTheConstants()
        Dim form As New FormStep2
        form.Show()
        Assert.Equal({"12", "3", "2"}, {form.TotalDaysTextBox.Text, form.DaysNextShopTextBox.Text, form.TimesPerWeekTextBox.Text})
        form.TotalDaysTextBox.Text = "14"
        form.TimesPerWeekTextBox.Text = "3"
        form.TableConstantsBindingNavigatorSaveItem.PerformClick()

        Assert.Equal(14, StoredConstants().TotalDays)
        Assert.Equal(3.0F, StoredConstants().TimesPerWeek)
    End Sub

    ' TotalDays 12, DaysNextShop 3, TimesPerWeek 2; each food added 10 days ago.
    <Fact>
    Public Sub Step2PredictsTheShoppingList()
        AddFood("Rounded up", 10, 1, 25, 4)      ' 2.1 a day: 7.35 until the next shop, bought as 8
        AddFood("Capped", 10, 1, 21.7, 10.7)     ' 1.1 a day: 3.85 capped at 12 days' need 2.5, so 3
        AddFood("Floored", 10, 1, 15, 10)        ' 0.5 a day: all needs negative, so 0
        AddFood("New", 0, 1, 3, 1)               ' added today: counts one day, 2 a day, so 8
        Dim form As New FormStep2
        form.Show()
        form.ButtonShoppingList.PerformClick()

        ' The button stores ToBuy and AverageDaysShop, closes Step 2 and leaves exactly one
        ' shopping-list form open.
        Assert.True(form.IsDisposed)
        Assert.Equal(3.5F, StoredConstants().AverageDaysShop)
        Assert.Equal({8, 3, 0, 8}, {StoredFood("Rounded up").ToBuy, StoredFood("Capped").ToBuy, StoredFood("Floored").ToBuy, StoredFood("New").ToBuy})
        Assert.Single(Application.OpenForms.OfType(Of FormStep2ShoppingList)())
    End Sub

    ''' <summary>
    ''' Salt, with ToBuy 0, is not listed, so the grid has two rows. TotalList is 4 × 2 + 2 × 1.5 =
    ''' 11. The monthly cost is the 4.3 a day spent on Eggs and Milk times 365.25 / 12 days a month,
    ''' rounded to two places and shown in the N format.
    ''' </summary>
    <Fact>
    Public Sub ShoppingListTotalsTheBillAndTheMonthlyCost()
        AddFood("Eggs", 10, 2, 25, 5, 4)         ' 2 a day at 2: 4 a day
        AddFood("Milk", 5, 1.5, 3, 1, 2)         ' 2 used over the 10 days since the first food: 0.3 a day
        AddFood("Salt", 5, 0.5, 1, 1, 0)
        Dim form As New FormStep2ShoppingList
        form.Show()

        Assert.Equal(2, form.TableFoodDataGridView.Rows.Count)
        Assert.Equal(11.0F, StoredConstants().TotalList)
        Assert.Equal(Math.Round(4.3 * 365.25 / 12, 2).ToString("N"), form.MonthlyCostLabel.Text)
    End Sub

    ''' <summary>
    ''' Bought is typed into column 2. Eggs' 3 is added to both TotalBought (10 to 13) and Stock (4
    ''' to 7), and Bought goes back to 0. The new Tea row takes its 2 as TotalBought and Stock, with
    ''' price 0 and today's date.
    ''' </summary>
    <Fact>
    Public Sub Step3AddsWhatWasBought()
        AddFood("Eggs", 3, 0.2, 10, 4)
        Dim form As New FormStep3
        form.Show()
        Assert.Equal(1, form.TableFoodDataGridView.Rows.Count)
        TypeInto(form.TableFoodDataGridView, 0, 2, "3")
        form.BindingNavigatorAddNewItem.PerformClick()
        TypeInto(form.TableFoodDataGridView, 1, 0, "Tea")
        TypeInto(form.TableFoodDataGridView, 1, 2, "2")
        form.TableFoodBindingNavigatorSaveItem.PerformClick()

        Assert.True(form.IsDisposed)
        Assert.Equal({13.0F, 7.0F, 0.0F}, {StoredFood("Eggs").TotalBought, StoredFood("Eggs").Stock, StoredFood("Eggs").Bought})
        Assert.Equal({2.0F, 2.0F, 0.0F, 0.0F}, {StoredFood("Tea").TotalBought, StoredFood("Tea").Stock, StoredFood("Tea").Bought, StoredFood("Tea").Price})
        Assert.InRange(StoredFood("Tea").DateAdded, Now.AddMinutes(-1), Now)
    End Sub

    ''' <summary>
    ''' A non-numeric value in the Bought column must raise a data error whose message names the
    ''' expected number format.
    ''' </summary>
    <Fact>
    Public Sub Step3DataErrorShowsItsMessage()
        AddFood("Eggs", 3, 0.2, 10, 4)
        Dim form As New FormStep3
        form.Show()
        Dim message As String = MessageShownBy("Data error",
            Sub()
                TypeInto(form.TableFoodDataGridView, 0, 2, "two")
                form.TableFoodDataGridView.EndEdit()
            End Sub)
        Assert.Contains("Bought should be a signed decimal", message)
    End Sub

    ''' <summary>
    ''' With two days away, Old's use is spread over its full 10 days, giving 10 used, so
    ''' TotalBought becomes 10 plus its stock of 4, which is 14. Recent, added 1.5 days ago, keeps
    ''' 12.
    ''' </summary>
    <Fact>
    Public Sub DaysAwayRescalesOlderFoods()
        AddFood("Old", 10, 1, 12, 4)             ' 8 used in 10 - 2 days: 1 a day over 10 days
        AddFood("Recent", 1.5, 1, 12, 4)
        Dim form As New FormDaysAway
        form.Show()
        form.TextBox1.Text = "2"
        form.Button1.PerformClick()

        Assert.True(form.IsDisposed)
        Assert.Equal(14.0, StoredFood("Old").TotalBought, 3)
        Assert.Equal(12.0F, StoredFood("Recent").TotalBought)
    End Sub

    ''' <summary>
    ''' Text that is not a number opens FormError. The pop-up closes itself and clears the box, so
    ''' PumpUntil runs the message loop until the text is empty. The form stays open and nothing is
    ''' stored.
    ''' </summary>
    <Fact>
    Public Sub DaysAwayRejectsTextWithAPopUpThatClosesItself()
        AddFood("Old", 10, 1, 12, 4)
        Dim form As New FormDaysAway
        form.Show()
        form.TextBox1.Text = "abc"
        form.Button1.PerformClick()

        Assert.Equal("Invalid input 'abc'. Need to enter a number", Application.OpenForms.OfType(Of FormError)().Single().LabelError.Text)
        Assert.True(PumpUntil(Function() form.TextBox1.Text = ""))
        Assert.Empty(Application.OpenForms.OfType(Of FormError)())
        Assert.False(form.IsDisposed)
        Assert.Equal(12.0F, StoredFood("Old").TotalBought)
    End Sub

    ''' <summary>
    ''' Each grid shows the single stored row of its table. Column 1 of the constants grid is
    ''' TotalDays.
    ''' </summary>
    <Fact>
    Public Sub ShowDatabaseShowsBothTablesAndSavesConstants()
        AddFood("Eggs", 3, 0.2, 10, 4)
        Dim form As New FormShowDatabase
        form.Show()
        Assert.Equal(1, form.TableFoodDataGridView.Rows.Count)
        Assert.Equal(1, form.TableConstantsDataGridView.Rows.Count)
        TypeInto(form.TableConstantsDataGridView, 0, 1, "20")
        form.TableConstantsBindingNavigatorSaveItem.PerformClick()

        Assert.Equal(20, StoredConstants().TotalDays)
    End Sub

    ''' <summary>
    ''' The script named in BROWSER appends its first argument to pages.txt, so each page opened
    ''' becomes one line. The script runs in its own process, so PumpUntil waits for two lines, and
    ''' they are sorted by length because they can arrive in either order.
    ''' </summary>
    <Fact>
    Public Sub WebLinksHandTheirPagesToTheBrowser()
        Dim pages As String = Path.Combine(Folder, "pages.txt")
        Dim browser As String = Path.Combine(Folder, "browser.sh")
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & pages & "'" & vbLf)
        Process.Start("chmod", "+x " & browser).WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", browser)
        Dim form As New Form1
        Raise(form.LinkLabelHomePage, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabelHomePage.Links(0)))
        Raise(form.LinkLabelContribute, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabelContribute.Links(0)))

        Assert.True(PumpUntil(Function() File.Exists(pages) AndAlso File.ReadAllLines(pages).Length = 2))
        Assert.Equal({"http://www.listmaker.example/Shopping_List_Predictor/Shopping_List_Predictor.htm",
                      "http://www.listmaker.example/Shopping_List_Predictor/Contribute.htm"}, File.ReadAllLines(pages).OrderByDescending(Function(line) line.Length))
        Assert.Equal("Shopping List Predictor", form.Text)
    End Sub

    ''' <summary>
    ''' A refused key shows FormError, which clears the box as it closes itself, and no registration
    ''' file is written to the backup folder.
    ''' </summary>
    <Fact>
    Public Sub AWrongProductKeyIsRefusedAndCleared()
        Dim form As New Form1
        form.TextBoxReceiptNumber.Text = "AAAAA-BBBBB-CCCCC-DDDDD-EEEEE"
        Raise(form.ButtonRecNum, "OnClick", EventArgs.Empty)

        Assert.Equal("Not your Product Key", Application.OpenForms.OfType(Of FormError)().Single().LabelError.Text)
        Assert.True(PumpUntil(Function() form.TextBoxReceiptNumber.Text = ""))
        Assert.Empty(Application.OpenForms.OfType(Of FormError)())
        Assert.False(File.Exists(BackupFolder & Environment.UserName & "\Application Data\Shopping List Predictor\Registration.inf"))
    End Sub
End Class
