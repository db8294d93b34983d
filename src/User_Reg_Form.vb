''' <summary>
''' Lets users register new accounts, remove the current account and edit the current account's role
''' and details, all against one User_Table held in DataSet1. The U_* text boxes are bound through
''' User_TableBindingSource, so writing to them changes the current row. Every save follows the same
''' order: Me.Validate, then EndEdit on the binding source, then TableAdapter.Update to push the
''' table's changes to the database. The role text decides the radio buttons, both on load and
''' whenever it changes. The radio buttons in turn decide the role written back on update.
''' </summary>
Public Class User_Reg_Form
    Private Sub User_Reg_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The table is filled twice. The second call uses the FillBy_Visible query, so what
            ' the form shows afterwards depends on that query's result.
            Me.User_TableTableAdapter.Fill(Me.DataSet1.User_Table)
            Me.User_TableTableAdapter.FillBy_Visible(Me.DataSet1.User_Table)
            ' Role to radio mapping: "None" checks RadioButton2, "admin" checks RadioButton3 and
            ' locks buttons 1 and 2, and any other role checks RadioButton1.
            If U_RoleTextBox.Text = "None" Then
                RadioButton1.Enabled = True
                RadioButton2.Enabled = True
                RadioButton1.Checked = False
                RadioButton2.Checked = True
                RadioButton3.Checked = False
            ElseIf U_RoleTextBox.Text = "admin" Then
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton1.Checked = False
                RadioButton2.Checked = False
                RadioButton3.Checked = True
            Else
                RadioButton1.Enabled = True
                RadioButton2.Enabled = True
                RadioButton1.Checked = True
                RadioButton2.Checked = False
                RadioButton3.Checked = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Each required field is checked in turn, and the first empty one stops the save.
            ' Txt_Info is never checked, so it is optional.
            If Txt_Name.Text = "" Then
                MsgBox("Name is empty?", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If Txt_UserID.Text = "" Then
                MsgBox("User ID is empty?", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If Txt_Pass1.Text = "" Then
                MsgBox("Password is empty?", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If Txt_Pass2.Text = "" Then
                MsgBox("Re:Password is empty?", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If Txt_Qus.Text = "" Then
                MsgBox("Recovery Question is empty?", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If Txt_Ans.Text = "" Then
                MsgBox("Recovery Answer is empty?", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The two password entries must match exactly, including case, before anything is
            ' written.
            If Txt_Pass1.Text = Txt_Pass2.Text Then
            Else
                MsgBox("Not Match Password and Re: Passwords?", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' AddNew makes a fresh row the current one, so the bound text boxes below write into
            ' that new row instead of the record being viewed.
            User_TableBindingSource.AddNew()
            User_IDTextBox.Text = Txt_UserID.Text
            U_PassTextBox.Text = Txt_Pass1.Text
            U_QusTextBox.Text = Txt_Qus.Text
            U_AnsTextBox.Text = Txt_Ans.Text
            ' New accounts always start with role "None" and visible set to "Yes".
            U_RoleTextBox.Text = "None"
            U_NameTextBox.Text = Txt_Name.Text
            U_InfoTextBox.Text = Txt_Info.Text
            U_VisibleTextBox.Text = "Yes"
            ' Validate and EndEdit commit the text box values into the pending row. Without
            ' EndEdit, Update would not send the new row.
            Me.Validate()
            Me.User_TableBindingSource.EndEdit()
            Me.User_TableTableAdapter.Update(Me.DataSet1.User_Table)
            MsgBox("Create New user successfully!", MsgBoxStyle.Information, "Save")
            ' The entry boxes are cleared only after a successful save. An exception jumps to the
            ' Catch and keeps the typed values.
            Txt_UserID.Text = ""
            Txt_Pass1.Text = ""
            Txt_Pass2.Text = ""
            Txt_Qus.Text = ""
            Txt_Ans.Text = ""
            Txt_Name.Text = ""
            Txt_Info.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' The current record is not removed when its ID label reads exactly "Admin".
            If User_IDLabel2.Text = "Admin" Then Exit Sub
            If MsgBox("Do you want to remove the current user?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Remove") = MsgBoxResult.Yes Then
                ' RemoveCurrent marks the row deleted, and the Update below sends the delete to
                ' the database.
                Me.User_TableBindingSource.RemoveCurrent()
                Me.Validate()
                Me.User_TableBindingSource.EndEdit()
                Me.User_TableTableAdapter.Update(Me.DataSet1.User_Table)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Fires whenever the current record changes through the binding, or when code sets the role,
    ''' and reapplies the same mapping used on load.
    ''' </summary>
    Private Sub U_RoleTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles U_RoleTextBox.TextChanged
        If U_RoleTextBox.Text = "None" Then
            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            RadioButton1.Checked = False
            RadioButton2.Checked = True
            RadioButton3.Checked = False
        ElseIf U_RoleTextBox.Text = "admin" Then
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton1.Checked = False
            RadioButton2.Checked = False
            RadioButton3.Checked = True
        Else
            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            RadioButton1.Checked = True
            RadioButton2.Checked = False
            RadioButton3.Checked = False
        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            Dim A As String
            ' For example, RadioButton1 checked gives "Data Operator", and RadioButton2 or
            ' RadioButton3 gives "None". An "admin" record then overrides either value and keeps
            ' "admin".
            If RadioButton1.Checked = False Then
                A = "None"
            Else
                A = "Data Operator"
            End If
            If U_RoleTextBox.Text = "admin" Then
                A = "admin"
            End If
            If U_NameTextBox1.Text = "" Then
                MsgBox("Name is empty?", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If U_PassTextBox1.Text = "" Then
                MsgBox("Password is empty?", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If U_QusTextBox1.Text = "" Then
                MsgBox("Recovery Question is empty?", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If U_AnsTextBox1.Text = "" Then
                MsgBox("Recovery Answer is empty?", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The role is written only after every check passes, so a rejected update leaves the
            ' role unchanged. Setting it also fires U_RoleTextBox_TextChanged, which resyncs the
            ' radio buttons.
            U_RoleTextBox.Text = A
            Me.Validate()
            Me.User_TableBindingSource.EndEdit()
            Me.User_TableTableAdapter.Update(Me.DataSet1.User_Table)
            MsgBox("Data Update successfully!", MsgBoxStyle.Information, "Update")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
