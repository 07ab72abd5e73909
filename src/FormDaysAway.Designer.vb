<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDaysAway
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
        Me.components = New System.ComponentModel.Container()
        Me.LabelDaysAway = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ShoppingDataSetDaysAway = New Shopping_List_Predictor.ShoppingDataSetDaysAway()
        Me.TableFoodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableFoodTableAdapter = New Shopping_List_Predictor.ShoppingDataSetDaysAwayTableAdapters.TableFoodTableAdapter()
        Me.TimerError = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.ShoppingDataSetDaysAway, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableFoodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelDaysAway
        '
        Me.LabelDaysAway.AutoSize = True
        Me.LabelDaysAway.Location = New System.Drawing.Point(74, 100)
        Me.LabelDaysAway.Name = "LabelDaysAway"
        Me.LabelDaysAway.Size = New System.Drawing.Size(65, 13)
        Me.LabelDaysAway.TabIndex = 0
        Me.LabelDaysAway.Text = "Days away:-"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(153, 97)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(20, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.Location = New System.Drawing.Point(187, 95)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Enter"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ShoppingDataSetDaysAway
        '
        Me.ShoppingDataSetDaysAway.DataSetName = "ShoppingDataSetDaysAway"
        Me.ShoppingDataSetDaysAway.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableFoodBindingSource
        '
        Me.TableFoodBindingSource.DataMember = "TableFood"
        Me.TableFoodBindingSource.DataSource = Me.ShoppingDataSetDaysAway
        '
        'TableFoodTableAdapter
        '
        Me.TableFoodTableAdapter.ClearBeforeFill = True
        '
        'TimerError
        '
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 39)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "If you have spent some days away from using this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "program, e.g. on holiday, then you need to tell " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the program; so its prediction" & _
            "s remain valid."
        '
        'FormDaysAway
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(302, 150)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LabelDaysAway)
        Me.Name = "FormDaysAway"
        Me.Text = "Days away"
        CType(Me.ShoppingDataSetDaysAway, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableFoodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelDaysAway As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ShoppingDataSetDaysAway As Shopping_List_Predictor.ShoppingDataSetDaysAway
    Friend WithEvents TableFoodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableFoodTableAdapter As Shopping_List_Predictor.ShoppingDataSetDaysAwayTableAdapters.TableFoodTableAdapter
    Friend WithEvents TimerError As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
