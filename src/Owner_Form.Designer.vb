<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Owner_Form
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
        Dim OW_Ins_NameLabel As System.Windows.Forms.Label
        Dim OW_Ins_Con_infoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Owner_Form))
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.Owner_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Owner_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Owner_TableTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager()
        Me.OW_Ins_NameTextBox = New System.Windows.Forms.TextBox()
        Me.OW_Ins_Con_infoTextBox = New System.Windows.Forms.TextBox()
        Me.OW_LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        OW_Ins_NameLabel = New System.Windows.Forms.Label()
        OW_Ins_Con_infoLabel = New System.Windows.Forms.Label()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Owner_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OW_LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Owner_TableBindingSource
        '
        Me.Owner_TableBindingSource.DataMember = "Owner_Table"
        Me.Owner_TableBindingSource.DataSource = Me.DataSet1
        '
        'Owner_TableTableAdapter
        '
        Me.Owner_TableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Owner_TableTableAdapter = Me.Owner_TableTableAdapter
        Me.TableAdapterManager.Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Pur_Non_Pur_TableTableAdapter = Nothing
        Me.TableAdapterManager.Purchase_Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ALL_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_TableTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.User_TableTableAdapter = Nothing
        '
        'OW_Ins_NameLabel
        '
        OW_Ins_NameLabel.AutoSize = True
        OW_Ins_NameLabel.Location = New System.Drawing.Point(6, 116)
        OW_Ins_NameLabel.Name = "OW_Ins_NameLabel"
        OW_Ins_NameLabel.Size = New System.Drawing.Size(66, 13)
        OW_Ins_NameLabel.TabIndex = 1
        OW_Ins_NameLabel.Text = "Shop Name:"
        '
        'OW_Ins_NameTextBox
        '
        Me.OW_Ins_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Owner_TableBindingSource, "OW_Ins_Name", True))
        Me.OW_Ins_NameTextBox.Location = New System.Drawing.Point(9, 132)
        Me.OW_Ins_NameTextBox.Name = "OW_Ins_NameTextBox"
        Me.OW_Ins_NameTextBox.Size = New System.Drawing.Size(246, 20)
        Me.OW_Ins_NameTextBox.TabIndex = 2
        '
        'OW_Ins_Con_infoLabel
        '
        OW_Ins_Con_infoLabel.AutoSize = True
        OW_Ins_Con_infoLabel.Location = New System.Drawing.Point(6, 155)
        OW_Ins_Con_infoLabel.Name = "OW_Ins_Con_infoLabel"
        OW_Ins_Con_infoLabel.Size = New System.Drawing.Size(112, 13)
        OW_Ins_Con_infoLabel.TabIndex = 3
        OW_Ins_Con_infoLabel.Text = "Address & Contact Info:"
        '
        'OW_Ins_Con_infoTextBox
        '
        Me.OW_Ins_Con_infoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Owner_TableBindingSource, "OW_Ins_Con_info", True))
        Me.OW_Ins_Con_infoTextBox.Location = New System.Drawing.Point(9, 171)
        Me.OW_Ins_Con_infoTextBox.Multiline = True
        Me.OW_Ins_Con_infoTextBox.Name = "OW_Ins_Con_infoTextBox"
        Me.OW_Ins_Con_infoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OW_Ins_Con_infoTextBox.Size = New System.Drawing.Size(246, 90)
        Me.OW_Ins_Con_infoTextBox.TabIndex = 4
        '
        'OW_LogoPictureBox
        '
        Me.OW_LogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OW_LogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Owner_TableBindingSource, "OW_Logo", True))
        Me.OW_LogoPictureBox.ErrorImage = CType(resources.GetObject("OW_LogoPictureBox.ErrorImage"), System.Drawing.Image)
        Me.OW_LogoPictureBox.InitialImage = CType(resources.GetObject("OW_LogoPictureBox.InitialImage"), System.Drawing.Image)
        Me.OW_LogoPictureBox.Location = New System.Drawing.Point(9, 14)
        Me.OW_LogoPictureBox.Name = "OW_LogoPictureBox"
        Me.OW_LogoPictureBox.Size = New System.Drawing.Size(136, 99)
        Me.OW_LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OW_LogoPictureBox.TabIndex = 6
        Me.OW_LogoPictureBox.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 268)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Logo"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(9, 270)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(165, 20)
        Me.TextBox1.TabIndex = 8
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 297)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Owner_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(262, 323)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.OW_LogoPictureBox)
        Me.Controls.Add(OW_Ins_Con_infoLabel)
        Me.Controls.Add(Me.OW_Ins_Con_infoTextBox)
        Me.Controls.Add(OW_Ins_NameLabel)
        Me.Controls.Add(Me.OW_Ins_NameTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Owner_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shop Information"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Owner_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OW_LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet1 As Restaurant_Master_Pro.DataSet1
    Friend WithEvents Owner_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Owner_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Owner_TableTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents OW_Ins_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OW_Ins_Con_infoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OW_LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
