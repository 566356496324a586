<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainfrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainfrm))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.VendorMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.TableMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.SupplierMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.BranchLocationMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.StockItemMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.KitchenOrderTicketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceListToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.PurchaseStockItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecentBillsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalesRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductwiseSalesSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.InvoiceRePrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.PurchaseOrderReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.KitchenInventoryConsumptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.StockStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommonSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.st = New System.Windows.Forms.StatusStrip()
        Me.stlbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip.SuspendLayout()
        Me.st.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.AllowItemReorder = True
        Me.MenuStrip.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip.Font = New System.Drawing.Font("Tw Cen MT Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ToolsMenu, Me.ViewToolStripMenuItem, Me.WindowsMenu, Me.SettingsToolStripMenuItem})
        Me.MenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.ShowItemToolTips = True
        Me.MenuStrip.Size = New System.Drawing.Size(806, 40)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductsToolStripMenuItem, Me.ToolStripSeparator13, Me.CustomersToolStripMenuItem, Me.ToolStripSeparator3, Me.VendorMasterToolStripMenuItem, Me.ToolStripSeparator17, Me.TableMasterToolStripMenuItem, Me.ToolStripSeparator18, Me.ToolStripSeparator19, Me.SupplierMasterToolStripMenuItem, Me.ToolStripSeparator20, Me.BranchLocationMasterToolStripMenuItem, Me.ToolStripSeparator21, Me.StockItemMasterToolStripMenuItem, Me.ToolStripSeparator23, Me.ProductToolStripMenuItem, Me.TaxMasterToolStripMenuItem})
        Me.FileMenu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileMenu.ForeColor = System.Drawing.Color.Black
        Me.FileMenu.Image = My.Resources.Resources.onebit_20
        Me.FileMenu.ImageTransparentColor = System.Drawing.Color.White
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.ShortcutKeyDisplayString = ""
        Me.FileMenu.Size = New System.Drawing.Size(104, 36)
        Me.FileMenu.Text = "&Masters"
        Me.FileMenu.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'ProductsToolStripMenuItem
        '
        Me.ProductsToolStripMenuItem.Image = My.Resources.Resources.star_48
        Me.ProductsToolStripMenuItem.Name = "ProductsToolStripMenuItem"
        Me.ProductsToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.ProductsToolStripMenuItem.Text = "Menu Master"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(240, 6)
        '
        'CustomersToolStripMenuItem
        '
        Me.CustomersToolStripMenuItem.Image = My.Resources.Resources.onebit_17
        Me.CustomersToolStripMenuItem.Name = "CustomersToolStripMenuItem"
        Me.CustomersToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.CustomersToolStripMenuItem.Text = "Customers"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(240, 6)
        '
        'VendorMasterToolStripMenuItem
        '
        Me.VendorMasterToolStripMenuItem.Image = My.Resources.Resources.star_48
        Me.VendorMasterToolStripMenuItem.Name = "VendorMasterToolStripMenuItem"
        Me.VendorMasterToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.VendorMasterToolStripMenuItem.Text = "Vendor Master"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(240, 6)
        '
        'TableMasterToolStripMenuItem
        '
        Me.TableMasterToolStripMenuItem.Image = My.Resources.Resources.onebit_38
        Me.TableMasterToolStripMenuItem.Name = "TableMasterToolStripMenuItem"
        Me.TableMasterToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.TableMasterToolStripMenuItem.Text = "Table Master"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(240, 6)
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(240, 6)
        '
        'SupplierMasterToolStripMenuItem
        '
        Me.SupplierMasterToolStripMenuItem.Image = My.Resources.Resources.onebit_27
        Me.SupplierMasterToolStripMenuItem.Name = "SupplierMasterToolStripMenuItem"
        Me.SupplierMasterToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.SupplierMasterToolStripMenuItem.Text = "Supplier Master"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(240, 6)
        '
        'BranchLocationMasterToolStripMenuItem
        '
        Me.BranchLocationMasterToolStripMenuItem.Image = My.Resources.Resources.onebit_18
        Me.BranchLocationMasterToolStripMenuItem.Name = "BranchLocationMasterToolStripMenuItem"
        Me.BranchLocationMasterToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.BranchLocationMasterToolStripMenuItem.Text = "Branch /Location  Master"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(240, 6)
        '
        'StockItemMasterToolStripMenuItem
        '
        Me.StockItemMasterToolStripMenuItem.Image = My.Resources.Resources.onebit_31
        Me.StockItemMasterToolStripMenuItem.Name = "StockItemMasterToolStripMenuItem"
        Me.StockItemMasterToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.StockItemMasterToolStripMenuItem.Text = "Stock Item Master"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(240, 6)
        '
        'ProductToolStripMenuItem
        '
        Me.ProductToolStripMenuItem.Image = My.Resources.Resources.pie_chart_48
        Me.ProductToolStripMenuItem.Name = "ProductToolStripMenuItem"
        Me.ProductToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.ProductToolStripMenuItem.Text = "Product Category Master"
        '
        'TaxMasterToolStripMenuItem
        '
        Me.TaxMasterToolStripMenuItem.Image = My.Resources.Resources.paper_48
        Me.TaxMasterToolStripMenuItem.Name = "TaxMasterToolStripMenuItem"
        Me.TaxMasterToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.TaxMasterToolStripMenuItem.Text = "Tax Master"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KitchenOrderTicketToolStripMenuItem, Me.ToolStripSeparator22, Me.OptionsToolStripMenuItem, Me.InvoiceListToolStripMenuItem, Me.PurchaseStockItemsToolStripMenuItem})
        Me.ToolsMenu.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsMenu.ForeColor = System.Drawing.Color.Black
        Me.ToolsMenu.Image = My.Resources.Resources.table_48
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(125, 36)
        Me.ToolsMenu.Text = "&Transactions"
        '
        'KitchenOrderTicketToolStripMenuItem
        '
        Me.KitchenOrderTicketToolStripMenuItem.Image = My.Resources.Resources.smile_grin_48
        Me.KitchenOrderTicketToolStripMenuItem.Name = "KitchenOrderTicketToolStripMenuItem"
        Me.KitchenOrderTicketToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KitchenOrderTicketToolStripMenuItem.Text = "Restaurant Billing"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(206, 6)
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Image = My.Resources.Resources.pencil_48
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.OptionsToolStripMenuItem.Text = "Food On Call (FOC)"
        '
        'InvoiceListToolStripMenuItem
        '
        Me.InvoiceListToolStripMenuItem.Name = "InvoiceListToolStripMenuItem"
        Me.InvoiceListToolStripMenuItem.Size = New System.Drawing.Size(206, 6)
        '
        'PurchaseStockItemsToolStripMenuItem
        '
        Me.PurchaseStockItemsToolStripMenuItem.Image = My.Resources.Resources.onebit_06
        Me.PurchaseStockItemsToolStripMenuItem.Name = "PurchaseStockItemsToolStripMenuItem"
        Me.PurchaseStockItemsToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.PurchaseStockItemsToolStripMenuItem.Text = "Purchase (Stock Items)"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RecentBillsToolStripMenuItem})
        Me.ViewToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ViewToolStripMenuItem.Image = My.Resources.Resources.navigate_48
        Me.ViewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(81, 36)
        Me.ViewToolStripMenuItem.Text = "&View"
        '
        'RecentBillsToolStripMenuItem
        '
        Me.RecentBillsToolStripMenuItem.Image = My.Resources.Resources.table_green_48
        Me.RecentBillsToolStripMenuItem.Name = "RecentBillsToolStripMenuItem"
        Me.RecentBillsToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.RecentBillsToolStripMenuItem.Text = "Recent Bills"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.ToolStripSeparator6, Me.CascadeToolStripMenuItem, Me.ToolStripSeparator8, Me.TileVerticalToolStripMenuItem, Me.ToolStripSeparator9, Me.TileHorizontalToolStripMenuItem, Me.ToolStripSeparator10, Me.SalesRegisterToolStripMenuItem, Me.ToolStripSeparator11, Me.ProductwiseSalesSummaryToolStripMenuItem, Me.ToolStripSeparator12, Me.InvoiceRePrintToolStripMenuItem, Me.ToolStripSeparator14, Me.PurchaseOrderReceiptToolStripMenuItem, Me.ToolStripSeparator15, Me.KitchenInventoryConsumptionToolStripMenuItem, Me.ToolStripSeparator16, Me.StockStatusToolStripMenuItem})
        Me.WindowsMenu.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindowsMenu.ForeColor = System.Drawing.Color.Black
        Me.WindowsMenu.Image = My.Resources.Resources.printer_48
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(168, 36)
        Me.WindowsMenu.Text = "&Reports and Printing"
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.Image = My.Resources.Resources.onebit_39
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.NewWindowToolStripMenuItem.Text = "&Delivery Challan"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(249, 6)
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Image = My.Resources.Resources.paper_content_chart_48
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.CascadeToolStripMenuItem.Text = "&Invoice"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(249, 6)
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Image = My.Resources.Resources.pie_chart_48
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.TileVerticalToolStripMenuItem.Text = "Sales Summary Report"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(249, 6)
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Image = My.Resources.Resources.onebit_38
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "Supplierwise Delivery"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(249, 6)
        '
        'SalesRegisterToolStripMenuItem
        '
        Me.SalesRegisterToolStripMenuItem.Image = My.Resources.Resources.pencil_48
        Me.SalesRegisterToolStripMenuItem.Name = "SalesRegisterToolStripMenuItem"
        Me.SalesRegisterToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.SalesRegisterToolStripMenuItem.Text = "Sales Register"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(249, 6)
        '
        'ProductwiseSalesSummaryToolStripMenuItem
        '
        Me.ProductwiseSalesSummaryToolStripMenuItem.Image = My.Resources.Resources.onebit_25
        Me.ProductwiseSalesSummaryToolStripMenuItem.Name = "ProductwiseSalesSummaryToolStripMenuItem"
        Me.ProductwiseSalesSummaryToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.ProductwiseSalesSummaryToolStripMenuItem.Text = "Productwise Sales Summary"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(249, 6)
        '
        'InvoiceRePrintToolStripMenuItem
        '
        Me.InvoiceRePrintToolStripMenuItem.Image = My.Resources.Resources.app_48
        Me.InvoiceRePrintToolStripMenuItem.Name = "InvoiceRePrintToolStripMenuItem"
        Me.InvoiceRePrintToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.InvoiceRePrintToolStripMenuItem.Text = "Invoice Re-Print"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(249, 6)
        '
        'PurchaseOrderReceiptToolStripMenuItem
        '
        Me.PurchaseOrderReceiptToolStripMenuItem.Image = My.Resources.Resources.onebit_06
        Me.PurchaseOrderReceiptToolStripMenuItem.Name = "PurchaseOrderReceiptToolStripMenuItem"
        Me.PurchaseOrderReceiptToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.PurchaseOrderReceiptToolStripMenuItem.Text = "Purchase Order Receipt"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(249, 6)
        '
        'KitchenInventoryConsumptionToolStripMenuItem
        '
        Me.KitchenInventoryConsumptionToolStripMenuItem.Image = My.Resources.Resources.star_half_48
        Me.KitchenInventoryConsumptionToolStripMenuItem.Name = "KitchenInventoryConsumptionToolStripMenuItem"
        Me.KitchenInventoryConsumptionToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.KitchenInventoryConsumptionToolStripMenuItem.Text = "Kitchen Inventory Consumption"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(249, 6)
        '
        'StockStatusToolStripMenuItem
        '
        Me.StockStatusToolStripMenuItem.Image = My.Resources.Resources.star_off_48
        Me.StockStatusToolStripMenuItem.Name = "StockStatusToolStripMenuItem"
        Me.StockStatusToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.StockStatusToolStripMenuItem.Text = "Stock Status"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackUpToolStripMenuItem, Me.CommonSettingsToolStripMenuItem, Me.UserManagerToolStripMenuItem, Me.ChangePasswordToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SettingsToolStripMenuItem.Image = My.Resources.Resources.spanner_48
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(98, 36)
        Me.SettingsToolStripMenuItem.Text = "&Settings"
        '
        'BackUpToolStripMenuItem
        '
        Me.BackUpToolStripMenuItem.Image = My.Resources.Resources.onebit_14
        Me.BackUpToolStripMenuItem.Name = "BackUpToolStripMenuItem"
        Me.BackUpToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BackUpToolStripMenuItem.Text = "BackUp"
        '
        'CommonSettingsToolStripMenuItem
        '
        Me.CommonSettingsToolStripMenuItem.Image = My.Resources.Resources.spanner_48
        Me.CommonSettingsToolStripMenuItem.Name = "CommonSettingsToolStripMenuItem"
        Me.CommonSettingsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CommonSettingsToolStripMenuItem.Text = "common Settings"
        '
        'UserManagerToolStripMenuItem
        '
        Me.UserManagerToolStripMenuItem.Image = My.Resources.Resources.onebit_18
        Me.UserManagerToolStripMenuItem.Name = "UserManagerToolStripMenuItem"
        Me.UserManagerToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UserManagerToolStripMenuItem.Text = "User Management"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Image = My.Resources.Resources.onebit_24
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "Change Password"
        '
        'st
        '
        Me.st.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stlbl})
        Me.st.Location = New System.Drawing.Point(0, 582)
        Me.st.Name = "st"
        Me.st.Size = New System.Drawing.Size(806, 22)
        Me.st.TabIndex = 7
        Me.st.Text = "StatusStrip"
        '
        'stlbl
        '
        Me.stlbl.Name = "stlbl"
        Me.stlbl.Size = New System.Drawing.Size(121, 17)
        Me.stlbl.Text = "ToolStripStatusLabel1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.ToolStripButton1, Me.ToolStripSeparator2, Me.ToolStripButton2, Me.ToolStripSeparator4, Me.ToolStripButton3, Me.ToolStripSeparator5, Me.ToolStripButton4, Me.ToolStripSeparator7, Me.ToolStripButton5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 40)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(806, 39)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 11
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.onebit_17
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(95, 36)
        Me.ToolStripButton1.Text = "Customer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.onebit_48
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(73, 36)
        Me.ToolStripButton2.Text = "Order"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.onebit_39
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(83, 36)
        Me.ToolStripButton3.Text = "Challan"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = My.Resources.Resources.paper_content_chart_48
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(81, 36)
        Me.ToolStripButton4.Text = "Invoice"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.onebit_44
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(90, 36)
        Me.ToolStripButton5.Text = "Products"
        '
        'mainfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Widescreen_Green_Lime_004694_1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(806, 604)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.st)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "mainfrm"
        Me.Text = "DINEMASTER Restaurant POS ::: Powered by Vendor Soft (http://www.vendorsoft.exa" & _
            "mple) | Email: support@vendorsoft.example"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.st.ResumeLayout(False)
        Me.st.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents st As System.Windows.Forms.StatusStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ProductsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalesRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductwiseSalesSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InvoiceRePrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KitchenOrderTicketToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseStockItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseOrderReceiptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KitchenInventoryConsumptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StockStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TableMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupplierMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BranchLocationMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StockItemMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CommonSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InvoiceListToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TaxMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stlbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UserManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecentBillsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
