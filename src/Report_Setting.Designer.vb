<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Report_Setting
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Lbl_Cont_Info = New System.Windows.Forms.Label
        Me.Lbl_Title = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txt_Title_Font_Name = New System.Windows.Forms.TextBox
        Me.Txt_Title_Height = New System.Windows.Forms.TextBox
        Me.Txt_Title_Font_Size = New System.Windows.Forms.TextBox
        Me.Txt_Title_Width = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Txt_Doc_Width = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Btn_Save = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Window
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Lbl_Cont_Info)
        Me.Panel1.Controls.Add(Me.Lbl_Title)
        Me.Panel1.Location = New System.Drawing.Point(298, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 282)
        Me.Panel1.TabIndex = 0
        '
        'Lbl_Cont_Info
        '
        Me.Lbl_Cont_Info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Cont_Info.Location = New System.Drawing.Point(9, 34)
        Me.Lbl_Cont_Info.MaximumSize = New System.Drawing.Size(208, 0)
        Me.Lbl_Cont_Info.Name = "Lbl_Cont_Info"
        Me.Lbl_Cont_Info.Size = New System.Drawing.Size(208, 33)
        Me.Lbl_Cont_Info.TabIndex = 41
        Me.Lbl_Cont_Info.Text = "12 Sample Road, Example Town" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Countryland, Mob: 00000-00000" & _
            "0"
        Me.Lbl_Cont_Info.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.Location = New System.Drawing.Point(9, 9)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(208, 24)
        Me.Lbl_Title.TabIndex = 40
        Me.Lbl_Title.Text = "1st Title" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "asdasd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "asd" & _
            "sad"
        Me.Lbl_Title.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Txt_Title_Font_Name)
        Me.GroupBox1.Controls.Add(Me.Txt_Title_Height)
        Me.GroupBox1.Controls.Add(Me.Txt_Title_Font_Size)
        Me.GroupBox1.Controls.Add(Me.Txt_Title_Width)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 121)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 76)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Title"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(205, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(139, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Height"
        '
        'Txt_Title_Font_Name
        '
        Me.Txt_Title_Font_Name.Location = New System.Drawing.Point(7, 19)
        Me.Txt_Title_Font_Name.Name = "Txt_Title_Font_Name"
        Me.Txt_Title_Font_Name.ReadOnly = True
        Me.Txt_Title_Font_Name.Size = New System.Drawing.Size(145, 20)
        Me.Txt_Title_Font_Name.TabIndex = 4
        Me.Txt_Title_Font_Name.Text = "Microsoft Sans Serif"
        '
        'Txt_Title_Height
        '
        Me.Txt_Title_Height.Location = New System.Drawing.Point(98, 45)
        Me.Txt_Title_Height.Name = "Txt_Title_Height"
        Me.Txt_Title_Height.Size = New System.Drawing.Size(39, 20)
        Me.Txt_Title_Height.TabIndex = 4
        Me.Txt_Title_Height.Text = "24"
        '
        'Txt_Title_Font_Size
        '
        Me.Txt_Title_Font_Size.Location = New System.Drawing.Point(158, 19)
        Me.Txt_Title_Font_Size.Name = "Txt_Title_Font_Size"
        Me.Txt_Title_Font_Size.ReadOnly = True
        Me.Txt_Title_Font_Size.Size = New System.Drawing.Size(41, 20)
        Me.Txt_Title_Font_Size.TabIndex = 5
        Me.Txt_Title_Font_Size.Text = "8.25"
        '
        'Txt_Title_Width
        '
        Me.Txt_Title_Width.Location = New System.Drawing.Point(10, 45)
        Me.Txt_Title_Width.Name = "Txt_Title_Width"
        Me.Txt_Title_Width.Size = New System.Drawing.Size(39, 20)
        Me.Txt_Title_Width.TabIndex = 2
        Me.Txt_Title_Width.Text = "208"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(51, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Width"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Txt_Doc_Width)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Location = New System.Drawing.Point(22, 15)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(232, 100)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Document"
        '
        'Txt_Doc_Width
        '
        Me.Txt_Doc_Width.Location = New System.Drawing.Point(15, 30)
        Me.Txt_Doc_Width.Name = "Txt_Doc_Width"
        Me.Txt_Doc_Width.Size = New System.Drawing.Size(39, 20)
        Me.Txt_Doc_Width.TabIndex = 6
        Me.Txt_Doc_Width.Text = "240"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(57, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Width"
        '
        'Btn_Save
        '
        Me.Btn_Save.Location = New System.Drawing.Point(173, 270)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Save.TabIndex = 3
        Me.Btn_Save.Text = "Save"
        Me.Btn_Save.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(32, 203)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(39, 20)
        Me.TextBox1.TabIndex = 5
        Me.TextBox1.Text = "24"
        '
        'Report_Setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 354)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Btn_Save)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Report_Setting"
        Me.Text = "Report_Setting"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Title_Width As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Title As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txt_Title_Height As System.Windows.Forms.TextBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Txt_Title_Font_Name As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Title_Font_Size As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Doc_Width As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Btn_Save As System.Windows.Forms.Button
    Friend WithEvents Lbl_Cont_Info As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
