<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BILL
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
        Me.CUSTOMERDETAILSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PRODUCTDETAILSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.INVOICEDETAILSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CUSTOMERDETAILSTableAdapter = New INVOICE.INVOICEDataSetTableAdapters.CUSTOMERDETAILSTableAdapter
        Me.PRODUCTDETAILSTableAdapter = New INVOICE.INVOICEDataSetTableAdapters.PRODUCTDETAILSTableAdapter
        Me.INVOICEDETAILSTableAdapter = New INVOICE.INVOICEDataSetTableAdapters.INVOICEDETAILSTableAdapter
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.PRODUCTIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STOCKOUTQTYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TAXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DISCOUNTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NETAMOUNTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.INVOICEDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CUSTOMERDETAILSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRODUCTDETAILSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INVOICEDETAILSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'INVOICEDataSet
        '
        Me.INVOICEDataSet.DataSetName = "INVOICEDataSet"
        Me.INVOICEDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CUSTOMERDETAILSBindingSource
        '
        Me.CUSTOMERDETAILSBindingSource.DataMember = "CUSTOMERDETAILS"
        Me.CUSTOMERDETAILSBindingSource.DataSource = Me.INVOICEDataSet
        Me.CUSTOMERDETAILSBindingSource.Filter = "ISNULL(DELETESTATUS, 0) <> 1"
        '
        'PRODUCTDETAILSBindingSource
        '
        Me.PRODUCTDETAILSBindingSource.DataMember = "PRODUCTDETAILS"
        Me.PRODUCTDETAILSBindingSource.DataSource = Me.INVOICEDataSet
        '
        'INVOICEDETAILSBindingSource
        '
        Me.INVOICEDETAILSBindingSource.DataMember = "INVOICEDETAILS"
        Me.INVOICEDETAILSBindingSource.DataSource = Me.INVOICEDataSet
        '
        'CUSTOMERDETAILSTableAdapter
        '
        Me.CUSTOMERDETAILSTableAdapter.ClearBeforeFill = True
        '
        'PRODUCTDETAILSTableAdapter
        '
        Me.PRODUCTDETAILSTableAdapter.ClearBeforeFill = True
        '
        'INVOICEDETAILSTableAdapter
        '
        Me.INVOICEDETAILSTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "INVOICE NUMBER"
        '
        'TextBox1
        '
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Location = New System.Drawing.Point(200, 30)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(220, 22)
        Me.TextBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(40, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "INVOICE DATE"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(200, 70)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(220, 22)
        Me.DateTimePicker1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(40, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "CUSTOMER"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.CUSTOMERDETAILSBindingSource
        Me.ComboBox1.DisplayMember = "CUSTOMERNAME"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.ValueMember = "CUSTOMERID"
        Me.ComboBox1.Location = New System.Drawing.Point(200, 110)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(220, 24)
        Me.ComboBox1.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(40, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "PRODUCT"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.PRODUCTDETAILSBindingSource
        Me.ComboBox2.DisplayMember = "PRODUCTNAME"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.ValueMember = "PRODUCTID"
        Me.ComboBox2.Location = New System.Drawing.Point(200, 150)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(220, 24)
        Me.ComboBox2.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(40, 193)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "QUANTITY"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(200, 190)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(220, 22)
        Me.TextBox2.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Crimson
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(450, 183)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(119, 39)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "ADD"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRODUCTIDDataGridViewTextBoxColumn, Me.STOCKOUTQTYDataGridViewTextBoxColumn, Me.TAXDataGridViewTextBoxColumn, Me.DISCOUNTDataGridViewTextBoxColumn, Me.NETAMOUNTDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.INVOICEDETAILSBindingSource
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Location = New System.Drawing.Point(40, 240)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(640, 220)
        Me.DataGridView1.TabIndex = 11
        '
        'PRODUCTIDDataGridViewTextBoxColumn
        '
        Me.PRODUCTIDDataGridViewTextBoxColumn.DataPropertyName = "PRODUCTID"
        Me.PRODUCTIDDataGridViewTextBoxColumn.HeaderText = "PRODUCT ID"
        Me.PRODUCTIDDataGridViewTextBoxColumn.Name = "PRODUCTIDDataGridViewTextBoxColumn"
        Me.PRODUCTIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'STOCKOUTQTYDataGridViewTextBoxColumn
        '
        Me.STOCKOUTQTYDataGridViewTextBoxColumn.DataPropertyName = "STOCKOUTQTY"
        Me.STOCKOUTQTYDataGridViewTextBoxColumn.HeaderText = "QUANTITY"
        Me.STOCKOUTQTYDataGridViewTextBoxColumn.Name = "STOCKOUTQTYDataGridViewTextBoxColumn"
        Me.STOCKOUTQTYDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TAXDataGridViewTextBoxColumn
        '
        Me.TAXDataGridViewTextBoxColumn.DataPropertyName = "TAX"
        Me.TAXDataGridViewTextBoxColumn.HeaderText = "TAX %"
        Me.TAXDataGridViewTextBoxColumn.Name = "TAXDataGridViewTextBoxColumn"
        Me.TAXDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DISCOUNTDataGridViewTextBoxColumn
        '
        Me.DISCOUNTDataGridViewTextBoxColumn.DataPropertyName = "DISCOUNT"
        Me.DISCOUNTDataGridViewTextBoxColumn.HeaderText = "DISCOUNT %"
        Me.DISCOUNTDataGridViewTextBoxColumn.Name = "DISCOUNTDataGridViewTextBoxColumn"
        Me.DISCOUNTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NETAMOUNTDataGridViewTextBoxColumn
        '
        Me.NETAMOUNTDataGridViewTextBoxColumn.DataPropertyName = "NETAMOUNT"
        Me.NETAMOUNTDataGridViewTextBoxColumn.HeaderText = "NET AMOUNT"
        Me.NETAMOUNTDataGridViewTextBoxColumn.Name = "NETAMOUNTDataGridViewTextBoxColumn"
        Me.NETAMOUNTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(360, 483)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 17)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "TOTAL"
        '
        'TextBox3
        '
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Location = New System.Drawing.Point(460, 480)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(220, 22)
        Me.TextBox3.TabIndex = 13
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Crimson
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.Location = New System.Drawing.Point(300, 530)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 39)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "SAVE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'BILL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 590)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "BILL"
        Me.Text = "BILL"
        CType(Me.INVOICEDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CUSTOMERDETAILSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRODUCTDETAILSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INVOICEDETAILSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents INVOICEDataSet As INVOICE.INVOICEDataSet
    Friend WithEvents CUSTOMERDETAILSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PRODUCTDETAILSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents INVOICEDETAILSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CUSTOMERDETAILSTableAdapter As INVOICE.INVOICEDataSetTableAdapters.CUSTOMERDETAILSTableAdapter
    Friend WithEvents PRODUCTDETAILSTableAdapter As INVOICE.INVOICEDataSetTableAdapters.PRODUCTDETAILSTableAdapter
    Friend WithEvents INVOICEDETAILSTableAdapter As INVOICE.INVOICEDataSetTableAdapters.INVOICEDETAILSTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PRODUCTIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STOCKOUTQTYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISCOUNTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NETAMOUNTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
