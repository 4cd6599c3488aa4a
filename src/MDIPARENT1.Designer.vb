<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.CUSTOMERDETAILSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EXISTINGCUSTOMERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NEWCUSTOMERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BILLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.STOCKDETAILSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PRODUCTENTRYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SALESREPORTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.REPORTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LOGOUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.Thistle
        Me.MenuStrip.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CUSTOMERDETAILSToolStripMenuItem, Me.BILLToolStripMenuItem, Me.STOCKDETAILSToolStripMenuItem, Me.PRODUCTENTRYToolStripMenuItem, Me.SALESREPORTToolStripMenuItem, Me.REPORTToolStripMenuItem, Me.LOGOUTToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Margin = New System.Windows.Forms.Padding(3)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip.Size = New System.Drawing.Size(1634, 36)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'CUSTOMERDETAILSToolStripMenuItem
        '
        Me.CUSTOMERDETAILSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EXISTINGCUSTOMERToolStripMenuItem, Me.NEWCUSTOMERToolStripMenuItem})
        Me.CUSTOMERDETAILSToolStripMenuItem.Name = "CUSTOMERDETAILSToolStripMenuItem"
        Me.CUSTOMERDETAILSToolStripMenuItem.Size = New System.Drawing.Size(201, 32)
        Me.CUSTOMERDETAILSToolStripMenuItem.Text = "CUSTOMER DETAILS"
        '
        'EXISTINGCUSTOMERToolStripMenuItem
        '
        Me.EXISTINGCUSTOMERToolStripMenuItem.Name = "EXISTINGCUSTOMERToolStripMenuItem"
        Me.EXISTINGCUSTOMERToolStripMenuItem.Size = New System.Drawing.Size(272, 32)
        Me.EXISTINGCUSTOMERToolStripMenuItem.Text = "EXISTING CUSTOMER"
        '
        'NEWCUSTOMERToolStripMenuItem
        '
        Me.NEWCUSTOMERToolStripMenuItem.Name = "NEWCUSTOMERToolStripMenuItem"
        Me.NEWCUSTOMERToolStripMenuItem.Size = New System.Drawing.Size(272, 32)
        Me.NEWCUSTOMERToolStripMenuItem.Text = "NEW CUSTOMER"
        '
        'BILLToolStripMenuItem
        '
        Me.BILLToolStripMenuItem.Name = "BILLToolStripMenuItem"
        Me.BILLToolStripMenuItem.Size = New System.Drawing.Size(58, 32)
        Me.BILLToolStripMenuItem.Text = "BILL"
        '
        'STOCKDETAILSToolStripMenuItem
        '
        Me.STOCKDETAILSToolStripMenuItem.Name = "STOCKDETAILSToolStripMenuItem"
        Me.STOCKDETAILSToolStripMenuItem.Size = New System.Drawing.Size(159, 32)
        Me.STOCKDETAILSToolStripMenuItem.Text = "STOCK DETAILS"
        '
        'PRODUCTENTRYToolStripMenuItem
        '
        Me.PRODUCTENTRYToolStripMenuItem.Name = "PRODUCTENTRYToolStripMenuItem"
        Me.PRODUCTENTRYToolStripMenuItem.Size = New System.Drawing.Size(175, 32)
        Me.PRODUCTENTRYToolStripMenuItem.Text = "PRODUCT ENTRY"
        '
        'SALESREPORTToolStripMenuItem
        '
        Me.SALESREPORTToolStripMenuItem.Name = "SALESREPORTToolStripMenuItem"
        Me.SALESREPORTToolStripMenuItem.Size = New System.Drawing.Size(152, 32)
        Me.SALESREPORTToolStripMenuItem.Text = "SALES REPORT"
        '
        'REPORTToolStripMenuItem
        '
        Me.REPORTToolStripMenuItem.Name = "REPORTToolStripMenuItem"
        Me.REPORTToolStripMenuItem.Size = New System.Drawing.Size(132, 32)
        Me.REPORTToolStripMenuItem.Text = "BILL REPORT"
        '
        'LOGOUTToolStripMenuItem
        '
        Me.LOGOUTToolStripMenuItem.Name = "LOGOUTToolStripMenuItem"
        Me.LOGOUTToolStripMenuItem.Size = New System.Drawing.Size(100, 32)
        Me.LOGOUTToolStripMenuItem.Text = "LOGOUT"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1633, 716)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1634, 746)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "MDIParent1"
        Me.Text = "INVOICE SYSTEM"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents CUSTOMERDETAILSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STOCKDETAILSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PRODUCTENTRYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REPORTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NEWCUSTOMERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOGOUTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXISTINGCUSTOMERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BILLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SALESREPORTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
