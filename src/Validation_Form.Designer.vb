<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Validation_Form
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
        Dim V_One_IDLabel As System.Windows.Forms.Label
        Dim V_Two_IDLabel As System.Windows.Forms.Label
        Dim V_CountLabel As System.Windows.Forms.Label
        Dim V_StatusLabel As System.Windows.Forms.Label
        Dim V_MIDLabel As System.Windows.Forms.Label
        Dim V_PassLabel As System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MainDataSet = New Restaurant_Master_Pro.MainDataSet()
        Me.Validation_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Validation_TableTableAdapter = New Restaurant_Master_Pro.MainDataSetTableAdapters.Validation_TableTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager()
        Me.V_One_IDLabel1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.V_MIDTextBox = New System.Windows.Forms.TextBox()
        Me.V_StatusTextBox = New System.Windows.Forms.TextBox()
        Me.V_CountTextBox = New System.Windows.Forms.TextBox()
        Me.V_Two_IDTextBox = New System.Windows.Forms.TextBox()
        Me.V_One_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.V_PassTextBox = New System.Windows.Forms.TextBox()
        V_One_IDLabel = New System.Windows.Forms.Label()
        V_Two_IDLabel = New System.Windows.Forms.Label()
        V_CountLabel = New System.Windows.Forms.Label()
        V_StatusLabel = New System.Windows.Forms.Label()
        V_MIDLabel = New System.Windows.Forms.Label()
        V_PassLabel = New System.Windows.Forms.Label()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Validation_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'V_One_IDLabel
        '
        V_One_IDLabel.AutoSize = True
        V_One_IDLabel.Location = New System.Drawing.Point(24, 25)
        V_One_IDLabel.Name = "V_One_IDLabel"
        V_One_IDLabel.Size = New System.Drawing.Size(54, 13)
        V_One_IDLabel.TabIndex = 0
        V_One_IDLabel.Text = "V One ID:"
        '
        'V_Two_IDLabel
        '
        V_Two_IDLabel.AutoSize = True
        V_Two_IDLabel.Location = New System.Drawing.Point(23, 51)
        V_Two_IDLabel.Name = "V_Two_IDLabel"
        V_Two_IDLabel.Size = New System.Drawing.Size(55, 13)
        V_Two_IDLabel.TabIndex = 2
        V_Two_IDLabel.Text = "V Two ID:"
        '
        'V_CountLabel
        '
        V_CountLabel.AutoSize = True
        V_CountLabel.Location = New System.Drawing.Point(30, 77)
        V_CountLabel.Name = "V_CountLabel"
        V_CountLabel.Size = New System.Drawing.Size(48, 13)
        V_CountLabel.TabIndex = 4
        V_CountLabel.Text = "V Count:"
        '
        'V_StatusLabel
        '
        V_StatusLabel.AutoSize = True
        V_StatusLabel.Location = New System.Drawing.Point(28, 103)
        V_StatusLabel.Name = "V_StatusLabel"
        V_StatusLabel.Size = New System.Drawing.Size(50, 13)
        V_StatusLabel.TabIndex = 6
        V_StatusLabel.Text = "V Status:"
        '
        'V_MIDLabel
        '
        V_MIDLabel.AutoSize = True
        V_MIDLabel.Location = New System.Drawing.Point(38, 129)
        V_MIDLabel.Name = "V_MIDLabel"
        V_MIDLabel.Size = New System.Drawing.Size(40, 13)
        V_MIDLabel.TabIndex = 8
        V_MIDLabel.Text = "V MID:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 65)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(185, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(122, 91)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Activate"
        Me.Button1.UseVisualStyleBackColor = True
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
        'V_One_IDLabel1
        '
        Me.V_One_IDLabel1.AutoSize = True
        Me.V_One_IDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Validation_TableBindingSource, "V_One_ID", True))
        Me.V_One_IDLabel1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.V_One_IDLabel1.Location = New System.Drawing.Point(9, 25)
        Me.V_One_IDLabel1.Name = "V_One_IDLabel1"
        Me.V_One_IDLabel1.Size = New System.Drawing.Size(85, 13)
        Me.V_One_IDLabel1.TabIndex = 5
        Me.V_One_IDLabel1.Text = "============="
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(V_PassLabel)
        Me.Panel1.Controls.Add(Me.V_PassTextBox)
        Me.Panel1.Controls.Add(V_MIDLabel)
        Me.Panel1.Controls.Add(Me.V_MIDTextBox)
        Me.Panel1.Controls.Add(V_StatusLabel)
        Me.Panel1.Controls.Add(Me.V_StatusTextBox)
        Me.Panel1.Controls.Add(V_CountLabel)
        Me.Panel1.Controls.Add(Me.V_CountTextBox)
        Me.Panel1.Controls.Add(V_Two_IDLabel)
        Me.Panel1.Controls.Add(Me.V_Two_IDTextBox)
        Me.Panel1.Controls.Add(V_One_IDLabel)
        Me.Panel1.Controls.Add(Me.V_One_IDTextBox)
        Me.Panel1.Location = New System.Drawing.Point(12, 123)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(25, 13)
        Me.Panel1.TabIndex = 6
        '
        'V_MIDTextBox
        '
        Me.V_MIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Validation_TableBindingSource, "V_MID", True))
        Me.V_MIDTextBox.Location = New System.Drawing.Point(84, 126)
        Me.V_MIDTextBox.Name = "V_MIDTextBox"
        Me.V_MIDTextBox.Size = New System.Drawing.Size(182, 20)
        Me.V_MIDTextBox.TabIndex = 9
        '
        'V_StatusTextBox
        '
        Me.V_StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Validation_TableBindingSource, "V_Status", True))
        Me.V_StatusTextBox.Location = New System.Drawing.Point(84, 100)
        Me.V_StatusTextBox.Name = "V_StatusTextBox"
        Me.V_StatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.V_StatusTextBox.TabIndex = 7
        '
        'V_CountTextBox
        '
        Me.V_CountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Validation_TableBindingSource, "V_Count", True))
        Me.V_CountTextBox.Location = New System.Drawing.Point(84, 74)
        Me.V_CountTextBox.Name = "V_CountTextBox"
        Me.V_CountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.V_CountTextBox.TabIndex = 5
        '
        'V_Two_IDTextBox
        '
        Me.V_Two_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Validation_TableBindingSource, "V_Two_ID", True))
        Me.V_Two_IDTextBox.Location = New System.Drawing.Point(84, 48)
        Me.V_Two_IDTextBox.Name = "V_Two_IDTextBox"
        Me.V_Two_IDTextBox.Size = New System.Drawing.Size(182, 20)
        Me.V_Two_IDTextBox.TabIndex = 3
        '
        'V_One_IDTextBox
        '
        Me.V_One_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Validation_TableBindingSource, "V_One_ID", True))
        Me.V_One_IDTextBox.Location = New System.Drawing.Point(84, 22)
        Me.V_One_IDTextBox.Name = "V_One_IDTextBox"
        Me.V_One_IDTextBox.Size = New System.Drawing.Size(182, 20)
        Me.V_One_IDTextBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Validation Id:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Enter Serial key:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 96)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(50, 13)
        Me.LinkLabel1.TabIndex = 9
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Buy Now"
        '
        'V_PassLabel
        '
        V_PassLabel.AutoSize = True
        V_PassLabel.Location = New System.Drawing.Point(35, 155)
        V_PassLabel.Name = "V_PassLabel"
        V_PassLabel.Size = New System.Drawing.Size(43, 13)
        V_PassLabel.TabIndex = 10
        V_PassLabel.Text = "V Pass:"
        '
        'V_PassTextBox
        '
        Me.V_PassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Validation_TableBindingSource, "V_Pass", True))
        Me.V_PassTextBox.Location = New System.Drawing.Point(84, 152)
        Me.V_PassTextBox.Name = "V_PassTextBox"
        Me.V_PassTextBox.Size = New System.Drawing.Size(182, 20)
        Me.V_PassTextBox.TabIndex = 11
        '
        'Validation_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(205, 120)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.V_One_IDLabel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Validation_Form"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Validation"
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Validation_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MainDataSet As Restaurant_Master_Pro.MainDataSet
    Friend WithEvents Validation_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Validation_TableTableAdapter As Restaurant_Master_Pro.MainDataSetTableAdapters.Validation_TableTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager
    Friend WithEvents V_One_IDLabel1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents V_StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents V_CountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents V_Two_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents V_One_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents V_MIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents V_PassTextBox As System.Windows.Forms.TextBox
End Class
