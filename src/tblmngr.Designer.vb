<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tblmngr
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
        Dim TblidLabel As System.Windows.Forms.Label
        Dim TblnameLabel As System.Windows.Forms.Label
        Dim FlagLabel As System.Windows.Forms.Label
        Dim LoccodeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tblmngr))
        Me.Ds_tablconfig = New RESTAURANT_MANAGER.rmsDataSet1tblconfig()
        Me.TblloctblmstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblloctblmstTableAdapter = New RESTAURANT_MANAGER.rmsDataSet1tblconfigTableAdapters.tblloctblmstTableAdapter()
        Me.TableAdapterManager = New RESTAURANT_MANAGER.rmsDataSet1tblconfigTableAdapters.TableAdapterManager()
        Me.TblloctblmstBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TblloctblmstBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.flagbinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dsflagmst = New RESTAURANT_MANAGER.dsflagmst()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TbllocmstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dslocmst = New RESTAURANT_MANAGER.dslocmst()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TblidTextBox = New System.Windows.Forms.TextBox()
        Me.TblnameTextBox = New System.Windows.Forms.TextBox()
        Me.TbllocmstBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbllocmstTableAdapter = New RESTAURANT_MANAGER.dslocmstTableAdapters.tbllocmstTableAdapter()
        Me.TblflagmstTableAdapter = New RESTAURANT_MANAGER.dsflagmstTableAdapters.tblflagmstTableAdapter()
        TblidLabel = New System.Windows.Forms.Label()
        TblnameLabel = New System.Windows.Forms.Label()
        FlagLabel = New System.Windows.Forms.Label()
        LoccodeLabel = New System.Windows.Forms.Label()
        CType(Me.Ds_tablconfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblloctblmstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblloctblmstBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblloctblmstBindingNavigator.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.flagbinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dsflagmst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbllocmstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dslocmst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbllocmstBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblidLabel
        '
        TblidLabel.AutoSize = True
        TblidLabel.Location = New System.Drawing.Point(-71, 43)
        TblidLabel.Name = "TblidLabel"
        TblidLabel.Size = New System.Drawing.Size(34, 14)
        TblidLabel.TabIndex = 9
        TblidLabel.Text = "tblid:"
        '
        'TblnameLabel
        '
        TblnameLabel.AutoSize = True
        TblnameLabel.Location = New System.Drawing.Point(35, 69)
        TblnameLabel.Name = "TblnameLabel"
        TblnameLabel.Size = New System.Drawing.Size(72, 14)
        TblnameLabel.TabIndex = 11
        TblnameLabel.Text = "Table Name"
        '
        'FlagLabel
        '
        FlagLabel.AutoSize = True
        FlagLabel.Location = New System.Drawing.Point(35, 95)
        FlagLabel.Name = "FlagLabel"
        FlagLabel.Size = New System.Drawing.Size(28, 14)
        FlagLabel.TabIndex = 13
        FlagLabel.Text = "Flag"
        '
        'LoccodeLabel
        '
        LoccodeLabel.AutoSize = True
        LoccodeLabel.Location = New System.Drawing.Point(35, 124)
        LoccodeLabel.Name = "LoccodeLabel"
        LoccodeLabel.Size = New System.Drawing.Size(53, 14)
        LoccodeLabel.TabIndex = 15
        LoccodeLabel.Text = "Loccode"
        '
        'Ds_tablconfig
        '
        Me.Ds_tablconfig.DataSetName = "ds_tablconfig"
        Me.Ds_tablconfig.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblloctblmstBindingSource
        '
        Me.TblloctblmstBindingSource.DataMember = "tblloctblmst"
        Me.TblloctblmstBindingSource.DataSource = Me.Ds_tablconfig
        '
        'TblloctblmstTableAdapter
        '
        Me.TblloctblmstTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblloctblmstTableAdapter = Me.TblloctblmstTableAdapter
        Me.TableAdapterManager.UpdateOrder = RESTAURANT_MANAGER.rmsDataSet1tblconfigTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblloctblmstBindingNavigator
        '
        Me.TblloctblmstBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblloctblmstBindingNavigator.BindingSource = Me.TblloctblmstBindingSource
        Me.TblloctblmstBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblloctblmstBindingNavigator.DeleteItem = Nothing
        Me.TblloctblmstBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.TblloctblmstBindingNavigatorSaveItem})
        Me.TblloctblmstBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblloctblmstBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblloctblmstBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblloctblmstBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblloctblmstBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblloctblmstBindingNavigator.Name = "TblloctblmstBindingNavigator"
        Me.TblloctblmstBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblloctblmstBindingNavigator.Size = New System.Drawing.Size(472, 25)
        Me.TblloctblmstBindingNavigator.TabIndex = 0
        Me.TblloctblmstBindingNavigator.Text = "BindingNavigator1"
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
        'TblloctblmstBindingNavigatorSaveItem
        '
        Me.TblloctblmstBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblloctblmstBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblloctblmstBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblloctblmstBindingNavigatorSaveItem.Name = "TblloctblmstBindingNavigatorSaveItem"
        Me.TblloctblmstBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblloctblmstBindingNavigatorSaveItem.Text = "Save Data"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(TblidLabel)
        Me.GroupBox1.Controls.Add(Me.TblidTextBox)
        Me.GroupBox1.Controls.Add(TblnameLabel)
        Me.GroupBox1.Controls.Add(Me.TblnameTextBox)
        Me.GroupBox1.Controls.Add(FlagLabel)
        Me.GroupBox1.Controls.Add(LoccodeLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(4, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(460, 287)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Table Configuration"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblloctblmstBindingSource, "Flag", True))
        Me.ComboBox2.DataSource = Me.flagbinding
        Me.ComboBox2.DisplayMember = "FlagName"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(198, 94)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(192, 22)
        Me.ComboBox2.TabIndex = 22
        Me.ComboBox2.ValueMember = "FlagID"
        '
        'flagbinding
        '
        Me.flagbinding.DataMember = "tblflagmst"
        Me.flagbinding.DataSource = Me.Dsflagmst
        '
        'Dsflagmst
        '
        Me.Dsflagmst.DataSetName = "dsflagmst"
        Me.Dsflagmst.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblloctblmstBindingSource, "loccode", True))
        Me.ComboBox1.DataSource = Me.TbllocmstBindingSource
        Me.ComboBox1.DisplayMember = "locname"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(197, 125)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(194, 22)
        Me.ComboBox1.TabIndex = 21
        Me.ComboBox1.ValueMember = "Loccode"
        '
        'TbllocmstBindingSource
        '
        Me.TbllocmstBindingSource.DataMember = "tbllocmst"
        ' Mono lists nothing through a BindingSource whose DataSource is another BindingSource.
        Me.TbllocmstBindingSource.DataSource = Me.Dslocmst
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.Dslocmst
        Me.BindingSource1.Position = 0
        '
        'Dslocmst
        '
        Me.Dslocmst.DataSetName = "dslocmst"
        Me.Dslocmst.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(35, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 14)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Table ID "
        '
        'TblidTextBox
        '
        Me.TblidTextBox.BackColor = System.Drawing.Color.Silver
        Me.TblidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblloctblmstBindingSource, "tblid", True))
        Me.TblidTextBox.Enabled = False
        Me.TblidTextBox.Location = New System.Drawing.Point(196, 36)
        Me.TblidTextBox.Name = "TblidTextBox"
        Me.TblidTextBox.Size = New System.Drawing.Size(196, 22)
        Me.TblidTextBox.TabIndex = 10
        '
        'TblnameTextBox
        '
        Me.TblnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblloctblmstBindingSource, "tblname", True))
        Me.TblnameTextBox.Location = New System.Drawing.Point(196, 66)
        Me.TblnameTextBox.Name = "TblnameTextBox"
        Me.TblnameTextBox.Size = New System.Drawing.Size(196, 22)
        Me.TblnameTextBox.TabIndex = 12
        '
        'TbllocmstBindingSource1
        '
        Me.TbllocmstBindingSource1.DataMember = "tbllocmst"
        Me.TbllocmstBindingSource1.DataSource = Me.BindingSource1
        '
        'TbllocmstTableAdapter
        '
        Me.TbllocmstTableAdapter.ClearBeforeFill = True
        '
        'TblflagmstTableAdapter
        '
        Me.TblflagmstTableAdapter.ClearBeforeFill = True
        '
        'tblmngr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 359)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TblloctblmstBindingNavigator)
        Me.Name = "tblmngr"
        Me.Text = "Table Master"
        CType(Me.Ds_tablconfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblloctblmstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblloctblmstBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblloctblmstBindingNavigator.ResumeLayout(False)
        Me.TblloctblmstBindingNavigator.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.flagbinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dsflagmst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbllocmstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dslocmst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbllocmstBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Ds_tablconfig As RESTAURANT_MANAGER.rmsDataSet1tblconfig
    Friend WithEvents TblloctblmstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblloctblmstTableAdapter As RESTAURANT_MANAGER.rmsDataSet1tblconfigTableAdapters.tblloctblmstTableAdapter
    Friend WithEvents TableAdapterManager As RESTAURANT_MANAGER.rmsDataSet1tblconfigTableAdapters.TableAdapterManager
    Friend WithEvents TblloctblmstBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblloctblmstBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TblidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Dslocmst As RESTAURANT_MANAGER.dslocmst
    Friend WithEvents TbllocmstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbllocmstTableAdapter As RESTAURANT_MANAGER.dslocmstTableAdapters.tbllocmstTableAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TbllocmstBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents flagbinding As System.Windows.Forms.BindingSource
    Friend WithEvents Dsflagmst As dsflagmst
    Friend WithEvents TblflagmstTableAdapter As dsflagmstTableAdapters.tblflagmstTableAdapter
End Class
