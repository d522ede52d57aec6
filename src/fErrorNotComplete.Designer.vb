<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fErrorNotComplete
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
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.butBack = New System.Windows.Forms.Button()
        Me.butPart = New System.Windows.Forms.Button()
        Me.butConstr = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 12)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(760, 290)
        '
        'butBack
        '
        Me.butBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.butBack.Location = New System.Drawing.Point(12, 312)
        Me.butBack.Name = "butBack"
        Me.butBack.Size = New System.Drawing.Size(240, 34)
        Me.butBack.Text = "BACK TO THE FORM"
        Me.butBack.UseVisualStyleBackColor = True
        '
        'butPart
        '
        Me.butPart.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.butPart.Location = New System.Drawing.Point(272, 312)
        Me.butPart.Name = "butPart"
        Me.butPart.Size = New System.Drawing.Size(240, 34)
        Me.butPart.Text = "SAVE AS PART"
        Me.butPart.UseVisualStyleBackColor = True
        '
        'butConstr
        '
        Me.butConstr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.butConstr.Location = New System.Drawing.Point(532, 312)
        Me.butConstr.Name = "butConstr"
        Me.butConstr.Size = New System.Drawing.Size(240, 34)
        Me.butConstr.Text = "SAVE AS CONSTR"
        Me.butConstr.UseVisualStyleBackColor = True
        '
        'fErrorNotComplete
        '
        Me.AcceptButton = Me.butBack
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.butBack
        Me.ClientSize = New System.Drawing.Size(784, 358)
        Me.Controls.Add(Me.butConstr)
        Me.Controls.Add(Me.butPart)
        Me.Controls.Add(Me.butBack)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "fErrorNotComplete"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NOT COMPLETE"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents butBack As System.Windows.Forms.Button
    Friend WithEvents butPart As System.Windows.Forms.Button
    Friend WithEvents butConstr As System.Windows.Forms.Button
End Class
