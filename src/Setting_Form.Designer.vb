<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setting_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Setting_Form))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioCart_No = New System.Windows.Forms.RadioButton()
        Me.RadioCart_Yes = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.RadioVAT_No = New System.Windows.Forms.RadioButton()
        Me.RadioVAT_Yes = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioCus_No = New System.Windows.Forms.RadioButton()
        Me.RadioCus_Yes = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioCart_No)
        Me.GroupBox1.Controls.Add(Me.RadioCart_Yes)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(157, 88)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Direct Cart (without quantity)"
        '
        'RadioCart_No
        '
        Me.RadioCart_No.AutoSize = True
        Me.RadioCart_No.Location = New System.Drawing.Point(14, 50)
        Me.RadioCart_No.Name = "RadioCart_No"
        Me.RadioCart_No.Size = New System.Drawing.Size(39, 17)
        Me.RadioCart_No.TabIndex = 2
        Me.RadioCart_No.TabStop = True
        Me.RadioCart_No.Text = "No"
        Me.RadioCart_No.UseVisualStyleBackColor = True
        '
        'RadioCart_Yes
        '
        Me.RadioCart_Yes.AutoSize = True
        Me.RadioCart_Yes.Location = New System.Drawing.Point(14, 27)
        Me.RadioCart_Yes.Name = "RadioCart_Yes"
        Me.RadioCart_Yes.Size = New System.Drawing.Size(43, 17)
        Me.RadioCart_Yes.TabIndex = 1
        Me.RadioCart_Yes.TabStop = True
        Me.RadioCart_Yes.Text = "Yes"
        Me.RadioCart_Yes.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Txt_Vat)
        Me.GroupBox2.Controls.Add(Me.RadioVAT_No)
        Me.GroupBox2.Controls.Add(Me.RadioVAT_Yes)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 106)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(157, 88)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Include VAT automatically"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(128, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "%"
        '
        'Txt_Vat
        '
        Me.Txt_Vat.Location = New System.Drawing.Point(73, 27)
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Vat.TabIndex = 3
        '
        'RadioVAT_No
        '
        Me.RadioVAT_No.AutoSize = True
        Me.RadioVAT_No.Location = New System.Drawing.Point(14, 50)
        Me.RadioVAT_No.Name = "RadioVAT_No"
        Me.RadioVAT_No.Size = New System.Drawing.Size(39, 17)
        Me.RadioVAT_No.TabIndex = 2
        Me.RadioVAT_No.TabStop = True
        Me.RadioVAT_No.Text = "No"
        Me.RadioVAT_No.UseVisualStyleBackColor = True
        '
        'RadioVAT_Yes
        '
        Me.RadioVAT_Yes.AutoSize = True
        Me.RadioVAT_Yes.Location = New System.Drawing.Point(14, 27)
        Me.RadioVAT_Yes.Name = "RadioVAT_Yes"
        Me.RadioVAT_Yes.Size = New System.Drawing.Size(43, 17)
        Me.RadioVAT_Yes.TabIndex = 1
        Me.RadioVAT_Yes.TabStop = True
        Me.RadioVAT_Yes.Text = "Yes"
        Me.RadioVAT_Yes.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioCus_No)
        Me.GroupBox3.Controls.Add(Me.RadioCus_Yes)
        Me.GroupBox3.Location = New System.Drawing.Point(184, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(157, 88)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "View customer info"
        '
        'RadioCus_No
        '
        Me.RadioCus_No.AutoSize = True
        Me.RadioCus_No.Location = New System.Drawing.Point(14, 50)
        Me.RadioCus_No.Name = "RadioCus_No"
        Me.RadioCus_No.Size = New System.Drawing.Size(39, 17)
        Me.RadioCus_No.TabIndex = 2
        Me.RadioCus_No.TabStop = True
        Me.RadioCus_No.Text = "No"
        Me.RadioCus_No.UseVisualStyleBackColor = True
        '
        'RadioCus_Yes
        '
        Me.RadioCus_Yes.AutoSize = True
        Me.RadioCus_Yes.Location = New System.Drawing.Point(14, 27)
        Me.RadioCus_Yes.Name = "RadioCus_Yes"
        Me.RadioCus_Yes.Size = New System.Drawing.Size(43, 17)
        Me.RadioCus_Yes.TabIndex = 1
        Me.RadioCus_Yes.TabStop = True
        Me.RadioCus_Yes.Text = "Yes"
        Me.RadioCus_Yes.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(247, 179)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Save Settings"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Location = New System.Drawing.Point(184, 106)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(157, 67)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Print invoice"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(14, 40)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.Text = "POS"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(14, 17)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Print 5.5 inc"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Setting_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(355, 208)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Setting_Form"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioCart_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents RadioCart_No As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioVAT_No As System.Windows.Forms.RadioButton
    Friend WithEvents RadioVAT_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioCus_No As System.Windows.Forms.RadioButton
    Friend WithEvents RadioCus_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Vat As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
End Class
