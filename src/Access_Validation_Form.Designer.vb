<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Access_Validation_Form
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
        Me.CheckProduct = New System.Windows.Forms.CheckBox
        Me.CheckStock = New System.Windows.Forms.CheckBox
        Me.CheckOffer = New System.Windows.Forms.CheckBox
        Me.CheckInvoice = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Check_Edit_Invoice = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckProduct
        '
        Me.CheckProduct.AutoSize = True
        Me.CheckProduct.Location = New System.Drawing.Point(21, 23)
        Me.CheckProduct.Name = "CheckProduct"
        Me.CheckProduct.Size = New System.Drawing.Size(108, 17)
        Me.CheckProduct.TabIndex = 0
        Me.CheckProduct.Text = "Add/Edit Product"
        Me.CheckProduct.UseVisualStyleBackColor = True
        '
        'CheckStock
        '
        Me.CheckStock.AutoSize = True
        Me.CheckStock.Location = New System.Drawing.Point(21, 46)
        Me.CheckStock.Name = "CheckStock"
        Me.CheckStock.Size = New System.Drawing.Size(99, 17)
        Me.CheckStock.TabIndex = 1
        Me.CheckStock.Text = "Add/Edit Stock"
        Me.CheckStock.UseVisualStyleBackColor = True
        '
        'CheckOffer
        '
        Me.CheckOffer.AutoSize = True
        Me.CheckOffer.Location = New System.Drawing.Point(21, 69)
        Me.CheckOffer.Name = "CheckOffer"
        Me.CheckOffer.Size = New System.Drawing.Size(94, 17)
        Me.CheckOffer.TabIndex = 2
        Me.CheckOffer.Text = "Add/Edit Offer"
        Me.CheckOffer.UseVisualStyleBackColor = True
        '
        'CheckInvoice
        '
        Me.CheckInvoice.AutoSize = True
        Me.CheckInvoice.Location = New System.Drawing.Point(21, 92)
        Me.CheckInvoice.Name = "CheckInvoice"
        Me.CheckInvoice.Size = New System.Drawing.Size(87, 17)
        Me.CheckInvoice.TabIndex = 3
        Me.CheckInvoice.Text = "View Invoice"
        Me.CheckInvoice.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Check_Edit_Invoice)
        Me.GroupBox1.Controls.Add(Me.CheckProduct)
        Me.GroupBox1.Controls.Add(Me.CheckInvoice)
        Me.GroupBox1.Controls.Add(Me.CheckStock)
        Me.GroupBox1.Controls.Add(Me.CheckOffer)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 138)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "User access permission"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(136, 156)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Check_Edit_Invoice
        '
        Me.Check_Edit_Invoice.AutoSize = True
        Me.Check_Edit_Invoice.Location = New System.Drawing.Point(21, 115)
        Me.Check_Edit_Invoice.Name = "Check_Edit_Invoice"
        Me.Check_Edit_Invoice.Size = New System.Drawing.Size(82, 17)
        Me.Check_Edit_Invoice.TabIndex = 4
        Me.Check_Edit_Invoice.Text = "Edit Invoice"
        Me.Check_Edit_Invoice.UseVisualStyleBackColor = True
        '
        'Access_Validation_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(223, 184)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Access_Validation_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Access Validation"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckProduct As System.Windows.Forms.CheckBox
    Friend WithEvents CheckStock As System.Windows.Forms.CheckBox
    Friend WithEvents CheckOffer As System.Windows.Forms.CheckBox
    Friend WithEvents CheckInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Check_Edit_Invoice As System.Windows.Forms.CheckBox
End Class
