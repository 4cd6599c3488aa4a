<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STOCKDETAILS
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
        Me.components = New System.ComponentModel.Container
        Me.INVOICEDataSet = New INVOICE.INVOICEDataSet
        Me.PRODUCTDETAILSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PRODUCTDETAILSTableAdapter = New INVOICE.INVOICEDataSetTableAdapters.PRODUCTDETAILSTableAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.PRODUCTIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRODUCTNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CATEGORYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SUBCATEGORYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRICEPERUNITDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QUANTITYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.REORDERPOINTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.INVOICEDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRODUCTDETAILSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'INVOICEDataSet
        '
        Me.INVOICEDataSet.DataSetName = "INVOICEDataSet"
        Me.INVOICEDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PRODUCTDETAILSBindingSource
        '
        Me.PRODUCTDETAILSBindingSource.DataMember = "PRODUCTDETAILS"
        Me.PRODUCTDETAILSBindingSource.DataSource = Me.INVOICEDataSet
        '
        'PRODUCTDETAILSTableAdapter
        '
        Me.PRODUCTDETAILSTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRODUCTIDDataGridViewTextBoxColumn, Me.PRODUCTNAMEDataGridViewTextBoxColumn, Me.CATEGORYDataGridViewTextBoxColumn, Me.SUBCATEGORYDataGridViewTextBoxColumn, Me.PRICEPERUNITDataGridViewTextBoxColumn, Me.QUANTITYDataGridViewTextBoxColumn, Me.REORDERPOINTDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.PRODUCTDETAILSBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(860, 380)
        Me.DataGridView1.TabIndex = 0
        '
        'PRODUCTIDDataGridViewTextBoxColumn
        '
        Me.PRODUCTIDDataGridViewTextBoxColumn.DataPropertyName = "PRODUCTID"
        Me.PRODUCTIDDataGridViewTextBoxColumn.HeaderText = "PRODUCT ID"
        Me.PRODUCTIDDataGridViewTextBoxColumn.Name = "PRODUCTIDDataGridViewTextBoxColumn"
        Me.PRODUCTIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PRODUCTNAMEDataGridViewTextBoxColumn
        '
        Me.PRODUCTNAMEDataGridViewTextBoxColumn.DataPropertyName = "PRODUCTNAME"
        Me.PRODUCTNAMEDataGridViewTextBoxColumn.HeaderText = "PRODUCT NAME"
        Me.PRODUCTNAMEDataGridViewTextBoxColumn.Name = "PRODUCTNAMEDataGridViewTextBoxColumn"
        Me.PRODUCTNAMEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CATEGORYDataGridViewTextBoxColumn
        '
        Me.CATEGORYDataGridViewTextBoxColumn.DataPropertyName = "CATEGORY"
        Me.CATEGORYDataGridViewTextBoxColumn.HeaderText = "CATEGORY"
        Me.CATEGORYDataGridViewTextBoxColumn.Name = "CATEGORYDataGridViewTextBoxColumn"
        Me.CATEGORYDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SUBCATEGORYDataGridViewTextBoxColumn
        '
        Me.SUBCATEGORYDataGridViewTextBoxColumn.DataPropertyName = "SUBCATEGORY"
        Me.SUBCATEGORYDataGridViewTextBoxColumn.HeaderText = "SUBCATEGORY"
        Me.SUBCATEGORYDataGridViewTextBoxColumn.Name = "SUBCATEGORYDataGridViewTextBoxColumn"
        Me.SUBCATEGORYDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PRICEPERUNITDataGridViewTextBoxColumn
        '
        Me.PRICEPERUNITDataGridViewTextBoxColumn.DataPropertyName = "PRICEPERUNIT"
        Me.PRICEPERUNITDataGridViewTextBoxColumn.HeaderText = "PRICE PER UNIT"
        Me.PRICEPERUNITDataGridViewTextBoxColumn.Name = "PRICEPERUNITDataGridViewTextBoxColumn"
        Me.PRICEPERUNITDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QUANTITYDataGridViewTextBoxColumn
        '
        Me.QUANTITYDataGridViewTextBoxColumn.DataPropertyName = "QUANTITY"
        Me.QUANTITYDataGridViewTextBoxColumn.HeaderText = "QUANTITY"
        Me.QUANTITYDataGridViewTextBoxColumn.Name = "QUANTITYDataGridViewTextBoxColumn"
        '
        'REORDERPOINTDataGridViewTextBoxColumn
        '
        Me.REORDERPOINTDataGridViewTextBoxColumn.DataPropertyName = "REORDERPOINT"
        Me.REORDERPOINTDataGridViewTextBoxColumn.HeaderText = "REORDER POINT"
        Me.REORDERPOINTDataGridViewTextBoxColumn.Name = "REORDERPOINTDataGridViewTextBoxColumn"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Crimson
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(380, 405)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(119, 39)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "SAVE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'STOCKDETAILS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 456)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "STOCKDETAILS"
        Me.Text = "STOCK DETAILS"
        CType(Me.INVOICEDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRODUCTDETAILSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents INVOICEDataSet As INVOICE.INVOICEDataSet
    Friend WithEvents PRODUCTDETAILSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PRODUCTDETAILSTableAdapter As INVOICE.INVOICEDataSetTableAdapters.PRODUCTDETAILSTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PRODUCTIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRODUCTNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CATEGORYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SUBCATEGORYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICEPERUNITDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QUANTITYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents REORDERPOINTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
