<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelScreen = New System.Windows.Forms.Panel()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListDataSet = New RapidEmailSender.listDataSet()
        Me.ListsTableAdapter = New RapidEmailSender.listDataSetTableAdapters.listsTableAdapter()
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX()
        Me.ComboBoxEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1})
        Me.Bar1.Name = "Bar1"
        Me.Bar1.TabIndex = 3
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.Image = Global.RapidEmailSender.My.Resources.Resources.Home
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Main Window"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonX1, Me.ButtonX2, Me.ButtonX3, Me.ButtonX4, Me.ButtonX5, Me.ButtonX6, Me.ButtonX7, Me.ButtonX8, Me.ButtonX9})
        Me.GroupPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.TabIndex = 0
        '
        'ButtonX1
        '
        Me.ButtonX1.Location = New System.Drawing.Point(12, 12)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(150, 50)
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.Tag = "Lists"
        Me.ButtonX1.Text = "Manage Lists"
        '
        'ButtonX2
        '
        Me.ButtonX2.Location = New System.Drawing.Point(172, 12)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(150, 50)
        Me.ButtonX2.TabIndex = 1
        Me.ButtonX2.Tag = "Sender"
        Me.ButtonX2.Text = "Sender Settings"
        '
        'ButtonX3
        '
        Me.ButtonX3.Location = New System.Drawing.Point(332, 12)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(150, 50)
        Me.ButtonX3.TabIndex = 2
        Me.ButtonX3.Tag = "Export"
        Me.ButtonX3.Text = "Export List"
        '
        'ButtonX4
        '
        Me.ButtonX4.Location = New System.Drawing.Point(12, 72)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(150, 50)
        Me.ButtonX4.TabIndex = 3
        Me.ButtonX4.Tag = "VerifyList"
        Me.ButtonX4.Text = "Verify List"
        '
        'ButtonX5
        '
        Me.ButtonX5.Location = New System.Drawing.Point(172, 72)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(150, 50)
        Me.ButtonX5.TabIndex = 4
        Me.ButtonX5.Tag = "History"
        Me.ButtonX5.Text = "History"
        '
        'ButtonX6
        '
        Me.ButtonX6.Location = New System.Drawing.Point(332, 72)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(150, 50)
        Me.ButtonX6.TabIndex = 5
        Me.ButtonX6.Tag = "Backup"
        Me.ButtonX6.Text = "Backup"
        '
        'ButtonX7
        '
        Me.ButtonX7.Location = New System.Drawing.Point(12, 132)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(150, 50)
        Me.ButtonX7.TabIndex = 6
        Me.ButtonX7.Tag = "Restore"
        Me.ButtonX7.Text = "Restore"
        '
        'ButtonX8
        '
        Me.ButtonX8.Location = New System.Drawing.Point(172, 132)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(150, 50)
        Me.ButtonX8.TabIndex = 7
        Me.ButtonX8.Tag = "SocialMain"
        Me.ButtonX8.Text = "Social Bookmarks"
        '
        'ButtonX9
        '
        Me.ButtonX9.Location = New System.Drawing.Point(332, 132)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(150, 50)
        Me.ButtonX9.TabIndex = 8
        Me.ButtonX9.Tag = "GoogleAnalyticsMain"
        Me.ButtonX9.Text = "Google Analytics"
        '
        'PanelScreen
        '
        Me.PanelScreen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelScreen.Name = "PanelScreen"
        Me.PanelScreen.TabIndex = 1
        Me.PanelScreen.Visible = False
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Controls.Add(Me.DataGridViewX1)
        Me.GroupPanel2.Controls.Add(Me.ButtonX10)
        Me.GroupPanel2.Controls.Add(Me.ComboBoxEx1)
        Me.GroupPanel2.Controls.Add(Me.CheckBoxX1)
        Me.GroupPanel2.Controls.Add(Me.ButtonX11)
        Me.GroupPanel2.Controls.Add(Me.ButtonX12)
        Me.GroupPanel2.Controls.Add(Me.ButtonX13)
        Me.GroupPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.TabIndex = 2
        Me.GroupPanel2.Visible = False
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AutoGenerateColumns = False
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn})
        Me.DataGridViewX1.DataSource = Me.ListsBindingSource
        Me.DataGridViewX1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.Size = New System.Drawing.Size(300, 250)
        Me.DataGridViewX1.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "List"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'ListsBindingSource
        '
        Me.ListsBindingSource.DataMember = "lists"
        Me.ListsBindingSource.DataSource = Me.ListDataSet
        '
        'ListDataSet
        '
        Me.ListDataSet.DataSetName = "listDataSet"
        '
        'ListsTableAdapter
        '
        Me.ListsTableAdapter.ClearBeforeFill = True
        '
        'ButtonX10
        '
        Me.ButtonX10.Location = New System.Drawing.Point(162, 270)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(150, 30)
        Me.ButtonX10.TabIndex = 1
        Me.ButtonX10.Text = "Save Lists"
        '
        'ComboBoxEx1
        '
        Me.ComboBoxEx1.DisplayMember = "Text"
        Me.ComboBoxEx1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEx1.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3})
        Me.ComboBoxEx1.Location = New System.Drawing.Point(325, 12)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(150, 21)
        Me.ComboBoxEx1.TabIndex = 2
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Add to List"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Delete from List"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Add as Unconfirmed"
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.Location = New System.Drawing.Point(325, 40)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(150, 23)
        Me.CheckBoxX1.TabIndex = 3
        Me.CheckBoxX1.Text = "Remove Duplicates"
        '
        'ButtonX11
        '
        Me.ButtonX11.Location = New System.Drawing.Point(325, 70)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(150, 30)
        Me.ButtonX11.TabIndex = 4
        Me.ButtonX11.Text = "Import from Outlook"
        '
        'ButtonX12
        '
        Me.ButtonX12.Location = New System.Drawing.Point(325, 270)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(150, 30)
        Me.ButtonX12.TabIndex = 5
        Me.ButtonX12.Text = "Back"
        '
        'ButtonX13
        '
        Me.ButtonX13.Location = New System.Drawing.Point(12, 270)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(140, 30)
        Me.ButtonX13.TabIndex = 6
        Me.ButtonX13.Text = "New List"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 390)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.PanelScreen)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "Form1"
        Me.Text = Global.RapidEmailSender.My.MySettings.Default.ProgramName
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelScreen As System.Windows.Forms.Panel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ListsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ListDataSet As RapidEmailSender.listDataSet
    Friend WithEvents ListsTableAdapter As RapidEmailSender.listDataSetTableAdapters.listsTableAdapter
    Friend WithEvents ButtonX10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ComboBoxEx1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
End Class
