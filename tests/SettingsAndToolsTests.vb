''' <summary>Settings, users, password recovery, shop info, print setting, about and the Edit, View and Windows menus.</summary>
Public Class SettingsAndToolsTests

    ''' <summary>
    ''' Options are saved to settings and shown again on reopening. The next sale uses the saved VAT
    ''' rate.
    ''' </summary>
    <Fact>
    Public Sub SettingsAreSavedAndUsedByTheNextSale()
        Dim main = StartAsAdmin()
        AddProducts()
        Run(Sub()
                main.OptionsToolStripMenuItem.PerformClick()
                Dim settings = My.MyProject.Forms.Setting_Form
                settings.RadioVAT_Yes.Checked = True
                settings.Txt_Vat.Text = "x"
                ' Non-numeric text in the VAT box is dropped as it is typed.
                Assert.Equal("", settings.Txt_Vat.Text)
                ' VAT is on but the rate is empty, which gives the first message and no save.
                settings.Button1.PerformClick()
                settings.Txt_Vat.Text = "7.5"
                ' RadioButton1 is the choice stored as Rep_Print "POS".
                settings.RadioButton1.Checked = True
                settings.RadioCus_Yes.Checked = True
                settings.Button1.PerformClick()
                settings.Close()
                ' Reopening reads every choice back from settings.
                main.OptionsToolStripMenuItem.PerformClick()
                settings = My.MyProject.Forms.Setting_Form
                Assert.True(settings.RadioVAT_Yes.Checked)
                Assert.Equal("7.5", settings.Txt_Vat.Text)
                Assert.True(settings.RadioButton1.Checked)
                Assert.True(settings.RadioCus_Yes.Checked)
            End Sub)
        Assert.Equal({"VAT rate is empty!", "Save Successfully!"}, Messages)
        Assert.Equal("POS", My.MySettings.Default.Rep_Print)
        Run(Sub()
                main.NewToolStripMenuItem.PerformClick()
                Dim sale = CType(main.ActiveMdiChild, Sales_Form)
                sale.Txt_Table_No.Text = "1"
                sale.Txt_Ent_Item_Code.Text = "P1"
                sale.Txt_Qty.Text = "2"
                sale.Btn_Add_Cart.PerformClick()
                ' Two pizzas at 100 make 200, and 200 at 7.5% = 15.
                Assert.Equal(15D, CDec(sale.Txt_Vat.Text))
            End Sub)
    End Sub

    ''' <summary>
    ''' Creating a user needs a name and matching passwords. A role is then given from the list tab,
    ''' and deleting is tried on both Admin and the new user.
    ''' </summary>
    <Fact>
    Public Sub UsersAreCreatedGivenARoleAndDeleted()
        Dim main = StartAsAdmin()
        Run(Sub()
                main.UserSettingToolStripMenuItem.PerformClick()
                Dim users = My.MyProject.Forms.User_Reg_Form
                users.TabControl1.SelectedTab = users.TabPage2
                ' Clicking with every field empty gives "Name is empty?".
                users.Button1.PerformClick()
                users.Txt_Name.Text = "Kim"
                users.Txt_UserID.Text = "kim"
                users.Txt_Pass1.Text = "one"
                users.Txt_Pass2.Text = "two"
                users.Txt_Qus.Text = "Pet?"
                users.Txt_Ans.Text = "Cat"
                ' The passwords "one" and "two" differ, so the user is not created.
                users.Button1.PerformClick()
                users.Txt_Pass2.Text = "one"
                users.Button1.PerformClick()
                users.TabControl1.SelectedTab = users.TabPage1
                ' Find returns the index of the row whose User_ID matches, and that index becomes
                ' the current row.
                users.User_TableBindingSource.Position = users.User_TableBindingSource.Find("User_ID", "kim")
                ' RadioButton1 stands for Data Operator, as the stored role shows.
                users.RadioButton1.Checked = True
                users.ToolStripButton2.PerformClick()
            End Sub)
        Assert.Equal({"Name is empty?", "Not Match Password and Re: Passwords?", "Create New user successfully!", "Data Update successfully!"}, Messages)
        ' A new user is stored as visible.
        Assert.Equal("Data Operator|Yes", Sql("SELECT U_Role || '|' || U_Visible FROM User_Table WHERE User_ID = 'kim'"))
        Run(Sub()
                Dim users = My.MyProject.Forms.User_Reg_Form
                users.User_TableBindingSource.Position = users.User_TableBindingSource.Find("User_ID", "Admin")
                ' The delete button is tried on Admin first and then on kim. Afterwards only Admin
                ' remains.
                users.ToolStripButton1.PerformClick()
                users.User_TableBindingSource.Position = users.User_TableBindingSource.Find("User_ID", "kim")
                users.ToolStripButton1.PerformClick()
                main.ToolLog_Status.PerformClick()
            End Sub)
        Assert.Equal("Admin", Sql("SELECT group_concat(User_ID) FROM User_Table"))
    End Sub

    ''' <summary>
    ''' A user created without a role is stored as "None", yet can log in and open a new sale.
    ''' </summary>
    <Fact>
    Public Sub NewUserCanLogIn()
        Dim main = StartAsAdmin()
        Run(Sub()
                main.UserSettingToolStripMenuItem.PerformClick()
                Dim users = My.MyProject.Forms.User_Reg_Form
                users.TabControl1.SelectedTab = users.TabPage2
                users.Txt_Name.Text = "Kim"
                users.Txt_UserID.Text = "kim"
                users.Txt_Pass1.Text = "one"
                users.Txt_Pass2.Text = "one"
                users.Txt_Qus.Text = "Pet?"
                users.Txt_Ans.Text = "Cat"
                users.Button1.PerformClick()
                main.ToolLog_Status.PerformClick()
            End Sub)
        LogIn(main, "kim", "one")
        Assert.Equal("None", My.MySettings.Default.U_role)
        Run(Sub() Assert.True(main.NewToolStripButton.Enabled))
    End Sub

    ''' <summary>
    ''' Recovery first needs a known user id. It then asks that user's stored question and shows the
    ''' password only after the right answer.
    ''' </summary>
    <Fact>
    Public Sub PasswordRecoveryAsksTheQuestionThenShowsThePassword()
        NewDatabase()
        Dim main = StartProgram()
        Run(Sub()
                main.PasswordRecoveryToolStripMenuItem.PerformClick()
                Dim recovery = My.MyProject.Forms.Password_Recovery_Form
                recovery.Txt_UserID.Text = "nobody"
                ' An unknown id gives "Incorrect user name!" and the question group stays hidden.
                recovery.Button1.PerformClick()
                recovery.Txt_UserID.Text = "Admin"
                recovery.Button1.PerformClick()
                Assert.True(recovery.GroupBox1.Visible)
                Assert.Equal("Default password?", recovery.U_QusLabel2.Text)
                recovery.Txt_Answer.Text = "wrong"
                ' A wrong answer shows its message and keeps the password hidden.
                recovery.Button2.PerformClick()
                recovery.Txt_Answer.Text = "admin"
                recovery.Button2.PerformClick()
                Assert.True(recovery.GroupBox3.Visible)
                Assert.Equal("admin", recovery.U_PassLabel2.Text)
            End Sub)
        Assert.Equal({"Incorrect user name!", "Incorrect your answer, please try again!"}, Messages)
    End Sub

    ''' <summary>
    ''' Shop name, contact info and logo are saved to Owner_Table, and the invoice header shows
    ''' them.
    ''' </summary>
    <Fact>
    Public Sub ShopInfoIsKeptAndPrintedOnTheInvoice()
        Dim main = StartAsAdmin()
        ' A 4 x 4 PNG written to the temp folder serves as the logo file.
        Dim logo = IO.Path.Combine(IO.Path.GetTempPath(), "rmp-logo.png")
        Using image As New Drawing.Bitmap(4, 4)
            image.Save(logo, Drawing.Imaging.ImageFormat.Png)
        End Using
        Run(Sub()
                main.ShopInfoToolStripMenuItem.PerformClick()
                Dim shop = My.MyProject.Forms.Owner_Form
                shop.OW_Ins_NameTextBox.Text = ""
                ' Saving with an empty name shows no message, so only the later save reports
                ' success.
                shop.Button2.PerformClick()
                shop.OW_Ins_NameTextBox.Text = "Blue Lagoon"
                shop.OW_Ins_Con_infoTextBox.Text = "Harbour Road 9"
                shop.OW_LogoPictureBox.ImageLocation = logo
            End Sub)
        Run(Sub()
                Dim shop = My.MyProject.Forms.Owner_Form
                shop.Button2.PerformClick()
                shop.Close()
            End Sub)
        Assert.Equal({"Save Successfully!"}, Messages)
        Assert.Equal("Blue Lagoon|Harbour Road 9", Sql("SELECT OW_Ins_Name || '|' || OW_Ins_Con_info FROM Owner_Table"))
        ' The logo is stored as bytes with a non-zero length.
        Assert.NotEqual(0L, Sql("SELECT length(OW_Logo) FROM Owner_Table"))
        AddProducts()
        AddSoldLine(1, "P1", 1)
        Dim view = ViewInvoice(main, 0)
        Run(Sub() view.Button1.PerformClick(), 1000)
        ' The invoice header joins the shop name and contact info.
        Assert.Contains("Blue Lagoon | Harbour Road 9", view.ReportViewer1.Text)
    End Sub

    ''' <summary>
    ''' The footer choices go to settings, come back on reopening, and decide the advertisement text
    ''' and the in-charge part of the invoice.
    ''' </summary>
    <Fact>
    Public Sub PrintSettingIsKeptAndFollowedByTheInvoice()
        Dim main = StartAsAdmin()
        Run(Sub()
                main.PrintSettingToolStripMenuItem.PerformClick()
                Dim footer = My.MyProject.Forms.Rep_Footer_Form
                footer.RadioThanks_No.Checked = True
                footer.RadioInCharge_Yes.Checked = True
                footer.Txt_Web_Ads.Text = "Order online at our site"
                footer.Button1.PerformClick()
                footer.Close()
                main.PrintSettingToolStripMenuItem.PerformClick()
                footer = My.MyProject.Forms.Rep_Footer_Form
                Assert.True(footer.RadioThanks_No.Checked)
                Assert.True(footer.RadioInCharge_Yes.Checked)
                Assert.Equal("Order online at our site", footer.Txt_Web_Ads.Text)
            End Sub)
        ' The thank-you choice is stored as "No".
        Assert.Equal("No", My.MySettings.Default.Rep_Foot_Thenkyou)
        AddProducts()
        AddSoldLine(1, "P1", 1)
        Dim view = ViewInvoice(main, 0)
        Run(Sub() view.Button1.PerformClick(), 1000)
        Dim report = view.ReportViewer1.Text
        ' The web advertisement text reaches the invoice as the Personal_ads parameter.
        Assert.Contains("Personal_ads: Order online at our site", report)
        Assert.Contains("In Charge", report)
    End Sub

    <Fact>
    Public Sub ReportSettingSavesWithAnEmptyFontSize()
        NewDatabase()
        ' The setting form is created directly instead of through Main_Form.
        Dim setting As New Report_Setting
        Run(Sub()
                setting.Show()
                Dim size = setting.Lbl_Title.Font.Size
                setting.Txt_Title_Height.Text = "30"
                setting.Txt_Title_Font_Size.Text = ""
                ' An empty font size leaves the title font as it was. The new height of 30 still
                ' moves the contact label to 40.
                setting.Btn_Save.PerformClick()
                Assert.Equal(size, setting.Lbl_Title.Font.Size)
                Assert.Equal(40, setting.Lbl_Cont_Info.Top)
            End Sub)
    End Sub

    ''' <summary>
    ''' The about box shows the product name, version and description, and OK closes it.
    ''' </summary>
    <Fact>
    Public Sub AboutShowsTheProgramAndOkCloses()
        NewDatabase()
        Dim main = StartProgram()
        Run(Sub()
                main.AboutToolStripMenuItem.PerformClick()
                Dim about = My.MyProject.Forms.AboutBox1
                Assert.Equal("Restaurant Master Pro", about.LabelProductName.Text)
                Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
                Assert.Contains("point of sale", about.TextBoxDescription.Text.ToLower())
                about.OKButton.PerformClick()
                ' Either a disposed or a hidden box counts as closed.
                Assert.True(about.IsDisposed OrElse Not about.Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' Edit commands act on the focused box of the active sale window. View items toggle the
    ''' toolbar and status bar, and Windows items arrange, close all and exit.
    ''' </summary>
    <Fact>
    Public Sub EditViewAndWindowsMenusWork()
        Dim main = StartAsAdmin()
        Run(Sub()
                main.NewToolStripMenuItem.PerformClick()
                Dim sale = CType(main.ActiveMdiChild, Sales_Form)
                sale.Txt_Cus_Name.Text = "Ann Lee"
                sale.Txt_Cus_Name.Focus()
                ' The name box is made the window's active control as well as focused, so the Edit
                ' commands act on it.
                sale.ActiveControl = sale.Txt_Cus_Name
                sale.Txt_Cus_Name.SelectAll()
                main.CutToolStripMenuItem.PerformClick()
                Assert.Equal("", sale.Txt_Cus_Name.Text)
                main.PasteToolStripMenuItem.PerformClick()
                ' The cut text stays on the clipboard, so two pastes give it twice.
                main.PasteToolStripMenuItem.PerformClick()
                Assert.Equal("Ann LeeAnn Lee", sale.Txt_Cus_Name.Text)
                sale.Txt_Cus_Name.SelectAll()
                main.CopyToolStripMenuItem.PerformClick()
                Assert.Equal("Ann LeeAnn Lee", Clipboard.GetText())
                Assert.Equal(Keys.Control Or Keys.X, main.CutToolStripMenuItem.ShortcutKeys)
                ' Each click toggles its bar: the first click hides it, and the click on ToolBar
                ' below shows the toolbar again.
                main.ToolBarToolStripMenuItem.PerformClick()
                main.StatusBarToolStripMenuItem.PerformClick()
                Assert.False(main.ToolStrip.Visible)
                Assert.False(main.StatusStrip.Visible)
                main.ToolBarToolStripMenuItem.PerformClick()
                Assert.True(main.ToolStrip.Visible)
                main.NewToolStripMenuItem.PerformClick()
                main.CascadeToolStripMenuItem.PerformClick()
                Dim children = main.MdiChildren
                ' Cascading moves the two sale windows to different places.
                Assert.NotEqual(children(0).Location, children(1).Location)
                main.TileVerticalToolStripMenuItem.PerformClick()
                main.ArrangeIconsToolStripMenuItem.PerformClick()
                main.CloseAllToolStripMenuItem.PerformClick()
                ' Close All leaves no child windows.
                Assert.Empty(main.MdiChildren)
                main.ExitToolStripMenuItem.PerformClick()
                Assert.True(main.IsDisposed OrElse Not main.Visible)
            End Sub)
    End Sub
End Class
