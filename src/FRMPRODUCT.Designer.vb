<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMPRODUCT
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMPRODUCT))
        Me.rbactive = New System.Windows.Forms.Panel
        Me.txtrate = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbb = New System.Windows.Forms.RadioButton
        Me.rbA = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbtaxcode = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtproductname = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.err1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.pnlingrediant = New System.Windows.Forms.GroupBox
        Me.dgingre = New System.Windows.Forms.DataGridView
        Me.ItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UOM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.txtuom = New System.Windows.Forms.TextBox
        Me.txtqty = New System.Windows.Forms.TextBox
        Me.ddstockitem = New System.Windows.Forms.ComboBox
        Me.GnHeader1 = New GNCONTROLS.GnHeader
        Me.rbactive.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.err1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlingrediant.SuspendLayout()
        CType(Me.dgingre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbactive
        '
        Me.rbactive.Controls.Add(Me.txtrate)
        Me.rbactive.Controls.Add(Me.GroupBox1)
        Me.rbactive.Controls.Add(Me.Label3)
        Me.rbactive.Controls.Add(Me.cmbtaxcode)
        Me.rbactive.Controls.Add(Me.Label2)
        Me.rbactive.Controls.Add(Me.txtproductname)
        Me.rbactive.Controls.Add(Me.Label1)
        Me.rbactive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbactive.Location = New System.Drawing.Point(30, 134)
        Me.rbactive.Margin = New System.Windows.Forms.Padding(4)
        Me.rbactive.Name = "rbactive"
        Me.rbactive.Size = New System.Drawing.Size(967, 187)
        Me.rbactive.TabIndex = 1
        '
        'txtrate
        '
        Me.txtrate.Location = New System.Drawing.Point(534, 18)
        Me.txtrate.Name = "txtrate"
        Me.txtrate.Size = New System.Drawing.Size(226, 21)
        Me.txtrate.TabIndex = 7
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbb)
        Me.GroupBox1.Controls.Add(Me.rbA)
        Me.GroupBox1.Location = New System.Drawing.Point(164, 79)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(377, 68)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Status"
        '
        'rbb
        '
        Me.rbb.AutoSize = True
        Me.rbb.Location = New System.Drawing.Point(169, 21)
        Me.rbb.Name = "rbb"
        Me.rbb.Size = New System.Drawing.Size(66, 19)
        Me.rbb.TabIndex = 5
        Me.rbb.Text = "Inactive"
        Me.rbb.UseVisualStyleBackColor = True
        '
        'rbA
        '
        Me.rbA.AutoSize = True
        Me.rbA.Checked = True
        Me.rbA.Location = New System.Drawing.Point(56, 21)
        Me.rbA.Name = "rbA"
        Me.rbA.Size = New System.Drawing.Size(56, 19)
        Me.rbA.TabIndex = 4
        Me.rbA.TabStop = True
        Me.rbA.Text = "Active"
        Me.rbA.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "TaxCode"
        '
        'cmbtaxcode
        '
        Me.cmbtaxcode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtaxcode.FormattingEnabled = True
        Me.cmbtaxcode.Location = New System.Drawing.Point(164, 50)
        Me.cmbtaxcode.Name = "cmbtaxcode"
        Me.cmbtaxcode.Size = New System.Drawing.Size(227, 23)
        Me.cmbtaxcode.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(404, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Rate"
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(163, 23)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(228, 21)
        Me.txtproductname.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(33, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Menu Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.LightCyan
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(72, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(134, 29)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Menu Item"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Button5)
        Me.Panel6.Controls.Add(Me.Button4)
        Me.Panel6.Controls.Add(Me.Button3)
        Me.Panel6.Controls.Add(Me.Button2)
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Location = New System.Drawing.Point(317, 12)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(657, 92)
        Me.Panel6.TabIndex = 6
        '
        'Button5
        '
        Me.Button5.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.onebit_35
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(452, 14)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(110, 74)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Exit"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseCompatibleTextRendering = True
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.navigate_48
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(347, 13)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(92, 76)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Update"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseCompatibleTextRendering = True
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.onebit_11
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(239, 13)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(102, 76)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Save"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseCompatibleTextRendering = True
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.search_48
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(133, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 76)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Search "
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseCompatibleTextRendering = True
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.onebit_39
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button1.Location = New System.Drawing.Point(15, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 75)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "New "
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = True
        '
        'err1
        '
        Me.err1.ContainerControl = Me
        '
        'pnlingrediant
        '
        Me.pnlingrediant.Controls.Add(Me.dgingre)
        Me.pnlingrediant.Controls.Add(Me.Panel1)
        Me.pnlingrediant.Location = New System.Drawing.Point(21, 328)
        Me.pnlingrediant.Name = "pnlingrediant"
        Me.pnlingrediant.Size = New System.Drawing.Size(1093, 343)
        Me.pnlingrediant.TabIndex = 8
        Me.pnlingrediant.TabStop = False
        Me.pnlingrediant.Text = "Ingrediants"
        '
        'dgingre
        '
        Me.dgingre.BackgroundColor = System.Drawing.Color.White
        Me.dgingre.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgingre.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemCode, Me.ItemName, Me.Qty, Me.UOM})
        Me.dgingre.Location = New System.Drawing.Point(10, 120)
        Me.dgingre.Name = "dgingre"
        Me.dgingre.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgingre.Size = New System.Drawing.Size(943, 189)
        Me.dgingre.TabIndex = 8
        '
        'ItemCode
        '
        Me.ItemCode.DataPropertyName = "itemcode"
        Me.ItemCode.HeaderText = "ITEM CODE"
        Me.ItemCode.Name = "ItemCode"
        Me.ItemCode.ReadOnly = True
        Me.ItemCode.Width = 300
        '
        'ItemName
        '
        Me.ItemName.DataPropertyName = "itemname"
        Me.ItemName.HeaderText = "ITEM NAME"
        Me.ItemName.Name = "ItemName"
        Me.ItemName.ReadOnly = True
        Me.ItemName.Width = 400
        '
        'Qty
        '
        Me.Qty.DataPropertyName = "qty"
        Me.Qty.HeaderText = "QTY"
        Me.Qty.Name = "Qty"
        '
        'UOM
        '
        Me.UOM.DataPropertyName = "uom"
        Me.UOM.HeaderText = "UOM"
        Me.UOM.Name = "UOM"
        Me.UOM.ReadOnly = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightCyan
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.txtuom)
        Me.Panel1.Controls.Add(Me.txtqty)
        Me.Panel1.Controls.Add(Me.ddstockitem)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(8, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(945, 77)
        Me.Panel1.TabIndex = 7
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Location = New System.Drawing.Point(1, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(943, 28)
        Me.Panel2.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(514, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 16)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "U.O.M"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(444, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Qty"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(31, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Item"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(362, 34)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(59, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "New"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(602, 30)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(60, 28)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "&Add"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'txtuom
        '
        Me.txtuom.Location = New System.Drawing.Point(518, 34)
        Me.txtuom.Name = "txtuom"
        Me.txtuom.Size = New System.Drawing.Size(69, 22)
        Me.txtuom.TabIndex = 5
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(448, 34)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(47, 22)
        Me.txtqty.TabIndex = 3
        '
        'ddstockitem
        '
        Me.ddstockitem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddstockitem.FormattingEnabled = True
        Me.ddstockitem.Location = New System.Drawing.Point(12, 34)
        Me.ddstockitem.Name = "ddstockitem"
        Me.ddstockitem.Size = New System.Drawing.Size(342, 24)
        Me.ddstockitem.TabIndex = 1
        '
        'GnHeader1
        '
        Me.GnHeader1.BackgroundImage = CType(resources.GetObject("GnHeader1.BackgroundImage"), System.Drawing.Image)
        Me.GnHeader1.Location = New System.Drawing.Point(-3, -1)
        Me.GnHeader1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.GnHeader1.Name = "GnHeader1"
        Me.GnHeader1.Size = New System.Drawing.Size(1566, 126)
        Me.GnHeader1.TabIndex = 0
        '
        'FRMPRODUCT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1276, 778)
        Me.Controls.Add(Me.pnlingrediant)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.rbactive)
        Me.Controls.Add(Me.GnHeader1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FRMPRODUCT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Master"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.rbactive.ResumeLayout(False)
        Me.rbactive.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        CType(Me.err1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlingrediant.ResumeLayout(False)
        CType(Me.dgingre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GnHeader1 As GNCONTROLS.GnHeader
    Friend WithEvents rbactive As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbtaxcode As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbb As System.Windows.Forms.RadioButton
    Friend WithEvents rbA As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents err1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtrate As System.Windows.Forms.TextBox
    Friend WithEvents pnlingrediant As System.Windows.Forms.GroupBox
    Friend WithEvents txtuom As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ddstockitem As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents dgingre As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ItemCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UOM As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
