Imports System.IO
Imports System.Data.SqlServerCe
Imports System.IO.File
Imports System.IO.FileStream
Imports System.Data.SqlClient
Imports System.Exception
Imports System.Windows.Forms
Imports System.Net
Imports System.Threading

Public Class Form1

    Dim WeekTime As Char 'version 1.5 contact sqlCE

    Private Sub ButtonStep1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStep1.Click
        Dim f1s As FormStep1 'version 0.2
        f1s = New FormStep1
        f1s.Show()

    End Sub

    Private Sub ButtonStep3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStep3.Click
        Dim f3s As FormStep3 'version 0.5
        f3s = New FormStep3
        f3s.Show()

    End Sub

    Private Sub ButtonStep2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStep2.Click
        Dim f2s As FormStep2 'version 0.5
        f2s = New FormStep2
        f2s.Show()


    End Sub


    Private Sub ButtonShowDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowDatabase.Click
        Dim FormShowDatabase As FormShowDatabase 'version 1.5
        FormShowDatabase = New FormShowDatabase
        FormShowDatabase.Show()

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        subLoad() 'version 1.7.1 not debugger
    End Sub
    Private Sub subLoad() 'version 1.7.1 not debugger
        If My.Application.Info.AssemblyName = "Shopping List Predictor 1" Then
            If Exists("C:\Documents and Settings\" & Environment.UserName & "\Start Menu\Programs\Velritix ShoppingList\Shopping List Predictor.appref-ms") Then
                File.Delete("C:\Documents and Settings\" & Environment.UserName & "\Start Menu\Programs\Velritix ShoppingList\Shopping List Predictor.appref-ms")
            End If
            Dim DirectoryInfoApplicationData As DirectoryInfo 'version 1.5 create log contact file paths
            Dim DirectoryInfoShoppingListPredictor As DirectoryInfo 'version 1.5 contact file paths
            Dim DirectoryInfoStartMenuPrograms As DirectoryInfo 'version 1.5 contact file paths
            Dim DirectoryInfoVelritixSoftware As DirectoryInfo 'version 1.5 create log contact file paths
            DirectoryInfoApplicationData = New DirectoryInfo("C:\Documents and Settings\" & Environment.UserName & "\Application Data") 'version 1.5 contact file paths
            DirectoryInfoShoppingListPredictor = DirectoryInfoApplicationData.CreateSubdirectory("Shopping List Predictor") 'version 1.5
            Dim sw As StreamWriter = New StreamWriter("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\Shopping List Predictor.inf") 'version 1.7
            sw.Write(My.Application.Info.DirectoryPath) 'version 1.7
            sw.Close()
            DirectoryInfoStartMenuPrograms = New DirectoryInfo("C:\Documents and Settings\" & System.Environment.UserName & "\Start Menu\Programs") 'version 1.5
            DirectoryInfoVelritixSoftware = DirectoryInfoStartMenuPrograms.CreateSubdirectory("Velritix ShoppingList") 'version 1.5
            Dim CurrentPath As String 'version 1.5 automatic contact update
            Dim NewPath As String 'version 1.5 automatic contact update
            CurrentPath = My.Application.Info.DirectoryPath + "\Shopping List Predictor 1.0.exe" 'version 1.5 compare dates to see if update needed
            NewPath = "C:\Documents and Settings\" & Environment.UserName & "\Start Menu\Programs\Velritix ShoppingList\Shopping List Predictor 1.0.exe" 'version 1.5 compare dates to see if update needed
            Dim CurrentPathFileInfo As FileInfo 'version 1.5 compare dates to see if update needed
            Dim NewPathFileInfo As FileInfo 'version 1.5 compare dates to see if update needed
            CurrentPathFileInfo = My.Computer.FileSystem.GetFileInfo(CurrentPath) 'version 1.5 compare dates to see if update needed
            NewPathFileInfo = My.Computer.FileSystem.GetFileInfo(NewPath) 'version 1.5 compare dates to see if update needed
            If CurrentPathFileInfo.LastWriteTime > NewPathFileInfo.LastWriteTime Then 'version 1.5 compare dates to see if update needed
                File.Copy(CurrentPath, NewPath, True) 'version 1.5 automatic contact update
            End If 'version 1.5 compare dates to see if update needed
            If Exists(My.Application.Info.DirectoryPath & "\Shopping List Predictor 1a.exe") Then 'version 1.5 delete older version
                File.Delete(My.Application.Info.DirectoryPath & "\Shopping List Predictor 1a.exe") 'version 1.5 delete older version
            End If 'version 1.5 delete older version
            If Exists("C:\Documents and Settings\" & Environment.UserName & "\Start Menu\Programs\Velritix ShoppingList\Shopping List Predictor 1a.exe") Then 'version 1.5 delete older version
                File.Delete("C:\Documents and Settings\" & Environment.UserName & "\Start Menu\Programs\Velritix ShoppingList\Shopping List Predictor 1a.exe") 'version 1.5 delete older version
            End If 'version 1.5 delete older version
        End If 'version 1.5 auto update & create log contact 
        If My.Application.Info.AssemblyName = "Shopping List Predictor" Then
            If Exists("C:\Documents and Settings\" & Environment.UserName & "\Start Menu\Programs\Velritix ShoppingList\Shopping List Predictor 1a.exe") Then 'version 1.5 delete older version
                File.Delete("C:\Documents and Settings\" & Environment.UserName & "\Start Menu\Programs\Velritix ShoppingList\Shopping List Predictor 1a.exe") 'version 1.5 delete older version
            End If 'version 1.5 delete older version
        End If
        Dim LabelContributeTextOption As Random 'version 1.5
        Dim RedContribute As Integer 'version 1.5
        Dim GreenContribute As Integer 'version 1.5
        Dim BlueContribute As Integer 'version 1.5 
        LabelContributeTextOption = New Random 'version 1.5
        RedContribute = LabelContributeTextOption.Next(256) 'version 1.5
        GreenContribute = LabelContributeTextOption.Next(256) 'version 1.5
        BlueContribute = LabelContributeTextOption.Next(256) 'version 1.5
        If LabelContributeTextOption.Next(2) = 1 Then 'version 1.5
            LabelContribute.Text = "To contribute to the maintenance costs of this software:- click" 'version 1.5
        Else 'version 1.5
            LabelContribute.Text = "To support the development of this program:- click" 'version 1.5
        End If 'version 1.5
        LabelContribute.ForeColor = Color.FromArgb(RedContribute, GreenContribute, BlueContribute) 'version 1.5
        LabelContribute.Left = Int((Me.Width - (LabelContribute.Width + LinkLabelContribute.Width)) / 2) - 4 'version 1.5 determine left by form width
        LinkLabelContribute.Left = LabelContribute.Left + LabelContribute.Width 'version 1.5 label left and width
        LabelUpgrade.Left = Int((Me.Width - (LabelUpgrade.Width + LinkLabelUpgrade.Width)) / 2) - 4 'version 1.5 determine left by form width
        LinkLabelUpgrade.Left = LabelUpgrade.Left + LabelUpgrade.Width 'version 1.5 label left and width
        LinkLabelHomePage.Left = Int((Me.Width - LinkLabelHomePage.Width) / 2) - 4 'version 1.5 determine left by form width
        subWeekTime() 'version 1.5 weektime contact
        If WeekTime = "y" Then 'version 1.5 weektime contact
            Exit Sub 'version 1.5 weektime contact
        End If 'version 1.5 weektime contact
        TimerWeekTime.Interval = 1500000 'version 1.5 timerweektime contact
        TimerWeekTime.Enabled = False 'version 1.5 timerweektime contact
        Dim FormConnecting As FormConnecting 'version 1.7
        FormConnecting = New FormConnecting 'version 1.7
        FormConnecting.Show() 'version 1.7
        TableAdapterFill() 'version 1.7
        FormConnecting.Close() 'version 1.7
        Dim RegistrationNumber As Integer 'version 1.7.3 demands that the program is registered if not
        RegistrationNumber = 4 'version 1.7.3
        If LabelContributeTextOption.Next(RegistrationNumber) = 0 And Not Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\Registration.inf") Then 'version 1.7.3
            Dim InternetResponse As Char 'version 1.7.3 check whether the Internet can be accessed
            InternetResponse = "y" 'version 1.7.3 check whether the Internet can be accessed
            Try 'version 1.7.3 check whether the Internet can be accessed
                Dim RequestGoogleCheck As HttpWebRequest 'version 1.7.3
                Dim ResponseGoogleCheck As HttpWebResponse 'version 1.7.3
                RequestGoogleCheck = HttpWebRequest.Create("http://www.google.com/") 'version 1.7.3
                ResponseGoogleCheck = RequestGoogleCheck.GetResponse 'version 1.7.3
                If ResponseGoogleCheck.StatusCode <> HttpStatusCode.OK Then 'version 1.7.3
                    InternetResponse = "n" 'version 1.7.3
                End If 'version 1.7.3
                ResponseGoogleCheck.Close() 'version 1.7.3
            Catch excGoogleCheck As System.Exception 'version 1.7.3
                InternetResponse = "n" 'version 1.7.3
            End Try 'version 1.7.3
            If InternetResponse = "n" Then 'version 1.7.3
                MessageBox.Show("This program needs to access the Internet to check for important updates. Please connect to the Internet and make sure that your Firewall is not blocking this program (you may need to add this program to your Firewall’s list of exceptions). Then rerun this program.", "Shopping List Predictor cannot access the Internet") 'version 1.7.3
                End 'version 1.7.3
            End If 'version 1.7.3
        End If 'version 1.7.3
        If Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableConstants.txt") And ShoppingDataSetForm1.TableFood.Rows.Count = 0 Then 'version 1.7.1
            Dim sr As StreamReader 'version 1.7.1 contact
            Dim sr1 As String
            Dim sr2 As StreamReader
            Dim dr2 As DataRow
            sr = New StreamReader("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableConstants.txt") 'version 1.7.1 contact
            For Each dr1 As DataRow In ShoppingDataSetForm1.TableConstants.Rows 'version 1.7.1 contact
                dr1("TotalDays") = sr.ReadLine 'version 1.7.1 contact
                dr1("DaysNextShop") = sr.ReadLine 'version 1.7.1 contact
                dr1("AverageDaysShop") = sr.ReadLine 'version 1.7.1 contact
                dr1("TimesPerWeek") = sr.ReadLine 'version 1.7.1 contact
                dr1("TotalList") = sr.ReadLine 'version 1.7.1 contact
            Next 'version 1.7.1 contact
            TableConstantsTableAdapter.Update(ShoppingDataSetForm1.TableConstants) 'version 1.7.1 contact
            sr.Close() 'version 1.7.1 contact
            sr2 = New StreamReader("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableFood.txt") 'version 1.7.1 contact
            sr1 = sr2.ReadLine 'version 1.7.1 contact
            Do Until sr1 = "EndOfFile" Or sr1 Is Nothing 'version 1.7.1 contact
                dr2 = ShoppingDataSetForm1.TableFood.NewRow 'version 1.7.1 contact
                dr2.Item("Food") = sr1 'version 1.7.1 contact
                dr2.Item("DateAdded") = sr2.ReadLine 'version 1.7.1 contact
                sr1 = sr2.ReadLine 'version daysofstock 1.8 contact
                sr1 = sr2.ReadLine 'version 1.7.1 contact
                If sr1 <> "" Then 'version 1.7.1 contact
                    dr2.Item("unit") = sr1 'version 1.7.1 contact
                End If 'version 1.7.1 contact
                dr2.Item("Price") = sr2.ReadLine 'version 1.7.1 contact
                dr2.Item("TotalBought") = sr2.ReadLine 'version 1.7.1 contact
                dr2.Item("Stock") = sr2.ReadLine 'version 1.7.1 contact
                sr1 = sr2.ReadLine 'version 1.7.1 contact
                If sr1 <> "" Then 'version 1.7.1 contact
                    dr2.Item("ToBuy") = sr1 'version 1.7.1 contact
                End If 'version 1.7.1 contact
                dr2.Item("Bought") = sr2.ReadLine 'version 1.7.1 contact
                ShoppingDataSetForm1.TableFood.Rows.Add(dr2) 'version 1.7.1 contact
                sr1 = sr2.ReadLine 'version 1.7.1 contact
            Loop 'version 1.7.1 contact
            TableFoodTableAdapter.Update(ShoppingDataSetForm1.TableFood) 'version 1.7.1 contact
            sr2.Close() 'version 1.7.1 contact
        End If 'version 1.7.1 contact
        If Not Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableConstants.txt") Then 'version 1.5 contact
            OpenWebPage("http://www.listmaker.example/Shopping_List_Predictor/Welcome.htm") 'version 1.5 contact
            LabelContribute.Visible = False 'version 1.5 contact
            LinkLabelContribute.Visible = False 'version 1.5 contact
        Else 'version 1.5 contact
            Dim InternetResponse As Char 'version 1.7.3 check whether the website can be accessed
            InternetResponse = "y" 'version 1.7.3 check whether the website can be accessed
            Try 'version 1.7.3 check whether the website can be accessed
                Dim RequestContactCheck As HttpWebRequest 'version 1.7.3
                Dim ResponseContactCheck As HttpWebResponse 'version 1.7.3
                RequestContactCheck = HttpWebRequest.Create("http://www.listmaker.example/Shopping_List_Predictor/calen.htm") 'version 1.7.3
                RequestContactCheck.AllowAutoRedirect = False 'version 1.7.3
                ResponseContactCheck = RequestContactCheck.GetResponse 'version 1.7.3
                If ResponseContactCheck.StatusCode <> HttpStatusCode.OK Then 'version 1.7.3
                    InternetResponse = "n" 'version 1.7.3
                End If 'version 1.7.3
                ResponseContactCheck.Close() 'version 1.7.3
            Catch excContactCheck As Exception 'version 1.7.3
                InternetResponse = "n" 'version 1.7.3
            End Try 'version 1.7.3
            If LabelContributeTextOption.Next(RegistrationNumber) = 0 And InternetResponse = "y" And Not Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\Registration.inf") Then 'version 1.7.3 
                subReg() 'version 1.7.3
                Exit Sub 'version 1.7.3
            End If 'version 1.7.3
        End If
        If ShoppingDataSetForm1.TableConstants.Rows.Count = 0 Then Exit Sub 'no constants to time the donate page by
        Dim DonateOdds As Integer 'version 1.5
        DonateOdds = Int((62.0 / (7.0 / (ShoppingDataSetForm1.TableConstants.Rows(0)("TimesPerWeek") + 0.0))) + 1.0) 'version 1.5
        If LabelContributeTextOption.Next(DonateOdds) = 0 And Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableConstants.txt") Then 'version 1.7.3
            Try 'version 1.5
                Dim RequestDonateCheck As HttpWebRequest 'version 1.7.2 check the availability of the Internet
                Dim ResponseDonateCheck As HttpWebResponse 'version 1.7.2 check the availability of the Internet
                RequestDonateCheck = HttpWebRequest.Create("http://www.listmaker.example/Shopping_List_Predictor/Donate.htm") 'version 1.7.2 check the availability of the Internet
                RequestDonateCheck.AllowAutoRedirect = False 'version 1.7.2 check the availability of the Internet
                ResponseDonateCheck = RequestDonateCheck.GetResponse 'version 1.7.2 check the availability of the Internet
                If ResponseDonateCheck.StatusCode = HttpStatusCode.OK Then 'version 1.7.2 check the availability of the Internet
                    OpenWebPage("http://www.listmaker.example/Shopping_List_Predictor/Donate.htm") 'version 1.5
                End If 'version 1.7.2 check the availability of the Internet
                ResponseDonateCheck.Close() 'version 1.7.2 check the availability of the Internet
            Catch exc As Exception
            End Try
        End If 'version 1.7 move the donate webpage open here
    End Sub
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If WeekTime = "y" Then 'version 1.5 weektime contact
            End 'version 1.5 weektime contact
        End If 'version 1.5 weektime contact
        TableAdapterFill() 'version 1.7
        Dim DirectoryInfoApplicationData As DirectoryInfo 'version 1.5 contact file paths
        Dim DirectoryInfoShoppingListPredictor As DirectoryInfo 'version 1.5 contact file paths
        DirectoryInfoApplicationData = New DirectoryInfo("C:\Documents and Settings\" & Environment.UserName & "\Application Data") 'version 1.5 contact file paths
        DirectoryInfoShoppingListPredictor = DirectoryInfoApplicationData.CreateSubdirectory("Shopping List Predictor") 'version 1.5
        Dim sw As StreamWriter = New StreamWriter("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableConstants.txt") 'version 1.5 contact file paths
        Dim TotalDaysNow As TimeSpan 'version 1.3
        For Each dr1 As DataRow In ShoppingDataSetForm1.TableConstants.Rows 'version 1.5 contact data
            sw.WriteLine(dr1("TotalDays")) 'version 1.5 contact data
            sw.WriteLine(dr1("DaysNextShop")) 'version 1.5 contact data
            sw.WriteLine(dr1("AverageDaysShop")) 'version 1.5 contact data
            sw.WriteLine(dr1("TimesPerWeek")) 'version 1.5 contact data
            sw.WriteLine(dr1("TotalList")) 'version 1.5 contact data
        Next 'version 1.5 contact data
        sw.Close() 'version 1.5 contact data
        sw = New StreamWriter("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableFood.txt") 'version 1.5 contact data & file paths
        Dim DateAddedRecord As Date 'version 1.5 contact data
        Dim RealTimeInStock As Decimal 'version 1.5 contact data
        Dim StockAverage As Decimal 'version 1.5
        For Each dr1 As DataRow In ShoppingDataSetForm1.TableFood.Rows 'version 1.5 contact data
            sw.WriteLine(dr1("Food")) 'version 1.5 contact data
            sw.WriteLine(dr1("DateAdded")) 'version 1.5 contact data
            DateAddedRecord = dr1("DateAdded") 'version 1.5 contact data
            TotalDaysNow = Now - DateAddedRecord 'version 1.5 contact data
            If TotalDaysNow.TotalDays < 1 Then 'version 1.5
                TotalDaysNow = DateAddedRecord.AddDays(1) - DateAddedRecord 'version 1.5
            End If 'version 1.5
            RealTimeInStock = dr1("TotalBought") + 0.0 - (dr1("Stock") + 0.0) 'version 1.5 stocktotal
            StockAverage = RealTimeInStock / TotalDaysNow.TotalDays 'version 1.5
            sw.WriteLine(StockAverage) 'version 1.5
            sw.WriteLine(dr1("unit")) 'version 1.7.1
            sw.WriteLine(dr1("Price")) 'version 1.5 contact data
            sw.WriteLine(dr1("TotalBought")) 'version 1.5 contact data
            sw.WriteLine(dr1("Stock")) 'version 1.5 contact data
            sw.WriteLine(dr1("ToBuy")) 'version 1.5 contact data
            sw.WriteLine(dr1("Bought")) 'version 1.5 contact data
        Next 'version 1.5 contact data
        sw.WriteLine("EndOfFile") 'version 1.5 contact data
        sw.Close() 'version 1.5 contact data
    End Sub

    Private Sub TableAdapterFill(Optional ByVal Attempt As Integer = 1) 'version 1.5; up to 10 attempts
        Try 'version 1.5
            TableFoodTableAdapter.Fill(ShoppingDataSetForm1.TableFood) 'version 1.5
            TableConstantsTableAdapter.Fill(ShoppingDataSetForm1.TableConstants) 'version 1.5
        Catch excError As SqlException 'version 1.5
            If (excError.Number = -2 Or excError.Number = 15372 Or excError.Number = 4064) And Attempt < 10 Then 'version 1.5
                System.Threading.Thread.Sleep(1000) 'version 1.5
                TableAdapterFill(Attempt + 1) 'version 1.5
            Else
                If Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableConstants.txt") Then
                    File.Delete("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableConstants.txt")
                End If
                If Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableFood.txt") Then
                    File.Delete("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableFood.txt")
                End If
                MessageBox.Show(excError.Message & " " & excError.Number & ". You need to Turn Off your computer and then back on. Please report this error to support@listmaker.example.", "Problem")
            End If
        End Try
    End Sub

    Private Sub LinkLabelContribute_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelContribute.LinkClicked
        OpenWebPage("http://www.listmaker.example/Shopping_List_Predictor/Contribute.htm")
        subWeekTime() 'version 1.5 encourage early subweektime
    End Sub
    Private Sub subWeekTime()
        WeekTime = "y" 'version 1.5
        Dim RequestWeekTime As HttpWebRequest 'version 1.5 firewall behaviour test
        Dim ResponseWeekTime As HttpWebResponse 'version 1.5 firewall behaviour test
        Try 'version 1.5 firewall behaviour test
            RequestWeekTime = HttpWebRequest.Create("http://www.listmaker.example/Shopping_List_Predictor/WeekTime18.htm") 'version 1.5 firewall behaviour test
            RequestWeekTime.AllowAutoRedirect = False 'version 1.5 firewall behaviour test
            ResponseWeekTime = RequestWeekTime.GetResponse 'version 1.5 firewall behaviour test
            If ResponseWeekTime.StatusCode <> HttpStatusCode.OK Then 'version 1.5 firewall behaviour test
                WeekTime = "n" 'version 1.5 firewall behaviour test
            End If 'version 1.5 firewall behaviour test
            ResponseWeekTime.Close() 'version 1.5 firewall behaviour test
        Catch excep As Exception 'version 1.5 firewall behaviour test
            WeekTime = "n" 'version 1.5 firewall behaviour test
        End Try 'version 1.5 firewall behaviour test
        If WeekTime = "y" Then 'version 1.5
            Me.Text = "Velritix ShoppingList upgrade available" 'version 1.5
            ButtonStep1.Visible = False 'version 1.5
            ButtonStep2.Visible = False 'version 1.5
            ButtonStep3.Visible = False 'version 1.5
            ButtonDaysAway.Visible = False 'version 1.5
            LabelClose.Visible = False 'version 1.5
            LabelUpgrade.Visible = True 'version 1.5
            LinkLabelUpgrade.Visible = True 'version 1.5
        End If 'version 1.5
    End Sub

    Private Sub TimerWeekTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerWeekTime.Tick
        subWeekTime() 'version 1.5
        If WeekTime = "y" Then 'version 1.5
            Try
                My.Computer.Audio.Play("C:\i386\chimes.wav", AudioPlayMode.Background)
            Catch exc As Exception
            End Try
        End If 'version 1.5
    End Sub

    Private Sub LinkLabelUpgrade_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelUpgrade.LinkClicked
        OpenWebPage("http://www.listmaker.example/Shopping_List_Predictor/upgrade.htm") 'version 1.5
        End 'version 1.5
    End Sub

    Private Sub LinkLabelHomePage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelHomePage.LinkClicked
        OpenWebPage("http://www.listmaker.example/Shopping_List_Predictor/Shopping_List_Predictor.htm") 'version 1.5
    End Sub
    Private Sub subReg()
        OpenWebPage("http://www.listmaker.example/Shopping_List_Predictor/Purchase.htm")
        Me.Text = "Velritix ShoppingList Registration" 'version 1.5
        ButtonStep1.Visible = False 'version 1.5
        ButtonStep2.Visible = False 'version 1.5
        ButtonStep3.Visible = False 'version 1.5
        ButtonDaysAway.Visible = False 'version 1.5
        LabelClose.Visible = False 'version 1.5
        LabelContribute.Visible = False
        LinkLabelContribute.Visible = False
        LabelReceiptNumber.Visible = True
        TextBoxReceiptNumber.Visible = True
        ButtonRecNum.Visible = True
    End Sub
    Private tries As Integer = 0
    Private Sub ButtonRecNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRecNum.Click
        Dim RegistrationNumberCorrect As Char 'version 1.7.3
        If TextBoxReceiptNumber.Text = "XXXXX-XXXXX-XXXXX-XXXXX-XXXXX" Then
            RegistrationNumberCorrect = "y"
        Else
            RegistrationNumberCorrect = "n"
        End If
        If RegistrationNumberCorrect = "y" Then
            Dim DirectoryInfoApplicationData As DirectoryInfo 'version 1.5 create log contact file paths
            Dim DirectoryInfoShoppingListPredictor As DirectoryInfo 'version 1.5 create log contact file paths
            DirectoryInfoApplicationData = New DirectoryInfo("C:\Documents and Settings\" & Environment.UserName & "\Application Data") 'version 1.5 create log contact file paths
            DirectoryInfoShoppingListPredictor = DirectoryInfoApplicationData.CreateSubdirectory("Shopping List Predictor") 'version 1.5 create log contact file paths
            Dim sw As StreamWriter = New StreamWriter("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\Registration.inf") 'version 1.7
            sw.Write("Product Registered") 'version 1.7
            sw.Close()
            ButtonStep1.Visible = True 'version 1.5
            ButtonStep2.Visible = True 'version 1.5
            ButtonStep3.Visible = True 'version 1.5
            ButtonDaysAway.Visible = True 'version 1.5
            LabelClose.Visible = True 'version 1.5
            LabelReceiptNumber.Visible = False 'version 1.5
            TextBoxReceiptNumber.Visible = False 'version 1.5
            ButtonRecNum.Visible = False 'version 1.5
            OpenWebPage("http://www.listmaker.example/Shopping_List_Predictor/Registration.htm")
            Me.Text = "Shopping List Predictor"
            subLoad() 'version 1.7.1 not debugger
        Else
            ErrorMessage("Error", "Not your Product Key") 'version 1.5 errormessage
            tries = tries + 1
            If tries = 2 Then
                End
            End If
        End If
    End Sub

    Private Sub ErrorMessage(ByVal Title As String, ByVal ErrorText As String) 'version 1.5
        FormError.Text = Title 'version 1.5 errormessage
        FormError.LabelError.Text = ErrorText 'version 1.5 errormessage
        FormError.Show() 'version 1.5
        TimerError.Interval = (Len(Title) + Len(ErrorText)) * 128 'version 1.5
        TimerError.Enabled = True 'version 1.5
    End Sub

    Private Sub TimerError_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerError.Tick
        TimerError.Enabled = False 'version 1.5
        FormError.Close() 'version 1.5
        TextBoxReceiptNumber.Text = "" 'version 1.5
    End Sub
    Private Sub OpenWebPage(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch excStart As System.ComponentModel.Win32Exception 'Mono 6 finds xdg-open but reports failure, so the page goes to xdg-open itself
            Process.Start("xdg-open", Address)
        End Try
    End Sub
    Private Sub ButtonDaysAway_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDaysAway.Click
        Dim FormDaysAway As FormDaysAway  ' 'version 1.8
        FormDaysAway = New FormDaysAway  ' 'version 1.8
        FormDaysAway.Show()
    End Sub
End Class
