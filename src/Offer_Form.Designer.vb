<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Offer_Form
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
        Dim ProductIDLabel As System.Windows.Forms.Label
        Dim Product_NameLabel As System.Windows.Forms.Label
        Dim ProductIDLabel1 As System.Windows.Forms.Label
        Dim Offer_StatusLabel As System.Windows.Forms.Label
        Dim Offer_ValueLabel As System.Windows.Forms.Label
        Dim Offer_StatusLabel1 As System.Windows.Forms.Label
        Dim Offer_ValueLabel1 As System.Windows.Forms.Label
        Dim Offer_ValueLabel2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Offer_Form))
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.MainDataSet = New Restaurant_Master_Pro.MainDataSet()
        Me.Product_Offer_noBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Product_Offer_noTableAdapter = New Restaurant_Master_Pro.MainDataSetTableAdapters.Product_Offer_noTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager()
        Me.ProductIDTextBox = New System.Windows.Forms.TextBox()
        Me.Product_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Product_Offer_yesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Product_Offer_yesTableAdapter = New Restaurant_Master_Pro.MainDataSetTableAdapters.Product_Offer_yesTableAdapter()
        Me.ProductIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.Offer_StatusTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Offer_ValueTextBox = New System.Windows.Forms.TextBox()
        Me.Offer_StatusTextBox1 = New System.Windows.Forms.TextBox()
        Me.Offer_ValueTextBox1 = New System.Windows.Forms.TextBox()
        Me.Offer_ValueLabel3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        ProductIDLabel = New System.Windows.Forms.Label()
        Product_NameLabel = New System.Windows.Forms.Label()
        ProductIDLabel1 = New System.Windows.Forms.Label()
        Offer_StatusLabel = New System.Windows.Forms.Label()
        Offer_ValueLabel = New System.Windows.Forms.Label()
        Offer_StatusLabel1 = New System.Windows.Forms.Label()
        Offer_ValueLabel1 = New System.Windows.Forms.Label()
        Offer_ValueLabel2 = New System.Windows.Forms.Label()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Product_Offer_noBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Product_Offer_yesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProductIDLabel
        '
        ProductIDLabel.AutoSize = True
        ProductIDLabel.Location = New System.Drawing.Point(33, 31)
        ProductIDLabel.Name = "ProductIDLabel"
        ProductIDLabel.Size = New System.Drawing.Size(61, 13)
        ProductIDLabel.TabIndex = 4
        ProductIDLabel.Text = "Product ID:"
        '
        'Product_NameLabel
        '
        Product_NameLabel.AutoSize = True
        Product_NameLabel.Location = New System.Drawing.Point(16, 57)
        Product_NameLabel.Name = "Product_NameLabel"
        Product_NameLabel.Size = New System.Drawing.Size(78, 13)
        Product_NameLabel.TabIndex = 5
        Product_NameLabel.Text = "Product Name:"
        '
        'ProductIDLabel1
        '
        ProductIDLabel1.AutoSize = True
        ProductIDLabel1.Location = New System.Drawing.Point(30, 18)
        ProductIDLabel1.Name = "ProductIDLabel1"
        ProductIDLabel1.Size = New System.Drawing.Size(61, 13)
        ProductIDLabel1.TabIndex = 9
        ProductIDLabel1.Text = "Product ID:"
        '
        'Offer_StatusLabel
        '
        Offer_StatusLabel.AutoSize = True
        Offer_StatusLabel.Location = New System.Drawing.Point(28, 83)
        Offer_StatusLabel.Name = "Offer_StatusLabel"
        Offer_StatusLabel.Size = New System.Drawing.Size(66, 13)
        Offer_StatusLabel.TabIndex = 10
        Offer_StatusLabel.Text = "Offer Status:"
        '
        'Offer_ValueLabel
        '
        Offer_ValueLabel.AutoSize = True
        Offer_ValueLabel.Location = New System.Drawing.Point(31, 109)
        Offer_ValueLabel.Name = "Offer_ValueLabel"
        Offer_ValueLabel.Size = New System.Drawing.Size(63, 13)
        Offer_ValueLabel.TabIndex = 15
        Offer_ValueLabel.Text = "Offer Value:"
        '
        'Offer_StatusLabel1
        '
        Offer_StatusLabel1.AutoSize = True
        Offer_StatusLabel1.Location = New System.Drawing.Point(25, 44)
        Offer_StatusLabel1.Name = "Offer_StatusLabel1"
        Offer_StatusLabel1.Size = New System.Drawing.Size(66, 13)
        Offer_StatusLabel1.TabIndex = 17
        Offer_StatusLabel1.Text = "Offer Status:"
        '
        'Offer_ValueLabel1
        '
        Offer_ValueLabel1.AutoSize = True
        Offer_ValueLabel1.Location = New System.Drawing.Point(28, 70)
        Offer_ValueLabel1.Name = "Offer_ValueLabel1"
        Offer_ValueLabel1.Size = New System.Drawing.Size(63, 13)
        Offer_ValueLabel1.TabIndex = 19
        Offer_ValueLabel1.Text = "Offer Value:"
        '
        'Offer_ValueLabel2
        '
        Offer_ValueLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Offer_ValueLabel2.AutoSize = True
        Offer_ValueLabel2.Location = New System.Drawing.Point(308, 382)
        Offer_ValueLabel2.Name = "Offer_ValueLabel2"
        Offer_ValueLabel2.Size = New System.Drawing.Size(82, 13)
        Offer_ValueLabel2.TabIndex = 21
        Offer_ValueLabel2.Text = "Discount Value:"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckedListBox1.CheckOnClick = True
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(12, 31)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(190, 349)
        Me.CheckedListBox1.TabIndex = 3
        '
        'MainDataSet
        '
        Me.MainDataSet.DataSetName = "MainDataSet"
        Me.MainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Product_Offer_noBindingSource
        '
        Me.Product_Offer_noBindingSource.DataMember = "Product_Offer_no"
        Me.Product_Offer_noBindingSource.DataSource = Me.MainDataSet
        '
        'Product_Offer_noTableAdapter
        '
        Me.Product_Offer_noTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Product_Add_StocksTableAdapter = Nothing
        Me.TableAdapterManager.Product_Offer_noTableAdapter = Me.Product_Offer_noTableAdapter
        Me.TableAdapterManager.Product_Offer_yesTableAdapter = Nothing
        Me.TableAdapterManager.Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Purchase_Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Sales_All_CustTableAdapter = Nothing
        Me.TableAdapterManager.Sales_TableTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Validation_TableTableAdapter = Nothing
        '
        'ProductIDTextBox
        '
        Me.ProductIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_Offer_noBindingSource, "ProductID", True))
        Me.ProductIDTextBox.Location = New System.Drawing.Point(100, 28)
        Me.ProductIDTextBox.Name = "ProductIDTextBox"
        Me.ProductIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProductIDTextBox.TabIndex = 5
        '
        'Product_NameTextBox
        '
        Me.Product_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_Offer_noBindingSource, "Product_Name", True))
        Me.Product_NameTextBox.Location = New System.Drawing.Point(100, 54)
        Me.Product_NameTextBox.Name = "Product_NameTextBox"
        Me.Product_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Product_NameTextBox.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(215, 53)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "<<<"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(215, 143)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = ">>>"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.DataSource = Me.Product_Offer_yesBindingSource
        Me.ListBox1.DisplayMember = "Product_Name"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(310, 31)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(192, 342)
        Me.ListBox1.TabIndex = 9
        Me.ListBox1.ValueMember = "ProductID"
        '
        'Product_Offer_yesBindingSource
        '
        Me.Product_Offer_yesBindingSource.DataMember = "Product_Offer_yes"
        Me.Product_Offer_yesBindingSource.DataSource = Me.MainDataSet
        '
        'Product_Offer_yesTableAdapter
        '
        Me.Product_Offer_yesTableAdapter.ClearBeforeFill = True
        '
        'ProductIDTextBox1
        '
        Me.ProductIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_Offer_yesBindingSource, "ProductID", True))
        Me.ProductIDTextBox1.Location = New System.Drawing.Point(97, 15)
        Me.ProductIDTextBox1.Name = "ProductIDTextBox1"
        Me.ProductIDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.ProductIDTextBox1.TabIndex = 10
        '
        'Offer_StatusTextBox
        '
        Me.Offer_StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_Offer_noBindingSource, "Offer_Status", True))
        Me.Offer_StatusTextBox.Location = New System.Drawing.Point(100, 80)
        Me.Offer_StatusTextBox.Name = "Offer_StatusTextBox"
        Me.Offer_StatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Offer_StatusTextBox.TabIndex = 11
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(216, 108)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(56, 20)
        Me.TextBox1.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(213, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Discount Value:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(275, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "%"
        '
        'Offer_ValueTextBox
        '
        Me.Offer_ValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_Offer_noBindingSource, "Offer_Value", True))
        Me.Offer_ValueTextBox.Location = New System.Drawing.Point(100, 106)
        Me.Offer_ValueTextBox.Name = "Offer_ValueTextBox"
        Me.Offer_ValueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Offer_ValueTextBox.TabIndex = 16
        '
        'Offer_StatusTextBox1
        '
        Me.Offer_StatusTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_Offer_yesBindingSource, "Offer_Status", True))
        Me.Offer_StatusTextBox1.Location = New System.Drawing.Point(97, 41)
        Me.Offer_StatusTextBox1.Name = "Offer_StatusTextBox1"
        Me.Offer_StatusTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Offer_StatusTextBox1.TabIndex = 18
        '
        'Offer_ValueTextBox1
        '
        Me.Offer_ValueTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_Offer_yesBindingSource, "Offer_Value", True))
        Me.Offer_ValueTextBox1.Location = New System.Drawing.Point(97, 67)
        Me.Offer_ValueTextBox1.Name = "Offer_ValueTextBox1"
        Me.Offer_ValueTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Offer_ValueTextBox1.TabIndex = 20
        '
        'Offer_ValueLabel3
        '
        Me.Offer_ValueLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Offer_ValueLabel3.AutoSize = True
        Me.Offer_ValueLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_Offer_yesBindingSource, "Offer_Value", True))
        Me.Offer_ValueLabel3.Location = New System.Drawing.Point(389, 382)
        Me.Offer_ValueLabel3.Name = "Offer_ValueLabel3"
        Me.Offer_ValueLabel3.Size = New System.Drawing.Size(19, 13)
        Me.Offer_ValueLabel3.TabIndex = 22
        Me.Offer_ValueLabel3.Text = "...."
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ProductIDTextBox)
        Me.Panel1.Controls.Add(ProductIDLabel)
        Me.Panel1.Controls.Add(Me.Product_NameTextBox)
        Me.Panel1.Controls.Add(Product_NameLabel)
        Me.Panel1.Controls.Add(Me.Offer_StatusTextBox)
        Me.Panel1.Controls.Add(Offer_StatusLabel)
        Me.Panel1.Controls.Add(Me.Offer_ValueTextBox)
        Me.Panel1.Controls.Add(Offer_ValueLabel)
        Me.Panel1.Location = New System.Drawing.Point(216, 193)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(76, 10)
        Me.Panel1.TabIndex = 23
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ProductIDTextBox1)
        Me.Panel2.Controls.Add(ProductIDLabel1)
        Me.Panel2.Controls.Add(Me.Offer_StatusTextBox1)
        Me.Panel2.Controls.Add(Offer_StatusLabel1)
        Me.Panel2.Controls.Add(Offer_ValueLabel1)
        Me.Panel2.Controls.Add(Me.Offer_ValueTextBox1)
        Me.Panel2.Location = New System.Drawing.Point(216, 211)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(76, 10)
        Me.Panel2.TabIndex = 24
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Non Offered Products"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(310, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Offered Products"
        '
        'Offer_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(511, 405)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Offer_ValueLabel2)
        Me.Controls.Add(Me.Offer_ValueLabel3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckedListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Offer_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Offers"
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Product_Offer_noBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Product_Offer_yesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents MainDataSet As Restaurant_Master_Pro.MainDataSet
    Friend WithEvents Product_Offer_noBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Product_Offer_noTableAdapter As Restaurant_Master_Pro.MainDataSetTableAdapters.Product_Offer_noTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ProductIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Product_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Product_Offer_yesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Product_Offer_yesTableAdapter As Restaurant_Master_Pro.MainDataSetTableAdapters.Product_Offer_yesTableAdapter
    Friend WithEvents ProductIDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Offer_StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Offer_ValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Offer_StatusTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Offer_ValueTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Offer_ValueLabel3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
