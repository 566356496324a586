<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frmcustomer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frmcustomer))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtph5 = New System.Windows.Forms.MaskedTextBox
        Me.txtph4 = New System.Windows.Forms.MaskedTextBox
        Me.txtph3 = New System.Windows.Forms.MaskedTextBox
        Me.txtph2 = New System.Windows.Forms.MaskedTextBox
        Me.txtph1 = New System.Windows.Forms.MaskedTextBox
        Me.txtremark = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtpincode = New System.Windows.Forms.MaskedTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtcustomername = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtstate = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtdistrict = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtcity = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtaddressline3 = New System.Windows.Forms.TextBox
        Me.txtaddressline2 = New System.Windows.Forms.TextBox
        Me.txtaddressline1 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtdelpincode = New System.Windows.Forms.MaskedTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtdelstate = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtdeldistrict = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtdelcity = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtdeladdressline3 = New System.Windows.Forms.TextBox
        Me.txtdeladdressline2 = New System.Windows.Forms.TextBox
        Me.txtdeladdressline1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.err = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.gnheader = New GNCONTROLS.GnHeader
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.err, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtph5)
        Me.Panel1.Controls.Add(Me.txtph4)
        Me.Panel1.Controls.Add(Me.txtph3)
        Me.Panel1.Controls.Add(Me.txtph2)
        Me.Panel1.Controls.Add(Me.txtph1)
        Me.Panel1.Controls.Add(Me.txtremark)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(20, 127)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1147, 499)
        Me.Panel1.TabIndex = 2
        '
        'txtph5
        '
        Me.txtph5.Location = New System.Drawing.Point(170, 416)
        Me.txtph5.Mask = "00000000000"
        Me.txtph5.Name = "txtph5"
        Me.txtph5.PromptChar = Global.Microsoft.VisualBasic.ChrW(88)
        Me.txtph5.Size = New System.Drawing.Size(288, 23)
        Me.txtph5.TabIndex = 66
        '
        'txtph4
        '
        Me.txtph4.Location = New System.Drawing.Point(712, 378)
        Me.txtph4.Mask = "0000000000"
        Me.txtph4.Name = "txtph4"
        Me.txtph4.PromptChar = Global.Microsoft.VisualBasic.ChrW(88)
        Me.txtph4.Size = New System.Drawing.Size(299, 23)
        Me.txtph4.TabIndex = 65
        '
        'txtph3
        '
        Me.txtph3.Location = New System.Drawing.Point(171, 378)
        Me.txtph3.Mask = "00000000000"
        Me.txtph3.Name = "txtph3"
        Me.txtph3.PromptChar = Global.Microsoft.VisualBasic.ChrW(88)
        Me.txtph3.Size = New System.Drawing.Size(288, 23)
        Me.txtph3.TabIndex = 64
        '
        'txtph2
        '
        Me.txtph2.Location = New System.Drawing.Point(712, 332)
        Me.txtph2.Mask = "00000000000"
        Me.txtph2.Name = "txtph2"
        Me.txtph2.PromptChar = Global.Microsoft.VisualBasic.ChrW(88)
        Me.txtph2.Size = New System.Drawing.Size(299, 23)
        Me.txtph2.TabIndex = 63
        '
        'txtph1
        '
        Me.txtph1.Location = New System.Drawing.Point(170, 332)
        Me.txtph1.Mask = "00000000000"
        Me.txtph1.Name = "txtph1"
        Me.txtph1.PromptChar = Global.Microsoft.VisualBasic.ChrW(88)
        Me.txtph1.Size = New System.Drawing.Size(288, 23)
        Me.txtph1.TabIndex = 62
        '
        'txtremark
        '
        Me.txtremark.Location = New System.Drawing.Point(713, 414)
        Me.txtremark.Name = "txtremark"
        Me.txtremark.Size = New System.Drawing.Size(299, 23)
        Me.txtremark.TabIndex = 61
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(491, 413)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(199, 16)
        Me.Label21.TabIndex = 60
        Me.Label21.Text = "Special Customer Remark/Choice"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(38, 416)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 16)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Cell (2)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(579, 378)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 16)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Cell (1)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(38, 378)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(94, 16)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Ph Landline (3)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(579, 335)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 16)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Ph Landline(2)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(37, 335)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(99, 16)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Ph: Landline (1)"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtpincode)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.txtcustomername)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.txtstate)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.txtdistrict)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.txtcity)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.txtaddressline3)
        Me.Panel3.Controls.Add(Me.txtaddressline2)
        Me.Panel3.Controls.Add(Me.txtaddressline1)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(-1, 3)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(560, 282)
        Me.Panel3.TabIndex = 8
        '
        'txtpincode
        '
        Me.txtpincode.Location = New System.Drawing.Point(172, 240)
        Me.txtpincode.Mask = "000000"
        Me.txtpincode.Name = "txtpincode"
        Me.txtpincode.PromptChar = Global.Microsoft.VisualBasic.ChrW(88)
        Me.txtpincode.Size = New System.Drawing.Size(288, 23)
        Me.txtpincode.TabIndex = 59
        Me.txtpincode.ValidatingType = GetType(Integer)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(32, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Customer Name"
        '
        'txtcustomername
        '
        Me.txtcustomername.AcceptsReturn = True
        Me.txtcustomername.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcustomername.Location = New System.Drawing.Point(170, 6)
        Me.txtcustomername.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtcustomername.Name = "txtcustomername"
        Me.txtcustomername.Size = New System.Drawing.Size(289, 23)
        Me.txtcustomername.TabIndex = 5
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(31, 242)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 16)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "Pin"
        '
        'txtstate
        '
        Me.txtstate.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtstate.Location = New System.Drawing.Point(172, 213)
        Me.txtstate.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(289, 23)
        Me.txtstate.TabIndex = 55
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(31, 216)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 16)
        Me.Label17.TabIndex = 54
        Me.Label17.Text = "State"
        '
        'txtdistrict
        '
        Me.txtdistrict.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdistrict.Location = New System.Drawing.Point(172, 190)
        Me.txtdistrict.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtdistrict.Name = "txtdistrict"
        Me.txtdistrict.Size = New System.Drawing.Size(289, 23)
        Me.txtdistrict.TabIndex = 53
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(31, 190)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 16)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "District"
        '
        'txtcity
        '
        Me.txtcity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcity.Location = New System.Drawing.Point(172, 166)
        Me.txtcity.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(289, 23)
        Me.txtcity.TabIndex = 51
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(31, 164)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 16)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "City"
        '
        'txtaddressline3
        '
        Me.txtaddressline3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtaddressline3.Location = New System.Drawing.Point(172, 142)
        Me.txtaddressline3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtaddressline3.Name = "txtaddressline3"
        Me.txtaddressline3.Size = New System.Drawing.Size(289, 23)
        Me.txtaddressline3.TabIndex = 49
        '
        'txtaddressline2
        '
        Me.txtaddressline2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtaddressline2.Location = New System.Drawing.Point(172, 117)
        Me.txtaddressline2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtaddressline2.Name = "txtaddressline2"
        Me.txtaddressline2.Size = New System.Drawing.Size(289, 23)
        Me.txtaddressline2.TabIndex = 47
        '
        'txtaddressline1
        '
        Me.txtaddressline1.AcceptsReturn = True
        Me.txtaddressline1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtaddressline1.Location = New System.Drawing.Point(172, 89)
        Me.txtaddressline1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtaddressline1.Name = "txtaddressline1"
        Me.txtaddressline1.Size = New System.Drawing.Size(289, 23)
        Me.txtaddressline1.TabIndex = 45
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(32, 92)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(74, 16)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Addressline"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtdelpincode)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtdelstate)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txtdeldistrict)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtdelcity)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.txtdeladdressline3)
        Me.Panel2.Controls.Add(Me.txtdeladdressline2)
        Me.Panel2.Controls.Add(Me.txtdeladdressline1)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.ForeColor = System.Drawing.Color.Maroon
        Me.Panel2.Location = New System.Drawing.Point(556, 3)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 3, 2, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(587, 282)
        Me.Panel2.TabIndex = 7
        '
        'txtdelpincode
        '
        Me.txtdelpincode.Location = New System.Drawing.Point(159, 247)
        Me.txtdelpincode.Mask = "000000"
        Me.txtdelpincode.Name = "txtdelpincode"
        Me.txtdelpincode.PromptChar = Global.Microsoft.VisualBasic.ChrW(88)
        Me.txtdelpincode.Size = New System.Drawing.Size(297, 23)
        Me.txtdelpincode.TabIndex = 60
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 249)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 16)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Pin"
        '
        'txtdelstate
        '
        Me.txtdelstate.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdelstate.Location = New System.Drawing.Point(157, 220)
        Me.txtdelstate.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtdelstate.Name = "txtdelstate"
        Me.txtdelstate.Size = New System.Drawing.Size(301, 23)
        Me.txtdelstate.TabIndex = 55
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 223)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 16)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "State"
        '
        'txtdeldistrict
        '
        Me.txtdeldistrict.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdeldistrict.Location = New System.Drawing.Point(157, 197)
        Me.txtdeldistrict.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtdeldistrict.Name = "txtdeldistrict"
        Me.txtdeldistrict.Size = New System.Drawing.Size(301, 23)
        Me.txtdeldistrict.TabIndex = 53
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 197)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 16)
        Me.Label4.TabIndex = 52
        Me.Label4.Text = "District"
        '
        'txtdelcity
        '
        Me.txtdelcity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdelcity.Location = New System.Drawing.Point(157, 173)
        Me.txtdelcity.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtdelcity.Name = "txtdelcity"
        Me.txtdelcity.Size = New System.Drawing.Size(301, 23)
        Me.txtdelcity.TabIndex = 51
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(24, 171)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 16)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "City"
        '
        'txtdeladdressline3
        '
        Me.txtdeladdressline3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdeladdressline3.Location = New System.Drawing.Point(157, 149)
        Me.txtdeladdressline3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtdeladdressline3.Name = "txtdeladdressline3"
        Me.txtdeladdressline3.Size = New System.Drawing.Size(301, 23)
        Me.txtdeladdressline3.TabIndex = 49
        '
        'txtdeladdressline2
        '
        Me.txtdeladdressline2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdeladdressline2.Location = New System.Drawing.Point(157, 124)
        Me.txtdeladdressline2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtdeladdressline2.Name = "txtdeladdressline2"
        Me.txtdeladdressline2.Size = New System.Drawing.Size(301, 23)
        Me.txtdeladdressline2.TabIndex = 47
        '
        'txtdeladdressline1
        '
        Me.txtdeladdressline1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdeladdressline1.Location = New System.Drawing.Point(157, 96)
        Me.txtdeladdressline1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtdeladdressline1.Name = "txtdeladdressline1"
        Me.txtdeladdressline1.Size = New System.Drawing.Size(301, 23)
        Me.txtdeladdressline1.TabIndex = 45
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(24, 96)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 16)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "Address"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(-136, 51)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Customer Name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(184, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(213, 33)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Customer Details"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Button5)
        Me.Panel6.Controls.Add(Me.Button4)
        Me.Panel6.Controls.Add(Me.Button3)
        Me.Panel6.Controls.Add(Me.Button2)
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Location = New System.Drawing.Point(477, 12)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(657, 92)
        Me.Panel6.TabIndex = 5
        '
        'err
        '
        Me.err.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.AlwaysBlink
        Me.err.ContainerControl = Me
        '
        'Button5
        '
        Me.Button5.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.onebit_33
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
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Save"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseCompatibleTextRendering = True
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.onebit_02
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
        Me.Button1.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.onebit_17
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button1.Location = New System.Drawing.Point(15, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 75)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "New Customer"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = True
        '
        'gnheader
        '
        Me.gnheader.AutoSize = True
        Me.gnheader.BackgroundImage = CType(resources.GetObject("gnheader.BackgroundImage"), System.Drawing.Image)
        Me.gnheader.Location = New System.Drawing.Point(-11, 0)
        Me.gnheader.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gnheader.Name = "gnheader"
        Me.gnheader.Size = New System.Drawing.Size(2008, 120)
        Me.gnheader.TabIndex = 3
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.TAB
        Me.Panel7.Controls.Add(Me.PictureBox1)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.ForeColor = System.Drawing.Color.White
        Me.Panel7.Location = New System.Drawing.Point(0, 284)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1146, 38)
        Me.Panel7.TabIndex = 59
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.arrow_right_green_48
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Location = New System.Drawing.Point(107, -4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(47, 39)
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(168, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(189, 16)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Customer's Contact Number"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.TAB
        Me.Panel4.Controls.Add(Me.PictureBox2)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.ForeColor = System.Drawing.Color.White
        Me.Panel4.Location = New System.Drawing.Point(-7, 38)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(610, 40)
        Me.Panel4.TabIndex = 58
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.arrow_right_green_48
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Location = New System.Drawing.Point(115, -2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(47, 39)
        Me.PictureBox2.TabIndex = 20
        Me.PictureBox2.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(176, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Permanent Address:"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.GreenYellow
        Me.Panel5.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.TAB
        Me.Panel5.Controls.Add(Me.PictureBox3)
        Me.Panel5.Controls.Add(Me.CheckBox1)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Location = New System.Drawing.Point(-11, 38)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(598, 40)
        Me.Panel5.TabIndex = 59
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = Global.RESTAURANT_MANAGER.My.Resources.Resources.arrow_right_green_48
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox3.Location = New System.Drawing.Point(17, -2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(47, 39)
        Me.PictureBox3.TabIndex = 21
        Me.PictureBox3.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(210, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(216, 20)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Same As Permanent Address"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(70, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Delivery Address"
        '
        'Frmcustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1284, 784)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.gnheader)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Frmcustomer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Customer's Contact Numbers"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        CType(Me.err, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtdelstate As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtdeldistrict As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtdelcity As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtdeladdressline3 As System.Windows.Forms.TextBox
    Friend WithEvents txtdeladdressline2 As System.Windows.Forms.TextBox
    Friend WithEvents txtdeladdressline1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtcustomername As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtstate As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtdistrict As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtcity As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtaddressline3 As System.Windows.Forms.TextBox
    Friend WithEvents txtaddressline2 As System.Windows.Forms.TextBox
    Friend WithEvents txtaddressline1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents gnheader As GNCONTROLS.GnHeader
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents txtremark As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents err As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtpincode As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtdelpincode As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtph1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtph5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtph4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtph3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtph2 As System.Windows.Forms.MaskedTextBox
End Class
