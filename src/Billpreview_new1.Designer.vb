<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Billpreview_new1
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
        Me.rtb1 = New System.Windows.Forms.RichTextBox()
        Me.pd = New System.Drawing.Printing.PrintDocument()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'rtb1
        '
        Me.rtb1.Location = New System.Drawing.Point(15, 20)
        Me.rtb1.Name = "rtb1"
        Me.rtb1.Size = New System.Drawing.Size(603, 414)
        Me.rtb1.TabIndex = 0
        Me.rtb1.Text = ""
        '
        'pd
        '
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(28, 454)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 32)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Billpreview_new1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(663, 500)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.rtb1)
        Me.Name = "Billpreview_new1"
        Me.Text = "Billpreview_new1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtb1 As System.Windows.Forms.RichTextBox
    Friend WithEvents pd As System.Drawing.Printing.PrintDocument
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
