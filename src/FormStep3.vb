Imports System.Data.SqlClient

Public Class FormStep3

    Private Sub TableFoodBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableFoodBindingNavigatorSaveItem.Click
        ' Commits the cell being edited and a new row before the rows are read (Mono's Validate
        ' commits nothing).
        Me.Validate()
        TableFoodDataGridView.EndEdit()
        TableFoodBindingSource.EndEdit()
        For Each drv As DataRow In Me.ShoppingDataSetStep3.TableFood.Rows
            ' Fields of deleted rows cannot be read; Update removes those rows.
            If drv.RowState <> DataRowState.Deleted Then
                If drv.Item("Bought") Is DBNull.Value Then drv.Item("Bought") = 0
                If drv.Item("Price") Is DBNull.Value Then drv.Item("Price") = 0

                ' An empty DateAdded marks an unsaved row, so its totals start from Bought.
                If drv.Item("DateAdded") Is DBNull.Value Then
                    drv.Item("DateAdded") = Now
                    drv.Item("TotalBought") = drv.Item("Bought")
                    drv.Item("Stock") = drv.Item("Bought")
                Else
                    ' E.g. TotalBought 10, Stock 4 and Bought 3 give 13 and 7.
                    drv.Item("TotalBought") += drv.Item("Bought")
                    drv.Item("Stock") += drv.Item("Bought")
                End If

                ' Reset after it is added so a later save does not count the same purchase twice.
                drv.Item("Bought") = 0
            End If
        Next
        Me.TableFoodBindingSource.EndEdit()
        Me.TableFoodTableAdapter.Update(ShoppingDataSetStep3.TableFood)
        Me.Close()
    End Sub

    Private Sub FormStep3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' No new-row line: under Mono it adds a row by itself and crashes; new foods come from Add new.
        TableFoodDataGridView.AllowUserToAddRows = False
        ' This line of code loads data into the 'ShoppingDataSetStep3.TableFood' table. You can move, or remove it, as needed.
        TableAdapterFill()
    End Sub

    Private Sub TableAdapterFill(Optional ByVal Attempt As Integer = 1)
        Try
            Me.TableFoodTableAdapter.Fill(Me.ShoppingDataSetStep3.TableFood)
        Catch ex As System.Data.SqlClient.SqlException
            ' These error numbers are retried after a one-second pause, up to 10 attempts in all.
            If (ex.Number = -2 Or ex.Number = 15372 Or ex.Number = 4064) And Attempt < 10 Then
                System.Threading.Thread.Sleep(1000)
                TableAdapterFill(Attempt + 1)
            Else
                MessageBox.Show(ex.Message & " " & ex.Number & ". You need to Turn Off your computer and then back on. Please report this error to support@shopping.example.", "Problem")
            End If
        End Try
    End Sub

    Private Sub TableFoodDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TableFoodDataGridView.DataError
        MessageBox.Show("Food cannot be longer than 50 characters. Price should be a decimal (eg 0.69, 1.74, 34.567, 4). Bought should be a signed decimal (eg 3, -1.7, 34.5678, -4).", "Data error")
    End Sub
End Class
