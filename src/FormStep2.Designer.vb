<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStep2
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
        Dim TotalDaysLabel As System.Windows.Forms.Label
        Dim DaysNextShopLabel As System.Windows.Forms.Label
        Dim TimesPerWeekLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStep2))
        Me.ShoppingDataSetStep2 = New Shopping_List_Predictor.ShoppingDataSetStep2
        Me.TableConstantsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableConstantsTableAdapter = New Shopping_List_Predictor.ShoppingDataSetStep2TableAdapters.TableConstantsTableAdapter
        Me.TableConstantsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TableConstantsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.TotalDaysTextBox = New System.Windows.Forms.TextBox
        Me.DaysNextShopTextBox = New System.Windows.Forms.TextBox
        Me.TimesPerWeekTextBox = New System.Windows.Forms.TextBox
        Me.ButtonShoppingList = New System.Windows.Forms.Button
        Me.TableFoodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableFoodTableAdapter = New Shopping_List_Predictor.ShoppingDataSetStep2TableAdapters.TableFoodTableAdapter
        TotalDaysLabel = New System.Windows.Forms.Label
        DaysNextShopLabel = New System.Windows.Forms.Label
        TimesPerWeekLabel = New System.Windows.Forms.Label
        CType(Me.ShoppingDataSetStep2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableConstantsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableConstantsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableConstantsBindingNavigator.SuspendLayout()
        CType(Me.TableFoodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TotalDaysLabel
        '
        TotalDaysLabel.AutoSize = True
        TotalDaysLabel.Location = New System.Drawing.Point(21, 23)
        TotalDaysLabel.Name = "TotalDaysLabel"
        TotalDaysLabel.Size = New System.Drawing.Size(167, 13)
        TotalDaysLabel.TabIndex = 3
        TotalDaysLabel.Text = "Eventual wanted total days stock:"
        '
        'DaysNextShopLabel
        '
        DaysNextShopLabel.AutoSize = True
        DaysNextShopLabel.Location = New System.Drawing.Point(83, 49)
        DaysNextShopLabel.Name = "DaysNextShopLabel"
        DaysNextShopLabel.Size = New System.Drawing.Size(105, 13)
        DaysNextShopLabel.TabIndex = 5
        DaysNextShopLabel.Text = "Days until next shop:"
        '
        'TimesPerWeekLabel
        '
        TimesPerWeekLabel.AutoSize = True
        TimesPerWeekLabel.Location = New System.Drawing.Point(77, 75)
        TimesPerWeekLabel.Name = "TimesPerWeekLabel"
        TimesPerWeekLabel.Size = New System.Drawing.Size(111, 13)
        TimesPerWeekLabel.TabIndex = 9
        TimesPerWeekLabel.Text = "Times shop per week:"
        '
        'ShoppingDataSetStep2
        '
        Me.ShoppingDataSetStep2.DataSetName = "ShoppingDataSetStep2"
        Me.ShoppingDataSetStep2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableConstantsBindingSource
        '
        Me.TableConstantsBindingSource.DataMember = "TableConstants"
        Me.TableConstantsBindingSource.DataSource = Me.ShoppingDataSetStep2
        '
        'TableConstantsTableAdapter
        '
        Me.TableConstantsTableAdapter.ClearBeforeFill = True
        '
        'TableConstantsBindingNavigator
        '
        Me.TableConstantsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TableConstantsBindingNavigator.BindingSource = Me.TableConstantsBindingSource
        Me.TableConstantsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TableConstantsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TableConstantsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TableConstantsBindingNavigatorSaveItem})
        Me.TableConstantsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TableConstantsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TableConstantsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TableConstantsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TableConstantsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TableConstantsBindingNavigator.Name = "TableConstantsBindingNavigator"
        Me.TableConstantsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TableConstantsBindingNavigator.Size = New System.Drawing.Size(297, 25)
        Me.TableConstantsBindingNavigator.TabIndex = 0
        Me.TableConstantsBindingNavigator.Text = "BindingNavigator1"
        Me.TableConstantsBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TableConstantsBindingNavigatorSaveItem
        '
        Me.TableConstantsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TableConstantsBindingNavigatorSaveItem.Image = CType(resources.GetObject("TableConstantsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TableConstantsBindingNavigatorSaveItem.Name = "TableConstantsBindingNavigatorSaveItem"
        Me.TableConstantsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TableConstantsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TotalDaysTextBox
        '
        Me.TotalDaysTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TableConstantsBindingSource, "TotalDays", True))
        Me.TotalDaysTextBox.Location = New System.Drawing.Point(194, 20)
        Me.TotalDaysTextBox.Name = "TotalDaysTextBox"
        Me.TotalDaysTextBox.Size = New System.Drawing.Size(40, 20)
        Me.TotalDaysTextBox.TabIndex = 4
        '
        'DaysNextShopTextBox
        '
        Me.DaysNextShopTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TableConstantsBindingSource, "DaysNextShop", True))
        Me.DaysNextShopTextBox.Location = New System.Drawing.Point(194, 46)
        Me.DaysNextShopTextBox.Name = "DaysNextShopTextBox"
        Me.DaysNextShopTextBox.Size = New System.Drawing.Size(40, 20)
        Me.DaysNextShopTextBox.TabIndex = 6
        '
        'TimesPerWeekTextBox
        '
        Me.TimesPerWeekTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TableConstantsBindingSource, "TimesPerWeek", True))
        Me.TimesPerWeekTextBox.Location = New System.Drawing.Point(194, 72)
        Me.TimesPerWeekTextBox.Name = "TimesPerWeekTextBox"
        Me.TimesPerWeekTextBox.Size = New System.Drawing.Size(40, 20)
        Me.TimesPerWeekTextBox.TabIndex = 10
        '
        'ButtonShoppingList
        '
        Me.ButtonShoppingList.AutoSize = True
        Me.ButtonShoppingList.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonShoppingList.Location = New System.Drawing.Point(194, 107)
        Me.ButtonShoppingList.Name = "ButtonShoppingList"
        Me.ButtonShoppingList.Size = New System.Drawing.Size(81, 23)
        Me.ButtonShoppingList.TabIndex = 11
        Me.ButtonShoppingList.Text = "Shopping List"
        Me.ButtonShoppingList.UseVisualStyleBackColor = True
        '
        'TableFoodBindingSource
        '
        Me.TableFoodBindingSource.DataMember = "TableFood"
        Me.TableFoodBindingSource.DataSource = Me.ShoppingDataSetStep2
        '
        'TableFoodTableAdapter
        '
        Me.TableFoodTableAdapter.ClearBeforeFill = True
        '
        'FormStep2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(297, 150)
        Me.Controls.Add(Me.ButtonShoppingList)
        Me.Controls.Add(TotalDaysLabel)
        Me.Controls.Add(Me.TotalDaysTextBox)
        Me.Controls.Add(DaysNextShopLabel)
        Me.Controls.Add(Me.DaysNextShopTextBox)
        Me.Controls.Add(TimesPerWeekLabel)
        Me.Controls.Add(Me.TimesPerWeekTextBox)
        Me.Controls.Add(Me.TableConstantsBindingNavigator)
        Me.Name = "FormStep2"
        Me.Text = "Step 2 - Produce Shopping List"
        CType(Me.ShoppingDataSetStep2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableConstantsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableConstantsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableConstantsBindingNavigator.ResumeLayout(False)
        Me.TableConstantsBindingNavigator.PerformLayout()
        CType(Me.TableFoodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShoppingDataSetStep2 As Shopping_List_Predictor.ShoppingDataSetStep2
    Friend WithEvents TableConstantsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableConstantsTableAdapter As Shopping_List_Predictor.ShoppingDataSetStep2TableAdapters.TableConstantsTableAdapter
    Friend WithEvents TableConstantsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TableConstantsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TotalDaysTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DaysNextShopTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TimesPerWeekTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonShoppingList As System.Windows.Forms.Button
    Friend WithEvents TableFoodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableFoodTableAdapter As Shopping_List_Predictor.ShoppingDataSetStep2TableAdapters.TableFoodTableAdapter
End Class
