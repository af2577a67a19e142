<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaintManufacturers
    Inherits frmCommon

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnProductTemplate = New System.Windows.Forms.Button
        Me.dgmanufacturer = New System.Windows.Forms.DataGridView
        Me.NopProductTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsValues1 = New quaneRex.dsValues
        Me.Nop_ProductTypeTableAdapter = New quaneRex.dsValuesTableAdapters.Nop_ProductTypeTableAdapter
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.dgmanufacturer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NopProductTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsValues1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnProductTemplate
        '
        Me.btnProductTemplate.Location = New System.Drawing.Point(849, 30)
        Me.btnProductTemplate.Name = "btnProductTemplate"
        Me.btnProductTemplate.Size = New System.Drawing.Size(68, 21)
        Me.btnProductTemplate.TabIndex = 2
        Me.btnProductTemplate.Text = "Save"
        Me.btnProductTemplate.UseVisualStyleBackColor = True
        '
        'dgmanufacturer
        '
        Me.dgmanufacturer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgmanufacturer.Location = New System.Drawing.Point(4, 57)
        Me.dgmanufacturer.Name = "dgmanufacturer"
        Me.dgmanufacturer.Size = New System.Drawing.Size(913, 468)
        Me.dgmanufacturer.TabIndex = 1
        '
        'NopProductTypeBindingSource
        '
        Me.NopProductTypeBindingSource.DataMember = "Nop_ProductType"
        Me.NopProductTypeBindingSource.DataSource = Me.DsValues1
        '
        'DsValues1
        '
        Me.DsValues1.DataSetName = "dsValues"
        Me.DsValues1.EnforceConstraints = False
        Me.DsValues1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Nop_ProductTypeTableAdapter
        '
        Me.Nop_ProductTypeTableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(179, 15)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Manufacturer Maintenance"
        '
        'frmMaintManufacturers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(921, 573)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnProductTemplate)
        Me.Controls.Add(Me.dgmanufacturer)
        Me.Name = "frmMaintManufacturers"
        Me.Controls.SetChildIndex(Me.dgmanufacturer, 0)
        Me.Controls.SetChildIndex(Me.btnProductTemplate, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        CType(Me.dgmanufacturer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NopProductTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsValues1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsValues1 As quaneRex.dsValues
    Friend WithEvents NopProductTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Nop_ProductTypeTableAdapter As quaneRex.dsValuesTableAdapters.Nop_ProductTypeTableAdapter
    Friend WithEvents dgmanufacturer As System.Windows.Forms.DataGridView
    Friend WithEvents btnProductTemplate As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
