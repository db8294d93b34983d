<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rep_Footer_Form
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioThanks_Yes = New System.Windows.Forms.RadioButton()
        Me.RadioThanks_No = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioInCharge_Yes = New System.Windows.Forms.RadioButton()
        Me.RadioInCharge_No = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_Web_Ads = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioThanks_Yes)
        Me.GroupBox1.Controls.Add(Me.RadioThanks_No)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 50)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Thank-you line on the bill"
        '
        'RadioThanks_Yes
        '
        Me.RadioThanks_Yes.AutoSize = True
        Me.RadioThanks_Yes.Location = New System.Drawing.Point(20, 20)
        Me.RadioThanks_Yes.Name = "RadioThanks_Yes"
        Me.RadioThanks_Yes.TabIndex = 0
        Me.RadioThanks_Yes.Text = "Yes"
        '
        'RadioThanks_No
        '
        Me.RadioThanks_No.AutoSize = True
        Me.RadioThanks_No.Location = New System.Drawing.Point(150, 20)
        Me.RadioThanks_No.Name = "RadioThanks_No"
        Me.RadioThanks_No.TabIndex = 1
        Me.RadioThanks_No.Text = "No"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioInCharge_Yes)
        Me.GroupBox2.Controls.Add(Me.RadioInCharge_No)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 50)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "In-charge signature line"
        '
        'RadioInCharge_Yes
        '
        Me.RadioInCharge_Yes.AutoSize = True
        Me.RadioInCharge_Yes.Location = New System.Drawing.Point(20, 20)
        Me.RadioInCharge_Yes.Name = "RadioInCharge_Yes"
        Me.RadioInCharge_Yes.TabIndex = 0
        Me.RadioInCharge_Yes.Text = "Yes"
        '
        'RadioInCharge_No
        '
        Me.RadioInCharge_No.AutoSize = True
        Me.RadioInCharge_No.Location = New System.Drawing.Point(150, 20)
        Me.RadioInCharge_No.Name = "RadioInCharge_No"
        Me.RadioInCharge_No.TabIndex = 1
        Me.RadioInCharge_No.Text = "No"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 133)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Web ads text:"
        '
        'Txt_Web_Ads
        '
        Me.Txt_Web_Ads.Location = New System.Drawing.Point(100, 130)
        Me.Txt_Web_Ads.Name = "Txt_Web_Ads"
        Me.Txt_Web_Ads.Size = New System.Drawing.Size(212, 20)
        Me.Txt_Web_Ads.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(212, 165)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Save Settings"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Rep_Footer_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 205)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txt_Web_Ads)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Rep_Footer_Form"
        Me.Text = "Print Setting"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioThanks_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents RadioThanks_No As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioInCharge_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents RadioInCharge_No As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Web_Ads As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
