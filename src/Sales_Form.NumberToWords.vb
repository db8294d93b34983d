' Holds part of the sales form's code: a customer lookup that filters as the mobile number is
' typed, Enter-key moves between entry boxes, and printing of reports once they have rendered. Its
' main part turns a whole number into English words grouped the South Asian way, ending in "Taka
' Only". NumberToWords splits off crores, millionstowords splits off lacs, thousandstowords splits
' off thousands, and HundredsToWords, TensToWords, teens and SingleToWord spell out each group of
' up to three digits. TextBox1 acts as a print-request flag shared by both report viewers.
Partial Public Class Sales_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the full-text customer query on every keystroke and reloads MainDataSet.Sales_All_Cust,
    ''' so the grid shows the latest matches; the grid is visible only when there are rows and the
    ''' box is not empty.
    ''' </summary>
    Private Sub Txt_Cus_Mob_TextChanged(sender As Object, e As EventArgs) Handles Txt_Cus_Mob.TextChanged
        Try
            Sales_All_CustTableAdapter.FillBy_FullText(MainDataSet.Sales_All_Cust, Txt_Cus_Mob.Text)
            ' With no matching rows the grid is hidden and the method stops, so an empty grid
            ' never shows.
            If DataGridView1.RowCount = 0 Then
                DataGridView1.Visible = False
                Exit Sub
            End If
            If Txt_Cus_Mob.Text = "" Then DataGridView1.Visible = False Else DataGridView1.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter moves focus to the table number box while it is empty, otherwise straight to item code
    ''' entry; Txt_Ins_Discount_KeyDown below follows the same rule.
    ''' </summary>
    Private Sub ComboPay_Method_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboPay_Method.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                Else
                    Txt_Ent_Item_Code.Focus()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Txt_Ins_Discount_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Ins_Discount.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                Else
                    Txt_Ent_Item_Code.Focus()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Splits off the crore part (multiples of 10,000,000) and passes the remainder down through
    ''' millionstowords, thousandstowords and HundredsToWords. For example, 12345678 gives 1 crore
    ''' and a remainder of 2345678, which becomes "One Crore Twenty Three Lac Fourty Five thousand
    ''' Six Hundred and Seventy Eight Taka Only".
    ''' </summary>
    Public Function NumberToWords(ByVal OrigNum As Long) As String

#Region "Declare local Variables"

        Dim CroresNumber As Long
        Dim tempNumber As Long
        Dim Words As String
#End Region

        ' Int floors the Double quotient, so this is the count of whole crores.
        CroresNumber = Int(OrigNum / 10000000)
        tempNumber = OrigNum Mod 10000000
        Words = HundredsToWords(CroresNumber) & IIf(CroresNumber <> 0, " Crore", "")
        ' A remainder of 100 or more is joined with a space and a smaller one with " and ", so
        ' 10000005 gives "One Crore and Five Taka Only". The joiner appears only when both parts
        ' are non-zero, so an input of 0 gives " Taka Only" with a leading space.
        If tempNumber > 99 Then
            Words = Words & IIf(tempNumber <> 0 And CroresNumber <> 0, " ", "") & millionstowords(tempNumber) & " Taka Only"
        Else
            Words = Words & IIf(tempNumber <> 0 And CroresNumber <> 0, " and ", "") & millionstowords(tempNumber) & " Taka Only"

        End If

        Return Words
    End Function


    ''' <summary>
    ''' Does the same split one level down: lacs are multiples of 100,000, and the remainder below
    ''' 100,000 goes to thousandstowords. The return type is Object, as is Words, and NumberToWords
    ''' joins the result as text.
    ''' </summary>
    Public Function millionstowords(ByVal millionnumber As Long)
        Dim MillionsNumber As Long
        Dim tempNumber As Long
        Dim Words As Object

        MillionsNumber = Int(millionnumber / 100000)
        tempNumber = millionnumber Mod 100000
        Words = HundredsToWords(MillionsNumber) & IIf(MillionsNumber <> 0, " Lac", "")
        If tempNumber > 99 Then
            Words = Words & IIf(tempNumber <> 0 And MillionsNumber <> 0, " ", "") & thousandstowords(tempNumber)
        Else
            Words = Words & IIf(tempNumber <> 0 And MillionsNumber <> 0, " and ", "") & thousandstowords(tempNumber)

        End If

        Return Words
    End Function


    ''' <summary>
    ''' Both the thousands count and the last three digits go through HundredsToWords. When called
    ''' from millionstowords, the thousands count is at most 99, so 45678 becomes "Fourty Five
    ''' thousand Six Hundred and Seventy Eight".
    ''' </summary>
    Public Function thousandstowords(ByVal thousandnum As Long) As String
        Dim ThousandNumber As Long
        Dim tempNumber As Long
        Dim Words As String

        tempNumber = thousandnum Mod 1000
        ThousandNumber = Int(thousandnum / 1000)
        Words = HundredsToWords(ThousandNumber) & IIf(ThousandNumber <> 0, " thousand", "")

        If tempNumber > 99 Then
            Words = Words & IIf(tempNumber <> 0 And ThousandNumber <> 0, " ", "") & HundredsToWords(tempNumber)
        Else
            Words = Words & IIf(tempNumber <> 0 And ThousandNumber <> 0, " and ", "") & HundredsToWords(tempNumber)

        End If
        Return Words
    End Function


    ''' <summary>
    ''' Splits the number into its hundreds digit and its last two digits. A hundreds digit of zero
    ''' skips the " Hundred" part entirely, so 678 becomes "Six Hundred and Seventy Eight" and 5
    ''' becomes "Five".
    ''' </summary>
    Public Function HundredsToWords(ByVal HundredNumber As Long) As String
        'Here 'Int' returns an integer after the division and 'Mod' returns the modulo 
        '(the remainder after the division)
        Dim TensNumber As Long
        Dim SingleDigit As Long
        Dim Words As String

        TensNumber = HundredNumber Mod 100
        SingleDigit = Int(HundredNumber / 100)

        Select Case SingleDigit
            Case 0
                Return TensToWords(TensNumber)
            Case Else
                Words = SingleToWord(SingleDigit) + " Hundred"
                Return Words & IIf(TensNumber <> 0, " and ", "") & TensToWords(TensNumber)
        End Select
    End Function


    ''' <summary>
    ''' Numbers 10 to 19 go to teens because they have their own names. Numbers 20 to 99 are a tens
    ''' word plus the unit word, with the space added only for a non-zero unit, so 40 gives "Fourty"
    ''' and 47 gives "Fourty Seven".
    ''' </summary>
    Public Function TensToWords(ByVal TensNumber As Long) As String

        Dim Words As String
        Dim UnitNumber As Long
        Dim SingleNumber As Long

        SingleNumber = Int(TensNumber / 10)
        UnitNumber = TensNumber Mod 10
        Select Case SingleNumber
            Case 0
                Words = SingleToWord(UnitNumber)
                'Special case when its valye is between in teens
            Case 1
                Words = teens(TensNumber)
                ' case when its value is greater than teens i.e. 20 - 99 it separates 
                ' the tens positionnumber and single positin number seperatly and 
                ' combine  the final string seperating by a space
            Case 2
                Words = "Twenty" & IIf(UnitNumber <> 0, " ", "") & SingleToWord(UnitNumber)
            Case 3
                Words = "Thirty" & IIf(UnitNumber <> 0, " ", "") & SingleToWord(UnitNumber)
            Case 4
                Words = "Fourty" & IIf(UnitNumber <> 0, " ", "") & SingleToWord(UnitNumber)
            Case 5
                Words = "Fifty" & IIf(UnitNumber <> 0, " ", "") & SingleToWord(UnitNumber)
            Case 6
                Words = "Sixty" & IIf(UnitNumber <> 0, " ", "") & SingleToWord(UnitNumber)
            Case 7
                Words = "Seventy" & IIf(UnitNumber <> 0, " ", "") & SingleToWord(UnitNumber)
            Case 8
                Words = "Eighty" & IIf(UnitNumber <> 0, " ", "") & SingleToWord(UnitNumber)
            Case 9
                Words = "Ninety" & IIf(UnitNumber <> 0, " ", "") & SingleToWord(UnitNumber)
        End Select
        Return Words
    End Function


    ''' <summary>
    ''' Zero maps to an empty string, which lets every caller drop zero parts without extra checks.
    ''' </summary>
    Public Function SingleToWord(ByVal SingleDigit As Long) As String
        'this function converts single digit to character for ex 1 to "one"
        Dim Words As String
        Select Case SingleDigit
            Case 1
                Words = "One"
            Case 2
                Words = "Two"
            Case 3
                Words = "Three"
            Case 4
                Words = "Four"
            Case 5
                Words = "Five"
            Case 6
                Words = "Six"
            Case 7
                Words = "Seven"
            Case 8
                Words = "Eight"
            Case 9
                Words = "Nine"
            Case 0
                Words = ""
        End Select
        Return Words
    End Function
    ''' <summary>
    ''' Handles only 10 to 19, the range its one caller, TensToWords case 1, passes in.
    ''' </summary>
    Public Function teens(ByVal TeenNumber As Long) As String
        'Here is an excellent solution for TEENS NUMBERS(super for solving number between 10 -19)
        Dim Words As String
        Select Case TeenNumber
            Case 10 To 19
                Select Case TeenNumber - 10
                    Case 0
                        Words = "Ten"
                    Case 1
                        Words = "Eleven"
                    Case 2
                        Words = "Twelve"
                    Case 3
                        Words = "Thirteen"
                    Case 4
                        Words = "Fourteen"
                    Case 5
                        Words = "Fifteen"
                    Case 6
                        Words = "Sixteen"
                    Case 7
                        Words = "Seventeen"
                    Case 8
                        Words = "Eighteen"
                    Case 9
                        Words = "Nineteen"
                End Select
                Return Words
        End Select
    End Function

    ''' <summary>
    ''' TextBox1 acts as a one-shot print request: a non-empty value opens the print dialog once the
    ''' report finishes rendering. It is cleared before the dialog opens, so later re-renders do not
    ''' prompt again.
    ''' </summary>
    Private Sub ReportViewer1_RenderingComplete(sender As Object, e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer1.RenderingComplete
        Try
            If TextBox1.Text = "" Then Exit Sub
            TextBox1.Text = "" : Me.ReportViewer1.PrintDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Uses the same TextBox1 flag as ReportViewer1, so whichever viewer finishes rendering first
    ''' uses up the request.
    ''' </summary>
    Private Sub ReportViewer2_RenderingComplete(sender As Object, e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer2.RenderingComplete

        Try
            If TextBox1.Text = "" Then Exit Sub
            TextBox1.Text = "" : Me.ReportViewer2.PrintDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


End Class
