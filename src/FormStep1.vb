Imports System.Data.SqlClient

Public Class FormStep1

    'button to save data (so the buttons in BindingNavigator works well)
    Private Sub TableFoodBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableFoodBindingNavigatorSaveItem.Click
        ' Mono's Validate commits nothing, so the grid and the binding source end the pending cell
        ' edit, and the checks below see the value just typed.
        Me.Validate()
        TableFoodDataGridView.EndEdit()
        TableFoodBindingSource.EndEdit()
        Dim itmRow As DataRow
        'for every row that's actually in the database (ie not 'deleted' row)
        For Each itmRow In Me.ShoppingDataSetStep1.TableFood.Rows
            ' Fields of a deleted row cannot be read, so those rows are skipped.
            If itmRow.RowState <> DataRowState.Deleted Then
                'if newly added (not yet put into database)
                If itmRow("DateAdded") Is System.DBNull.Value Then
                    'default DateAdded to now
                    itmRow("DateAdded") = Now()
                    'if price hasn't been set, set it to 0
                    If itmRow("Price") Is System.DBNull.Value Then
                        itmRow("Price") = 0
                    End If
                    'if there's no old stock, make it 0. Do the same to TotalBought and Bought.
                    If itmRow("Stock") Is System.DBNull.Value Then
                        itmRow("Stock") = 0
                    End If
                    ' This runs after the Stock default so TotalBought never copies a null:
                    ' opening stock 3 gives TotalBought 3 and Bought 0.
                    itmRow("TotalBought") = itmRow("Stock")
                    itmRow("Bought") = 0
                End If
            End If
        Next
        'close the record
        TableFoodBindingSource.EndEdit()
        'update data using the tableadapter
        TableFoodTableAdapter.Update(ShoppingDataSetStep1.TableFood)
        'close form
        Me.Close()
    End Sub

    'fill tableadapter when form loads
    Private Sub FormStep1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'no new-row line: under Mono it adds a row by itself and crashes; new foods come from Add new
        TableFoodDataGridView.AllowUserToAddRows = False
        TableAdapterFill()
    End Sub

    'tableadapterfill routine (calls itself if error prevents it from filling, up to 10 attempts)
    Private Sub TableAdapterFill(Optional ByVal Attempt As Integer = 1)
        Try
            'fill tableadapter with data from db
            TableFoodTableAdapter.Fill(Me.ShoppingDataSetStep1.TableFood)
            'for every row in the tableadapter
            Dim itmRow As DataRow
            ' Each change here marks the row as Modified, so a later Save writes it back. For
            ' example, stock 1.23456789 becomes 1.234568.
            For Each itmRow In Me.ShoppingDataSetStep1.TableFood.Rows
                'round stock to 6 decimal places
                itmRow("Stock") = Math.Round(itmRow("Stock"), 6)
                'if TotalBought is less than stock, make them equal
                If itmRow("TotalBought") < itmRow("Stock") Then
                    ' TotalBought is never left below Stock; with Stock 2.5 and TotalBought 2,
                    ' both become 2.5.
                    itmRow("TotalBought") = itmRow("Stock")
                End If
            Next
        Catch ex As SqlException
            ' Only these three error numbers retry, by calling this routine again, up to 10
            ' attempts in all; any other number, or the last attempt, shows a message instead.
            If (ex.Number = -2 Or ex.Number = 15372 Or ex.Number = 4064) And Attempt < 10 Then
                'if problems with db, run tableadapterfill() again
                TableAdapterFill(Attempt + 1)
            Else
                'if different problem, show a message
                MessageBox.Show(ex.Message & " " & ex.Number & ". You need to Turn Off your computer and then back on. Please report this error to feedback@mail.example.", "Problem")
            End If
        End Try
    End Sub

    'show a message when the grid gets a value it cannot accept
    Private Sub TableFoodDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TableFoodDataGridView.DataError
        MessageBox.Show("Food cannot be longer than 50 characters. Price and Stock should be decimals (eg 0.69, 1.74, 34.5678, 4).", "Data error")
    End Sub

End Class
