''' <summary>
''' The invoice footer settings the print code reads: the thank-you line and the in-charge line
''' ("Yes"/"No") and the web-ads text, stored as strings like the other settings.
''' </summary>
Public Class Rep_Footer_Form

    Private Sub Rep_Footer_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any stored value other than "Yes", including empty, loads as No.
            If My.Settings.Rep_Foot_Thenkyou = "Yes" Then RadioThanks_Yes.Checked = True Else RadioThanks_No.Checked = True
            If My.Settings.Show_inCherge = "Yes" Then RadioInCharge_Yes.Checked = True Else RadioInCharge_No.Checked = True
            Txt_Web_Ads.Text = My.Settings.Rep_web_ads
        Catch ex As Exception : MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If RadioThanks_Yes.Checked = True Then My.Settings.Rep_Foot_Thenkyou = "Yes" Else My.Settings.Rep_Foot_Thenkyou = "No"
            If RadioInCharge_Yes.Checked = True Then My.Settings.Show_inCherge = "Yes" Else My.Settings.Show_inCherge = "No"
            My.Settings.Rep_web_ads = Txt_Web_Ads.Text
            MsgBox("Save Successfully!", MsgBoxStyle.Information, "Save")
        Catch ex As Exception : MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
