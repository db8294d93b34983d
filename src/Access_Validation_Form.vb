''' <summary>
''' Shows five access flags as checkboxes and lets the user change them. On load, each box is
''' checked when its matching My.Settings value is "Yes". The button writes "Yes" or "No" for each
''' box back into My.Settings.
''' </summary>
Public Class Access_Validation_Form

    Private Sub Access_Validation_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only the exact text "Yes" checks a box; any other stored value unchecks it.
            If My.Settings.AC_Invoice = "Yes" Then
                CheckInvoice.Checked = True
            Else
                CheckInvoice.Checked = False
            End If

            If My.Settings.AC_Stock = "Yes" Then
                CheckStock.Checked = True
            Else
                CheckStock.Checked = False
            End If

            If My.Settings.AC_Product = "Yes" Then
                CheckProduct.Checked = True
            Else
                CheckProduct.Checked = False
            End If

            If My.Settings.AC_Offer = "Yes" Then
                CheckOffer.Checked = True
            Else
                CheckOffer.Checked = False
            End If

            If My.Settings.AC_Edit_Inv = "Yes" Then
                Check_Edit_Invoice.Checked = True
            Else
                Check_Edit_Invoice.Checked = False
            End If

        Catch ex As Exception
            ' Errors are shown, not thrown, so the form still opens with the boxes set before the
            ' failure.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Each flag is stored as the text "Yes" or "No", the values the Load handler reads
            ' back.
            If CheckInvoice.Checked Then
                My.Settings.AC_Invoice = "Yes"
            Else
                My.Settings.AC_Invoice = "No"
            End If
            If CheckOffer.Checked Then
                My.Settings.AC_Offer = "Yes"
            Else
                My.Settings.AC_Offer = "No"
            End If
            If CheckProduct.Checked Then
                My.Settings.AC_Product = "Yes"
            Else
                My.Settings.AC_Product = "No"
            End If
            If CheckStock.Checked Then
                My.Settings.AC_Stock = "Yes"
            Else
                My.Settings.AC_Stock = "No"
            End If

            If Check_Edit_Invoice.Checked Then
                My.Settings.AC_Edit_Inv = "Yes"
            Else
                My.Settings.AC_Edit_Inv = "No"
            End If
            ' This message appears only after all five assignments succeed; a failure midway keeps
            ' the flags already written.
            MsgBox("Save Successfully!", MsgBoxStyle.Information, "Save")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
