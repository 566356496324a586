<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_taxmst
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
        Dim TaxDescLabel As System.Windows.Forms.Label
        Dim TaxRateLabel As System.Windows.Forms.Label
        Dim TaxCodeLabel As System.Windows.Forms.Label
        Dim FlagLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_taxmst))
        Me.Dstaxmst = New RESTAURANT_MANAGER.dstaxmst
        Me.TbltaxmstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbltaxmstTableAdapter = New RESTAURANT_MANAGER.dstaxmstTableAdapters.TbltaxmstTableAdapter
        Me.TableAdapterManager = New RESTAURANT_MANAGER.dstaxmstTableAdapters.TableAdapterManager
        Me.TbltaxmstBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TbltaxmstBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.TaxDescTextBox = New System.Windows.Forms.TextBox
        Me.TaxRateTextBox = New System.Windows.Forms.TextBox
        Me.TaxCodeTextBox = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TblflagmstBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dsflagmst = New RESTAURANT_MANAGER.dsflagmst
        Me.DsflagmstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblflagmstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblflagmstTableAdapter = New RESTAURANT_MANAGER.dsflagmstTableAdapters.tblflagmstTableAdapter
        TaxDescLabel = New System.Windows.Forms.Label
        TaxRateLabel = New System.Windows.Forms.Label
        TaxCodeLabel = New System.Windows.Forms.Label
        FlagLabel = New System.Windows.Forms.Label
        CType(Me.Dstaxmst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbltaxmstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbltaxmstBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbltaxmstBindingNavigator.SuspendLayout()
        CType(Me.TblflagmstBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dsflagmst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsflagmstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblflagmstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TaxDescLabel
        '
        TaxDescLabel.AutoSize = True
        TaxDescLabel.Location = New System.Drawing.Point(22, 74)
        TaxDescLabel.Name = "TaxDescLabel"
        TaxDescLabel.Size = New System.Drawing.Size(81, 13)
        TaxDescLabel.TabIndex = 1
        TaxDescLabel.Text = "Tax Description"
        '
        'TaxRateLabel
        '
        TaxRateLabel.AutoSize = True
        TaxRateLabel.Location = New System.Drawing.Point(22, 100)
        TaxRateLabel.Name = "TaxRateLabel"
        TaxRateLabel.Size = New System.Drawing.Size(65, 13)
        TaxRateLabel.TabIndex = 3
        TaxRateLabel.Text = "Tax Rate: %"
        '
        'TaxCodeLabel
        '
        TaxCodeLabel.AutoSize = True
        TaxCodeLabel.Location = New System.Drawing.Point(22, 48)
        TaxCodeLabel.Name = "TaxCodeLabel"
        TaxCodeLabel.Size = New System.Drawing.Size(56, 13)
        TaxCodeLabel.TabIndex = 5
        TaxCodeLabel.Text = "Tax Code:"
        '
        'FlagLabel
        '
        FlagLabel.AutoSize = True
        FlagLabel.Location = New System.Drawing.Point(22, 126)
        FlagLabel.Name = "FlagLabel"
        FlagLabel.Size = New System.Drawing.Size(30, 13)
        FlagLabel.TabIndex = 7
        FlagLabel.Text = "Flag:"
        '
        'Dstaxmst
        '
        Me.Dstaxmst.DataSetName = "dstaxmst"
        Me.Dstaxmst.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbltaxmstBindingSource
        '
        Me.TbltaxmstBindingSource.DataMember = "Tbltaxmst"
        Me.TbltaxmstBindingSource.DataSource = Me.Dstaxmst
        '
        'TbltaxmstTableAdapter
        '
        Me.TbltaxmstTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TbltaxmstTableAdapter = Me.TbltaxmstTableAdapter
        Me.TableAdapterManager.UpdateOrder = RESTAURANT_MANAGER.dstaxmstTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TbltaxmstBindingNavigator
        '
        Me.TbltaxmstBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TbltaxmstBindingNavigator.BindingSource = Me.TbltaxmstBindingSource
        Me.TbltaxmstBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TbltaxmstBindingNavigator.DeleteItem = Nothing
        Me.TbltaxmstBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.TbltaxmstBindingNavigatorSaveItem})
        Me.TbltaxmstBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TbltaxmstBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TbltaxmstBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TbltaxmstBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TbltaxmstBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TbltaxmstBindingNavigator.Name = "TbltaxmstBindingNavigator"
        Me.TbltaxmstBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TbltaxmstBindingNavigator.Size = New System.Drawing.Size(579, 25)
        Me.TbltaxmstBindingNavigator.TabIndex = 0
        Me.TbltaxmstBindingNavigator.Text = "BindingNavigator1"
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
        'TbltaxmstBindingNavigatorSaveItem
        '
        Me.TbltaxmstBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TbltaxmstBindingNavigatorSaveItem.Image = CType(resources.GetObject("TbltaxmstBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TbltaxmstBindingNavigatorSaveItem.Name = "TbltaxmstBindingNavigatorSaveItem"
        Me.TbltaxmstBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TbltaxmstBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TaxDescTextBox
        '
        Me.TaxDescTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbltaxmstBindingSource, "TaxDesc", True))
        Me.TaxDescTextBox.Location = New System.Drawing.Point(150, 74)
        Me.TaxDescTextBox.Name = "TaxDescTextBox"
        Me.TaxDescTextBox.Size = New System.Drawing.Size(257, 20)
        Me.TaxDescTextBox.TabIndex = 2
        '
        'TaxRateTextBox
        '
        Me.TaxRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbltaxmstBindingSource, "TaxRate", True))
        Me.TaxRateTextBox.Location = New System.Drawing.Point(150, 100)
        Me.TaxRateTextBox.Name = "TaxRateTextBox"
        Me.TaxRateTextBox.Size = New System.Drawing.Size(76, 20)
        Me.TaxRateTextBox.TabIndex = 4
        '
        'TaxCodeTextBox
        '
        Me.TaxCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbltaxmstBindingSource, "TaxCode", True))
        Me.TaxCodeTextBox.Location = New System.Drawing.Point(150, 48)
        Me.TaxCodeTextBox.Name = "TaxCodeTextBox"
        Me.TaxCodeTextBox.Size = New System.Drawing.Size(257, 20)
        Me.TaxCodeTextBox.TabIndex = 6
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TbltaxmstBindingSource, "Flag", True))
        Me.ComboBox1.DataSource = Me.TblflagmstBindingSource1
        Me.ComboBox1.DisplayMember = "FlagName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(150, 124)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(256, 21)
        Me.ComboBox1.TabIndex = 8
        Me.ComboBox1.ValueMember = "FlagID"
        '
        'TblflagmstBindingSource1
        '
        Me.TblflagmstBindingSource1.DataMember = "tblflagmst"
        Me.TblflagmstBindingSource1.DataSource = Me.Dsflagmst
        '
        'Dsflagmst
        '
        Me.Dsflagmst.DataSetName = "dsflagmst"
        Me.Dsflagmst.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsflagmstBindingSource
        '
        Me.DsflagmstBindingSource.DataSource = Me.Dsflagmst
        Me.DsflagmstBindingSource.Position = 0
        '
        'TblflagmstBindingSource
        '
        Me.TblflagmstBindingSource.DataMember = "tblflagmst"
        Me.TblflagmstBindingSource.DataSource = Me.DsflagmstBindingSource
        '
        'TblflagmstTableAdapter
        '
        Me.TblflagmstTableAdapter.ClearBeforeFill = True
        '
        'Frm_taxmst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(579, 223)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(TaxDescLabel)
        Me.Controls.Add(Me.TaxDescTextBox)
        Me.Controls.Add(TaxRateLabel)
        Me.Controls.Add(Me.TaxRateTextBox)
        Me.Controls.Add(TaxCodeLabel)
        Me.Controls.Add(Me.TaxCodeTextBox)
        Me.Controls.Add(FlagLabel)
        Me.Controls.Add(Me.TbltaxmstBindingNavigator)
        Me.Name = "Frm_taxmst"
        Me.Text = "Tax Master"
        CType(Me.Dstaxmst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbltaxmstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbltaxmstBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbltaxmstBindingNavigator.ResumeLayout(False)
        Me.TbltaxmstBindingNavigator.PerformLayout()
        CType(Me.TblflagmstBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dsflagmst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsflagmstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblflagmstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dstaxmst As RESTAURANT_MANAGER.dstaxmst
    Friend WithEvents TbltaxmstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbltaxmstTableAdapter As RESTAURANT_MANAGER.dstaxmstTableAdapters.TbltaxmstTableAdapter
    Friend WithEvents TableAdapterManager As RESTAURANT_MANAGER.dstaxmstTableAdapters.TableAdapterManager
    Friend WithEvents TbltaxmstBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TbltaxmstBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TaxDescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxRateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DsflagmstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dsflagmst As RESTAURANT_MANAGER.dsflagmst
    Friend WithEvents TblflagmstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblflagmstTableAdapter As RESTAURANT_MANAGER.dsflagmstTableAdapters.tblflagmstTableAdapter
    Friend WithEvents TblflagmstBindingSource1 As System.Windows.Forms.BindingSource
End Class
