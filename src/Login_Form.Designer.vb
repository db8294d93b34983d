<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login_Form))
        Dim User_IDLabel As System.Windows.Forms.Label
        Dim U_PassLabel As System.Windows.Forms.Label
        Dim U_NameLabel As System.Windows.Forms.Label
        Dim U_RoleLabel As System.Windows.Forms.Label
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.User_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.User_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.User_TableTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager()
        Me.User_IDTextBox = New System.Windows.Forms.TextBox()
        Me.U_PassTextBox = New System.Windows.Forms.TextBox()
        Me.U_NameTextBox = New System.Windows.Forms.TextBox()
        Me.U_RoleTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Txt_User_ID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_Password = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        User_IDLabel = New System.Windows.Forms.Label()
        U_PassLabel = New System.Windows.Forms.Label()
        U_NameLabel = New System.Windows.Forms.Label()
        U_RoleLabel = New System.Windows.Forms.Label()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.User_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'User_IDLabel
        '
        User_IDLabel.AutoSize = True
        User_IDLabel.Location = New System.Drawing.Point(8, 18)
        User_IDLabel.Name = "User_IDLabel"
        User_IDLabel.Size = New System.Drawing.Size(46, 13)
        User_IDLabel.TabIndex = 1
        User_IDLabel.Text = "User ID:"
        '
        'U_PassLabel
        '
        U_PassLabel.AutoSize = True
        U_PassLabel.Location = New System.Drawing.Point(10, 44)
        U_PassLabel.Name = "U_PassLabel"
        U_PassLabel.Size = New System.Drawing.Size(44, 13)
        U_PassLabel.TabIndex = 3
        U_PassLabel.Text = "U Pass:"
        '
        'U_NameLabel
        '
        U_NameLabel.AutoSize = True
        U_NameLabel.Location = New System.Drawing.Point(5, 70)
        U_NameLabel.Name = "U_NameLabel"
        U_NameLabel.Size = New System.Drawing.Size(49, 13)
        U_NameLabel.TabIndex = 5
        U_NameLabel.Text = "U Name:"
        '
        'U_RoleLabel
        '
        U_RoleLabel.AutoSize = True
        U_RoleLabel.Location = New System.Drawing.Point(11, 96)
        U_RoleLabel.Name = "U_RoleLabel"
        U_RoleLabel.Size = New System.Drawing.Size(43, 13)
        U_RoleLabel.TabIndex = 7
        U_RoleLabel.Text = "U Role:"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'User_TableBindingSource
        '
        Me.User_TableBindingSource.DataMember = "User_Table"
        Me.User_TableBindingSource.DataSource = Me.DataSet1
        '
        'User_TableTableAdapter
        '
        Me.User_TableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.InvoiceID_TableTableAdapter = Nothing
        Me.TableAdapterManager.Owner_TableTableAdapter = Nothing
        Me.TableAdapterManager.Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Pur_Non_Pur_TableTableAdapter = Nothing
        Me.TableAdapterManager.Purchase_Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Report_Tran_TableTableAdapter = Nothing
        Me.TableAdapterManager.Sales_All_CustomersTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ALL_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_Payment_MethodsTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ReportTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ReptTableAdapter = Nothing
        Me.TableAdapterManager.Sales_TableTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.User_TableTableAdapter = Me.User_TableTableAdapter
        '
        'User_IDTextBox
        '
        Me.User_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "User_ID", True))
        Me.User_IDTextBox.Location = New System.Drawing.Point(60, 15)
        Me.User_IDTextBox.Name = "User_IDTextBox"
        Me.User_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.User_IDTextBox.TabIndex = 2
        '
        'U_PassTextBox
        '
        Me.U_PassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Pass", True))
        Me.U_PassTextBox.Location = New System.Drawing.Point(60, 41)
        Me.U_PassTextBox.Name = "U_PassTextBox"
        Me.U_PassTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_PassTextBox.TabIndex = 4
        '
        'U_NameTextBox
        '
        Me.U_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Name", True))
        Me.U_NameTextBox.Location = New System.Drawing.Point(60, 67)
        Me.U_NameTextBox.Name = "U_NameTextBox"
        Me.U_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_NameTextBox.TabIndex = 6
        '
        'U_RoleTextBox
        '
        Me.U_RoleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Role", True))
        Me.U_RoleTextBox.Location = New System.Drawing.Point(60, 93)
        Me.U_RoleTextBox.Name = "U_RoleTextBox"
        Me.U_RoleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_RoleTextBox.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.User_IDTextBox)
        Me.Panel1.Controls.Add(U_RoleLabel)
        Me.Panel1.Controls.Add(User_IDLabel)
        Me.Panel1.Controls.Add(Me.U_RoleTextBox)
        Me.Panel1.Controls.Add(Me.U_PassTextBox)
        Me.Panel1.Controls.Add(U_NameLabel)
        Me.Panel1.Controls.Add(U_PassLabel)
        Me.Panel1.Controls.Add(Me.U_NameTextBox)
        Me.Panel1.Location = New System.Drawing.Point(12, 162)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(180, 11)
        Me.Panel1.TabIndex = 9
        '
        'Txt_User_ID
        '
        Me.Txt_User_ID.Location = New System.Drawing.Point(7, 24)
        Me.Txt_User_ID.Name = "Txt_User_ID"
        Me.Txt_User_ID.Size = New System.Drawing.Size(185, 20)
        Me.Txt_User_ID.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "User Id:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Password:"
        '
        'Txt_Password
        '
        Me.Txt_Password.Location = New System.Drawing.Point(7, 63)
        Me.Txt_Password.Name = "Txt_Password"
        Me.Txt_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_Password.Size = New System.Drawing.Size(185, 20)
        Me.Txt_Password.TabIndex = 12
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(134, 89)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 23)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Login"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Login_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(200, 119)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txt_Password)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txt_User_ID)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Login_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.User_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet1 As Restaurant_Master_Pro.DataSet1
    Friend WithEvents User_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents User_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.User_TableTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents User_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_PassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_RoleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Txt_User_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Password As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
