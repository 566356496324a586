<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class locationmaster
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
        Dim LoccodeLabel As System.Windows.Forms.Label
        Dim LocnameLabel As System.Windows.Forms.Label
        Dim FlagLabel As System.Windows.Forms.Label
        Dim TinNoLabel As System.Windows.Forms.Label
        Dim Address1Label As System.Windows.Forms.Label
        Dim Address2Label As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim PincodeLabel As System.Windows.Forms.Label
        Dim PhLabel As System.Windows.Forms.Label
        Dim EmailIDLabel As System.Windows.Forms.Label
        Dim LoccTagLabel As System.Windows.Forms.Label
        Dim CompanyCodeLabel As System.Windows.Forms.Label
        Dim RegkeyLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(locationmaster))
        Me.Dslocation = New RESTAURANT_MANAGER.dslocation
        Me.TbllocmstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbllocmstTableAdapter = New RESTAURANT_MANAGER.dslocationTableAdapters.tbllocmstTableAdapter
        Me.TableAdapterManager = New RESTAURANT_MANAGER.dslocationTableAdapters.TableAdapterManager
        Me.TbllocmstBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TbllocmstBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TblflagmstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dsflagmst = New RESTAURANT_MANAGER.dsflagmst
        Me.LoccodeTextBox = New System.Windows.Forms.TextBox
        Me.LocnameTextBox = New System.Windows.Forms.TextBox
        Me.TinNoTextBox = New System.Windows.Forms.TextBox
        Me.Address1TextBox = New System.Windows.Forms.TextBox
        Me.Address2TextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.PincodeTextBox = New System.Windows.Forms.TextBox
        Me.PhTextBox = New System.Windows.Forms.TextBox
        Me.EmailIDTextBox = New System.Windows.Forms.TextBox
        Me.LoccTagTextBox = New System.Windows.Forms.TextBox
        Me.RegkeyTextBox = New System.Windows.Forms.TextBox
        Me.TblflagmstTableAdapter = New RESTAURANT_MANAGER.dsflagmstTableAdapters.tblflagmstTableAdapter
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Dscompany = New RESTAURANT_MANAGER.dscompany
        Me.TblcompanymstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblcompanymstTableAdapter = New RESTAURANT_MANAGER.dscompanyTableAdapters.tblcompanymstTableAdapter
        LoccodeLabel = New System.Windows.Forms.Label
        LocnameLabel = New System.Windows.Forms.Label
        FlagLabel = New System.Windows.Forms.Label
        TinNoLabel = New System.Windows.Forms.Label
        Address1Label = New System.Windows.Forms.Label
        Address2Label = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        StateLabel = New System.Windows.Forms.Label
        PincodeLabel = New System.Windows.Forms.Label
        PhLabel = New System.Windows.Forms.Label
        EmailIDLabel = New System.Windows.Forms.Label
        LoccTagLabel = New System.Windows.Forms.Label
        CompanyCodeLabel = New System.Windows.Forms.Label
        RegkeyLabel = New System.Windows.Forms.Label
        CType(Me.Dslocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbllocmstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbllocmstBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbllocmstBindingNavigator.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TblflagmstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dsflagmst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dscompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblcompanymstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LoccodeLabel
        '
        LoccodeLabel.AutoSize = True
        LoccodeLabel.Location = New System.Drawing.Point(11, 37)
        LoccodeLabel.Name = "LoccodeLabel"
        LoccodeLabel.Size = New System.Drawing.Size(52, 13)
        LoccodeLabel.TabIndex = 29
        LoccodeLabel.Text = "Loccode:"
        '
        'LocnameLabel
        '
        LocnameLabel.AutoSize = True
        LocnameLabel.Location = New System.Drawing.Point(11, 63)
        LocnameLabel.Name = "LocnameLabel"
        LocnameLabel.Size = New System.Drawing.Size(50, 13)
        LocnameLabel.TabIndex = 31
        LocnameLabel.Text = "locname:"
        '
        'FlagLabel
        '
        FlagLabel.AutoSize = True
        FlagLabel.Location = New System.Drawing.Point(11, 89)
        FlagLabel.Name = "FlagLabel"
        FlagLabel.Size = New System.Drawing.Size(37, 13)
        FlagLabel.TabIndex = 33
        FlagLabel.Text = "Status"
        '
        'TinNoLabel
        '
        TinNoLabel.AutoSize = True
        TinNoLabel.Location = New System.Drawing.Point(11, 115)
        TinNoLabel.Name = "TinNoLabel"
        TinNoLabel.Size = New System.Drawing.Size(42, 13)
        TinNoLabel.TabIndex = 35
        TinNoLabel.Text = "Tin No:"
        '
        'Address1Label
        '
        Address1Label.AutoSize = True
        Address1Label.Location = New System.Drawing.Point(11, 141)
        Address1Label.Name = "Address1Label"
        Address1Label.Size = New System.Drawing.Size(54, 13)
        Address1Label.TabIndex = 37
        Address1Label.Text = "Address1:"
        '
        'Address2Label
        '
        Address2Label.AutoSize = True
        Address2Label.Location = New System.Drawing.Point(11, 167)
        Address2Label.Name = "Address2Label"
        Address2Label.Size = New System.Drawing.Size(54, 13)
        Address2Label.TabIndex = 39
        Address2Label.Text = "Address2:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(11, 193)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(27, 13)
        CityLabel.TabIndex = 41
        CityLabel.Text = "City:"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Location = New System.Drawing.Point(11, 219)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(35, 13)
        StateLabel.TabIndex = 43
        StateLabel.Text = "State:"
        '
        'PincodeLabel
        '
        PincodeLabel.AutoSize = True
        PincodeLabel.Location = New System.Drawing.Point(11, 245)
        PincodeLabel.Name = "PincodeLabel"
        PincodeLabel.Size = New System.Drawing.Size(49, 13)
        PincodeLabel.TabIndex = 45
        PincodeLabel.Text = "Pincode:"
        '
        'PhLabel
        '
        PhLabel.AutoSize = True
        PhLabel.Location = New System.Drawing.Point(11, 271)
        PhLabel.Name = "PhLabel"
        PhLabel.Size = New System.Drawing.Size(23, 13)
        PhLabel.TabIndex = 47
        PhLabel.Text = "Ph:"
        '
        'EmailIDLabel
        '
        EmailIDLabel.AutoSize = True
        EmailIDLabel.Location = New System.Drawing.Point(11, 297)
        EmailIDLabel.Name = "EmailIDLabel"
        EmailIDLabel.Size = New System.Drawing.Size(49, 13)
        EmailIDLabel.TabIndex = 49
        EmailIDLabel.Text = "Email ID:"
        '
        'LoccTagLabel
        '
        LoccTagLabel.AutoSize = True
        LoccTagLabel.Location = New System.Drawing.Point(11, 323)
        LoccTagLabel.Name = "LoccTagLabel"
        LoccTagLabel.Size = New System.Drawing.Size(56, 13)
        LoccTagLabel.TabIndex = 51
        LoccTagLabel.Text = "Locc Tag:"
        '
        'CompanyCodeLabel
        '
        CompanyCodeLabel.AutoSize = True
        CompanyCodeLabel.Location = New System.Drawing.Point(11, 349)
        CompanyCodeLabel.Name = "CompanyCodeLabel"
        CompanyCodeLabel.Size = New System.Drawing.Size(54, 13)
        CompanyCodeLabel.TabIndex = 53
        CompanyCodeLabel.Text = "Company "
        '
        'RegkeyLabel
        '
        RegkeyLabel.AutoSize = True
        RegkeyLabel.Location = New System.Drawing.Point(11, 375)
        RegkeyLabel.Name = "RegkeyLabel"
        RegkeyLabel.Size = New System.Drawing.Size(86, 13)
        RegkeyLabel.TabIndex = 55
        RegkeyLabel.Text = "Software Lic key"
        '
        'Dslocation
        '
        Me.Dslocation.DataSetName = "dslocation"
        Me.Dslocation.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbllocmstBindingSource
        '
        Me.TbllocmstBindingSource.DataMember = "tbllocmst"
        Me.TbllocmstBindingSource.DataSource = Me.Dslocation
        '
        'TbllocmstTableAdapter
        '
        Me.TbllocmstTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbllocmstTableAdapter = Me.TbllocmstTableAdapter
        Me.TableAdapterManager.UpdateOrder = RESTAURANT_MANAGER.dslocationTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TbllocmstBindingNavigator
        '
        Me.TbllocmstBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TbllocmstBindingNavigator.BindingSource = Me.TbllocmstBindingSource
        Me.TbllocmstBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TbllocmstBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TbllocmstBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TbllocmstBindingNavigatorSaveItem})
        Me.TbllocmstBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TbllocmstBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TbllocmstBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TbllocmstBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TbllocmstBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TbllocmstBindingNavigator.Name = "TbllocmstBindingNavigator"
        Me.TbllocmstBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TbllocmstBindingNavigator.Size = New System.Drawing.Size(611, 25)
        Me.TbllocmstBindingNavigator.TabIndex = 0
        Me.TbllocmstBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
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
        'TbllocmstBindingNavigatorSaveItem
        '
        Me.TbllocmstBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TbllocmstBindingNavigatorSaveItem.Image = CType(resources.GetObject("TbllocmstBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TbllocmstBindingNavigatorSaveItem.Name = "TbllocmstBindingNavigatorSaveItem"
        Me.TbllocmstBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TbllocmstBindingNavigatorSaveItem.Text = "Save Data"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(LoccodeLabel)
        Me.GroupBox1.Controls.Add(Me.LoccodeTextBox)
        Me.GroupBox1.Controls.Add(LocnameLabel)
        Me.GroupBox1.Controls.Add(Me.LocnameTextBox)
        Me.GroupBox1.Controls.Add(FlagLabel)
        Me.GroupBox1.Controls.Add(TinNoLabel)
        Me.GroupBox1.Controls.Add(Me.TinNoTextBox)
        Me.GroupBox1.Controls.Add(Address1Label)
        Me.GroupBox1.Controls.Add(Me.Address1TextBox)
        Me.GroupBox1.Controls.Add(Address2Label)
        Me.GroupBox1.Controls.Add(Me.Address2TextBox)
        Me.GroupBox1.Controls.Add(CityLabel)
        Me.GroupBox1.Controls.Add(Me.CityTextBox)
        Me.GroupBox1.Controls.Add(StateLabel)
        Me.GroupBox1.Controls.Add(Me.StateTextBox)
        Me.GroupBox1.Controls.Add(PincodeLabel)
        Me.GroupBox1.Controls.Add(Me.PincodeTextBox)
        Me.GroupBox1.Controls.Add(PhLabel)
        Me.GroupBox1.Controls.Add(Me.PhTextBox)
        Me.GroupBox1.Controls.Add(EmailIDLabel)
        Me.GroupBox1.Controls.Add(Me.EmailIDTextBox)
        Me.GroupBox1.Controls.Add(LoccTagLabel)
        Me.GroupBox1.Controls.Add(Me.LoccTagTextBox)
        Me.GroupBox1.Controls.Add(CompanyCodeLabel)
        Me.GroupBox1.Controls.Add(RegkeyLabel)
        Me.GroupBox1.Controls.Add(Me.RegkeyTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(595, 457)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Location Master Details"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TbllocmstBindingSource, "Flag", True))
        Me.ComboBox1.DataSource = Me.TblflagmstBindingSource
        Me.ComboBox1.DisplayMember = "FlagName"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(99, 85)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox1.TabIndex = 57
        Me.ComboBox1.ValueMember = "FlagID"
        '
        'TblflagmstBindingSource
        '
        Me.TblflagmstBindingSource.DataMember = "tblflagmst"
        Me.TblflagmstBindingSource.DataSource = Me.Dsflagmst
        '
        'Dsflagmst
        '
        Me.Dsflagmst.DataSetName = "dsflagmst"
        Me.Dsflagmst.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LoccodeTextBox
        '
        Me.LoccodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbllocmstBindingSource, "Loccode", True))
        Me.LoccodeTextBox.Location = New System.Drawing.Point(99, 34)
        Me.LoccodeTextBox.Name = "LoccodeTextBox"
        Me.LoccodeTextBox.Size = New System.Drawing.Size(425, 20)
        Me.LoccodeTextBox.TabIndex = 30
        '
        'LocnameTextBox
        '
        Me.LocnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbllocmstBindingSource, "locname", True))
        Me.LocnameTextBox.Location = New System.Drawing.Point(99, 60)
        Me.LocnameTextBox.Name = "LocnameTextBox"
        Me.LocnameTextBox.Size = New System.Drawing.Size(425, 20)
        Me.LocnameTextBox.TabIndex = 32
        '
        'TinNoTextBox
        '
        Me.TinNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbllocmstBindingSource, "TinNo", True))
        Me.TinNoTextBox.Location = New System.Drawing.Point(99, 112)
        Me.TinNoTextBox.Name = "TinNoTextBox"
        Me.TinNoTextBox.Size = New System.Drawing.Size(190, 20)
        Me.TinNoTextBox.TabIndex = 36
        '
        'Address1TextBox
        '
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbllocmstBindingSource, "Address1", True))
        Me.Address1TextBox.Location = New System.Drawing.Point(99, 138)
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.Size = New System.Drawing.Size(425, 20)
        Me.Address1TextBox.TabIndex = 38
        '
        'Address2TextBox
        '
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbllocmstBindingSource, "Address2", True))
        Me.Address2TextBox.Location = New System.Drawing.Point(99, 164)
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.Size = New System.Drawing.Size(425, 20)
        Me.Address2TextBox.TabIndex = 40
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbllocmstBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(99, 190)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(425, 20)
        Me.CityTextBox.TabIndex = 42
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbllocmstBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(99, 216)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(425, 20)
        Me.StateTextBox.TabIndex = 44
        '
        'PincodeTextBox
        '
        Me.PincodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbllocmstBindingSource, "Pincode", True))
        Me.PincodeTextBox.Location = New System.Drawing.Point(99, 242)
        Me.PincodeTextBox.Name = "PincodeTextBox"
        Me.PincodeTextBox.Size = New System.Drawing.Size(210, 20)
        Me.PincodeTextBox.TabIndex = 46
        '
        'PhTextBox
        '
        Me.PhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbllocmstBindingSource, "Ph", True))
        Me.PhTextBox.Location = New System.Drawing.Point(99, 268)
        Me.PhTextBox.Name = "PhTextBox"
        Me.PhTextBox.Size = New System.Drawing.Size(210, 20)
        Me.PhTextBox.TabIndex = 48
        '
        'EmailIDTextBox
        '
        Me.EmailIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbllocmstBindingSource, "EmailID", True))
        Me.EmailIDTextBox.Location = New System.Drawing.Point(99, 294)
        Me.EmailIDTextBox.Name = "EmailIDTextBox"
        Me.EmailIDTextBox.Size = New System.Drawing.Size(210, 20)
        Me.EmailIDTextBox.TabIndex = 50
        '
        'LoccTagTextBox
        '
        Me.LoccTagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbllocmstBindingSource, "LoccTag", True))
        Me.LoccTagTextBox.Location = New System.Drawing.Point(99, 320)
        Me.LoccTagTextBox.Name = "LoccTagTextBox"
        Me.LoccTagTextBox.Size = New System.Drawing.Size(425, 20)
        Me.LoccTagTextBox.TabIndex = 52
        '
        'RegkeyTextBox
        '
        Me.RegkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbllocmstBindingSource, "Regkey", True))
        Me.RegkeyTextBox.Location = New System.Drawing.Point(99, 372)
        Me.RegkeyTextBox.Name = "RegkeyTextBox"
        Me.RegkeyTextBox.Size = New System.Drawing.Size(425, 20)
        Me.RegkeyTextBox.TabIndex = 56
        '
        'TblflagmstTableAdapter
        '
        Me.TblflagmstTableAdapter.ClearBeforeFill = True
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TbllocmstBindingSource, "CompanyCode", True))
        Me.ComboBox2.DataSource = Me.TblcompanymstBindingSource
        Me.ComboBox2.DisplayMember = "companyName"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(99, 346)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(207, 21)
        Me.ComboBox2.TabIndex = 58
        Me.ComboBox2.ValueMember = "companyCode"
        '
        'Dscompany
        '
        Me.Dscompany.DataSetName = "dscompany"
        Me.Dscompany.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblcompanymstBindingSource
        '
        Me.TblcompanymstBindingSource.DataMember = "tblcompanymst"
        Me.TblcompanymstBindingSource.DataSource = Me.Dscompany
        '
        'TblcompanymstTableAdapter
        '
        Me.TblcompanymstTableAdapter.ClearBeforeFill = True
        '
        'locationmaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 594)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TbllocmstBindingNavigator)
        Me.Name = "locationmaster"
        Me.Text = "Location/Branch Master"
        CType(Me.Dslocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbllocmstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbllocmstBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbllocmstBindingNavigator.ResumeLayout(False)
        Me.TbllocmstBindingNavigator.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TblflagmstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dsflagmst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dscompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblcompanymstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dslocation As RESTAURANT_MANAGER.dslocation
    Friend WithEvents TbllocmstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbllocmstTableAdapter As RESTAURANT_MANAGER.dslocationTableAdapters.tbllocmstTableAdapter
    Friend WithEvents TableAdapterManager As RESTAURANT_MANAGER.dslocationTableAdapters.TableAdapterManager
    Friend WithEvents TbllocmstBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TbllocmstBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LoccodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TinNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PincodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoccTagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegkeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Dsflagmst As RESTAURANT_MANAGER.dsflagmst
    Friend WithEvents TblflagmstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblflagmstTableAdapter As RESTAURANT_MANAGER.dsflagmstTableAdapters.tblflagmstTableAdapter
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Dscompany As RESTAURANT_MANAGER.dscompany
    Friend WithEvents TblcompanymstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblcompanymstTableAdapter As RESTAURANT_MANAGER.dscompanyTableAdapters.tblcompanymstTableAdapter
End Class
