<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HistoryAddress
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
        Me.components = New System.ComponentModel.Container()
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.AddressesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListDataSet1 = New RapidEmailSender.listDataSet()
        Me.AddressesTableAdapter1 = New RapidEmailSender.listDataSetTableAdapters.addressesTableAdapter()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        Me.DataGridViewX1.DataSource = Me.AddressesBindingSource
        Me.DataGridViewX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.ReadOnly = True
        Me.DataGridViewX1.TabIndex = 0
        '
        'AddressesBindingSource
        '
        Me.AddressesBindingSource.DataMember = "addresses"
        Me.AddressesBindingSource.DataSource = Me.ListDataSet1
        '
        'ListDataSet1
        '
        Me.ListDataSet1.DataSetName = "listDataSet"
        '
        'AddressesTableAdapter1
        '
        Me.AddressesTableAdapter1.ClearBeforeFill = True
        '
        'HistoryAddress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 350)
        Me.Controls.Add(Me.DataGridViewX1)
        Me.Name = "HistoryAddress"
        Me.Text = "Recipients"
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents AddressesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ListDataSet1 As RapidEmailSender.listDataSet
    Friend WithEvents AddressesTableAdapter1 As RapidEmailSender.listDataSetTableAdapters.addressesTableAdapter
End Class
