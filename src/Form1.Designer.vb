<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ButtonStep1 = New System.Windows.Forms.Button
        Me.ButtonStep2 = New System.Windows.Forms.Button
        Me.ButtonStep3 = New System.Windows.Forms.Button
        Me.ButtonShowDatabase = New System.Windows.Forms.Button
        Me.ShoppingDataSetForm1 = New Shopping_List_Predictor.ShoppingDataSetForm1
        Me.TableConstantsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableConstantsTableAdapter = New Shopping_List_Predictor.ShoppingDataSetForm1TableAdapters.TableConstantsTableAdapter
        Me.TableFoodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableFoodTableAdapter = New Shopping_List_Predictor.ShoppingDataSetForm1TableAdapters.TableFoodTableAdapter
        Me.LabelContribute = New System.Windows.Forms.Label
        Me.LinkLabelContribute = New System.Windows.Forms.LinkLabel
        Me.LinkLabelUpgrade = New System.Windows.Forms.LinkLabel
        Me.LabelUpgrade = New System.Windows.Forms.Label
        Me.TimerWeekTime = New System.Windows.Forms.Timer(Me.components)
        Me.LinkLabelHomePage = New System.Windows.Forms.LinkLabel
        Me.LabelClose = New System.Windows.Forms.Label
        Me.LabelReceiptNumber = New System.Windows.Forms.Label
        Me.TextBoxReceiptNumber = New System.Windows.Forms.TextBox
        Me.ButtonRecNum = New System.Windows.Forms.Button
        Me.TimerError = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonDaysAway = New System.Windows.Forms.Button
        CType(Me.ShoppingDataSetForm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableConstantsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableFoodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonStep1
        '
        Me.ButtonStep1.AutoSize = True
        Me.ButtonStep1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonStep1.Location = New System.Drawing.Point(96, 20)
        Me.ButtonStep1.Name = "ButtonStep1"
        Me.ButtonStep1.Size = New System.Drawing.Size(113, 23)
        Me.ButtonStep1.TabIndex = 0
        Me.ButtonStep1.Text = "Step 1 - Enter Stock"
        Me.ButtonStep1.UseVisualStyleBackColor = True
        '
        'ButtonStep2
        '
        Me.ButtonStep2.AutoSize = True
        Me.ButtonStep2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonStep2.Location = New System.Drawing.Point(96, 48)
        Me.ButtonStep2.Name = "ButtonStep2"
        Me.ButtonStep2.Size = New System.Drawing.Size(164, 23)
        Me.ButtonStep2.TabIndex = 1
        Me.ButtonStep2.Text = "Step 2 - Produce Shopping List"
        Me.ButtonStep2.UseVisualStyleBackColor = True
        '
        'ButtonStep3
        '
        Me.ButtonStep3.AutoSize = True
        Me.ButtonStep3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonStep3.Location = New System.Drawing.Point(96, 76)
        Me.ButtonStep3.Name = "ButtonStep3"
        Me.ButtonStep3.Size = New System.Drawing.Size(164, 23)
        Me.ButtonStep3.TabIndex = 2
        Me.ButtonStep3.Text = "Step 3 - Enter what you bought"
        Me.ButtonStep3.UseVisualStyleBackColor = True
        '
        'ButtonShowDatabase
        '
        Me.ButtonShowDatabase.AutoSize = True
        Me.ButtonShowDatabase.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonShowDatabase.Location = New System.Drawing.Point(96, 109)
        Me.ButtonShowDatabase.Name = "ButtonShowDatabase"
        Me.ButtonShowDatabase.Size = New System.Drawing.Size(93, 23)
        Me.ButtonShowDatabase.TabIndex = 13
        Me.ButtonShowDatabase.Text = "Show Database"
        Me.ButtonShowDatabase.UseVisualStyleBackColor = True
        Me.ButtonShowDatabase.Visible = False
        '
        'ShoppingDataSetForm1
        '
        Me.ShoppingDataSetForm1.DataSetName = "ShoppingDataSetForm1"
        Me.ShoppingDataSetForm1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableConstantsBindingSource
        '
        Me.TableConstantsBindingSource.DataMember = "TableConstants"
        Me.TableConstantsBindingSource.DataSource = Me.ShoppingDataSetForm1
        '
        'TableConstantsTableAdapter
        '
        Me.TableConstantsTableAdapter.ClearBeforeFill = True
        '
        'TableFoodBindingSource
        '
        Me.TableFoodBindingSource.DataMember = "TableFood"
        Me.TableFoodBindingSource.DataSource = Me.ShoppingDataSetForm1
        '
        'TableFoodTableAdapter
        '
        Me.TableFoodTableAdapter.ClearBeforeFill = True
        '
        'LabelContribute
        '
        Me.LabelContribute.AutoSize = True
        Me.LabelContribute.Location = New System.Drawing.Point(13, 160)
        Me.LabelContribute.Name = "LabelContribute"
        Me.LabelContribute.Size = New System.Drawing.Size(297, 13)
        Me.LabelContribute.TabIndex = 10
        Me.LabelContribute.Text = "To contribute to the maintenance costs of this software:- click"
        '
        'LinkLabelContribute
        '
        Me.LinkLabelContribute.AutoSize = True
        Me.LinkLabelContribute.Location = New System.Drawing.Point(316, 160)
        Me.LinkLabelContribute.Name = "LinkLabelContribute"
        Me.LinkLabelContribute.Size = New System.Drawing.Size(28, 13)
        Me.LinkLabelContribute.TabIndex = 11
        Me.LinkLabelContribute.TabStop = True
        Me.LinkLabelContribute.Text = "here"
        '
        'LinkLabelUpgrade
        '
        Me.LinkLabelUpgrade.AutoSize = True
        Me.LinkLabelUpgrade.Location = New System.Drawing.Point(246, 76)
        Me.LinkLabelUpgrade.Name = "LinkLabelUpgrade"
        Me.LinkLabelUpgrade.Size = New System.Drawing.Size(28, 13)
        Me.LinkLabelUpgrade.TabIndex = 6
        Me.LinkLabelUpgrade.TabStop = True
        Me.LinkLabelUpgrade.Text = "here"
        Me.LinkLabelUpgrade.Visible = False
        '
        'LabelUpgrade
        '
        Me.LabelUpgrade.AutoSize = True
        Me.LabelUpgrade.Location = New System.Drawing.Point(83, 76)
        Me.LabelUpgrade.Name = "LabelUpgrade"
        Me.LabelUpgrade.Size = New System.Drawing.Size(157, 13)
        Me.LabelUpgrade.TabIndex = 5
        Me.LabelUpgrade.Text = "To get the latest upgrade:- click"
        Me.LabelUpgrade.Visible = False
        '
        'LinkLabelHomePage
        '
        Me.LinkLabelHomePage.AutoSize = True
        Me.LinkLabelHomePage.Location = New System.Drawing.Point(155, 182)
        Me.LinkLabelHomePage.Name = "LinkLabelHomePage"
        Me.LinkLabelHomePage.Size = New System.Drawing.Size(46, 13)
        Me.LinkLabelHomePage.TabIndex = 12
        Me.LinkLabelHomePage.TabStop = True
        Me.LinkLabelHomePage.Text = "Website"
        '
        'LabelClose
        '
        Me.LabelClose.AutoSize = True
        Me.LabelClose.Location = New System.Drawing.Point(93, 132)
        Me.LabelClose.Name = "LabelClose"
        Me.LabelClose.Size = New System.Drawing.Size(208, 13)
        Me.LabelClose.TabIndex = 4
        Me.LabelClose.Text = "When finished click 'Close' to save all data"
        '
        'LabelReceiptNumber
        '
        Me.LabelReceiptNumber.AutoSize = True
        Me.LabelReceiptNumber.Location = New System.Drawing.Point(26, 84)
        Me.LabelReceiptNumber.Name = "LabelReceiptNumber"
        Me.LabelReceiptNumber.Size = New System.Drawing.Size(68, 13)
        Me.LabelReceiptNumber.TabIndex = 7
        Me.LabelReceiptNumber.Text = "Product Key:"
        Me.LabelReceiptNumber.Visible = False
        '
        'TextBoxReceiptNumber
        '
        Me.TextBoxReceiptNumber.Location = New System.Drawing.Point(94, 81)
        Me.TextBoxReceiptNumber.Name = "TextBoxReceiptNumber"
        Me.TextBoxReceiptNumber.Size = New System.Drawing.Size(195, 20)
        Me.TextBoxReceiptNumber.TabIndex = 8
        Me.TextBoxReceiptNumber.Visible = False
        '
        'ButtonRecNum
        '
        Me.ButtonRecNum.AutoSize = True
        Me.ButtonRecNum.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonRecNum.Location = New System.Drawing.Point(289, 79)
        Me.ButtonRecNum.Name = "ButtonRecNum"
        Me.ButtonRecNum.Size = New System.Drawing.Size(42, 23)
        Me.ButtonRecNum.TabIndex = 9
        Me.ButtonRecNum.Text = "Enter"
        Me.ButtonRecNum.UseVisualStyleBackColor = True
        Me.ButtonRecNum.Visible = False
        '
        'ButtonDaysAway
        '
        Me.ButtonDaysAway.Location = New System.Drawing.Point(96, 104)
        Me.ButtonDaysAway.Name = "ButtonDaysAway"
        Me.ButtonDaysAway.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDaysAway.TabIndex = 3
        Me.ButtonDaysAway.Text = "Days away"
        Me.ButtonDaysAway.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(357, 219)
        Me.Controls.Add(Me.ButtonDaysAway)
        Me.Controls.Add(Me.ButtonRecNum)
        Me.Controls.Add(Me.TextBoxReceiptNumber)
        Me.Controls.Add(Me.LabelReceiptNumber)
        Me.Controls.Add(Me.LabelClose)
        Me.Controls.Add(Me.LinkLabelHomePage)
        Me.Controls.Add(Me.LinkLabelUpgrade)
        Me.Controls.Add(Me.LabelUpgrade)
        Me.Controls.Add(Me.LinkLabelContribute)
        Me.Controls.Add(Me.LabelContribute)
        Me.Controls.Add(Me.ButtonShowDatabase)
        Me.Controls.Add(Me.ButtonStep3)
        Me.Controls.Add(Me.ButtonStep2)
        Me.Controls.Add(Me.ButtonStep1)
        Me.Name = "Form1"
        Me.Text = "Shopping List Predictor"
        CType(Me.ShoppingDataSetForm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableConstantsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableFoodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonStep1 As System.Windows.Forms.Button
    Friend WithEvents ButtonStep2 As System.Windows.Forms.Button
    Friend WithEvents ButtonStep3 As System.Windows.Forms.Button
    Friend WithEvents ButtonShowDatabase As System.Windows.Forms.Button
    Friend WithEvents ShoppingDataSetForm1 As Shopping_List_Predictor.ShoppingDataSetForm1
    Friend WithEvents TableConstantsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableConstantsTableAdapter As Shopping_List_Predictor.ShoppingDataSetForm1TableAdapters.TableConstantsTableAdapter
    Friend WithEvents TableFoodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableFoodTableAdapter As Shopping_List_Predictor.ShoppingDataSetForm1TableAdapters.TableFoodTableAdapter
    Friend WithEvents LabelContribute As System.Windows.Forms.Label
    Friend WithEvents LinkLabelContribute As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelUpgrade As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelUpgrade As System.Windows.Forms.Label
    Friend WithEvents TimerWeekTime As System.Windows.Forms.Timer
    Friend WithEvents LinkLabelHomePage As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelClose As System.Windows.Forms.Label
    Friend WithEvents LabelReceiptNumber As System.Windows.Forms.Label
    Friend WithEvents TextBoxReceiptNumber As System.Windows.Forms.TextBox
    Friend WithEvents ButtonRecNum As System.Windows.Forms.Button
    Friend WithEvents TimerError As System.Windows.Forms.Timer
    Friend WithEvents ButtonDaysAway As System.Windows.Forms.Button

End Class
