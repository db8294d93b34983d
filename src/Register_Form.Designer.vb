<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Register_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Register_Form))
        Dim V_One_IDLabel As System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Combo_Region = New System.Windows.Forms.ComboBox()
        Me.Combo_Title = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_Full_Name = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txt_Email = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_Address = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Txt_City = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Txt_State = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Txt_Zip = New System.Windows.Forms.TextBox()
        Me.Txt_Addi_Msg = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Btn_Register = New System.Windows.Forms.Button()
        Me.Btn_Reg_Later = New System.Windows.Forms.Button()
        Me.MainDataSet = New Restaurant_Master_Pro.MainDataSet()
        Me.Validation_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Validation_TableTableAdapter = New Restaurant_Master_Pro.MainDataSetTableAdapters.Validation_TableTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager()
        Me.V_One_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        V_One_IDLabel = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Validation_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(138, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(430, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Registration gives you access to exclusive benefits, such as newsletter, publicat" & _
    "ions, and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "invitations to Northwind Traders events and seminars"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(134, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(321, 31)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Register your Software "
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(648, 405)
        Me.ShapeContainer1.TabIndex = 2
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.ScrollBar
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 140
        Me.LineShape1.X2 = 636
        Me.LineShape1.Y1 = 118
        Me.LineShape1.Y2 = 118
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Country/Region:"
        '
        'Combo_Region
        '
        Me.Combo_Region.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Region.FormattingEnabled = True
        Me.Combo_Region.Items.AddRange(New Object() {"Bangladesh"})
        Me.Combo_Region.Location = New System.Drawing.Point(100, 140)
        Me.Combo_Region.Name = "Combo_Region"
        Me.Combo_Region.Size = New System.Drawing.Size(210, 21)
        Me.Combo_Region.TabIndex = 5
        '
        'Combo_Title
        '
        Me.Combo_Title.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Title.FormattingEnabled = True
        Me.Combo_Title.Items.AddRange(New Object() {"Mr"})
        Me.Combo_Title.Location = New System.Drawing.Point(100, 170)
        Me.Combo_Title.Name = "Combo_Title"
        Me.Combo_Title.Size = New System.Drawing.Size(116, 21)
        Me.Combo_Title.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(64, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Title:"
        '
        'Txt_Full_Name
        '
        Me.Txt_Full_Name.Location = New System.Drawing.Point(100, 206)
        Me.Txt_Full_Name.Name = "Txt_Full_Name"
        Me.Txt_Full_Name.Size = New System.Drawing.Size(210, 20)
        Me.Txt_Full_Name.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(37, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Full Name:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(59, 242)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Email:"
        '
        'Txt_Email
        '
        Me.Txt_Email.Location = New System.Drawing.Point(100, 239)
        Me.Txt_Email.Name = "Txt_Email"
        Me.Txt_Email.Size = New System.Drawing.Size(210, 20)
        Me.Txt_Email.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(46, 276)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Address:"
        '
        'Txt_Address
        '
        Me.Txt_Address.Location = New System.Drawing.Point(100, 273)
        Me.Txt_Address.Multiline = True
        Me.Txt_Address.Name = "Txt_Address"
        Me.Txt_Address.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Address.Size = New System.Drawing.Size(210, 67)
        Me.Txt_Address.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(396, 143)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "City:"
        '
        'Txt_City
        '
        Me.Txt_City.Location = New System.Drawing.Point(427, 140)
        Me.Txt_City.Name = "Txt_City"
        Me.Txt_City.Size = New System.Drawing.Size(210, 20)
        Me.Txt_City.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(344, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "State/ Region:"
        '
        'Txt_State
        '
        Me.Txt_State.Location = New System.Drawing.Point(427, 173)
        Me.Txt_State.Name = "Txt_State"
        Me.Txt_State.Size = New System.Drawing.Size(210, 20)
        Me.Txt_State.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(362, 213)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Zip/Postal:"
        '
        'Txt_Zip
        '
        Me.Txt_Zip.Location = New System.Drawing.Point(427, 210)
        Me.Txt_Zip.Name = "Txt_Zip"
        Me.Txt_Zip.Size = New System.Drawing.Size(210, 20)
        Me.Txt_Zip.TabIndex = 18
        '
        'Txt_Addi_Msg
        '
        Me.Txt_Addi_Msg.Location = New System.Drawing.Point(427, 269)
        Me.Txt_Addi_Msg.Multiline = True
        Me.Txt_Addi_Msg.Name = "Txt_Addi_Msg"
        Me.Txt_Addi_Msg.Size = New System.Drawing.Size(210, 71)
        Me.Txt_Addi_Msg.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(321, 269)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Additional Massage:"
        '
        'Btn_Register
        '
        Me.Btn_Register.Location = New System.Drawing.Point(501, 360)
        Me.Btn_Register.Name = "Btn_Register"
        Me.Btn_Register.Size = New System.Drawing.Size(136, 23)
        Me.Btn_Register.TabIndex = 22
        Me.Btn_Register.Text = "Register Now"
        Me.Btn_Register.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Later
        '
        Me.Btn_Reg_Later.Location = New System.Drawing.Point(347, 360)
        Me.Btn_Reg_Later.Name = "Btn_Reg_Later"
        Me.Btn_Reg_Later.Size = New System.Drawing.Size(136, 23)
        Me.Btn_Reg_Later.TabIndex = 23
        Me.Btn_Reg_Later.Text = "Register Later"
        Me.Btn_Reg_Later.UseVisualStyleBackColor = True
        '
        'MainDataSet
        '
        Me.MainDataSet.DataSetName = "MainDataSet"
        Me.MainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Validation_TableBindingSource
        '
        Me.Validation_TableBindingSource.DataMember = "Validation_Table"
        Me.Validation_TableBindingSource.DataSource = Me.MainDataSet
        '
        'Validation_TableTableAdapter
        '
        Me.Validation_TableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Product_Add_StocksTableAdapter = Nothing
        Me.TableAdapterManager.Product_Offer_noTableAdapter = Nothing
        Me.TableAdapterManager.Product_Offer_yesTableAdapter = Nothing
        Me.TableAdapterManager.Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Purchase_Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Sales_All_CustTableAdapter = Nothing
        Me.TableAdapterManager.Sales_TableTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Validation_TableTableAdapter = Me.Validation_TableTableAdapter
        '
        'V_One_IDLabel
        '
        V_One_IDLabel.AutoSize = True
        V_One_IDLabel.Location = New System.Drawing.Point(22, 26)
        V_One_IDLabel.Name = "V_One_IDLabel"
        V_One_IDLabel.Size = New System.Drawing.Size(54, 13)
        V_One_IDLabel.TabIndex = 0
        V_One_IDLabel.Text = "V One ID:"
        '
        'V_One_IDTextBox
        '
        Me.V_One_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Validation_TableBindingSource, "V_One_ID", True))
        Me.V_One_IDTextBox.Location = New System.Drawing.Point(82, 23)
        Me.V_One_IDTextBox.Name = "V_One_IDTextBox"
        Me.V_One_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.V_One_IDTextBox.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.V_One_IDTextBox)
        Me.Panel1.Controls.Add(V_One_IDLabel)
        Me.Panel1.Location = New System.Drawing.Point(141, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(129, 10)
        Me.Panel1.TabIndex = 25
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label12.Location = New System.Drawing.Point(86, 386)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(551, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Please submit valid email only. Our team will review your register info and purch" & _
    "ase information and reply accordingly." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Register_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 405)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Btn_Reg_Later)
        Me.Controls.Add(Me.Btn_Register)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Txt_Addi_Msg)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Txt_Zip)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Txt_State)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Txt_City)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Txt_Address)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Txt_Email)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Txt_Full_Name)
        Me.Controls.Add(Me.Combo_Title)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Combo_Region)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Register_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Restaurant Master Pro"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Validation_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Combo_Region As System.Windows.Forms.ComboBox
    Friend WithEvents Combo_Title As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_Full_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_Email As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txt_Address As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Txt_City As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Txt_State As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Txt_Zip As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Addi_Msg As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Btn_Register As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Later As System.Windows.Forms.Button
    Friend WithEvents MainDataSet As Restaurant_Master_Pro.MainDataSet
    Friend WithEvents Validation_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Validation_TableTableAdapter As Restaurant_Master_Pro.MainDataSetTableAdapters.Validation_TableTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager
    Friend WithEvents V_One_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
