<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStep2ShoppingList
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
        Dim TotalListLabel As System.Windows.Forms.Label
        Me.TableFoodDataGridView = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.MonthlyCostLabel = New System.Windows.Forms.Label
        Me.MonthlyExpenditureLabel1 = New System.Windows.Forms.Label
        Me.TotalListLabel1 = New System.Windows.Forms.Label
        Me.TableConstantsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShoppingDataSetStep2ShoppingList = New Shopping_List_Predictor.ShoppingDataSetStep2ShoppingList
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TableFoodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableFoodTableAdapter = New Shopping_List_Predictor.ShoppingDataSetStep2ShoppingListTableAdapters.TableFoodTableAdapter
        Me.TableConstantsTableAdapter = New Shopping_List_Predictor.ShoppingDataSetStep2ShoppingListTableAdapters.TableConstantsTableAdapter
        Me.TableFoodAllBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableFoodAllTableAdapter = New Shopping_List_Predictor.ShoppingDataSetStep2ShoppingListTableAdapters.TableFoodAllTableAdapter
        TotalListLabel = New System.Windows.Forms.Label
        CType(Me.TableFoodDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableConstantsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoppingDataSetStep2ShoppingList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableFoodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableFoodAllBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TotalListLabel
        '
        TotalListLabel.AutoSize = True
        TotalListLabel.Location = New System.Drawing.Point(185, 268)
        TotalListLabel.Name = "TotalListLabel"
        TotalListLabel.Size = New System.Drawing.Size(49, 13)
        TotalListLabel.TabIndex = 17
        TotalListLabel.Text = "Total bill:"
        '
        'TableFoodDataGridView
        '
        Me.TableFoodDataGridView.AllowUserToAddRows = False
        Me.TableFoodDataGridView.AllowUserToDeleteRows = False
        Me.TableFoodDataGridView.AutoGenerateColumns = False
        Me.TableFoodDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableFoodDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn9})
        Me.TableFoodDataGridView.DataSource = Me.TableFoodBindingSource
        Me.TableFoodDataGridView.Location = New System.Drawing.Point(37, 32)
        Me.TableFoodDataGridView.Name = "TableFoodDataGridView"
        Me.TableFoodDataGridView.ReadOnly = True
        Me.TableFoodDataGridView.Size = New System.Drawing.Size(260, 220)
        Me.TableFoodDataGridView.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(101, 321)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "When finished click 'Close'"
        '
        'MonthlyCostLabel
        '
        Me.MonthlyCostLabel.AutoSize = True
        Me.MonthlyCostLabel.Location = New System.Drawing.Point(240, 294)
        Me.MonthlyCostLabel.Name = "MonthlyCostLabel"
        Me.MonthlyCostLabel.Size = New System.Drawing.Size(27, 13)
        Me.MonthlyCostLabel.TabIndex = 20
        Me.MonthlyCostLabel.Text = "cost"
        '
        'MonthlyExpenditureLabel1
        '
        Me.MonthlyExpenditureLabel1.AutoSize = True
        Me.MonthlyExpenditureLabel1.Location = New System.Drawing.Point(129, 294)
        Me.MonthlyExpenditureLabel1.Name = "MonthlyExpenditureLabel1"
        Me.MonthlyExpenditureLabel1.Size = New System.Drawing.Size(105, 13)
        Me.MonthlyExpenditureLabel1.TabIndex = 19
        Me.MonthlyExpenditureLabel1.Text = "Monthly expenditure:"
        '
        'TotalListLabel1
        '
        Me.TotalListLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TableConstantsBindingSource, "TotalList", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TotalListLabel1.Location = New System.Drawing.Point(240, 268)
        Me.TotalListLabel1.Name = "TotalListLabel1"
        Me.TotalListLabel1.Size = New System.Drawing.Size(58, 13)
        Me.TotalListLabel1.TabIndex = 18
        '
        'TableConstantsBindingSource
        '
        Me.TableConstantsBindingSource.DataMember = "TableConstants"
        Me.TableConstantsBindingSource.DataSource = Me.ShoppingDataSetStep2ShoppingList
        '
        'ShoppingDataSetStep2ShoppingList
        '
        Me.ShoppingDataSetStep2ShoppingList.DataSetName = "ShoppingDataSetStep2ShoppingList"
        Me.ShoppingDataSetStep2ShoppingList.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Food"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Food"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ToBuy"
        Me.DataGridViewTextBoxColumn9.HeaderText = "To Buy"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'TableFoodBindingSource
        '
        Me.TableFoodBindingSource.DataMember = "TableFood"
        Me.TableFoodBindingSource.DataSource = Me.ShoppingDataSetStep2ShoppingList
        '
        'TableFoodTableAdapter
        '
        Me.TableFoodTableAdapter.ClearBeforeFill = True
        '
        'TableConstantsTableAdapter
        '
        Me.TableConstantsTableAdapter.ClearBeforeFill = True
        '
        'TableFoodAllBindingSource
        '
        Me.TableFoodAllBindingSource.DataMember = "TableFoodAll"
        Me.TableFoodAllBindingSource.DataSource = Me.ShoppingDataSetStep2ShoppingList
        '
        'TableFoodAllTableAdapter
        '
        Me.TableFoodAllTableAdapter.ClearBeforeFill = True
        '
        'FormStep2ShoppingList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(335, 342)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MonthlyCostLabel)
        Me.Controls.Add(Me.MonthlyExpenditureLabel1)
        Me.Controls.Add(TotalListLabel)
        Me.Controls.Add(Me.TotalListLabel1)
        Me.Controls.Add(Me.TableFoodDataGridView)
        Me.Name = "FormStep2ShoppingList"
        Me.Text = "Shopping List"
        CType(Me.TableFoodDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableConstantsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoppingDataSetStep2ShoppingList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableFoodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableFoodAllBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShoppingDataSetStep2ShoppingList As Shopping_List_Predictor.ShoppingDataSetStep2ShoppingList
    Friend WithEvents TableFoodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableFoodTableAdapter As Shopping_List_Predictor.ShoppingDataSetStep2ShoppingListTableAdapters.TableFoodTableAdapter
    Friend WithEvents TableFoodDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MonthlyCostLabel As System.Windows.Forms.Label
    Friend WithEvents MonthlyExpenditureLabel1 As System.Windows.Forms.Label
    Friend WithEvents TotalListLabel1 As System.Windows.Forms.Label
    Friend WithEvents TableConstantsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableConstantsTableAdapter As Shopping_List_Predictor.ShoppingDataSetStep2ShoppingListTableAdapters.TableConstantsTableAdapter
    Friend WithEvents TableFoodAllBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableFoodAllTableAdapter As Shopping_List_Predictor.ShoppingDataSetStep2ShoppingListTableAdapters.TableFoodAllTableAdapter
End Class
