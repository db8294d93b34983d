' Collects registration details on a form, reads the processor ID through WMI, and emails both as
' a plain-text message over SMTP. The register click handler checks the required fields in a fixed
' order, then calls GetCpuID, builds the body and sends it. The form's load handler fills the
' bound Validation_Table, and a separate handler writes edits of that table back through
' TableAdapterManager.
Imports System.Text.RegularExpressions
Imports System.Management
Imports System.Net.Mail


Public Class Register_Form
    ''' <summary>
    ''' Returns the ProcessorID of the first Win32_Processor instance whose ID is not empty, so on a
    ''' multi-processor machine later IDs are ignored; it returns an empty string when WMI reports
    ''' no processors.
    ''' </summary>
    Public Function GetCpuID() As String
        Dim CpId As String = String.Empty
        Dim MClass As New ManagementClass("Win32_Processor")
        Dim MObjectCollection = MClass.GetInstances
        Dim CpInfo As String = String.Empty
        For Each MObject As ManagementObject In MObjectCollection
            If CpId = String.Empty Then
                CpId = MObject.Properties("ProcessorID").Value.ToString
            End If
        Next
        Return CpId
    End Function

    Function YearPatternCheck(ByVal YearPattern As String) As Boolean
        Dim match As Match


        Dim Date_Validation As String

        Date_Validation = "\w+([-+.']\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*"
        ' Run the match.
        match = Regex.Match(YearPattern, Date_Validation)
        ' Here we check the Match instance.
        If match.Success Then
            Return True
        Else
            Return False
        End If

    End Function
    Private Sub Btn_Register_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Register.Click


        Try
            ' Checks run top to bottom, and the first empty field shows a message and stops the
            ' handler, so the user sees one error at a time. Address and additional message are
            ' never checked and may be empty.
            If Combo_Region.Text = "" Then
                MsgBox("Please select your 'Country/Region'", vbCritical, "Empty Field")
                Exit Sub
            End If
            If Combo_Title.Text = "" Then
                MsgBox("Please select your 'Title'", vbCritical, "Empty Field")
                Exit Sub
            End If
            If Txt_Full_Name.Text = "" Then
                MsgBox("Enter your full name", vbCritical, "Empty Field")
                Exit Sub
            End If
            If Txt_Email.Text = "" Then
                MsgBox("enter your valid email", vbCritical, "Empty Field")
                Exit Sub
            End If
            If Not YearPatternCheck(Txt_Email.Text) Then
                MessageBox.Show("Email: Incorrect format", "Incorrect Entry")
                Exit Sub
            End If

            If Txt_City.Text = "" Then
                MsgBox("Enter your city name", vbCritical, "Empty Field")
                Exit Sub
            End If
            If Txt_State.Text = "" Then
                MsgBox("Enter your State/ Region name", vbCritical, "Empty Field")
                Exit Sub
            End If
            If Txt_Zip.Text = "" Then
                MsgBox("Enter your Zip/Postal Code", vbCritical, "Empty Field")
                Exit Sub
            End If
            Dim Processor As String
            ' The WMI query runs only after every field check has passed.
            Processor = GetCpuID()

            Dim SmtpPostOffice As New SmtpClient
            Dim Msg As New MailMessage
            SmtpPostOffice.Credentials = New Net.NetworkCredential("mail@northwind.example", "YOUR_SMTP_PASSWORD") '' Add from Credentials 
            SmtpPostOffice.Host = "mail.northwind.example" '' Add Host Server 
            SmtpPostOffice.Port = 25 '' Add Port 
            Msg = New MailMessage '' Intialize the Msg or MailMessage 
            Msg.From = New MailAddress("mail@northwind.example") '' From Address 
            ' MailAddressCollection.Add accepts a comma-separated list, so this one call adds two
            ' recipients.
            Msg.To.Add("admin@northwind.example,support@northwind.example")


            Msg.Subject = "RMP software client registration alert" '' Subject of the Msg 

            ' The TextBox is never shown; its Text property only holds the assembled body string.
            Dim txtMsg As New TextBox

            ' CR followed by LF, the Windows line break used throughout the body and the
            ' confirmation message.
            Dim newline As String = (Chr(13) & Chr(10))

            ' Each field gets one labelled line followed by a dashed separator. Title and name are
            ' joined with no space between them.
            txtMsg.Text = "Restaurant Master Pro Client Activation " & newline & newline & newline & _
                           "---------------------------------------------------" & newline & _
                           "Client Proccesor id: " & Processor & newline & _
                           "---------------------------------------------------" & newline & _
                           "Client e-mail: " & Txt_Email.Text & newline & _
                           "---------------------------------------------------" & newline & _
                           "Country/Region: " & Combo_Region.Text & newline & _
                           "---------------------------------------------------" & newline & _
                           "Title and Name: " & Combo_Title.Text & Txt_Full_Name.Text & newline & _
                           "---------------------------------------------------" & newline & _
                           "Address: " & Txt_Address.Text & newline & _
                           "---------------------------------------------------" & newline & _
                           "City: " & Txt_City.Text & newline & _
                           "---------------------------------------------------" & newline & _
                           "State/Region: " & Txt_State.Text & newline & _
                           "---------------------------------------------------" & newline & _
                           "Zip/Postal: " & Txt_Zip.Text & newline & _
                           "---------------------------------------------------" & newline & _
                           "Additional Massage: " & Txt_Addi_Msg.Text & newline & _
                           "---------------------------------------------------" & newline & Msg.Body
            ' The assembled text is followed by three more line breaks and becomes the whole
            ' message body.
            Msg.Body = txtMsg.Text & newline & newline & newline

            SmtpPostOffice.UseDefaultCredentials = False ''False for use SMTP from Address authentication Or true for not to use else 
            SmtpPostOffice.EnableSsl = True ''Enable Ssl of the Smtp Mail...


            'Try Send Mail
            Try
                ' Send is synchronous, so the form stays unresponsive until the server accepts or
                ' rejects the message.
                SmtpPostOffice.Send(Msg) '' Sends Mail 
                MessageBox.Show("Your request was successfully submitted. Your request has been received and a member of our staff will review it and reply accordingly." & newline & newline & _
                                "Please follow your email to next 72 hours." & newline & newline & _
                                "Best Regards" & newline & _
                                "Northwind Traders Support Team")


            Catch sex As SmtpException
                ' Only SmtpException is handled here. Any other exception, such as a malformed
                ' address rejected while the message is built, reaches the outer handler instead.
                MessageBox.Show(sex.Message & " Please check your internet connections")

            End Try


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The order matters: Validate commits the focused control's pending value, EndEdit pushes it
    ''' into the current row, and only then does UpdateAll write the dataset's changes to the
    ''' database.
    ''' </summary>
    Private Sub Validation_TableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Validation_TableBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MainDataSet)

    End Sub

    Private Sub Register_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Loads Validation_Table when the form opens so that controls bound to
        ' Validation_TableBindingSource have rows to show and edit.
        Me.Validation_TableTableAdapter.Fill(Me.MainDataSet.Validation_Table)

    End Sub
End Class
