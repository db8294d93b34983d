''' <summary>
''' Loads the stored cart, VAT, customer-info and print-style settings into pairs of radio buttons
''' and the VAT rate into a text box, then writes the choices back to My.Settings when Button1 is
''' clicked. Each choice is stored as a string ("Yes"/"No", or "Normals"/"POS"). The rate box clears
''' itself whenever its text stops being numeric.
''' </summary>
Public Class Setting_Form

    Private Sub Setting_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any stored value other than the exact match ("Yes", or "Normals" below) selects the
            ' second button, so a blank or unknown setting shows as No or POS.
            If My.Settings.Direct_Cart = "Yes" Then
                RadioCart_No.Checked = False
                RadioCart_Yes.Checked = True
            Else
                RadioCart_No.Checked = True
                RadioCart_Yes.Checked = False
            End If
            If My.Settings.Vats = "Yes" Then
                RadioVAT_Yes.Checked = True
                RadioVAT_No.Checked = False
            Else
                RadioVAT_Yes.Checked = False
                RadioVAT_No.Checked = True
            End If
            If My.Settings.Cus_Info = "Yes" Then
                RadioCus_Yes.Checked = True
                RadioCus_No.Checked = False
            Else
                RadioCus_Yes.Checked = False
                RadioCus_No.Checked = True
            End If
            If My.Settings.Rep_Print = "Normals" Then
                RadioButton2.Checked = True
                RadioButton1.Checked = False
            Else
                RadioButton2.Checked = False
                RadioButton1.Checked = True
            End If
            Txt_Vat.Text = My.Settings.Vat_Amo
        Catch ex As Exception : MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Direct_Cart is saved as "Yes" whenever the No button is unchecked.
            If RadioCart_No.Checked = False Then My.Settings.Direct_Cart = "Yes" Else My.Settings.Direct_Cart = "No"
            If RadioVAT_Yes.Checked = True Then
                ' An empty rate stops the save here, after Direct_Cart is already set, so the
                ' later settings are skipped and the user is told why.
                If Txt_Vat.Text = "" Then
                    MsgBox("VAT rate is empty!", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else : My.Settings.Vats = "Yes"
                    ' The rate is stored as the raw text; only the TextChanged handler checks that
                    ' it is numeric.
                    My.Settings.Vat_Amo = Txt_Vat.Text
                End If
            Else : My.Settings.Vats = "No"
            End If
            If RadioCus_Yes.Checked = True Then My.Settings.Cus_Info = "Yes" Else My.Settings.Cus_Info = "No"
            ' RadioButton2 maps to "Normals" and anything else to "POS", matching how the load
            ' step reads it.
            If RadioButton2.Checked = True Then My.Settings.Rep_Print = "Normals" Else My.Settings.Rep_Print = "POS"
            MsgBox("Save Successfully!", MsgBoxStyle.Information, "Save")
        Catch ex As Exception : MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Txt_Vat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Vat.TextChanged
        ' Typing "5a" into a box holding "5" clears the whole box rather than just dropping the
        ' letter. Clearing fires this handler again, and it sets the text to empty once more.
        If IsNumeric(Txt_Vat.Text) Then
        Else
            Txt_Vat.Text = ""
        End If
    End Sub
End Class
