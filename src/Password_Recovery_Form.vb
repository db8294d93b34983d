''' <summary>
''' Recovers a password in three steps: look up a user ID in the bound user table, check a typed
''' answer against that user's stored answer, then show the result. Each outcome switches which of
''' three group boxes is visible. Button2 relies on Button1 having first narrowed the table to the
''' matching user.
''' </summary>
Public Class Password_Recovery_Form

    Private Sub Password_Recovery_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.User_TableTableAdapter.Fill(Me.DataSet1.User_Table)
        Me.User_TableTableAdapter.FillBy_Visible(Me.DataSet1.User_Table)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim Look As Integer
        ' Find returns the row's position in the binding source, or -1 when no row matches.
        Look = Me.User_TableBindingSource.Find("User_ID", Txt_UserID.Text)

        If Look >= 0 Then
            ' Refilling with only this user's rows makes the bound answer box show that user's
            ' answer, which Button2 then compares against.
            Me.User_TableTableAdapter.FillBy_UserID(Me.DataSet1.User_Table, Txt_UserID.Text)
            GroupBox1.Visible = True
            GroupBox2.Visible = False
            GroupBox3.Visible = False

        Else
            GroupBox1.Visible = False
            GroupBox2.Visible = True
            GroupBox3.Visible = False
            MessageBox.Show("Incorrect user name!", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        ' An empty answer passes when the stored answer is also empty.
        If Txt_Answer.Text = U_AnsTextBox.Text Then
            GroupBox1.Visible = False
            GroupBox2.Visible = False
            GroupBox3.Visible = True
        Else
            GroupBox1.Visible = True
            GroupBox2.Visible = False
            GroupBox3.Visible = False
            MessageBox.Show("Incorrect your answer, please try again!", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub
End Class
