<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConnecting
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
        Me.LabelConnecting = New System.Windows.Forms.Label()
        Me.SuspendLayout
        '
        'LabelConnecting
        '
        Me.LabelConnecting.AutoSize = true
        Me.LabelConnecting.Location = New System.Drawing.Point(115, 9)
        Me.LabelConnecting.Name = "LabelConnecting"
        Me.LabelConnecting.Size = New System.Drawing.Size(101, 13)
        Me.LabelConnecting.TabIndex = 0
        Me.LabelConnecting.Text = "Loading your data..."
        '
        'FormConnecting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 0)
        Me.Controls.Add(Me.LabelConnecting)
        Me.Name = "FormConnecting"
        Me.Text = "Shopping List Predictor - Loading your data..."
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents LabelConnecting As System.Windows.Forms.Label
End Class
