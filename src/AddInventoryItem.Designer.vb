<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddInventoryItem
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
        Dim CostLabel As System.Windows.Forms.Label
        Dim InStockLabel As System.Windows.Forms.Label
        Dim ItemDescriptionLabel As System.Windows.Forms.Label
        Dim ItemNameLabel As System.Windows.Forms.Label
        Dim ItemNoLabel As System.Windows.Forms.Label
        Dim InventoryIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddInventoryItem))
        Me.BBSDataSet = New TalbeTec.BBSDataSet()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New TalbeTec.BBSDataSetTableAdapters.InventoryTableAdapter()
        Me.InventoryBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.InventoryBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.InventoryIDTextBox = New System.Windows.Forms.TextBox()
        Me.ItemNoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemNameTextBox = New System.Windows.Forms.TextBox()
        Me.ItemDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.InStockTextBox = New System.Windows.Forms.TextBox()
        Me.CostComboBox = New System.Windows.Forms.ComboBox()
        InventoryIDLabel = New System.Windows.Forms.Label()
        ItemNoLabel = New System.Windows.Forms.Label()
        ItemNameLabel = New System.Windows.Forms.Label()
        ItemDescriptionLabel = New System.Windows.Forms.Label()
        InStockLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        CType(Me.BBSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InventoryBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'BBSDataSet
        '
        Me.BBSDataSet.DataSetName = "BBSDataSet"
        Me.BBSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.BBSDataSet
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'InventoryBindingNavigator
        '
        Me.InventoryBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.InventoryBindingNavigator.BindingSource = Me.InventoryBindingSource
        Me.InventoryBindingNavigator.CountItem = Nothing
        Me.InventoryBindingNavigator.DeleteItem = Nothing
        Me.InventoryBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorSeparator2, Me.InventoryBindingNavigatorSaveItem})
        Me.InventoryBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.InventoryBindingNavigator.MoveFirstItem = Nothing
        Me.InventoryBindingNavigator.MoveLastItem = Nothing
        Me.InventoryBindingNavigator.MoveNextItem = Nothing
        Me.InventoryBindingNavigator.MovePreviousItem = Nothing
        Me.InventoryBindingNavigator.Name = "InventoryBindingNavigator"
        Me.InventoryBindingNavigator.PositionItem = Nothing
        Me.InventoryBindingNavigator.Size = New System.Drawing.Size(292, 25)
        Me.InventoryBindingNavigator.TabIndex = 0
        Me.InventoryBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(69, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'InventoryBindingNavigatorSaveItem
        '
        Me.InventoryBindingNavigatorSaveItem.Image = CType(resources.GetObject("InventoryBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.InventoryBindingNavigatorSaveItem.Name = "InventoryBindingNavigatorSaveItem"
        Me.InventoryBindingNavigatorSaveItem.Size = New System.Drawing.Size(77, 22)
        Me.InventoryBindingNavigatorSaveItem.Text = "Save Data"
        '
        'InventoryIDLabel
        '
        InventoryIDLabel.AutoSize = True
        InventoryIDLabel.Location = New System.Drawing.Point(29, 45)
        InventoryIDLabel.Name = "InventoryIDLabel"
        InventoryIDLabel.Size = New System.Drawing.Size(68, 13)
        InventoryIDLabel.TabIndex = 1
        InventoryIDLabel.Text = "Inventory ID:"
        '
        'InventoryIDTextBox
        '
        Me.InventoryIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryID", True))
        Me.InventoryIDTextBox.Location = New System.Drawing.Point(121, 42)
        Me.InventoryIDTextBox.Name = "InventoryIDTextBox"
        Me.InventoryIDTextBox.Size = New System.Drawing.Size(121, 20)
        Me.InventoryIDTextBox.TabIndex = 2
        '
        'ItemNoLabel
        '
        ItemNoLabel.AutoSize = True
        ItemNoLabel.Location = New System.Drawing.Point(29, 71)
        ItemNoLabel.Name = "ItemNoLabel"
        ItemNoLabel.Size = New System.Drawing.Size(47, 13)
        ItemNoLabel.TabIndex = 3
        ItemNoLabel.Text = "Item No:"
        '
        'ItemNoTextBox
        '
        Me.ItemNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemNo", True))
        Me.ItemNoTextBox.Location = New System.Drawing.Point(121, 68)
        Me.ItemNoTextBox.Name = "ItemNoTextBox"
        Me.ItemNoTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ItemNoTextBox.TabIndex = 4
        '
        'ItemNameLabel
        '
        ItemNameLabel.AutoSize = True
        ItemNameLabel.Location = New System.Drawing.Point(29, 97)
        ItemNameLabel.Name = "ItemNameLabel"
        ItemNameLabel.Size = New System.Drawing.Size(61, 13)
        ItemNameLabel.TabIndex = 5
        ItemNameLabel.Text = "Item Name:"
        '
        'ItemNameTextBox
        '
        Me.ItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemName", True))
        Me.ItemNameTextBox.Location = New System.Drawing.Point(121, 94)
        Me.ItemNameTextBox.Name = "ItemNameTextBox"
        Me.ItemNameTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ItemNameTextBox.TabIndex = 6
        '
        'ItemDescriptionLabel
        '
        ItemDescriptionLabel.AutoSize = True
        ItemDescriptionLabel.Location = New System.Drawing.Point(29, 123)
        ItemDescriptionLabel.Name = "ItemDescriptionLabel"
        ItemDescriptionLabel.Size = New System.Drawing.Size(86, 13)
        ItemDescriptionLabel.TabIndex = 7
        ItemDescriptionLabel.Text = "Item Description:"
        '
        'ItemDescriptionTextBox
        '
        Me.ItemDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemDescription", True))
        Me.ItemDescriptionTextBox.Location = New System.Drawing.Point(121, 120)
        Me.ItemDescriptionTextBox.Name = "ItemDescriptionTextBox"
        Me.ItemDescriptionTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ItemDescriptionTextBox.TabIndex = 8
        '
        'InStockLabel
        '
        InStockLabel.AutoSize = True
        InStockLabel.Location = New System.Drawing.Point(29, 149)
        InStockLabel.Name = "InStockLabel"
        InStockLabel.Size = New System.Drawing.Size(50, 13)
        InStockLabel.TabIndex = 9
        InStockLabel.Text = "In Stock:"
        '
        'InStockTextBox
        '
        Me.InStockTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InStock", True))
        Me.InStockTextBox.Location = New System.Drawing.Point(121, 146)
        Me.InStockTextBox.Name = "InStockTextBox"
        Me.InStockTextBox.Size = New System.Drawing.Size(121, 20)
        Me.InStockTextBox.TabIndex = 10
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(29, 175)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(31, 13)
        CostLabel.TabIndex = 11
        CostLabel.Text = "Cost:"
        '
        'CostComboBox
        '
        Me.CostComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Cost", True))
        ' An empty Cost box stores no cost (Mono would parse "" as a Decimal, fail, and hold the cursor in the box).
        AddHandler Me.CostComboBox.DataBindings("Text").Parse, Sub(sender, e) If CStr(e.Value) = "" Then e.Value = DBNull.Value
        Me.CostComboBox.FormattingEnabled = True
        Me.CostComboBox.Location = New System.Drawing.Point(121, 172)
        Me.CostComboBox.Name = "CostComboBox"
        Me.CostComboBox.Size = New System.Drawing.Size(121, 21)
        Me.CostComboBox.TabIndex = 12
        '
        'AddInventoryItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(InventoryIDLabel)
        Me.Controls.Add(Me.InventoryIDTextBox)
        Me.Controls.Add(ItemNoLabel)
        Me.Controls.Add(Me.ItemNoTextBox)
        Me.Controls.Add(ItemNameLabel)
        Me.Controls.Add(Me.ItemNameTextBox)
        Me.Controls.Add(ItemDescriptionLabel)
        Me.Controls.Add(Me.ItemDescriptionTextBox)
        Me.Controls.Add(InStockLabel)
        Me.Controls.Add(Me.InStockTextBox)
        Me.Controls.Add(CostLabel)
        Me.Controls.Add(Me.CostComboBox)
        Me.Controls.Add(Me.InventoryBindingNavigator)
        Me.Name = "AddInventoryItem"
        Me.ShowIcon = False
        Me.Text = "Add Inventory Item"
        CType(Me.BBSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InventoryBindingNavigator.ResumeLayout(False)
        Me.InventoryBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BBSDataSet As TalbeTec.BBSDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As TalbeTec.BBSDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents InventoryBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InventoryBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents InventoryIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InStockTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CostComboBox As System.Windows.Forms.ComboBox

End Class
