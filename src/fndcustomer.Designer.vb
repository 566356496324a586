<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fndcustomer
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fndcustomer))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.dg = New System.Windows.Forms.DataGridView
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtcustomername = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CancelledOrders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlacedOrders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DAddressline1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DAddressline2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DAddressline3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dcity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ddistrict = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dstate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DPincode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Addressline1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Addressline2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Addressline3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.City = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.District = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.State = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ph1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ph2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ph3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ph4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ph5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Remark = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PowderBlue
        Me.dg.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dg.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.CustomerID, Me.CustomerName, Me.Sales, Me.CancelledOrders, Me.PlacedOrders, Me.DAddressline1, Me.DAddressline2, Me.DAddressline3, Me.Dcity, Me.Ddistrict, Me.Dstate, Me.DPincode, Me.Addressline1, Me.Addressline2, Me.Addressline3, Me.City, Me.District, Me.State, Me.Ph1, Me.Ph2, Me.Ph3, Me.Ph4, Me.Ph5, Me.Remark})
        Me.dg.Location = New System.Drawing.Point(2, 159)
        Me.dg.Name = "dg"
        Me.dg.ReadOnly = True
        Me.dg.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dg.RowTemplate.Height = 50
        Me.dg.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg.Size = New System.Drawing.Size(1109, 420)
        Me.dg.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtcustomername)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(2, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(714, 120)
        Me.Panel1.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(217, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "OR"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(147, 76)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(295, 23)
        Me.TextBox2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Phone Number"
        '
        'txtcustomername
        '
        Me.txtcustomername.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcustomername.Location = New System.Drawing.Point(147, 32)
        Me.txtcustomername.Name = "txtcustomername"
        Me.txtcustomername.Size = New System.Drawing.Size(295, 23)
        Me.txtcustomername.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Customer Name"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.TAB
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(2, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1121, 37)
        Me.Panel2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(276, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Customer Search"
        '
        'Column1
        '
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = ""
        Me.Column1.Image = Global.RESTAURANT_MANAGER.My.Resources.Resources.comment_48
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "customerid"
        Me.CustomerID.Frozen = True
        Me.CustomerID.HeaderText = "CustomerID"
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        '
        'CustomerName
        '
        Me.CustomerName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CustomerName.DataPropertyName = "customername"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerName.DefaultCellStyle = DataGridViewCellStyle2
        Me.CustomerName.Frozen = True
        Me.CustomerName.HeaderText = "CustomerName"
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.ReadOnly = True
        Me.CustomerName.Width = 104
        '
        'Sales
        '
        Me.Sales.DataPropertyName = "sales"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sales.DefaultCellStyle = DataGridViewCellStyle3
        Me.Sales.HeaderText = "Sale Given Till Date"
        Me.Sales.Name = "Sales"
        Me.Sales.ReadOnly = True
        '
        'CancelledOrders
        '
        Me.CancelledOrders.DataPropertyName = "cancelledorders"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Blue
        Me.CancelledOrders.DefaultCellStyle = DataGridViewCellStyle4
        Me.CancelledOrders.HeaderText = "Cancelled Orders"
        Me.CancelledOrders.Name = "CancelledOrders"
        Me.CancelledOrders.ReadOnly = True
        '
        'PlacedOrders
        '
        Me.PlacedOrders.DataPropertyName = "placedorders"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlacedOrders.DefaultCellStyle = DataGridViewCellStyle5
        Me.PlacedOrders.HeaderText = "PlacedOrders"
        Me.PlacedOrders.Name = "PlacedOrders"
        Me.PlacedOrders.ReadOnly = True
        '
        'DAddressline1
        '
        Me.DAddressline1.DataPropertyName = "DAddressline1"
        Me.DAddressline1.HeaderText = "DeliveryAddressline1"
        Me.DAddressline1.Name = "DAddressline1"
        Me.DAddressline1.ReadOnly = True
        '
        'DAddressline2
        '
        Me.DAddressline2.DataPropertyName = "DAddressline2"
        Me.DAddressline2.HeaderText = "DeliveryAddressline2"
        Me.DAddressline2.Name = "DAddressline2"
        Me.DAddressline2.ReadOnly = True
        '
        'DAddressline3
        '
        Me.DAddressline3.DataPropertyName = "DAddressline3"
        Me.DAddressline3.HeaderText = "DeliveryAddressline3"
        Me.DAddressline3.Name = "DAddressline3"
        Me.DAddressline3.ReadOnly = True
        '
        'Dcity
        '
        Me.Dcity.DataPropertyName = "Dcity"
        Me.Dcity.HeaderText = "Delivery on City"
        Me.Dcity.Name = "Dcity"
        Me.Dcity.ReadOnly = True
        '
        'Ddistrict
        '
        Me.Ddistrict.DataPropertyName = "Ddistrict"
        Me.Ddistrict.HeaderText = "Delivery:District"
        Me.Ddistrict.Name = "Ddistrict"
        Me.Ddistrict.ReadOnly = True
        '
        'Dstate
        '
        Me.Dstate.DataPropertyName = "Dstate"
        Me.Dstate.HeaderText = "Delivery:State"
        Me.Dstate.Name = "Dstate"
        Me.Dstate.ReadOnly = True
        '
        'DPincode
        '
        Me.DPincode.DataPropertyName = "DPin"
        Me.DPincode.HeaderText = "DeliveryPincode"
        Me.DPincode.Name = "DPincode"
        Me.DPincode.ReadOnly = True
        '
        'Addressline1
        '
        Me.Addressline1.DataPropertyName = "addressline1"
        Me.Addressline1.HeaderText = "Addressline1"
        Me.Addressline1.Name = "Addressline1"
        Me.Addressline1.ReadOnly = True
        '
        'Addressline2
        '
        Me.Addressline2.DataPropertyName = "addressline2"
        Me.Addressline2.HeaderText = "Addressline2"
        Me.Addressline2.Name = "Addressline2"
        Me.Addressline2.ReadOnly = True
        '
        'Addressline3
        '
        Me.Addressline3.DataPropertyName = "addressline3"
        Me.Addressline3.HeaderText = "Addressline3"
        Me.Addressline3.Name = "Addressline3"
        Me.Addressline3.ReadOnly = True
        '
        'City
        '
        Me.City.DataPropertyName = "city"
        Me.City.HeaderText = "City"
        Me.City.Name = "City"
        Me.City.ReadOnly = True
        '
        'District
        '
        Me.District.DataPropertyName = "district"
        Me.District.HeaderText = "District"
        Me.District.Name = "District"
        Me.District.ReadOnly = True
        '
        'State
        '
        Me.State.DataPropertyName = "state"
        Me.State.HeaderText = "State"
        Me.State.Name = "State"
        Me.State.ReadOnly = True
        '
        'Ph1
        '
        Me.Ph1.DataPropertyName = "ph1"
        Me.Ph1.HeaderText = "Ph (1)"
        Me.Ph1.Name = "Ph1"
        Me.Ph1.ReadOnly = True
        '
        'Ph2
        '
        Me.Ph2.DataPropertyName = "ph2"
        Me.Ph2.HeaderText = "Ph(2)"
        Me.Ph2.Name = "Ph2"
        Me.Ph2.ReadOnly = True
        '
        'Ph3
        '
        Me.Ph3.DataPropertyName = "ph3"
        Me.Ph3.HeaderText = "Ph(3)"
        Me.Ph3.Name = "Ph3"
        Me.Ph3.ReadOnly = True
        '
        'Ph4
        '
        Me.Ph4.DataPropertyName = "ph4"
        Me.Ph4.HeaderText = "Ph(4)"
        Me.Ph4.Name = "Ph4"
        Me.Ph4.ReadOnly = True
        '
        'Ph5
        '
        Me.Ph5.DataPropertyName = "ph5"
        Me.Ph5.HeaderText = "Ph(5)"
        Me.Ph5.Name = "Ph5"
        Me.Ph5.ReadOnly = True
        '
        'Remark
        '
        Me.Remark.DataPropertyName = "remark"
        Me.Remark.HeaderText = "CustomerChoice/Remark"
        Me.Remark.Name = "Remark"
        Me.Remark.ReadOnly = True
        '
        'fndcustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1121, 623)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dg)
        Me.Name = "fndcustomer"
        Me.Text = "FindCustomer"
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtcustomername As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents CustomerID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CancelledOrders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlacedOrders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DAddressline1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DAddressline2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DAddressline3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dcity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ddistrict As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dstate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DPincode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Addressline1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Addressline2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Addressline3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents City As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents District As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents State As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ph1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ph2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ph3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ph4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ph5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Remark As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
