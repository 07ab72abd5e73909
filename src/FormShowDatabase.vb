Public Class FormShowDatabase

    Private Sub TableConstantsBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableConstantsBindingNavigatorSaveItem.Click
        ' The grid's EndEdit (Mono's Validate commits nothing) and the binding source's EndEdit
        ' commit the pending grid edit first, so Update sees it. Only TableConstants is saved.
        Me.Validate()
        Me.TableConstantsDataGridView.EndEdit()
        Me.TableConstantsBindingSource.EndEdit()
        Me.TableConstantsTableAdapter.Update(Me.ShoppingDataSetShowDatabase.TableConstants)

    End Sub

    Private Sub FormShowDatabase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' No new-row lines: under Mono they add rows by themselves and crash.
        TableConstantsDataGridView.AllowUserToAddRows = False
        TableFoodDataGridView.AllowUserToAddRows = False
        TableAdapterFill()
    End Sub

    Private Sub TableAdapterFill(Optional ByVal Attempt As Integer = 1)
        Try
            Me.TableFoodTableAdapter.Fill(Me.ShoppingDataSetShowDatabase.TableFood)
            Me.TableConstantsTableAdapter.Fill(Me.ShoppingDataSetShowDatabase.TableConstants)
        Catch ex As SqlClient.SqlException
            ' These error numbers restart the whole fill with no delay, up to 10 attempts in all.
            ' ClearBeforeFill keeps refills from duplicating rows.
            If (ex.Number = -2 Or ex.Number = 15372 Or ex.Number = 4064) And Attempt < 10 Then
                TableAdapterFill(Attempt + 1)
            Else
                MessageBox.Show(ex.Message & " " & ex.Number & ". You need to Turn Off your computer and then back on.")
            End If
        End Try
    End Sub
End Class
