Public Class FormStep2

    Private Sub TableConstantsBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableConstantsBindingNavigatorSaveItem.Click
        ' Validate (ValidateChildren under Mono, whose Validate commits nothing) and EndEdit push
        ' pending text box edits into the row before Update writes it.
        Me.Validate()
        Me.ValidateChildren()
        Me.TableConstantsBindingSource.EndEdit()
        Me.TableConstantsTableAdapter.Update(Me.ShoppingDataSetStep2.TableConstants)
    End Sub

    Private Sub FormStep2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TableAdapterFill()
    End Sub

    Private Sub TableAdapterFill(Optional ByVal Attempt As Integer = 1)
        Try
            Me.TableFoodTableAdapter.Fill(Me.ShoppingDataSetStep2.TableFood)
            Me.TableConstantsTableAdapter.Fill(Me.ShoppingDataSetStep2.TableConstants)
        Catch ex As SqlClient.SqlException
            ' Only these three numbers retry, up to 10 attempts in all, and the retry refills both
            ' tables from the start; any other number shows the message and leaves the form open.
            If (ex.Number = -2 Or ex.Number = 15372 Or ex.Number = 4064) And Attempt < 10 Then
                TableAdapterFill(Attempt + 1)
            Else
                MessageBox.Show(ex.Message & " " & ex.Number & ". You need to Turn Off your computer and then back on. Please report this error to support@shoppinglist.example.", "Problem")
            End If
        End Try
    End Sub

    Private Sub ButtonShoppingList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShoppingList.Click
        'Average days buy is calculated from 7 (days in a week) divided by the times shop.  e.g 7/2 = buy every 3.5 days.
        Dim dr As DataRow
        Dim dateLastBought As DateTime
        Dim timeSpanSinceLastBought As TimeSpan
        For Each dr In Me.ShoppingDataSetStep2.TableConstants.Rows
            dr("AverageDaysShop") = 7.0 / (dr("TimesPerWeek") + 0.0)
        Next
        ' A concurrency failure is ignored, so the list is still computed from the in-memory
        ' constants.
        Try
            Me.Validate()
            Me.TableConstantsBindingSource.EndEdit()
            Me.TableConstantsTableAdapter.Update(Me.ShoppingDataSetStep2.TableConstants)
        Catch ex As System.Data.DBConcurrencyException
        End Try

        For Each dr In Me.ShoppingDataSetStep2.TableFood.Rows 'each Food item
            dateLastBought = dr("DateAdded")
            timeSpanSinceLastBought = Now - dateLastBought 'number of days since last purchase
            ' Raises the divisor to exactly one day, so an item added within the last day never
            ' divides by zero or inflates its daily rate.
            If timeSpanSinceLastBought.TotalDays < 1 Then timeSpanSinceLastBought = dateLastBought.AddDays(1) - dateLastBought 'If last bought today, change time used to avoid possible 0 timeSpan that would affect calculations.

            'USAGE PER DAY
            Dim itemConsumed As Decimal = (dr("TotalBought") + 0.0) - (dr("Stock") + 0.0)
            ' E.g. 10 bought, 4 in stock, 3 days since added gives 2 a day.
            Dim usagePerDay As Decimal = itemConsumed / timeSpanSinceLastBought.TotalDays

            'HOW MUCH ARE WE LIKELY TO USE BEFORE FORTHCOMING REVIEW DATE (baseline item level)/DAYS NEXT SHOP?
            Dim usedBeforeReview As Decimal = (usagePerDay * (Me.ShoppingDataSetStep2.TableConstants.Rows(0)("TotalDays") + 0.0)) - (dr("Stock") + 0.0)

            'PROJECTED USAGE
            Dim projectedUsageUntillReview As Decimal = usagePerDay * (Me.ShoppingDataSetStep2.TableConstants.Rows(0)("AverageDaysShop") + 0.0)
            ' The extra day covers the day of the next shop itself: 2 a day, 3 days and stock 4
            ' gives 4.
            Dim projectedNeedNextReview As Decimal = ((usagePerDay * (Me.ShoppingDataSetStep2.TableConstants.Rows(0)("DaysNextShop") + 1.0)) - (dr("Stock") + 0.0))

            'If the totaldays are less than AverageDaysHold then we shouldn't expect to use more than the TotalDays'worth of stock before next stock take
            If projectedUsageUntillReview > usedBeforeReview Then projectedUsageUntillReview = usedBeforeReview
            If projectedUsageUntillReview < 0 Then projectedUsageUntillReview = 0

            If projectedNeedNextReview > usedBeforeReview Then projectedNeedNextReview = usedBeforeReview
            If projectedNeedNextReview < 0 Then projectedNeedNextReview = 0

            'Now, what is the end-result:
            '1."usedBeforeReview" - this is the baseline item level of food items, it allows for extended periods without shopping if the food item is a usual part of the shop.
            '2. "projectedUsageUntillReview" - what you'd normally expect to use ideally by the next shop - because you shop on average every 3 or so days, it avoids over or -under-shopping for an item that is normally not bought 'all the time'. For example, you may not buy sugar every 3 days but you would always want enough to last at least 12 days. So, you need to be sure you stock early enough but, equally, you don't buy too much (because of stock control and/or changing purchasing pattern).

            'If the average days shopping for a given item is less than the days you're going to shop next...
            Dim eventualNeed As Decimal
            eventualNeed = projectedUsageUntillReview
            If projectedNeedNextReview > eventualNeed Then eventualNeed = projectedNeedNextReview
            If eventualNeed > 0 Then
                ' Int drops the fraction before adding one, so 4.0 and 4.3 both give 5.
                dr("ToBuy") = Int(eventualNeed + 1.0) 'Round up plus 1 to cope with erratic usage of any particular item
            Else
                dr("ToBuy") = 0
            End If
        Next
        Me.Validate()
        Me.TableFoodBindingSource.EndEdit()
        Me.TableFoodTableAdapter.Update(Me.ShoppingDataSetStep2.TableFood)
        Dim f As New FormStep2ShoppingList
        f.Show()
        Me.Close()

    End Sub
End Class
