<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSummary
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
        Me.ListReport = New System.Windows.Forms.ListBox()
        Me.ListVillages = New System.Windows.Forms.ListBox()
        Me.ListDates = New System.Windows.Forms.ListBox()
        Me.butExport = New System.Windows.Forms.Button()
        Me.rbVillage = New System.Windows.Forms.RadioButton()
        Me.rbDate = New System.Windows.Forms.RadioButton()
        Me.ListReportRaw = New System.Windows.Forms.ListBox()
        Me.ListReportSorted = New System.Windows.Forms.ListBox()
        Me.butShow = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'ListReport
        '
        Me.ListReport.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListReport.FormattingEnabled = True
        Me.ListReport.ItemHeight = 18
        Me.ListReport.Location = New System.Drawing.Point(3, 3)
        Me.ListReport.Name = "ListReport"
        Me.ListReport.Size = New System.Drawing.Size(795, 364)
        Me.ListReport.TabIndex = 0
        '
        'ListVillages
        '
        Me.ListVillages.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListVillages.FormattingEnabled = True
        Me.ListVillages.ItemHeight = 16
        Me.ListVillages.Location = New System.Drawing.Point(832, 3)
        Me.ListVillages.Name = "ListVillages"
        Me.ListVillages.Size = New System.Drawing.Size(347, 164)
        Me.ListVillages.TabIndex = 1
        '
        'ListDates
        '
        Me.ListDates.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListDates.FormattingEnabled = True
        Me.ListDates.ItemHeight = 16
        Me.ListDates.Location = New System.Drawing.Point(1185, 3)
        Me.ListDates.Name = "ListDates"
        Me.ListDates.Size = New System.Drawing.Size(179, 164)
        Me.ListDates.TabIndex = 2
        '
        'butExport
        '
        Me.butExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butExport.Location = New System.Drawing.Point(651, 380)
        Me.butExport.Name = "butExport"
        Me.butExport.Size = New System.Drawing.Size(147, 80)
        Me.butExport.TabIndex = 465
        Me.butExport.Text = "EXPORT"
        Me.butExport.UseVisualStyleBackColor = True
        '
        'rbVillage
        '
        Me.rbVillage.AutoSize = True
        Me.rbVillage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.rbVillage.Location = New System.Drawing.Point(167, 426)
        Me.rbVillage.Name = "rbVillage"
        Me.rbVillage.Size = New System.Drawing.Size(178, 21)
        Me.rbVillage.TabIndex = 466
        Me.rbVillage.Text = "Sort by Village Name"
        Me.rbVillage.UseVisualStyleBackColor = True
        '
        'rbDate
        '
        Me.rbDate.AutoSize = True
        Me.rbDate.Checked = True
        Me.rbDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.rbDate.Location = New System.Drawing.Point(167, 390)
        Me.rbDate.Name = "rbDate"
        Me.rbDate.Size = New System.Drawing.Size(172, 21)
        Me.rbDate.TabIndex = 467
        Me.rbDate.TabStop = True
        Me.rbDate.Text = "Sort by Survey Date"
        Me.rbDate.UseVisualStyleBackColor = True
        '
        'ListReportRaw
        '
        Me.ListReportRaw.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListReportRaw.FormattingEnabled = True
        Me.ListReportRaw.ItemHeight = 16
        Me.ListReportRaw.Location = New System.Drawing.Point(832, 175)
        Me.ListReportRaw.Name = "ListReportRaw"
        Me.ListReportRaw.Size = New System.Drawing.Size(621, 100)
        Me.ListReportRaw.TabIndex = 468
        '
        'ListReportSorted
        '
        Me.ListReportSorted.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListReportSorted.FormattingEnabled = True
        Me.ListReportSorted.ItemHeight = 16
        Me.ListReportSorted.Location = New System.Drawing.Point(832, 293)
        Me.ListReportSorted.Name = "ListReportSorted"
        Me.ListReportSorted.Size = New System.Drawing.Size(621, 100)
        Me.ListReportSorted.Sorted = True
        Me.ListReportSorted.TabIndex = 469
        '
        'butShow
        '
        Me.butShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.butShow.Location = New System.Drawing.Point(3, 380)
        Me.butShow.Name = "butShow"
        Me.butShow.Size = New System.Drawing.Size(147, 80)
        Me.butShow.TabIndex = 470
        Me.butShow.Text = "SHOW REPORT"
        Me.butShow.UseVisualStyleBackColor = True
        '
        'fSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(806, 472)
        Me.Controls.Add(Me.butShow)
        Me.Controls.Add(Me.ListReportSorted)
        Me.Controls.Add(Me.ListReportRaw)
        Me.Controls.Add(Me.rbDate)
        Me.Controls.Add(Me.rbVillage)
        Me.Controls.Add(Me.butExport)
        Me.Controls.Add(Me.ListDates)
        Me.Controls.Add(Me.ListVillages)
        Me.Controls.Add(Me.ListReport)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fSummary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SUMMARY"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListReport As System.Windows.Forms.ListBox
    Friend WithEvents ListVillages As System.Windows.Forms.ListBox
    Friend WithEvents ListDates As System.Windows.Forms.ListBox
    Friend WithEvents butExport As System.Windows.Forms.Button
    Friend WithEvents rbVillage As System.Windows.Forms.RadioButton
    Friend WithEvents rbDate As System.Windows.Forms.RadioButton
    Friend WithEvents ListReportRaw As System.Windows.Forms.ListBox
    Friend WithEvents ListReportSorted As System.Windows.Forms.ListBox
    Friend WithEvents butShow As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
