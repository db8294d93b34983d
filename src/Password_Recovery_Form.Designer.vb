<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Password_Recovery_Form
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
        Dim User_IDLabel As System.Windows.Forms.Label
        Dim U_QusLabel As System.Windows.Forms.Label
        Dim U_PassLabel As System.Windows.Forms.Label
        Dim U_AnsLabel As System.Windows.Forms.Label
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.User_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.User_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.User_TableTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager()
        Me.User_IDTextBox = New System.Windows.Forms.TextBox()
        Me.U_QusTextBox = New System.Windows.Forms.TextBox()
        Me.U_AnsTextBox = New System.Windows.Forms.TextBox()
        Me.U_PassTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Txt_UserID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.U_QusLabel2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Txt_Answer = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.U_PassLabel2 = New System.Windows.Forms.Label()
        User_IDLabel = New System.Windows.Forms.Label()
        U_QusLabel = New System.Windows.Forms.Label()
        U_PassLabel = New System.Windows.Forms.Label()
        U_AnsLabel = New System.Windows.Forms.Label()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.User_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'User_IDLabel
        '
        User_IDLabel.AutoSize = True
        User_IDLabel.Location = New System.Drawing.Point(26, 15)
        User_IDLabel.Name = "User_IDLabel"
        User_IDLabel.Size = New System.Drawing.Size(46, 13)
        User_IDLabel.TabIndex = 0
        User_IDLabel.Text = "User ID:"
        '
        'U_QusLabel
        '
        U_QusLabel.AutoSize = True
        U_QusLabel.Location = New System.Drawing.Point(32, 41)
        U_QusLabel.Name = "U_QusLabel"
        U_QusLabel.Size = New System.Drawing.Size(40, 13)
        U_QusLabel.TabIndex = 2
        U_QusLabel.Text = "U Qus:"
        '
        'U_PassLabel
        '
        U_PassLabel.AutoSize = True
        U_PassLabel.Location = New System.Drawing.Point(28, 93)
        U_PassLabel.Name = "U_PassLabel"
        U_PassLabel.Size = New System.Drawing.Size(44, 13)
        U_PassLabel.TabIndex = 6
        U_PassLabel.Text = "U Pass:"
        '
        'U_AnsLabel
        '
        U_AnsLabel.AutoSize = True
        U_AnsLabel.Location = New System.Drawing.Point(33, 67)
        U_AnsLabel.Name = "U_AnsLabel"
        U_AnsLabel.Size = New System.Drawing.Size(39, 13)
        U_AnsLabel.TabIndex = 4
        U_AnsLabel.Text = "U Ans:"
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
        Me.TableAdapterManager.Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Purchase_Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ALL_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_TableTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.User_TableTableAdapter = Me.User_TableTableAdapter
        '
        'User_IDTextBox
        '
        Me.User_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "User_ID", True))
        Me.User_IDTextBox.Location = New System.Drawing.Point(78, 12)
        Me.User_IDTextBox.Name = "User_IDTextBox"
        Me.User_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.User_IDTextBox.TabIndex = 1
        '
        'U_QusTextBox
        '
        Me.U_QusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Qus", True))
        Me.U_QusTextBox.Location = New System.Drawing.Point(78, 38)
        Me.U_QusTextBox.Name = "U_QusTextBox"
        Me.U_QusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_QusTextBox.TabIndex = 3
        '
        'U_AnsTextBox
        '
        Me.U_AnsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Ans", True))
        Me.U_AnsTextBox.Location = New System.Drawing.Point(78, 64)
        Me.U_AnsTextBox.Name = "U_AnsTextBox"
        Me.U_AnsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_AnsTextBox.TabIndex = 5
        '
        'U_PassTextBox
        '
        Me.U_PassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Pass", True))
        Me.U_PassTextBox.Location = New System.Drawing.Point(78, 90)
        Me.U_PassTextBox.Name = "U_PassTextBox"
        Me.U_PassTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_PassTextBox.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.User_IDTextBox)
        Me.Panel1.Controls.Add(U_PassLabel)
        Me.Panel1.Controls.Add(User_IDLabel)
        Me.Panel1.Controls.Add(Me.U_PassTextBox)
        Me.Panel1.Controls.Add(Me.U_QusTextBox)
        Me.Panel1.Controls.Add(U_AnsLabel)
        Me.Panel1.Controls.Add(U_QusLabel)
        Me.Panel1.Controls.Add(Me.U_AnsTextBox)
        Me.Panel1.Location = New System.Drawing.Point(19, 149)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(44, 10)
        Me.Panel1.TabIndex = 8
        '
        'Txt_UserID
        '
        Me.Txt_UserID.Location = New System.Drawing.Point(9, 32)
        Me.Txt_UserID.Name = "Txt_UserID"
        Me.Txt_UserID.Size = New System.Drawing.Size(203, 20)
        Me.Txt_UserID.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Enter your user id:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(137, 58)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Submit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_Answer)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.U_QusLabel2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 139)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Security question :"
        '
        'U_QusLabel2
        '
        Me.U_QusLabel2.AutoSize = True
        Me.U_QusLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Qus", True))
        Me.U_QusLabel2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.U_QusLabel2.Location = New System.Drawing.Point(6, 39)
        Me.U_QusLabel2.Name = "U_QusLabel2"
        Me.U_QusLabel2.Size = New System.Drawing.Size(46, 13)
        Me.U_QusLabel2.TabIndex = 13
        Me.U_QusLabel2.Text = "-------------"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Your answer:"
        '
        'Txt_Answer
        '
        Me.Txt_Answer.Location = New System.Drawing.Point(9, 80)
        Me.Txt_Answer.Name = "Txt_Answer"
        Me.Txt_Answer.Size = New System.Drawing.Size(203, 20)
        Me.Txt_Answer.TabIndex = 13
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(137, 106)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Submit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Txt_UserID)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(218, 90)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.U_PassLabel2)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(218, 62)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Your Current Password"
        '
        'U_PassLabel2
        '
        Me.U_PassLabel2.AutoSize = True
        Me.U_PassLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Pass", True))
        Me.U_PassLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.U_PassLabel2.Location = New System.Drawing.Point(6, 33)
        Me.U_PassLabel2.Name = "U_PassLabel2"
        Me.U_PassLabel2.Size = New System.Drawing.Size(43, 13)
        Me.U_PassLabel2.TabIndex = 16
        Me.U_PassLabel2.Text = "------------"
        '
        'Password_Recovery_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(236, 147)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Password_Recovery_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Password Recovery"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.User_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataSet1 As Restaurant_Master_Pro.DataSet1
    Friend WithEvents User_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents User_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.User_TableTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents User_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_QusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_AnsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_PassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Txt_UserID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Answer As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents U_QusLabel2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents U_PassLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
