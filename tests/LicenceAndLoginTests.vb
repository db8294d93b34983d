''' <summary>Start, login and logout, menus by role, access validation, trial end and activation.</summary>
Public Class LicenceAndLoginTests

    ''' <summary>
    ''' Logging in stores the user id as InputerID and turns the status button into Logout. Clicking
    ''' that same button logs out, clears U_role and disables the File menu, and no message is
    ''' shown.
    ''' </summary>
    <Fact>
    Public Sub AdminLogsInAndOut()
        NewDatabase()
        Dim main = StartProgram()
        LogIn(main, "Admin", "admin")
        Run(Sub()
                Assert.Equal("Admin", My.MySettings.Default.InputerID)
                Assert.Equal("Logout", main.ToolLog_Status.Text)
                Assert.Equal("Administrator", main.ToolUser_Name.Text)
                Assert.True(main.OptionsToolStripMenuItem.Enabled)
                Assert.True(main.DatabaseToolStripMenuItem.Enabled)
                main.ToolLog_Status.PerformClick()
            End Sub)
        Run(Sub()
                Assert.Equal("", My.MySettings.Default.U_role)
                Assert.Equal("Login", main.ToolLog_Status.Text)
                Assert.False(main.FileMenu.Enabled)
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub WrongOrEmptyLoginIsRefused()
        NewDatabase()
        Dim main = StartProgram()
        LogIn(main, "Admin", "wrong")
        ' A wrong password produces exactly this one message box.
        Assert.Equal({"Wrong User Name Or Password!"}, Messages)
        Run(Sub()
                Dim login = My.MyProject.Forms.Login_Form
                login.Txt_Password.Text = ""
                ' An empty password is refused silently. The login form stays open and no second
                ' message appears.
                login.Button1.PerformClick()
                Assert.True(login.Visible)
            End Sub)
        Assert.Single(Messages)
        ' No refused attempt sets the inputer.
        Assert.Equal("", My.MySettings.Default.InputerID)
    End Sub

    ''' <summary>
    ''' Access validation is kept in settings as "Yes"/"No" strings. These decide which menus a Data
    ''' Operator gets at login.
    ''' </summary>
    <Fact>
    Public Sub DataOperatorGetsWhatAccessValidationAllows()
        NewDatabase()
        Dim main = StartProgram()
        LogIn(main, "Admin", "admin")
        Run(Sub()
                main.AccessValidationToolStripMenuItem.PerformClick()
                Dim access = My.MyProject.Forms.Access_Validation_Form
                Assert.False(access.CheckProduct.Checked)
                access.CheckProduct.Checked = True
                access.Button1.PerformClick()
            End Sub)
        ' Only the box that was ticked changes; AC_Stock keeps "No".
        Assert.Equal("Yes", My.MySettings.Default.AC_Product)
        Assert.Equal("No", My.MySettings.Default.AC_Stock)
        Run(Sub() main.ToolLog_Status.PerformClick())
        AddUser("Op", "Data Operator")
        LogIn(main, "Op", "pw")
        Run(Sub()
                ' New and Save, which opens the product form, follow AC_Product. Stock and print
                ' stay off, and the options, access and database menus are closed to this role.
                Assert.True(main.NewToolStripMenuItem.Enabled)
                Assert.True(main.SaveToolStripMenuItem.Enabled)
                Assert.False(main.AddEditStockToolStripMenuItem.Enabled)
                Assert.False(main.PrintToolStripMenuItem.Enabled)
                Assert.False(main.OptionsToolStripMenuItem.Enabled)
                Assert.False(main.AccessValidationToolStripMenuItem.Enabled)
                Assert.False(main.DatabaseToolStripMenuItem.Enabled)
            End Sub)
    End Sub

    ''' <summary>
    ''' Once sold invoices reach V_Count, a start writes "Blocks". A later start with that status
    ''' opens the activation form and disables login and the File menu.
    ''' </summary>
    <Fact>
    Public Sub TrialEndsWhenInvoicesReachTheCount()
        NewDatabase()
        StartProgram().Dispose()
        ' Lowering the count to 1 means that this single sold invoice already reaches it.
        Sql("UPDATE Validation_Table SET V_Count = 1")
        Sql("INSERT INTO Sales_Table (Sell_Inv_ID, Sell_Status) VALUES ('1', 'Sell')")
        Dim main = StartProgram()
        Assert.Equal("Blocks", Sql("SELECT V_Status FROM Validation_Table"))
        main.Dispose()
        main = StartProgram()
        Run(Sub()
                Assert.True(My.MyProject.Forms.Validation_Form.Visible)
                Assert.False(main.ToolLog_Status.Enabled)
                Assert.False(main.FileMenu.Enabled)
            End Sub)
    End Sub

    ''' <summary>
    ''' Three activation attempts give two messages: first "Wrong Serial Key!", and then one naming
    ''' the validation id when that id itself is entered as the key. The status stays Demo.
    ''' </summary>
    <Fact>
    Public Sub ActivationRefusesWrongKeys()
        NewDatabase()
        Dim main = StartProgram()
        Dim oneId As String = Sql("SELECT V_One_ID FROM Validation_Table")
        Run(Sub()
                main.ActivationToolStripMenuItem.PerformClick()
                Dim activation = My.MyProject.Forms.Validation_Form
                ' The form shows the V_One_ID stored in Validation_Table.
                Assert.Equal(oneId, activation.V_One_IDLabel1.Text)
                activation.Button1.PerformClick()
                activation.TextBox1.Text = "WRONG-KEY"
                activation.Button1.PerformClick()
                activation.TextBox1.Text = oneId
                activation.Button1.PerformClick()
            End Sub)
        Assert.Equal(2, Messages.Count)
        Assert.Equal("Wrong Serial Key!", Messages(0))
        Assert.Contains("validation id", Messages(1))
        Assert.Equal("Demo", Sql("SELECT V_Status FROM Validation_Table"))
    End Sub
End Class
