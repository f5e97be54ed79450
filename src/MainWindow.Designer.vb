<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainWindow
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
        Me.AddInventoryItemButton = New System.Windows.Forms.Button()
        Me.EditInventoryButton = New System.Windows.Forms.Button()
        Me.DeleteInventoryButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'AddInventoryItemButton
        '
        Me.AddInventoryItemButton.Location = New System.Drawing.Point(40, 24)
        Me.AddInventoryItemButton.Name = "AddInventoryItemButton"
        Me.AddInventoryItemButton.Size = New System.Drawing.Size(180, 30)
        Me.AddInventoryItemButton.TabIndex = 0
        Me.AddInventoryItemButton.Text = "Add Inventory Item"
        Me.AddInventoryItemButton.UseVisualStyleBackColor = True
        '
        'EditInventoryButton
        '
        Me.EditInventoryButton.Location = New System.Drawing.Point(40, 64)
        Me.EditInventoryButton.Name = "EditInventoryButton"
        Me.EditInventoryButton.Size = New System.Drawing.Size(180, 30)
        Me.EditInventoryButton.TabIndex = 1
        Me.EditInventoryButton.Text = "Edit Inventory"
        Me.EditInventoryButton.UseVisualStyleBackColor = True
        '
        'DeleteInventoryButton
        '
        Me.DeleteInventoryButton.Location = New System.Drawing.Point(40, 104)
        Me.DeleteInventoryButton.Name = "DeleteInventoryButton"
        Me.DeleteInventoryButton.Size = New System.Drawing.Size(180, 30)
        Me.DeleteInventoryButton.TabIndex = 2
        Me.DeleteInventoryButton.Text = "Delete Inventory"
        Me.DeleteInventoryButton.UseVisualStyleBackColor = True
        '
        'MainWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 160)
        Me.Controls.Add(Me.AddInventoryItemButton)
        Me.Controls.Add(Me.EditInventoryButton)
        Me.Controls.Add(Me.DeleteInventoryButton)
        Me.Name = "MainWindow"
        Me.ShowIcon = False
        Me.Text = "TalbeTec Inventory"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AddInventoryItemButton As System.Windows.Forms.Button
    Friend WithEvents EditInventoryButton As System.Windows.Forms.Button
    Friend WithEvents DeleteInventoryButton As System.Windows.Forms.Button

End Class
