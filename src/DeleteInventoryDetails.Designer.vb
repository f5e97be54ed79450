<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteInventoryDetails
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
        Me.BBSDataSet = New TalbeTec.BBSDataSet()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New TalbeTec.BBSDataSetTableAdapters.InventoryTableAdapter()
        Me.InventoryIDTextBox = New System.Windows.Forms.TextBox()
        Me.ItemNoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemNameTextBox = New System.Windows.Forms.TextBox()
        Me.ItemDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.InStockTextBox = New System.Windows.Forms.TextBox()
        Me.CostComboBox = New System.Windows.Forms.ComboBox()
        Me.DeleteItemButton = New System.Windows.Forms.Button()
        Dim InventoryIDLabel As System.Windows.Forms.Label
        Dim ItemNoLabel As System.Windows.Forms.Label
        Dim ItemNameLabel As System.Windows.Forms.Label
        Dim ItemDescriptionLabel As System.Windows.Forms.Label
        Dim InStockLabel As System.Windows.Forms.Label
        Dim CostLabel As System.Windows.Forms.Label
        InventoryIDLabel = New System.Windows.Forms.Label()
        ItemNoLabel = New System.Windows.Forms.Label()
        ItemNameLabel = New System.Windows.Forms.Label()
        ItemDescriptionLabel = New System.Windows.Forms.Label()
        InStockLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        CType(Me.BBSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'InventoryIDLabel
        '
        InventoryIDLabel.AutoSize = True
        InventoryIDLabel.Location = New System.Drawing.Point(29, 37)
        InventoryIDLabel.Name = "InventoryIDLabel"
        InventoryIDLabel.Size = New System.Drawing.Size(68, 13)
        InventoryIDLabel.TabIndex = 1
        InventoryIDLabel.Text = "Inventory ID:"
        '
        'InventoryIDTextBox
        '
        Me.InventoryIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InventoryID", True))
        Me.InventoryIDTextBox.Location = New System.Drawing.Point(121, 34)
        Me.InventoryIDTextBox.Name = "InventoryIDTextBox"
        Me.InventoryIDTextBox.Size = New System.Drawing.Size(121, 20)
        Me.InventoryIDTextBox.TabIndex = 2
        '
        'ItemNoLabel
        '
        ItemNoLabel.AutoSize = True
        ItemNoLabel.Location = New System.Drawing.Point(29, 63)
        ItemNoLabel.Name = "ItemNoLabel"
        ItemNoLabel.Size = New System.Drawing.Size(47, 13)
        ItemNoLabel.TabIndex = 3
        ItemNoLabel.Text = "Item No:"
        '
        'ItemNoTextBox
        '
        Me.ItemNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemNo", True))
        Me.ItemNoTextBox.Location = New System.Drawing.Point(121, 60)
        Me.ItemNoTextBox.Name = "ItemNoTextBox"
        Me.ItemNoTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ItemNoTextBox.TabIndex = 4
        '
        'ItemNameLabel
        '
        ItemNameLabel.AutoSize = True
        ItemNameLabel.Location = New System.Drawing.Point(29, 89)
        ItemNameLabel.Name = "ItemNameLabel"
        ItemNameLabel.Size = New System.Drawing.Size(61, 13)
        ItemNameLabel.TabIndex = 5
        ItemNameLabel.Text = "Item Name:"
        '
        'ItemNameTextBox
        '
        Me.ItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemName", True))
        Me.ItemNameTextBox.Location = New System.Drawing.Point(121, 86)
        Me.ItemNameTextBox.Name = "ItemNameTextBox"
        Me.ItemNameTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ItemNameTextBox.TabIndex = 6
        '
        'ItemDescriptionLabel
        '
        ItemDescriptionLabel.AutoSize = True
        ItemDescriptionLabel.Location = New System.Drawing.Point(29, 115)
        ItemDescriptionLabel.Name = "ItemDescriptionLabel"
        ItemDescriptionLabel.Size = New System.Drawing.Size(86, 13)
        ItemDescriptionLabel.TabIndex = 7
        ItemDescriptionLabel.Text = "Item Description:"
        '
        'ItemDescriptionTextBox
        '
        Me.ItemDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemDescription", True))
        Me.ItemDescriptionTextBox.Location = New System.Drawing.Point(121, 112)
        Me.ItemDescriptionTextBox.Name = "ItemDescriptionTextBox"
        Me.ItemDescriptionTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ItemDescriptionTextBox.TabIndex = 8
        '
        'InStockLabel
        '
        InStockLabel.AutoSize = True
        InStockLabel.Location = New System.Drawing.Point(29, 141)
        InStockLabel.Name = "InStockLabel"
        InStockLabel.Size = New System.Drawing.Size(50, 13)
        InStockLabel.TabIndex = 9
        InStockLabel.Text = "In Stock:"
        '
        'InStockTextBox
        '
        Me.InStockTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InStock", True))
        Me.InStockTextBox.Location = New System.Drawing.Point(121, 138)
        Me.InStockTextBox.Name = "InStockTextBox"
        Me.InStockTextBox.Size = New System.Drawing.Size(121, 20)
        Me.InStockTextBox.TabIndex = 10
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(29, 167)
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
        Me.CostComboBox.Location = New System.Drawing.Point(121, 164)
        Me.CostComboBox.Name = "CostComboBox"
        Me.CostComboBox.Size = New System.Drawing.Size(121, 21)
        Me.CostComboBox.TabIndex = 12
        '
        'DeleteItemButton
        '
        Me.DeleteItemButton.Location = New System.Drawing.Point(121, 204)
        Me.DeleteItemButton.Name = "DeleteItemButton"
        Me.DeleteItemButton.Size = New System.Drawing.Size(121, 23)
        Me.DeleteItemButton.TabIndex = 13
        Me.DeleteItemButton.Text = "Delete Item"
        Me.DeleteItemButton.UseVisualStyleBackColor = True
        '
        'DeleteInventoryDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.DeleteItemButton)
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
        Me.Name = "DeleteInventoryDetails"
        Me.ShowIcon = False
        Me.Text = "Delete Inventory Details"
        CType(Me.BBSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BBSDataSet As BBSDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As TalbeTec.BBSDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents InventoryIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InStockTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CostComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DeleteItemButton As System.Windows.Forms.Button
End Class
