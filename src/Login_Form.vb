''' <summary>
''' Fills the user table when the form loads, and the button handler refills it for the typed user
''' ID, then compares the typed ID and password with what User_IDTextBox and U_PassTextBox show; on
''' a match it writes ID, name and role to My.Settings and closes the form.
''' </summary>
Public Class Login_Form

    Private Sub Login_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.User_TableTableAdapter.Fill(DataSet1.User_Table)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
       

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' An empty ID or password ends the handler silently, with no message and no query.
            If Txt_User_ID.Text = "" Then
                Exit Sub
            End If
            If Txt_Password.Text = "" Then
                Exit Sub
            End If
            '' We used User_table to get password and Username
            Me.User_TableTableAdapter.FillBy_UserID2(Me.DataSet1.User_Table, Txt_User_ID.Text)
            If Txt_User_ID.Text = Me.User_IDTextBox.Text And Txt_Password.Text = Me.U_PassTextBox.Text Then
                ' Settings are written only when both values match.
                My.Settings.InputerID = Me.User_IDTextBox.Text
                My.Settings.U_Name = Me.U_NameTextBox.Text
                My.Settings.U_role = Me.U_RoleTextBox.Text
                Me.Close()

            Else
                MsgBox("Wrong User Name Or Password!", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub
End Class
