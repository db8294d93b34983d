' Hosts the application's MDI main window. Menu and toolbar handlers open other forms inside it.
' Most use each form's single default instance, but the New command creates a fresh, numbered
' Sales_Form each time. On load, it fills the sell-count and validation tables and reads the
' current validation row. Depending on that row's V_Status, it either checks the stored V_MID
' against the processor ID reported by WMI, or, for a demo, may reseed the row and blocks it once
' sales reach V_Count. A timer then keeps reading that status and the saved user settings to
' enable or disable commands, so login, logout and status changes show up on the next tick. Each
' handler reports exceptions in a message box instead of letting them propagate.
Option Explicit On
Option Strict Off
Imports System.Windows.Forms
Imports System.Management


Public Class Main_Form

    ''' <summary>
    ''' Numbers the Sales windows. It only ever increases, so closing windows leaves gaps: after
    ''' opening three and closing one, the next window is still titled Sales 4.
    ''' </summary>
    Private m_ChildFormNumber As Integer

    ''' <summary>
    ''' Unlike the other menu handlers, this creates a new Sales_Form on every call, so several
    ''' sales windows can be open at once. The counter is raised before the title is set, so the
    ''' first window is titled Sales 1.
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripButton.Click, NewToolStripMenuItem.Click
        Try
            Dim ChildForm As New Sales_Form
            ChildForm.MdiParent = Me
            m_ChildFormNumber += 1
            ChildForm.Text = "Sales " & m_ChildFormNumber
            ChildForm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>The text box that has the focus in the active window, or Nothing.</summary>
    Private Function FocusedTextBox() As TextBoxBase
        ' Starts at the active MDI child, or at this form when no child is active. It then walks
        ' down through nested container controls to the innermost focused control. If that control
        ' is not a text box, or nothing has focus, TryCast yields Nothing.
        Dim active As Control = If(Me.ActiveMdiChild, CType(Me, Form)).ActiveControl
        While TypeOf active Is ContainerControl
            active = CType(active, ContainerControl).ActiveControl
        End While
        Return TryCast(active, TextBoxBase)
    End Function

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CutToolStripMenuItem.Click
        ' The focused box is looked up once for the test and again for the action. Nothing in
        ' between moves focus, so both calls return the same control.
        If FocusedTextBox() IsNot Nothing Then FocusedTextBox().Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolStripMenuItem.Click
        If FocusedTextBox() IsNot Nothing Then FocusedTextBox().Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PasteToolStripMenuItem.Click
        If FocusedTextBox() IsNot Nothing Then FocusedTextBox().Paste()
    End Sub

    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolBarToolStripMenuItem.Click
        ' The toolbar's visibility mirrors the item's Checked state as it stands when this handler
        ' runs.
        ToolStrip.Visible = ToolBarToolStripMenuItem.Checked
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StatusBarToolStripMenuItem.Click
        StatusStrip.Visible = StatusBarToolStripMenuItem.Checked
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CascadeToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ' MdiChildren returns an array, so closing forms inside the loop does not disturb the
            ' iteration.
            ChildForm.Close()
        Next
    End Sub

    Private Sub AddEditStockToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddEditStockToolStripMenuItem.Click
        Try        
            ' Purchase_Form is the form's default instance. Repeated clicks re-show the same
            ' window rather than creating another, and once it has been closed, the next reference
            ' creates a fresh instance.
            Purchase_Form.MdiParent = Me
            Purchase_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintToolStripMenuItem.Click
        Try          
            ' Although the item is named Print, it opens Temp_Inv_Form.
            Temp_Inv_Form.MdiParent = Me
            Temp_Inv_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        Try            
            ' Although the item is named Print Preview, it opens Offer_Form.
            Offer_Form.MdiParent = Me
            Offer_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OptionsToolStripMenuItem.Click
        Try           
            Setting_Form.MdiParent = Me
            Setting_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub UserSettingToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UserSettingToolStripMenuItem.Click
        Try           
            User_Reg_Form.MdiParent = Me
            User_Reg_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PasswordRecoveryToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PasswordRecoveryToolStripMenuItem.Click
        Try            
            Password_Recovery_Form.MdiParent = Me
            Password_Recovery_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolStripMenuItem.Click
        Try          
            ' Although the item is named Save, it opens Product_Form.
            Product_Form.MdiParent = Me
            Product_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub StockSummeryToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StockSummeryToolStripMenuItem.Click
        Try
            Stock_SummeryForm.MdiParent = Me
            Stock_SummeryForm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SelesTransactionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelesTransactionToolStripMenuItem.Click
        Try
            Sales_Tran_Form.MdiParent = Me
            Sales_Tran_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ShopInfoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ShopInfoToolStripMenuItem.Click
        Try
            Owner_Form.MdiParent = Me
            Owner_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub PrintSettingToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintSettingToolStripMenuItem.Click
        Try
            Rep_Footer_Form.MdiParent = Me
            Rep_Footer_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

   
    ''' <summary>
    ''' Queries the WMI Win32_Processor class and returns the first non-empty ProcessorID found
    ''' while enumerating the instances. It returns an empty string when there are no instances. A
    ''' ProcessorID value of Nothing makes ToString raise a NullReferenceException to the caller.
    ''' </summary>
    Function GetCpuID() As String

        Dim Result As String = String.Empty
        Dim oMClass As New ManagementClass("Win32_Processor")
        Dim oMOC As ManagementObjectCollection = oMClass.GetInstances()

        For Each oMO As ManagementObject In oMOC

            ' Once Result holds an ID, later processors are skipped. If the first ID is an empty
            ' string, the next instance is tried instead.
            If Result = String.Empty Then
                Result = oMO.Properties("ProcessorID").Value.ToString
            End If

        Next
        Return Result
    End Function
    ''' <summary>
    ''' Re-applies permissions on every tick from the current validation row and the saved settings,
    ''' so logins, logouts and status edits made elsewhere take effect without an explicit refresh.
    ''' Order matters: "Fake" and "Blocks" are tested first and exit early, so even a logged-in user
    ''' loses access while either status holds.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Current is the row at the binding source's position, filled in Main_Form_Load. If
            ' the table has no rows, Current is Nothing and the indexer throws, which the Catch
            ' reports.
            Dim Product As System.Data.DataRowView = CType(Validation_TableBindingSource.Current, System.Data.DataRowView)
            Dim One_ID As String = CType(Product("V_One_ID"), String)
            Dim Two_ID As String = CType(Product("V_Two_ID"), String)
            Dim Count As Integer = CInt(Product("V_Count"))
            Dim Status As String = CType(Product("V_Status"), String)
            Dim C_id As String = CType(Product("V_MID"), String)

            ' Locks nearly every command. It also disables the Login/Logout label, so nobody can
            ' log in until the status changes.
            If Status = "Fake" Then
                ToolUser_Name.Text = ""
                ToolLog_Status.Text = "Login"

                FileMenu.Enabled = False
                OptionsToolStripMenuItem.Enabled = False
                UserSettingToolStripMenuItem.Enabled = False
                ShopInfoToolStripMenuItem.Enabled = False
                PrintSettingToolStripMenuItem.Enabled = False

                NewToolStripButton.Enabled = False
                ToolLog_Status.Enabled = False

                AccessValidationToolStripMenuItem.Enabled = False
                SaveToolStripMenuItem.Enabled = False
                NewToolStripMenuItem.Enabled = False
                PrintToolStripMenuItem.Enabled = False
                DatabaseToolStripMenuItem.Enabled = False

                Exit Sub
            End If
          
            ' Applies the same lockdown for "Blocks". With Option Strict Off, the Object taken
            ' from the row is compared late-bound against the string.
            If Product("V_Status") = "Blocks" Then

                ToolUser_Name.Text = ""
                ToolLog_Status.Text = "Login"

                FileMenu.Enabled = False
                OptionsToolStripMenuItem.Enabled = False
                UserSettingToolStripMenuItem.Enabled = False
                ShopInfoToolStripMenuItem.Enabled = False
                PrintSettingToolStripMenuItem.Enabled = False

                NewToolStripButton.Enabled = False
                ToolLog_Status.Enabled = False

                AccessValidationToolStripMenuItem.Enabled = False
                SaveToolStripMenuItem.Enabled = False
                NewToolStripMenuItem.Enabled = False
                PrintToolStripMenuItem.Enabled = False
                DatabaseToolStripMenuItem.Enabled = False

                Exit Sub

            End If

            ' With no stored user ID, the app is treated as logged out. Commands are disabled, but
            ' ToolLog_Status stays enabled so the user can click Login.
            If My.Settings.InputerID = "" Then

                ToolUser_Name.Text = ""
                ToolLog_Status.Text = "Login"
              
                FileMenu.Enabled = False
                OptionsToolStripMenuItem.Enabled = False
                UserSettingToolStripMenuItem.Enabled = False
                ShopInfoToolStripMenuItem.Enabled = False
                PrintSettingToolStripMenuItem.Enabled = False

                NewToolStripButton.Enabled = False

                AccessValidationToolStripMenuItem.Enabled = False
                SaveToolStripMenuItem.Enabled = False
                NewToolStripMenuItem.Enabled = False
                PrintToolStripMenuItem.Enabled = False
                DatabaseToolStripMenuItem.Enabled = False
            Else
                ToolUser_Name.Text = My.Settings.U_Name
                ToolLog_Status.Text = "Logout"

                FileMenu.Enabled = True
                NewToolStripButton.Enabled = True

                ' Admin and master receive every command. Setting Enabled on the default form
                ' instances as well unlocks any window already open, and referencing a default
                ' instance creates it if none exists yet.
                If My.Settings.U_role = "admin" Or My.Settings.U_role = "master" Then

                    OptionsToolStripMenuItem.Enabled = True
                    UserSettingToolStripMenuItem.Enabled = True
                    ShopInfoToolStripMenuItem.Enabled = True
                    PrintSettingToolStripMenuItem.Enabled = True

                    AccessValidationToolStripMenuItem.Enabled = True

                    Product_Form.Enabled = True
                    SaveToolStripMenuItem.Enabled = True
                    PrintToolStripMenuItem.Enabled = True
                    Invoice_Form.Enabled = True
                    AddEditStockToolStripMenuItem.Enabled = True
                    Purchase_Form.Enabled = True
                    PrintPreviewToolStripMenuItem.Enabled = True
                    Offer_Form.Enabled = True
                    NewToolStripMenuItem.Enabled = True

                    DatabaseToolStripMenuItem.Enabled = True

                End If

                ' A Data Operator never gets the options, user, shop, print-setting,
                ' access-validation or database commands. Each AC_ setting must equal "Yes" to
                ' unlock its menu item and matching form; any other value, including empty, denies
                ' it. Roles other than these three fall through both blocks and keep whatever
                ' state earlier ticks left on the remaining items.
                If My.Settings.U_role = "Data Operator" Then

                    OptionsToolStripMenuItem.Enabled = False
                    UserSettingToolStripMenuItem.Enabled = False
                    ShopInfoToolStripMenuItem.Enabled = False
                    PrintSettingToolStripMenuItem.Enabled = False

                    AccessValidationToolStripMenuItem.Enabled = False

                    NewToolStripMenuItem.Enabled = True
                    DatabaseToolStripMenuItem.Enabled = False


                    If My.Settings.AC_Product = "Yes" Then
                        SaveToolStripMenuItem.Enabled = True
                        Product_Form.Enabled = True
                    Else
                        SaveToolStripMenuItem.Enabled = False
                        Product_Form.Enabled = False
                    End If

                    If My.Settings.AC_Invoice = "Yes" Then
                        PrintToolStripMenuItem.Enabled = True
                        Invoice_Form.Enabled = True
                    Else
                        PrintToolStripMenuItem.Enabled = False
                        Invoice_Form.Enabled = False
                    End If

                    If My.Settings.AC_Stock = "Yes" Then
                        AddEditStockToolStripMenuItem.Enabled = True
                        Purchase_Form.Enabled = True
                    Else
                        AddEditStockToolStripMenuItem.Enabled = False
                        Purchase_Form.Enabled = False
                    End If

                    If My.Settings.AC_Offer = "Yes" Then
                        PrintPreviewToolStripMenuItem.Enabled = True
                        Offer_Form.Enabled = True
                    Else
                        PrintPreviewToolStripMenuItem.Enabled = False
                        Offer_Form.Enabled = False
                    End If

                End If


            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolLog_Status_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolLog_Status.Click
        ' Branches on the label text the timer sets. "Login" opens the login form. Any other text
        ' clears the three saved user settings, which the next tick turns into the logged-out menu
        ' state.
        If ToolLog_Status.Text = "Login" Then
            
            Login_Form.MdiParent = Me
            Login_Form.Show()
        Else
            My.Settings.InputerID = ""
            My.Settings.U_Name = ""
            My.Settings.U_role = ""

        End If
    End Sub

    Private Sub AccessValidationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AccessValidationToolStripMenuItem.Click
        Try         
            Access_Validation_Form.MdiParent = Me
            Access_Validation_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills both tables before reading Current, since the binding sources have no rows until then.
    ''' V_Status on the validation row then selects the path: "Original" checks the machine ID and
    ''' returns, "Blocks" opens the activation form, and "Demo" may be reseeded and is blocked once
    ''' sales reach its count.
    ''' </summary>
    Private Sub Main_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Sell_Count_TableTableAdapter.Fill(Me.MainDataSet.Sell_Count_Table)
            Me.Validation_TableTableAdapter.Fill(Me.MainDataSet.Validation_Table)

            Dim Product_s As System.Data.DataRowView = CType(Validation_TableBindingSource.Current, System.Data.DataRowView)
            Dim One_ID1 As String = CType(Product_s("V_One_ID"), String)
            Dim Two_ID1 As String = CType(Product_s("V_Two_ID"), String)
            Dim Count1 As Integer = CInt(Product_s("V_Count"))
            Dim Status1 As String = CType(Product_s("V_Status"), String)
            Dim C_id1 As String = CType(Product_s("V_MID"), String)

            ' For an "Original" row, the stored V_MID must equal this machine's processor ID. On a
            ' mismatch, the status is rewritten to "Fake" and saved, which the timer turns into a
            ' full lockdown. Either way the method exits here, so the sell-count table is never
            ' read for an Original row.
            If Product_s("V_Status") = "Original" Then
                If Product_s("V_Status") = "Original" Then
                    If C_id1 = GetCpuID() Then
                    Else
                        Product_s("V_Status") = "Fake"
                        ' Validate and EndEdit commit the row edit to the DataSet before UpdateAll
                        ' writes pending changes through the table adapters. Without EndEdit, the
                        ' change could still be pending and left unsaved.
                        Me.Validate()
                        Me.Validation_TableBindingSource.EndEdit()
                        Me.TableAdapterManager.UpdateAll(Me.MainDataSet)
                    End If
                End If
                Exit Sub
            End If


            
            ' The current sell-count row supplies the sales total that the demo limit is compared
            ' against below.
            Dim Product As System.Data.DataRowView = CType(Sell_Count_TableBindingSource.Current, System.Data.DataRowView)
           
            Dim Sell_Count As Integer = CInt(Product("Sell_Count"))
          
            ' A blocked row opens the activation form at startup. The Demo branch below then does
            ' not run, because Status1 is "Blocks".
            If Product_s("V_Status") = "Blocks" Then
                Validation_Form.MdiParent = Me
                Validation_Form.Show()

            End If

            If Status1 = "Demo" Then
                ' Two_ID1 is a String compared with a number under Option Strict Off, so it is
                ' converted for a numeric comparison. A non-numeric value throws, and the Catch
                ' reports it.
                If Two_ID1 = 111 Then
                    Dim rand As New Random
                    Dim ranC As String = ""
                    ' The upper bound of Random.Next is exclusive, so the number runs from 100 to
                    ' 999999998, which is three to nine digits.
                    Dim MathRand As Integer = rand.Next(100, 999999999)
                    Dim number As String = MathRand.ToString
                    Dim s As String = number
                    Dim i As Integer
                    Dim Strs As String
                    ' Appends each digit's character code in decimal, so every digit becomes two
                    ' characters. For the number "305", the codes 51, 48 and 53 give ranC
                    ' "514853", twice the length of the number.
                    For i = 1 To Len(s)
                        Strs = Mid$(s, i, 1)
                        ranC = ranC & Asc(Strs)
                    Next
                    Product_s("V_One_ID") = number
                    Product_s("V_Two_ID") = ranC
                    ' Ties the reseeded demo row to this machine's processor ID, then saves it
                    ' with the same commit sequence used above.
                    Product_s("V_MID") = GetCpuID()
                    Me.Validate()
                    Me.Validation_TableBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.MainDataSet)
                 End If
                    ' Blocks once sales are at or above the count. With Count1 = 50, a Sell_Count
                    ' of 50 sets "Blocks", while 49 leaves the row as Demo. This runs whether or
                    ' not the row was just reseeded, and the timer sees the new status on its next
                    ' tick.
                    If Count1 > Sell_Count Then
                    Else
                        Product_s("V_Status") = "Blocks"
                        Me.Validate()
                        Me.Validation_TableBindingSource.EndEdit()
                        Me.TableAdapterManager.UpdateAll(Me.MainDataSet)
                    End If
            End If
            
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ActivationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ActivationToolStripMenuItem.Click
        Try           
            ' Shows the same Validation_Form default instance that the load path opens for a
            ' blocked row, so clicking this while it is open just brings that window back.
            Validation_Form.MdiParent = Me
            Validation_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub DatabaseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DatabaseToolStripMenuItem.Click
        Try
            Database_Form.MdiParent = Me
            Database_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CustomersTransactionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CustomersTransactionToolStripMenuItem.Click
        Try
            Form4.MdiParent = Me
            Form4.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CustomerBookToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CustomerBookToolStripMenuItem.Click
        Try
            Cus_Form.MdiParent = Me
            Cus_Form.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Try
            AboutBox1.MdiParent = Me
            AboutBox1.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
