<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SUPPLIERMASTER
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
        Dim SUPPLIERIDLabel As System.Windows.Forms.Label
        Dim SUPPLIERNAMELabel As System.Windows.Forms.Label
        Dim FLAGLabel As System.Windows.Forms.Label
        Dim MOBILENOLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SUPPLIERMASTER))
        Me.TBLSUPPLIERMSTBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.TBLSUPPLIERMSTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSSUPPLIERMASTER = New RESTAURANT_MANAGER.DSSUPPLIERMASTER
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TBLSUPPLIERMSTBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TblflagmstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dsflagmst = New RESTAURANT_MANAGER.dsflagmst
        Me.SUPPLIERIDTextBox = New System.Windows.Forms.TextBox
        Me.SUPPLIERNAMETextBox = New System.Windows.Forms.TextBox
        Me.MOBILENOTextBox = New System.Windows.Forms.TextBox
        Me.TBLSUPPLIERMSTTableAdapter = New RESTAURANT_MANAGER.DSSUPPLIERMASTERTableAdapters.TBLSUPPLIERMSTTableAdapter
        Me.TableAdapterManager = New RESTAURANT_MANAGER.DSSUPPLIERMASTERTableAdapters.TableAdapterManager
        Me.TblflagmstTableAdapter = New RESTAURANT_MANAGER.dsflagmstTableAdapters.tblflagmstTableAdapter
        SUPPLIERIDLabel = New System.Windows.Forms.Label
        SUPPLIERNAMELabel = New System.Windows.Forms.Label
        FLAGLabel = New System.Windows.Forms.Label
        MOBILENOLabel = New System.Windows.Forms.Label
        CType(Me.TBLSUPPLIERMSTBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBLSUPPLIERMSTBindingNavigator.SuspendLayout()
        CType(Me.TBLSUPPLIERMSTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSSUPPLIERMASTER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TblflagmstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dsflagmst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SUPPLIERIDLabel
        '
        SUPPLIERIDLabel.AutoSize = True
        SUPPLIERIDLabel.Location = New System.Drawing.Point(48, 55)
        SUPPLIERIDLabel.Name = "SUPPLIERIDLabel"
        SUPPLIERIDLabel.Size = New System.Drawing.Size(74, 13)
        SUPPLIERIDLabel.TabIndex = 9
        SUPPLIERIDLabel.Text = "SUPPLIERID:"
        '
        'SUPPLIERNAMELabel
        '
        SUPPLIERNAMELabel.AutoSize = True
        SUPPLIERNAMELabel.Location = New System.Drawing.Point(48, 81)
        SUPPLIERNAMELabel.Name = "SUPPLIERNAMELabel"
        SUPPLIERNAMELabel.Size = New System.Drawing.Size(94, 13)
        SUPPLIERNAMELabel.TabIndex = 11
        SUPPLIERNAMELabel.Text = "SUPPLIERNAME:"
        '
        'FLAGLabel
        '
        FLAGLabel.AutoSize = True
        FLAGLabel.Location = New System.Drawing.Point(48, 107)
        FLAGLabel.Name = "FLAGLabel"
        FLAGLabel.Size = New System.Drawing.Size(37, 13)
        FLAGLabel.TabIndex = 13
        FLAGLabel.Text = "FLAG:"
        '
        'MOBILENOLabel
        '
        MOBILENOLabel.AutoSize = True
        MOBILENOLabel.Location = New System.Drawing.Point(48, 133)
        MOBILENOLabel.Name = "MOBILENOLabel"
        MOBILENOLabel.Size = New System.Drawing.Size(66, 13)
        MOBILENOLabel.TabIndex = 15
        MOBILENOLabel.Text = "MOBILENO:"
        '
        'TBLSUPPLIERMSTBindingNavigator
        '
        Me.TBLSUPPLIERMSTBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TBLSUPPLIERMSTBindingNavigator.BindingSource = Me.TBLSUPPLIERMSTBindingSource
        Me.TBLSUPPLIERMSTBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TBLSUPPLIERMSTBindingNavigator.DeleteItem = Nothing
        Me.TBLSUPPLIERMSTBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.TBLSUPPLIERMSTBindingNavigatorSaveItem})
        Me.TBLSUPPLIERMSTBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TBLSUPPLIERMSTBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TBLSUPPLIERMSTBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TBLSUPPLIERMSTBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TBLSUPPLIERMSTBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TBLSUPPLIERMSTBindingNavigator.Name = "TBLSUPPLIERMSTBindingNavigator"
        Me.TBLSUPPLIERMSTBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TBLSUPPLIERMSTBindingNavigator.Size = New System.Drawing.Size(602, 25)
        Me.TBLSUPPLIERMSTBindingNavigator.TabIndex = 0
        Me.TBLSUPPLIERMSTBindingNavigator.Text = "BindingNavigator1"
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
        'TBLSUPPLIERMSTBindingSource
        '
        Me.TBLSUPPLIERMSTBindingSource.DataMember = "TBLSUPPLIERMST"
        Me.TBLSUPPLIERMSTBindingSource.DataSource = Me.DSSUPPLIERMASTER
        '
        'DSSUPPLIERMASTER
        '
        Me.DSSUPPLIERMASTER.DataSetName = "DSSUPPLIERMASTER"
        Me.DSSUPPLIERMASTER.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TBLSUPPLIERMSTBindingNavigatorSaveItem
        '
        Me.TBLSUPPLIERMSTBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TBLSUPPLIERMSTBindingNavigatorSaveItem.Image = CType(resources.GetObject("TBLSUPPLIERMSTBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TBLSUPPLIERMSTBindingNavigatorSaveItem.Name = "TBLSUPPLIERMSTBindingNavigatorSaveItem"
        Me.TBLSUPPLIERMSTBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TBLSUPPLIERMSTBindingNavigatorSaveItem.Text = "Save Data"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(SUPPLIERIDLabel)
        Me.GroupBox1.Controls.Add(Me.SUPPLIERIDTextBox)
        Me.GroupBox1.Controls.Add(SUPPLIERNAMELabel)
        Me.GroupBox1.Controls.Add(Me.SUPPLIERNAMETextBox)
        Me.GroupBox1.Controls.Add(FLAGLabel)
        Me.GroupBox1.Controls.Add(MOBILENOLabel)
        Me.GroupBox1.Controls.Add(Me.MOBILENOTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(501, 259)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TBLSUPPLIERMSTBindingSource, "FLAG", True))
        Me.ComboBox1.DataSource = Me.TblflagmstBindingSource
        Me.ComboBox1.DisplayMember = "FlagName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(150, 103)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(232, 21)
        Me.ComboBox1.TabIndex = 17
        Me.ComboBox1.ValueMember = "FlagID"
        '
        'TblflagmstBindingSource
        '
        Me.TblflagmstBindingSource.DataMember = "tblflagmst"
        ' Mono lists nothing through a BindingSource whose DataSource is another BindingSource.
        Me.TblflagmstBindingSource.DataSource = Me.Dsflagmst
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.Dsflagmst
        Me.BindingSource1.Position = 0
        '
        'Dsflagmst
        '
        Me.Dsflagmst.DataSetName = "dsflagmst"
        Me.Dsflagmst.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SUPPLIERIDTextBox
        '
        Me.SUPPLIERIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSUPPLIERMSTBindingSource, "SUPPLIERID", True))
        Me.SUPPLIERIDTextBox.Location = New System.Drawing.Point(148, 52)
        Me.SUPPLIERIDTextBox.Name = "SUPPLIERIDTextBox"
        Me.SUPPLIERIDTextBox.Size = New System.Drawing.Size(235, 20)
        Me.SUPPLIERIDTextBox.TabIndex = 10
        '
        'SUPPLIERNAMETextBox
        '
        Me.SUPPLIERNAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSUPPLIERMSTBindingSource, "SUPPLIERNAME", True))
        Me.SUPPLIERNAMETextBox.Location = New System.Drawing.Point(148, 78)
        Me.SUPPLIERNAMETextBox.Name = "SUPPLIERNAMETextBox"
        Me.SUPPLIERNAMETextBox.Size = New System.Drawing.Size(235, 20)
        Me.SUPPLIERNAMETextBox.TabIndex = 12
        '
        'MOBILENOTextBox
        '
        Me.MOBILENOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSUPPLIERMSTBindingSource, "MOBILENO", True))
        Me.MOBILENOTextBox.Location = New System.Drawing.Point(148, 130)
        Me.MOBILENOTextBox.Name = "MOBILENOTextBox"
        Me.MOBILENOTextBox.Size = New System.Drawing.Size(235, 20)
        Me.MOBILENOTextBox.TabIndex = 16
        '
        'TBLSUPPLIERMSTTableAdapter
        '
        Me.TBLSUPPLIERMSTTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TBLSUPPLIERMSTTableAdapter = Me.TBLSUPPLIERMSTTableAdapter
        Me.TableAdapterManager.UpdateOrder = RESTAURANT_MANAGER.DSSUPPLIERMASTERTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblflagmstTableAdapter
        '
        Me.TblflagmstTableAdapter.ClearBeforeFill = True
        '
        'SUPPLIERMASTER
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 371)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TBLSUPPLIERMSTBindingNavigator)
        Me.Name = "SUPPLIERMASTER"
        Me.Text = "SUPPLIERMASTER"
        CType(Me.TBLSUPPLIERMSTBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBLSUPPLIERMSTBindingNavigator.ResumeLayout(False)
        Me.TBLSUPPLIERMSTBindingNavigator.PerformLayout()
        CType(Me.TBLSUPPLIERMSTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSSUPPLIERMASTER, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TblflagmstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dsflagmst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DSSUPPLIERMASTER As RESTAURANT_MANAGER.DSSUPPLIERMASTER
    Friend WithEvents TBLSUPPLIERMSTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSUPPLIERMSTTableAdapter As RESTAURANT_MANAGER.DSSUPPLIERMASTERTableAdapters.TBLSUPPLIERMSTTableAdapter
    Friend WithEvents TableAdapterManager As RESTAURANT_MANAGER.DSSUPPLIERMASTERTableAdapters.TableAdapterManager
    Friend WithEvents TBLSUPPLIERMSTBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TBLSUPPLIERMSTBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents SUPPLIERIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUPPLIERNAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents MOBILENOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Dsflagmst As RESTAURANT_MANAGER.dsflagmst
    Friend WithEvents TblflagmstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblflagmstTableAdapter As RESTAURANT_MANAGER.dsflagmstTableAdapters.tblflagmstTableAdapter
End Class
