Imports System.Data.SqlClient

Public Class FormDaysAway


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim TimeCreated As DateTime
        Dim DaysAway As Double
        Try
            ' Text that CDbl rejects, including empty text, shows the pop-up and saves nothing.
            DaysAway = CDbl(TextBox1.Text)
        Catch ex As Exception
            ErrorMessage("Error", "Invalid input '" & TextBox1.Text & "'. Need to enter a number")
            Exit Sub
        End Try
        For Each Row As DataRow In ShoppingDataSetDaysAway.TableFood.Rows
            TimeCreated = Row("DateAdded")
            Dim DaysSinceAdded As TimeSpan = Now - TimeCreated
            ' Rows added less than a day ago count as exactly one day old.
            If DaysSinceAdded.TotalDays < 1 Then
                DaysSinceAdded = TimeCreated.AddDays(1) - TimeCreated
            End If
            ' Only rows older than the days away change; otherwise the divisor would be zero or
            ' negative.
            If DaysAway < DaysSinceAdded.TotalDays Then
                Dim UsedSinceAdded As Decimal = Row("TotalBought") + 0.0 - (Row("Stock") + 0.0)
                ' E.g. 10 days old, 2 away, 8 used: 8 / (10 - 2) = 1 per day, so TotalBought
                ' becomes Stock + 10.
                Dim UsedPerDay As Decimal = UsedSinceAdded / (DaysSinceAdded.TotalDays - DaysAway)
                Row("TotalBought") = Row("Stock") + (UsedPerDay * DaysSinceAdded.TotalDays)
            End If
        Next
        Me.Validate()
        Me.TableFoodBindingSource.EndEdit()
        Me.TableFoodTableAdapter.Update(Me.ShoppingDataSetDaysAway.TableFood)
        Me.Close()
    End Sub

    Private Sub FormDaysAway_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TableAdapterFill()
    End Sub

    'You get timeout erros when running within IDE due to the run creating the 
    'table with and empty .mdf file to be overwritten, followed immediatly be attempting to use
    'the table. So sometime you have to wait a while before it is created. Thus the table adapter
    'needs to be trying repteadily to add info. If it fails, then wait and try again, 10 attempts in all
    ' this possibly could take too long and in the meantime the user could click OK if you are not
    'vigilant to prevent this
    Private Sub TableAdapterFill(Optional ByVal Attempt As Integer = 1)
        Try
            TableFoodTableAdapter.Fill(ShoppingDataSetDaysAway.TableFood)
        Catch ex As SqlClient.SqlException
            ' These errors retry every second, up to 10 attempts in all.
            If ((ex.Number = -2) Or (ex.Number = 15372) Or (ex.Number = 4064)) And Attempt < 10 Then
                Threading.Thread.Sleep(1000)
                TableAdapterFill(Attempt + 1)
            Else
                MessageBox.Show(ex.Message & " " & ex.Number & ". You need to Turn Off your computer and then back on. Please report this error to helpdesk@mail.example.", "Problem")
            End If
        End Try
    End Sub

    Private Sub ErrorMessage(ByVal Title As String, _
    ByVal ErrorText As String)
        FormError.Text = Title
        FormError.LabelError.Text = ErrorText
        FormError.Show()

        ' 128 ms per character, so 50 characters stay up 6.4 seconds.
        TimerError.Interval = (Len(Title) + Len(ErrorText)) * 128
        TimerError.Enabled = True
    End Sub

    Private Sub TimerError_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerError.Tick
        TimerError.Enabled = False 'to prevent continuous firing
        FormError.Close()
        TextBox1.Text = ""
    End Sub

End Class
