<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_categorymst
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
        Dim SIDLabel As System.Windows.Forms.Label
        Dim CategoryNameLabel As System.Windows.Forms.Label
        Dim FlagLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_categorymst))
        Me.Ds_productcategory = New RESTAURANT_MANAGER.ds_productcategory()
        Me.TblcategorymstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblcategorymstTableAdapter = New RESTAURANT_MANAGER.ds_productcategoryTableAdapters.tblcategorymstTableAdapter()
        Me.TableAdapterManager = New RESTAURANT_MANAGER.ds_productcategoryTableAdapters.TableAdapterManager()
        Me.TblcategorymstBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TblcategorymstBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SIDTextBox = New System.Windows.Forms.TextBox()
        Me.CategoryNameTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TblflagmstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dsflagmst1 = New RESTAURANT_MANAGER.dsflagmst()
        Me.TblflagmstTableAdapter = New RESTAURANT_MANAGER.dsflagmstTableAdapters.tblflagmstTableAdapter()
        SIDLabel = New System.Windows.Forms.Label()
        CategoryNameLabel = New System.Windows.Forms.Label()
        FlagLabel = New System.Windows.Forms.Label()
        CType(Me.Ds_productcategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblcategorymstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblcategorymstBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblcategorymstBindingNavigator.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TblflagmstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dsflagmst1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SIDLabel
        '
        SIDLabel.AutoSize = True
        SIDLabel.Location = New System.Drawing.Point(44, 29)
        SIDLabel.Name = "SIDLabel"
        SIDLabel.Size = New System.Drawing.Size(18, 13)
        SIDLabel.TabIndex = 1
        SIDLabel.Text = "ID"
        '
        'CategoryNameLabel
        '
        CategoryNameLabel.AutoSize = True
        CategoryNameLabel.Location = New System.Drawing.Point(44, 55)
        CategoryNameLabel.Name = "CategoryNameLabel"
        CategoryNameLabel.Size = New System.Drawing.Size(83, 13)
        CategoryNameLabel.TabIndex = 3
        CategoryNameLabel.Text = "Category Name:"
        '
        'FlagLabel
        '
        FlagLabel.AutoSize = True
        FlagLabel.Location = New System.Drawing.Point(44, 84)
        FlagLabel.Name = "FlagLabel"
        FlagLabel.Size = New System.Drawing.Size(30, 13)
        FlagLabel.TabIndex = 5
        FlagLabel.Text = "Flag:"
        '
        'Ds_productcategory
        '
        Me.Ds_productcategory.DataSetName = "ds_productcategory"
        Me.Ds_productcategory.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblcategorymstBindingSource
        '
        Me.TblcategorymstBindingSource.DataMember = "tblcategorymst"
        Me.TblcategorymstBindingSource.DataSource = Me.Ds_productcategory
        '
        'TblcategorymstTableAdapter
        '
        Me.TblcategorymstTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblcategorymstTableAdapter = Me.TblcategorymstTableAdapter
        Me.TableAdapterManager.UpdateOrder = RESTAURANT_MANAGER.ds_productcategoryTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblcategorymstBindingNavigator
        '
        Me.TblcategorymstBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblcategorymstBindingNavigator.BindingSource = Me.TblcategorymstBindingSource
        Me.TblcategorymstBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblcategorymstBindingNavigator.DeleteItem = Nothing
        Me.TblcategorymstBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.TblcategorymstBindingNavigatorSaveItem})
        Me.TblcategorymstBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblcategorymstBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblcategorymstBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblcategorymstBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblcategorymstBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblcategorymstBindingNavigator.Name = "TblcategorymstBindingNavigator"
        Me.TblcategorymstBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblcategorymstBindingNavigator.Size = New System.Drawing.Size(519, 25)
        Me.TblcategorymstBindingNavigator.TabIndex = 0
        Me.TblcategorymstBindingNavigator.Text = "BindingNavigator1"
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
        'TblcategorymstBindingNavigatorSaveItem
        '
        Me.TblcategorymstBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblcategorymstBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblcategorymstBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblcategorymstBindingNavigatorSaveItem.Name = "TblcategorymstBindingNavigatorSaveItem"
        Me.TblcategorymstBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblcategorymstBindingNavigatorSaveItem.Text = "Save Data"
        '
        'SIDTextBox
        '
        Me.SIDTextBox.BackColor = System.Drawing.SystemColors.Menu
        Me.SIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblcategorymstBindingSource, "SID", True))
        Me.SIDTextBox.Location = New System.Drawing.Point(151, 26)
        Me.SIDTextBox.Name = "SIDTextBox"
        Me.SIDTextBox.ReadOnly = True
        Me.SIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SIDTextBox.TabIndex = 2
        '
        'CategoryNameTextBox
        '
        Me.CategoryNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblcategorymstBindingSource, "CategoryName", True))
        Me.CategoryNameTextBox.Location = New System.Drawing.Point(151, 52)
        Me.CategoryNameTextBox.Name = "CategoryNameTextBox"
        Me.CategoryNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CategoryNameTextBox.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(SIDLabel)
        Me.GroupBox1.Controls.Add(Me.SIDTextBox)
        Me.GroupBox1.Controls.Add(CategoryNameLabel)
        Me.GroupBox1.Controls.Add(Me.CategoryNameTextBox)
        Me.GroupBox1.Controls.Add(FlagLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(452, 156)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Details"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblcategorymstBindingSource, "Flag", True))
        Me.ComboBox1.DataSource = Me.TblflagmstBindingSource
        Me.ComboBox1.DisplayMember = "FlagName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(151, 77)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(199, 21)
        Me.ComboBox1.TabIndex = 6
        Me.ComboBox1.ValueMember = "FlagID"
        '
        'TblflagmstBindingSource
        '
        Me.TblflagmstBindingSource.DataMember = "tblflagmst"
        Me.TblflagmstBindingSource.DataSource = Me.Dsflagmst1
        '
        'Dsflagmst1
        '
        Me.Dsflagmst1.DataSetName = "dsflagmst"
        Me.Dsflagmst1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblflagmstTableAdapter
        '
        Me.TblflagmstTableAdapter.ClearBeforeFill = True
        '
        'Frm_categorymst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(519, 245)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TblcategorymstBindingNavigator)
        Me.Name = "Frm_categorymst"
        Me.Text = "Product Category Master"
        CType(Me.Ds_productcategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblcategorymstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblcategorymstBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblcategorymstBindingNavigator.ResumeLayout(False)
        Me.TblcategorymstBindingNavigator.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TblflagmstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dsflagmst1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Ds_productcategory As RESTAURANT_MANAGER.ds_productcategory
    Friend WithEvents TblcategorymstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblcategorymstTableAdapter As RESTAURANT_MANAGER.ds_productcategoryTableAdapters.tblcategorymstTableAdapter
    Friend WithEvents TableAdapterManager As RESTAURANT_MANAGER.ds_productcategoryTableAdapters.TableAdapterManager
    Friend WithEvents TblcategorymstBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblcategorymstBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoryNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Dsflagmst1 As RESTAURANT_MANAGER.dsflagmst
    Friend WithEvents TblflagmstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblflagmstTableAdapter As RESTAURANT_MANAGER.dsflagmstTableAdapters.tblflagmstTableAdapter
End Class
