<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class User_Reg_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(User_Reg_Form))
        Dim User_IDLabel As System.Windows.Forms.Label
        Dim U_PassLabel As System.Windows.Forms.Label
        Dim U_QusLabel As System.Windows.Forms.Label
        Dim U_AnsLabel As System.Windows.Forms.Label
        Dim U_RoleLabel As System.Windows.Forms.Label
        Dim U_NameLabel As System.Windows.Forms.Label
        Dim U_InfoLabel As System.Windows.Forms.Label
        Dim U_VisibleLabel As System.Windows.Forms.Label
        Dim User_IDLabel1 As System.Windows.Forms.Label
        Dim U_NameLabel1 As System.Windows.Forms.Label
        Dim U_InfoLabel1 As System.Windows.Forms.Label
        Dim U_PassLabel1 As System.Windows.Forms.Label
        Dim U_QusLabel1 As System.Windows.Forms.Label
        Dim U_AnsLabel1 As System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.U_AnsTextBox1 = New System.Windows.Forms.TextBox()
        Me.User_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.U_QusTextBox1 = New System.Windows.Forms.TextBox()
        Me.U_PassTextBox1 = New System.Windows.Forms.TextBox()
        Me.U_InfoTextBox1 = New System.Windows.Forms.TextBox()
        Me.U_NameTextBox1 = New System.Windows.Forms.TextBox()
        Me.User_IDLabel2 = New System.Windows.Forms.Label()
        Me.User_TableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txt_Ans = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_Qus = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_Pass2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_Pass1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Txt_UserID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_Info = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_Name = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.U_VisibleTextBox = New System.Windows.Forms.TextBox()
        Me.U_InfoTextBox = New System.Windows.Forms.TextBox()
        Me.U_NameTextBox = New System.Windows.Forms.TextBox()
        Me.U_RoleTextBox = New System.Windows.Forms.TextBox()
        Me.U_AnsTextBox = New System.Windows.Forms.TextBox()
        Me.U_QusTextBox = New System.Windows.Forms.TextBox()
        Me.U_PassTextBox = New System.Windows.Forms.TextBox()
        Me.User_IDTextBox = New System.Windows.Forms.TextBox()
        Me.User_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.User_TableTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager()
        User_IDLabel = New System.Windows.Forms.Label()
        U_PassLabel = New System.Windows.Forms.Label()
        U_QusLabel = New System.Windows.Forms.Label()
        U_AnsLabel = New System.Windows.Forms.Label()
        U_RoleLabel = New System.Windows.Forms.Label()
        U_NameLabel = New System.Windows.Forms.Label()
        U_InfoLabel = New System.Windows.Forms.Label()
        U_VisibleLabel = New System.Windows.Forms.Label()
        User_IDLabel1 = New System.Windows.Forms.Label()
        U_NameLabel1 = New System.Windows.Forms.Label()
        U_InfoLabel1 = New System.Windows.Forms.Label()
        U_PassLabel1 = New System.Windows.Forms.Label()
        U_QusLabel1 = New System.Windows.Forms.Label()
        U_AnsLabel1 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.User_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.User_TableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.User_TableBindingNavigator.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'User_IDLabel
        '
        User_IDLabel.AutoSize = True
        User_IDLabel.Location = New System.Drawing.Point(44, 30)
        User_IDLabel.Name = "User_IDLabel"
        User_IDLabel.Size = New System.Drawing.Size(46, 13)
        User_IDLabel.TabIndex = 0
        User_IDLabel.Text = "User ID:"
        '
        'U_PassLabel
        '
        U_PassLabel.AutoSize = True
        U_PassLabel.Location = New System.Drawing.Point(46, 56)
        U_PassLabel.Name = "U_PassLabel"
        U_PassLabel.Size = New System.Drawing.Size(44, 13)
        U_PassLabel.TabIndex = 2
        U_PassLabel.Text = "U Pass:"
        '
        'U_QusLabel
        '
        U_QusLabel.AutoSize = True
        U_QusLabel.Location = New System.Drawing.Point(50, 82)
        U_QusLabel.Name = "U_QusLabel"
        U_QusLabel.Size = New System.Drawing.Size(40, 13)
        U_QusLabel.TabIndex = 4
        U_QusLabel.Text = "U Qus:"
        '
        'U_AnsLabel
        '
        U_AnsLabel.AutoSize = True
        U_AnsLabel.Location = New System.Drawing.Point(51, 106)
        U_AnsLabel.Name = "U_AnsLabel"
        U_AnsLabel.Size = New System.Drawing.Size(39, 13)
        U_AnsLabel.TabIndex = 6
        U_AnsLabel.Text = "U Ans:"
        '
        'U_RoleLabel
        '
        U_RoleLabel.AutoSize = True
        U_RoleLabel.Location = New System.Drawing.Point(47, 132)
        U_RoleLabel.Name = "U_RoleLabel"
        U_RoleLabel.Size = New System.Drawing.Size(43, 13)
        U_RoleLabel.TabIndex = 8
        U_RoleLabel.Text = "U Role:"
        '
        'U_NameLabel
        '
        U_NameLabel.AutoSize = True
        U_NameLabel.Location = New System.Drawing.Point(41, 158)
        U_NameLabel.Name = "U_NameLabel"
        U_NameLabel.Size = New System.Drawing.Size(49, 13)
        U_NameLabel.TabIndex = 10
        U_NameLabel.Text = "U Name:"
        '
        'U_InfoLabel
        '
        U_InfoLabel.AutoSize = True
        U_InfoLabel.Location = New System.Drawing.Point(51, 184)
        U_InfoLabel.Name = "U_InfoLabel"
        U_InfoLabel.Size = New System.Drawing.Size(39, 13)
        U_InfoLabel.TabIndex = 12
        U_InfoLabel.Text = "U Info:"
        '
        'U_VisibleLabel
        '
        U_VisibleLabel.AutoSize = True
        U_VisibleLabel.Location = New System.Drawing.Point(39, 210)
        U_VisibleLabel.Name = "U_VisibleLabel"
        U_VisibleLabel.Size = New System.Drawing.Size(51, 13)
        U_VisibleLabel.TabIndex = 14
        U_VisibleLabel.Text = "U Visible:"
        '
        'User_IDLabel1
        '
        User_IDLabel1.AutoSize = True
        User_IDLabel1.Location = New System.Drawing.Point(18, 32)
        User_IDLabel1.Name = "User_IDLabel1"
        User_IDLabel1.Size = New System.Drawing.Size(46, 13)
        User_IDLabel1.TabIndex = 1
        User_IDLabel1.Text = "User ID:"
        '
        'U_NameLabel1
        '
        U_NameLabel1.AutoSize = True
        U_NameLabel1.Location = New System.Drawing.Point(18, 61)
        U_NameLabel1.Name = "U_NameLabel1"
        U_NameLabel1.Size = New System.Drawing.Size(38, 13)
        U_NameLabel1.TabIndex = 3
        U_NameLabel1.Text = "Name:"
        '
        'U_InfoLabel1
        '
        U_InfoLabel1.AutoSize = True
        U_InfoLabel1.Location = New System.Drawing.Point(18, 100)
        U_InfoLabel1.Name = "U_InfoLabel1"
        U_InfoLabel1.Size = New System.Drawing.Size(68, 13)
        U_InfoLabel1.TabIndex = 5
        U_InfoLabel1.Text = "Contact Info:"
        '
        'U_PassLabel1
        '
        U_PassLabel1.AutoSize = True
        U_PassLabel1.Location = New System.Drawing.Point(18, 197)
        U_PassLabel1.Name = "U_PassLabel1"
        U_PassLabel1.Size = New System.Drawing.Size(56, 13)
        U_PassLabel1.TabIndex = 7
        U_PassLabel1.Text = "Password:"
        '
        'U_QusLabel1
        '
        U_QusLabel1.AutoSize = True
        U_QusLabel1.Location = New System.Drawing.Point(18, 245)
        U_QusLabel1.Name = "U_QusLabel1"
        U_QusLabel1.Size = New System.Drawing.Size(101, 13)
        U_QusLabel1.TabIndex = 9
        U_QusLabel1.Text = "Recovery Question:"
        '
        'U_AnsLabel1
        '
        U_AnsLabel1.AutoSize = True
        U_AnsLabel1.Location = New System.Drawing.Point(18, 284)
        U_AnsLabel1.Name = "U_AnsLabel1"
        U_AnsLabel1.Size = New System.Drawing.Size(94, 13)
        U_AnsLabel1.TabIndex = 11
        U_AnsLabel1.Text = "Recovery Answer:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(6, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(294, 465)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.RadioButton3)
        Me.TabPage1.Controls.Add(Me.RadioButton2)
        Me.TabPage1.Controls.Add(Me.RadioButton1)
        Me.TabPage1.Controls.Add(U_AnsLabel1)
        Me.TabPage1.Controls.Add(Me.U_AnsTextBox1)
        Me.TabPage1.Controls.Add(U_QusLabel1)
        Me.TabPage1.Controls.Add(Me.U_QusTextBox1)
        Me.TabPage1.Controls.Add(U_PassLabel1)
        Me.TabPage1.Controls.Add(Me.U_PassTextBox1)
        Me.TabPage1.Controls.Add(U_InfoLabel1)
        Me.TabPage1.Controls.Add(Me.U_InfoTextBox1)
        Me.TabPage1.Controls.Add(U_NameLabel1)
        Me.TabPage1.Controls.Add(Me.U_NameTextBox1)
        Me.TabPage1.Controls.Add(User_IDLabel1)
        Me.TabPage1.Controls.Add(Me.User_IDLabel2)
        Me.TabPage1.Controls.Add(Me.User_TableBindingNavigator)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(286, 439)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Edit User"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Location = New System.Drawing.Point(208, 338)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton3.TabIndex = 15
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Admin"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(129, 338)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton2.TabIndex = 14
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "None"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(21, 338)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(92, 17)
        Me.RadioButton1.TabIndex = 13
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Data Operator"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'U_AnsTextBox1
        '
        Me.U_AnsTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Ans", True))
        Me.U_AnsTextBox1.Location = New System.Drawing.Point(21, 301)
        Me.U_AnsTextBox1.Name = "U_AnsTextBox1"
        Me.U_AnsTextBox1.Size = New System.Drawing.Size(238, 20)
        Me.U_AnsTextBox1.TabIndex = 12
        '
        'User_TableBindingSource
        '
        Me.User_TableBindingSource.DataMember = "User_Table"
        Me.User_TableBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'U_QusTextBox1
        '
        Me.U_QusTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Qus", True))
        Me.U_QusTextBox1.Location = New System.Drawing.Point(21, 261)
        Me.U_QusTextBox1.Name = "U_QusTextBox1"
        Me.U_QusTextBox1.Size = New System.Drawing.Size(238, 20)
        Me.U_QusTextBox1.TabIndex = 10
        '
        'U_PassTextBox1
        '
        Me.U_PassTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Pass", True))
        Me.U_PassTextBox1.Location = New System.Drawing.Point(21, 213)
        Me.U_PassTextBox1.Name = "U_PassTextBox1"
        Me.U_PassTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.U_PassTextBox1.Size = New System.Drawing.Size(238, 20)
        Me.U_PassTextBox1.TabIndex = 8
        '
        'U_InfoTextBox1
        '
        Me.U_InfoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Info", True))
        Me.U_InfoTextBox1.Location = New System.Drawing.Point(21, 117)
        Me.U_InfoTextBox1.Multiline = True
        Me.U_InfoTextBox1.Name = "U_InfoTextBox1"
        Me.U_InfoTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.U_InfoTextBox1.Size = New System.Drawing.Size(238, 67)
        Me.U_InfoTextBox1.TabIndex = 6
        '
        'U_NameTextBox1
        '
        Me.U_NameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Name", True))
        Me.U_NameTextBox1.Location = New System.Drawing.Point(21, 77)
        Me.U_NameTextBox1.Name = "U_NameTextBox1"
        Me.U_NameTextBox1.Size = New System.Drawing.Size(238, 20)
        Me.U_NameTextBox1.TabIndex = 4
        '
        'User_IDLabel2
        '
        Me.User_IDLabel2.AutoSize = True
        Me.User_IDLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "User_ID", True))
        Me.User_IDLabel2.Location = New System.Drawing.Point(70, 32)
        Me.User_IDLabel2.Name = "User_IDLabel2"
        Me.User_IDLabel2.Size = New System.Drawing.Size(39, 13)
        Me.User_IDLabel2.TabIndex = 2
        Me.User_IDLabel2.Text = "Label8"
        '
        'User_TableBindingNavigator
        '
        Me.User_TableBindingNavigator.AddNewItem = Nothing
        Me.User_TableBindingNavigator.BindingSource = Me.User_TableBindingSource
        Me.User_TableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.User_TableBindingNavigator.DeleteItem = Nothing
        Me.User_TableBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.User_TableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton1, Me.ToolStripButton2})
        Me.User_TableBindingNavigator.Location = New System.Drawing.Point(3, 411)
        Me.User_TableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.User_TableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.User_TableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.User_TableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.User_TableBindingNavigator.Name = "User_TableBindingNavigator"
        Me.User_TableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.User_TableBindingNavigator.Size = New System.Drawing.Size(280, 25)
        Me.User_TableBindingNavigator.TabIndex = 1
        Me.User_TableBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Delete"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Save Data"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(286, 439)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Create User"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Txt_Info)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Txt_Name)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(273, 415)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Create New User"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(184, 386)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Create Now"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Txt_Ans)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Txt_Qus)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Txt_Pass2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Txt_Pass1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Txt_UserID)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 146)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(253, 235)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Login Information"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 185)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Recovery Answer:"
        '
        'Txt_Ans
        '
        Me.Txt_Ans.Location = New System.Drawing.Point(6, 201)
        Me.Txt_Ans.Name = "Txt_Ans"
        Me.Txt_Ans.Size = New System.Drawing.Size(229, 20)
        Me.Txt_Ans.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Recovery Question:"
        '
        'Txt_Qus
        '
        Me.Txt_Qus.Location = New System.Drawing.Point(6, 160)
        Me.Txt_Qus.Name = "Txt_Qus"
        Me.Txt_Qus.Size = New System.Drawing.Size(229, 20)
        Me.Txt_Qus.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Re: Password:"
        '
        'Txt_Pass2
        '
        Me.Txt_Pass2.Location = New System.Drawing.Point(6, 121)
        Me.Txt_Pass2.Name = "Txt_Pass2"
        Me.Txt_Pass2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_Pass2.Size = New System.Drawing.Size(229, 20)
        Me.Txt_Pass2.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Password:"
        '
        'Txt_Pass1
        '
        Me.Txt_Pass1.Location = New System.Drawing.Point(6, 80)
        Me.Txt_Pass1.Name = "Txt_Pass1"
        Me.Txt_Pass1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_Pass1.Size = New System.Drawing.Size(229, 20)
        Me.Txt_Pass1.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "User ID:"
        '
        'Txt_UserID
        '
        Me.Txt_UserID.Location = New System.Drawing.Point(6, 41)
        Me.Txt_UserID.Name = "Txt_UserID"
        Me.Txt_UserID.Size = New System.Drawing.Size(229, 20)
        Me.Txt_UserID.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Contact Info:"
        '
        'Txt_Info
        '
        Me.Txt_Info.Location = New System.Drawing.Point(15, 82)
        Me.Txt_Info.Multiline = True
        Me.Txt_Info.Name = "Txt_Info"
        Me.Txt_Info.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Info.Size = New System.Drawing.Size(244, 58)
        Me.Txt_Info.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name:"
        '
        'Txt_Name
        '
        Me.Txt_Name.Location = New System.Drawing.Point(15, 43)
        Me.Txt_Name.Name = "Txt_Name"
        Me.Txt_Name.Size = New System.Drawing.Size(244, 20)
        Me.Txt_Name.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(U_VisibleLabel)
        Me.Panel1.Controls.Add(Me.U_VisibleTextBox)
        Me.Panel1.Controls.Add(U_InfoLabel)
        Me.Panel1.Controls.Add(Me.U_InfoTextBox)
        Me.Panel1.Controls.Add(U_NameLabel)
        Me.Panel1.Controls.Add(Me.U_NameTextBox)
        Me.Panel1.Controls.Add(U_RoleLabel)
        Me.Panel1.Controls.Add(Me.U_RoleTextBox)
        Me.Panel1.Controls.Add(U_AnsLabel)
        Me.Panel1.Controls.Add(Me.U_AnsTextBox)
        Me.Panel1.Controls.Add(U_QusLabel)
        Me.Panel1.Controls.Add(Me.U_QusTextBox)
        Me.Panel1.Controls.Add(U_PassLabel)
        Me.Panel1.Controls.Add(Me.U_PassTextBox)
        Me.Panel1.Controls.Add(User_IDLabel)
        Me.Panel1.Controls.Add(Me.User_IDTextBox)
        Me.Panel1.Location = New System.Drawing.Point(306, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(10, 36)
        Me.Panel1.TabIndex = 1
        '
        'U_VisibleTextBox
        '
        Me.U_VisibleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Visible", True))
        Me.U_VisibleTextBox.Location = New System.Drawing.Point(96, 207)
        Me.U_VisibleTextBox.Name = "U_VisibleTextBox"
        Me.U_VisibleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_VisibleTextBox.TabIndex = 15
        '
        'U_InfoTextBox
        '
        Me.U_InfoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Info", True))
        Me.U_InfoTextBox.Location = New System.Drawing.Point(96, 181)
        Me.U_InfoTextBox.Name = "U_InfoTextBox"
        Me.U_InfoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_InfoTextBox.TabIndex = 13
        '
        'U_NameTextBox
        '
        Me.U_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Name", True))
        Me.U_NameTextBox.Location = New System.Drawing.Point(96, 155)
        Me.U_NameTextBox.Name = "U_NameTextBox"
        Me.U_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_NameTextBox.TabIndex = 11
        '
        'U_RoleTextBox
        '
        Me.U_RoleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Role", True))
        Me.U_RoleTextBox.Location = New System.Drawing.Point(96, 129)
        Me.U_RoleTextBox.Name = "U_RoleTextBox"
        Me.U_RoleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_RoleTextBox.TabIndex = 9
        '
        'U_AnsTextBox
        '
        Me.U_AnsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Ans", True))
        Me.U_AnsTextBox.Location = New System.Drawing.Point(96, 103)
        Me.U_AnsTextBox.Name = "U_AnsTextBox"
        Me.U_AnsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_AnsTextBox.TabIndex = 7
        '
        'U_QusTextBox
        '
        Me.U_QusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Qus", True))
        Me.U_QusTextBox.Location = New System.Drawing.Point(96, 79)
        Me.U_QusTextBox.Name = "U_QusTextBox"
        Me.U_QusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_QusTextBox.TabIndex = 5
        '
        'U_PassTextBox
        '
        Me.U_PassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "U_Pass", True))
        Me.U_PassTextBox.Location = New System.Drawing.Point(96, 53)
        Me.U_PassTextBox.Name = "U_PassTextBox"
        Me.U_PassTextBox.Size = New System.Drawing.Size(100, 20)
        Me.U_PassTextBox.TabIndex = 3
        '
        'User_IDTextBox
        '
        Me.User_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.User_TableBindingSource, "User_ID", True))
        Me.User_IDTextBox.Location = New System.Drawing.Point(96, 27)
        Me.User_IDTextBox.Name = "User_IDTextBox"
        Me.User_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.User_IDTextBox.TabIndex = 1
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
        'User_Reg_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 471)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "User_Reg_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Setting"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.User_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.User_TableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.User_TableBindingNavigator.ResumeLayout(False)
        Me.User_TableBindingNavigator.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ans As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txt_Qus As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_Pass2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_Pass1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txt_UserID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Info As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Name As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataSet1 As Restaurant_Master_Pro.DataSet1
    Friend WithEvents User_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents User_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.User_TableTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents U_VisibleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_InfoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_RoleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_AnsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_QusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_PassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents User_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents User_TableBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents User_IDLabel2 As System.Windows.Forms.Label
    Friend WithEvents U_PassTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents U_InfoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents U_NameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents U_AnsTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents U_QusTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
End Class
