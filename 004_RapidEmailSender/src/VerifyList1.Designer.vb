<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VerifyList1
    Inherits DevComponents.DotNetBar.Office2007Form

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.AddressesTableAdapter1 = New RapidEmailSender.listDataSetTableAdapters.addressesTableAdapter()
        Me.ListDataSet1 = New RapidEmailSender.listDataSet()
        CType(Me.ListDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(12, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(360, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Verifying..."
        '
        'ButtonX1
        '
        Me.ButtonX1.Enabled = False
        Me.ButtonX1.Location = New System.Drawing.Point(297, 45)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "Close"
        '
        'AddressesTableAdapter1
        '
        Me.AddressesTableAdapter1.ClearBeforeFill = True
        '
        'ListDataSet1
        '
        Me.ListDataSet1.DataSetName = "listDataSet"
        '
        'VerifyList1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(385, 80)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.ButtonX1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "VerifyList1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Verify List"
        CType(Me.ListDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddressesTableAdapter1 As RapidEmailSender.listDataSetTableAdapters.addressesTableAdapter
    Friend WithEvents ListDataSet1 As RapidEmailSender.listDataSet
End Class
