<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vendormst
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
        Dim VendorIDLabel As System.Windows.Forms.Label
        Dim VendornameLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim LoccodeLabel As System.Windows.Forms.Label
        Dim CompanycodeLabel As System.Windows.Forms.Label
        Dim FlagLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vendormst))
        Me.Ds_vendormst = New RESTAURANT_MANAGER.ds_vendormst
        Me.TblvendormstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblvendormstTableAdapter = New RESTAURANT_MANAGER.ds_vendormstTableAdapters.tblvendormstTableAdapter
        Me.TableAdapterManager = New RESTAURANT_MANAGER.ds_vendormstTableAdapters.TableAdapterManager
        Me.TblvendormstBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TblvendormstBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dsflagmst = New RESTAURANT_MANAGER.dsflagmst
        Me.VendorIDTextBox = New System.Windows.Forms.TextBox
        Me.VendornameTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.LoccodeTextBox = New System.Windows.Forms.TextBox
        Me.CompanycodeTextBox = New System.Windows.Forms.TextBox
        Me.TblflagmstTableAdapter = New RESTAURANT_MANAGER.dsflagmstTableAdapters.tblflagmstTableAdapter
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        VendorIDLabel = New System.Windows.Forms.Label
        VendornameLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        LoccodeLabel = New System.Windows.Forms.Label
        CompanycodeLabel = New System.Windows.Forms.Label
        FlagLabel = New System.Windows.Forms.Label
        CType(Me.Ds_vendormst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblvendormstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblvendormstBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblvendormstBindingNavigator.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dsflagmst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VendorIDLabel
        '
        VendorIDLabel.AutoSize = True
        VendorIDLabel.Location = New System.Drawing.Point(18, 32)
        VendorIDLabel.Name = "VendorIDLabel"
        VendorIDLabel.Size = New System.Drawing.Size(67, 13)
        VendorIDLabel.TabIndex = 14
        VendorIDLabel.Text = "VENDOR ID"
        '
        'VendornameLabel
        '
        VendornameLabel.AutoSize = True
        VendornameLabel.Location = New System.Drawing.Point(18, 58)
        VendornameLabel.Name = "VendornameLabel"
        VendornameLabel.Size = New System.Drawing.Size(99, 13)
        VendornameLabel.TabIndex = 16
        VendornameLabel.Text = "VENDOR'S NAME:"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(18, 84)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(59, 13)
        AddressLabel.TabIndex = 18
        AddressLabel.Text = "ADDRESS"
        '
        'LoccodeLabel
        '
        LoccodeLabel.AutoSize = True
        LoccodeLabel.Location = New System.Drawing.Point(18, 143)
        LoccodeLabel.Name = "LoccodeLabel"
        LoccodeLabel.Size = New System.Drawing.Size(85, 13)
        LoccodeLabel.TabIndex = 20
        LoccodeLabel.Text = "BRANCH CODE"
        '
        'CompanycodeLabel
        '
        CompanycodeLabel.AutoSize = True
        CompanycodeLabel.Location = New System.Drawing.Point(18, 169)
        CompanycodeLabel.Name = "CompanycodeLabel"
        CompanycodeLabel.Size = New System.Drawing.Size(93, 13)
        CompanycodeLabel.TabIndex = 22
        CompanycodeLabel.Text = "COMPANY CODE"
        '
        'FlagLabel
        '
        FlagLabel.AutoSize = True
        FlagLabel.Location = New System.Drawing.Point(18, 199)
        FlagLabel.Name = "FlagLabel"
        FlagLabel.Size = New System.Drawing.Size(50, 13)
        FlagLabel.TabIndex = 24
        FlagLabel.Text = "STATUS"
        '
        'Ds_vendormst
        '
        Me.Ds_vendormst.DataSetName = "ds_vendormst"
        Me.Ds_vendormst.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblvendormstBindingSource
        '
        Me.TblvendormstBindingSource.DataMember = "tblvendormst"
        Me.TblvendormstBindingSource.DataSource = Me.Ds_vendormst
        '
        'TblvendormstTableAdapter
        '
        Me.TblvendormstTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblvendormstTableAdapter = Me.TblvendormstTableAdapter
        Me.TableAdapterManager.UpdateOrder = RESTAURANT_MANAGER.ds_vendormstTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblvendormstBindingNavigator
        '
        Me.TblvendormstBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblvendormstBindingNavigator.BindingSource = Me.TblvendormstBindingSource
        Me.TblvendormstBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblvendormstBindingNavigator.DeleteItem = Nothing
        Me.TblvendormstBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.TblvendormstBindingNavigatorSaveItem})
        Me.TblvendormstBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblvendormstBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblvendormstBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblvendormstBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblvendormstBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblvendormstBindingNavigator.Name = "TblvendormstBindingNavigator"
        Me.TblvendormstBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblvendormstBindingNavigator.Size = New System.Drawing.Size(738, 25)
        Me.TblvendormstBindingNavigator.TabIndex = 0
        Me.TblvendormstBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TblvendormstBindingNavigatorSaveItem
        '
        Me.TblvendormstBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblvendormstBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblvendormstBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblvendormstBindingNavigatorSaveItem.Name = "TblvendormstBindingNavigatorSaveItem"
        Me.TblvendormstBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblvendormstBindingNavigatorSaveItem.Text = "Save Data"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(VendorIDLabel)
        Me.GroupBox1.Controls.Add(Me.VendorIDTextBox)
        Me.GroupBox1.Controls.Add(VendornameLabel)
        Me.GroupBox1.Controls.Add(Me.VendornameTextBox)
        Me.GroupBox1.Controls.Add(AddressLabel)
        Me.GroupBox1.Controls.Add(Me.AddressTextBox)
        Me.GroupBox1.Controls.Add(LoccodeLabel)
        Me.GroupBox1.Controls.Add(Me.LoccodeTextBox)
        Me.GroupBox1.Controls.Add(CompanycodeLabel)
        Me.GroupBox1.Controls.Add(Me.CompanycodeTextBox)
        Me.GroupBox1.Controls.Add(FlagLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(672, 280)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "VENDOR'S DETAILS"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblvendormstBindingSource, "Flag", True))
        Me.ComboBox1.DataSource = Me.BindingSource1
        Me.ComboBox1.DisplayMember = "FlagName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(153, 191)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(353, 21)
        Me.ComboBox1.TabIndex = 25
        Me.ComboBox1.ValueMember = "FlagID"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "tblflagmst"
        Me.BindingSource1.DataSource = Me.Dsflagmst
        '
        'Dsflagmst
        '
        Me.Dsflagmst.DataSetName = "dsflagmst"
        Me.Dsflagmst.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VendorIDTextBox
        '
        Me.VendorIDTextBox.BackColor = System.Drawing.Color.Silver
        Me.VendorIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendormstBindingSource, "vendorID", True))
        Me.VendorIDTextBox.Enabled = False
        Me.VendorIDTextBox.Location = New System.Drawing.Point(150, 29)
        Me.VendorIDTextBox.Name = "VendorIDTextBox"
        Me.VendorIDTextBox.Size = New System.Drawing.Size(357, 20)
        Me.VendorIDTextBox.TabIndex = 15
        '
        'VendornameTextBox
        '
        Me.VendornameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendormstBindingSource, "vendorname", True))
        Me.VendornameTextBox.Location = New System.Drawing.Point(150, 55)
        Me.VendornameTextBox.Name = "VendornameTextBox"
        Me.VendornameTextBox.Size = New System.Drawing.Size(357, 20)
        Me.VendornameTextBox.TabIndex = 17
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendormstBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(150, 77)
        Me.AddressTextBox.Multiline = True
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(357, 37)
        Me.AddressTextBox.TabIndex = 19
        '
        'LoccodeTextBox
        '
        Me.LoccodeTextBox.BackColor = System.Drawing.Color.Silver
        Me.LoccodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendormstBindingSource, "loccode", True))
        Me.LoccodeTextBox.Enabled = False
        Me.LoccodeTextBox.Location = New System.Drawing.Point(150, 136)
        Me.LoccodeTextBox.Name = "LoccodeTextBox"
        Me.LoccodeTextBox.Size = New System.Drawing.Size(357, 20)
        Me.LoccodeTextBox.TabIndex = 21
        '
        'CompanycodeTextBox
        '
        Me.CompanycodeTextBox.BackColor = System.Drawing.Color.Silver
        Me.CompanycodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendormstBindingSource, "companycode", True))
        Me.CompanycodeTextBox.Enabled = False
        Me.CompanycodeTextBox.Location = New System.Drawing.Point(150, 166)
        Me.CompanycodeTextBox.Name = "CompanycodeTextBox"
        Me.CompanycodeTextBox.Size = New System.Drawing.Size(357, 20)
        Me.CompanycodeTextBox.TabIndex = 23
        '
        'TblflagmstTableAdapter
        '
        Me.TblflagmstTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'vendormst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(738, 363)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TblvendormstBindingNavigator)
        Me.Name = "vendormst"
        Me.Text = "VENDOR MASTER"
        CType(Me.Ds_vendormst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblvendormstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblvendormstBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblvendormstBindingNavigator.ResumeLayout(False)
        Me.TblvendormstBindingNavigator.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dsflagmst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Ds_vendormst As RESTAURANT_MANAGER.ds_vendormst
    Friend WithEvents TblvendormstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblvendormstTableAdapter As RESTAURANT_MANAGER.ds_vendormstTableAdapters.tblvendormstTableAdapter
    Friend WithEvents TableAdapterManager As RESTAURANT_MANAGER.ds_vendormstTableAdapters.TableAdapterManager
    Friend WithEvents TblvendormstBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblvendormstBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents VendorIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VendornameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoccodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanycodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Dsflagmst As RESTAURANT_MANAGER.dsflagmst
    Friend WithEvents TblflagmstTableAdapter As RESTAURANT_MANAGER.dsflagmstTableAdapters.tblflagmstTableAdapter
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
