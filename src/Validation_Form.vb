''' <summary>
''' Activation form for a single stored validation record whose fields are bound to the form's text
''' boxes. On load, the record is filled from the database and key entry is locked when the status
''' is already "Original" or "Fake". On click, the entered key is matched against the record's
''' stored IDs and several built-in keys. A matching key writes the status, count, used key and
''' current processor ID back to the record, then saves it through the table adapter manager.
''' </summary>
Public Class Validation_Form

    ''' <summary>
    ''' Nothing is accepted unless the loaded record's machine ID already equals this computer's
    ''' processor ID, so a record with a blank or different machine ID only gets the warning.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim demo25 As String = "25JSR6VRJKAVTXKM24YL"
        Dim demo35 As String = "35GF73XZDBCUFY8ZLYYV"
        Dim demo50 As String = "50GGCYX9CU98RD94HHRY"
        Dim original As String = "P2PFXQXCZRLZEWKJY6HQ"


        If V_MIDTextBox.Text = GetCpuID() Then
        Else
            MsgBox("Warning: This software program is protected by copyright law and international treaties. Unauthorized reproduction or distribution of this program, or any portion of it, may result in severs civil and criminal penalties, and will be prosecuted to the maximum extent possible under the law. Please purchase original copy", MsgBoxStyle.Information, "Validation")
            Exit Sub
        End If

        ' An empty key returns silently, with no message.
        If TextBox1.Text = "" Then
            Exit Sub
        End If

        ' The order of checks matters: the validation ID and the previously used key are rejected
        ' before any built-in key is compared. For example, after a 25-count demo key has been
        ' stored as the used key, entering it again hits the "already used" branch instead of
        ' resetting the count.
        If V_One_IDTextBox.Text = TextBox1.Text Then
            MsgBox("Sorry, this key is your software validation id, please don’t try again!!!", MsgBoxStyle.Information, "Validation")
        ElseIf V_PassTextBox.Text = TextBox1.Text Then
            Dim msg As String = ""
            msg = vbCrLf
            MsgBox("Sorry. This key already usage," & msg & _
                   " Please submit your purchase information (‘Name, " & msg & _
                   " Address, Country, Email, Software Validation ID " & msg & _
                    " (Validation ID Location- Help > Activation)’ etc) via email. " & msg & _
                    "Our support email: support@vendor.example. Thank you", MsgBoxStyle.Information, "Validation")
        ElseIf V_Two_IDTextBox.Text = TextBox1.Text Then
            ' The record's second ID activates as "Original" but leaves the stored count and used
            ' key unchanged.
            V_StatusTextBox.Text = "Original"
            V_MIDTextBox.Text = GetCpuID()
            ' Validate commits the focused control's pending edit, EndEdit pushes the bound text
            ' boxes into the current row, and UpdateAll writes the dataset to the database;
            ' without EndEdit the new values would not be in the saved row.
            Me.Validate()
            Me.Validation_TableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.MainDataSet)
            MsgBox("You software has activate now, Please restart you application, thank you!", MsgBoxStyle.Information, "Validation")
            Me.Close()
        ElseIf demo25 = TextBox1.Text Then 'For Demo Version----25
            V_StatusTextBox.Text = "Demo"
            ' The integer is implicitly converted to the text "25". The key itself is stored as
            ' the used key, so the same record will refuse it later.
            V_CountTextBox.Text = 25
            V_PassTextBox.Text = "25JSR6VRJKAVTXKM24YL"
            V_MIDTextBox.Text = GetCpuID()
            Me.Validate()
            Me.Validation_TableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.MainDataSet)
            MsgBox("You software has activate now, Please restart you application, thank you!", MsgBoxStyle.Information, "Validation")
            Me.Close()
        ElseIf demo35 = TextBox1.Text Then 'For Demo Version----35
            V_StatusTextBox.Text = "Demo"
            V_CountTextBox.Text = 35
            V_PassTextBox.Text = "35GF73XZDBCUFY8ZLYYV"
            V_MIDTextBox.Text = GetCpuID()
            Me.Validate()
            Me.Validation_TableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.MainDataSet)
            MsgBox("You software has activate now, Please restart you application, thank you!", MsgBoxStyle.Information, "Validation")
            Me.Close()
        ElseIf demo50 = TextBox1.Text Then 'For Demo Version----50 
            V_StatusTextBox.Text = "Demo"
            V_CountTextBox.Text = 50
            V_PassTextBox.Text = "50GGCYX9CU98RD94HHRY"
            V_MIDTextBox.Text = GetCpuID()
            Me.Validate()
            Me.Validation_TableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.MainDataSet)
            MsgBox("You software has activate now, Please restart you application, thank you!", MsgBoxStyle.Information, "Validation")
            Me.Close()
        ElseIf original = TextBox1.Text Then 'For Original Version
            V_StatusTextBox.Text = "Original"
            ' The original key gets a count of 50000 and is also recorded as the used key.
            V_CountTextBox.Text = 50000
            V_PassTextBox.Text = original
            V_MIDTextBox.Text = GetCpuID()
            Me.Validate()
            Me.Validation_TableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.MainDataSet)
            MsgBox("You software has activate now, Please restart you application, thank you!", MsgBoxStyle.Information, "Validation")
            Me.Close()
        Else
            ' Any other non-empty key is reported as wrong, and nothing is saved.
            MsgBox("Wrong Serial Key!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub
    ''' <summary>
    ''' Enumerates the WMI Win32_Processor instances and keeps the ProcessorID of the first one,
    ''' because later instances are skipped once Id is set; with no instances the result is an empty
    ''' string.
    ''' </summary>
    Public Function GetCpuID() As String
        Dim Id As String = String.Empty
        Dim res As String = String.Empty
        Dim mc As New System.Management.ManagementClass("Win32_Processor")
        Dim moc As System.Management.ManagementObjectCollection = mc.GetInstances
        For Each mo As System.Management.ManagementObject In moc
            If Id = String.Empty Then
                Id = mo.Properties("ProcessorID").Value.ToString
            End If
        Next

        Return Id
    End Function

    Private Sub Validation_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The fill must run before the status checks, since V_StatusTextBox only shows a value
        ' after the bound table is loaded.
        Me.Validation_TableTableAdapter.Fill(Me.MainDataSet.Validation_Table)

        If V_StatusTextBox.Text = "Original" Then
            MsgBox("This Software is already activated, Don’t try again!", MsgBoxStyle.Information, "Validation")
            TextBox1.Enabled = False
        End If
        ' A "Fake" status also hides the ID label, besides disabling key entry.
        If V_StatusTextBox.Text = "Fake" Then
            MsgBox("Warning: This computer program is protected by copyright law and international treaties. Unauthorized reproduction or distribution of this program, or any portion of it, may result in sever civil and criminal penalties, and well be prosecuted to the maximum extent possible under the law.", MsgBoxStyle.Information, "Validation")
            TextBox1.Enabled = False
            V_One_IDLabel1.Visible = False
        End If

    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the product web page with the system's default handler for the address.
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub
End Class
