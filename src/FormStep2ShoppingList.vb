''' <summary>
''' On load, fills three tables, writes the shopping list total (ToBuy times Price, summed) into
''' every TableConstants row and saves those rows, then shows an estimated monthly cost. The fills
''' must run first because both calculations read the filled tables. The monthly estimate uses how
''' much of each item was used since the earliest DateAdded.
''' </summary>
Public Class FormStep2ShoppingList

    Private Sub FormStep2ShoppingList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TableFoodAllTableAdapter.Fill(Me.ShoppingDataSetStep2ShoppingList.TableFoodAll)
        Me.TableConstantsTableAdapter.Fill(Me.ShoppingDataSetStep2ShoppingList.TableConstants)
        Me.TableFoodTableAdapter.Fill(Me.ShoppingDataSetStep2ShoppingList.TableFood)

        'total cost of shopping list
        Dim TotalList As Decimal = 0
        For Each Drow As DataRow In ShoppingDataSetStep2ShoppingList.TableFood.Rows
            ' Adding 0.0 makes the product floating point; for example, ToBuy 3 and Price 1.25
            ' adds 3.75.
            TotalList += (Drow("ToBuy") + 0.0) * Drow("Price")
        Next
        For Each Drow As DataRow In ShoppingDataSetStep2ShoppingList.TableConstants.Rows
            Drow("TotalList") = Math.Round(TotalList, 2)
        Next

        Me.Validate()
        TableConstantsBindingSource.EndEdit()
        Me.TableConstantsTableAdapter.Update(ShoppingDataSetStep2ShoppingList.TableConstants)

        'first time that an item was bought
        Dim dateFirstBought As Date = Now
        ' The search starts at Now, so with no rows the interval becomes zero and is then raised
        ' to one day.
        For Each Drow As DataRow In ShoppingDataSetStep2ShoppingList.TableFoodAll.Rows
            If Drow("DateAdded") < dateFirstBought Then
                dateFirstBought = CDate(Drow("DateAdded"))
            End If
        Next
        Dim intervalDaysTimeSpan As TimeSpan = Now - dateFirstBought
        ' Spans under a day are set to exactly one day, so the division below never uses a tiny
        ' divisor.
        If intervalDaysTimeSpan.TotalDays < 1 Then
            intervalDaysTimeSpan = dateFirstBought.AddDays(1) - dateFirstBought
        End If

        Dim totalBillMonthly As Decimal = 0
        For Each Drow As DataRow In ShoppingDataSetStep2ShoppingList.TableFoodAll.Rows
            ' Used quantity is TotalBought minus Stock.
            Dim difference As Decimal = (Drow("TotalBought") + 0.0) - (Drow("Stock") + 0.0)
            Dim consumptionPerDay As Decimal = difference / intervalDaysTimeSpan.TotalDays
            totalBillMonthly += consumptionPerDay * Drow("Price")
        Next
        ' Scales a daily cost to an average month; for example, 2.00 a day gives 730.5 / 12, which
        ' rounds to 60.88.
        totalBillMonthly = (totalBillMonthly * 365.25) / 12
        totalBillMonthly = Math.Round(totalBillMonthly, 2)
        MonthlyCostLabel.Text = totalBillMonthly.ToString("N")
    End Sub
End Class
