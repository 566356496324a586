<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fndpurchase
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.icocol = New System.Windows.Forms.DataGridViewImageColumn()
        Me.SavedBy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PONo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Podt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vendor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.hdr = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.hdr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dg)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 136)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1149, 424)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.AllowUserToResizeColumns = False
        Me.dg.AllowUserToResizeRows = False
        Me.dg.BackgroundColor = System.Drawing.Color.White
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.icocol, Me.SavedBy, Me.PONo, Me.Podt, Me.vendor, Me.Amount, Me.Paid, Me.Balance})
        Me.dg.Location = New System.Drawing.Point(17, 19)
        Me.dg.Name = "dg"
        Me.dg.RowTemplate.Height = 42
        Me.dg.RowTemplate.ReadOnly = True
        Me.dg.Size = New System.Drawing.Size(1019, 342)
        Me.dg.TabIndex = 0
        '
        'icocol
        '
        Me.icocol.HeaderText = ""
        Me.icocol.Image = My.Resources.Resources.tabs_48
        Me.icocol.Name = "icocol"
        '
        'SavedBy
        '
        Me.SavedBy.DataPropertyName = "username"
        Me.SavedBy.HeaderText = "SavedBy"
        Me.SavedBy.Name = "SavedBy"
        '
        'PONo
        '
        Me.PONo.DataPropertyName = "purchaseid"
        Me.PONo.HeaderText = "PONo"
        Me.PONo.Name = "PONo"
        '
        'Podt
        '
        Me.Podt.DataPropertyName = "purchasedt"
        Me.Podt.HeaderText = "Po_Date[MM/DD/YYYY]"
        Me.Podt.Name = "Podt"
        '
        'vendor
        '
        Me.vendor.DataPropertyName = "Vendorname"
        Me.vendor.HeaderText = "Vendor"
        Me.vendor.Name = "vendor"
        '
        'Amount
        '
        Me.Amount.DataPropertyName = "AMOUNT"
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        '
        'Paid
        '
        Me.Paid.DataPropertyName = "paid"
        Me.Paid.HeaderText = "Paid"
        Me.Paid.Name = "Paid"
        '
        'Balance
        '
        Me.Balance.DataPropertyName = "balance"
        Me.Balance.HeaderText = "Balance"
        Me.Balance.Name = "Balance"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(274, 19)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Press F10 to select the K.O.T and exit"
        Me.Label1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Controls.Add(Me.btndelete)
        Me.Panel6.Controls.Add(Me.Button5)
        Me.Panel6.Location = New System.Drawing.Point(308, 12)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(526, 92)
        Me.Panel6.TabIndex = 15
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.printer_48
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(34, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 71)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Print  P.O"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btndelete
        '
        Me.btndelete.BackgroundImage = My.Resources.Resources.onebit_33
        Me.btndelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btndelete.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndelete.Location = New System.Drawing.Point(191, 12)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(113, 73)
        Me.btndelete.TabIndex = 7
        Me.btndelete.Text = "Delete  P.O"
        Me.btndelete.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btndelete.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.onebit_35
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(321, 13)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(110, 72)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Exit"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseCompatibleTextRendering = True
        Me.Button5.UseVisualStyleBackColor = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.tabs_48
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        '
        'hdr
        '
        Me.hdr.BackgroundImage = My.Resources.Resources.TABHEADER
        Me.hdr.Image = My.Resources.Resources.TABHEADER
        Me.hdr.Location = New System.Drawing.Point(0, -4)
        Me.hdr.Name = "hdr"
        Me.hdr.Size = New System.Drawing.Size(897, 121)
        Me.hdr.TabIndex = 0
        Me.hdr.TabStop = False
        '
        'fndpurchase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1173, 654)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.hdr)
        Me.KeyPreview = True
        Me.Name = "fndpurchase"
        Me.Text = "This Month Purchase Order Receipts"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.hdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents hdr As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents icocol As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents SavedBy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PONo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Podt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vendor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btndelete As System.Windows.Forms.Button
End Class
