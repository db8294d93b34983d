''' <summary>
''' Loads the sales data for one invoice, spells its grand total out in words and passes that text
''' to a local report, which goes to the print dialog once the first render finishes. The load
''' handler fills the typed dataset, then takes the invoice ID from the current row of the ID
''' binding source. It refills the sales lines and totals for that ID only, then refreshes the
''' report viewer. The number-to-words functions form a chain in Indian grouping: NumberToWords
''' splits off crores, millionstowords splits off lacs, thousandstowords splits off thousands and
''' HundredsToWords splits off hundreds, while TensToWords, teens and SingleToWord supply the word
''' pieces.
''' </summary>
Public Class Print_Inv_rep_Form

    Private Sub Print_Inv_rep_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Sales_InvIDTableAdapter.Fill(Me.DataSet1.Sales_InvID)
        Me.Sales_TotalsTableAdapter.Fill(Me.DataSet1.Sales_Totals)
        Me.Sales_TableTableAdapter.Fill(Me.DataSet1.Sales_Table)

        Dim InvToPrint As Integer
        ' The ID comes from whichever row the binding source is positioned on after the fill, and
        ' the filtered fills below depend on it, so this read must come first.
        Dim Sales_rowview_InvID As DataRowView = CType(Sales_InvIDBindingSource.Current, DataRowView)
        InvToPrint = Sales_rowview_InvID("Sell_Inv_ID")

        ' Both tables are refilled with only this invoice's rows, passing the ID as text, which
        ' replaces the unfiltered contents loaded above.
        Me.Sales_TableTableAdapter.FillBy_InvID(DataSet1.Sales_Table, CStr(InvToPrint))
        Me.Sales_TotalsTableAdapter.FillBy(DataSet1.Sales_Totals, CStr(InvToPrint))

        ' CLng rounds the parsed total to a whole number, so the fraction never reaches the words;
        ' for example 1250.75 becomes 1251, spelled "One thousand Two Hundred and Fifty One Taka
        ' Only".
        txtResult.Text = NumberToWords(CLng(CDbl(Grand_TotalTextBox.Text)))

        ' The report reads the words through the parameter named ReportParameter1, so this name
        ' has to match the report definition.
        Dim R_Parameter As New Microsoft.Reporting.WinForms.ReportParameter("ReportParameter1", txtResult.Text)
        ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {R_Parameter})
        ' The report renders asynchronously; RenderingComplete opens the print dialog.
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub ReportViewer1_RenderingComplete(sender As Object, e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer1.RenderingComplete
        ' Page changes and zoom render again, so only the first render prints.
        RemoveHandler ReportViewer1.RenderingComplete, AddressOf ReportViewer1_RenderingComplete
        ReportViewer1.PrintDialog()
    End Sub
    ''' <summary>
    ''' Splits at 10,000,000 per crore. For example 12,345,678 gives crores 1 and remainder
    ''' 2,345,678, which the lower functions turn into "One Crore Twenty Three Lac Forty Five
    ''' thousand Six Hundred and Seventy Eight Taka Only".
    ''' </summary>
    Function NumberToWords(ByVal OrigNum As Long) As String
        Dim CroresPart As Int64
        Dim LacsPart As Int64

        CroresPart = Int(OrigNum / 10000000)
        LacsPart = OrigNum Mod 10000000

        Dim result As String

        result = HundredsToWords(CroresPart) & IIf(CroresPart <> 0, " Crore", "")

        ' A remainder of 99 or less is joined after the higher group with " and ", and a larger
        ' one with a space, so 10,000,050 gives "One Crore and Fifty Taka Only". An input of 0
        ' yields " Taka Only", because every part is empty.
        If LacsPart > 99 Then
            result = result & IIf(LacsPart <> 0 And CroresPart <> 0, " ", "") & millionstowords(LacsPart) & " Taka Only"
        Else
            result = result & IIf(LacsPart <> 0 And CroresPart <> 0, " and ", "") & millionstowords(LacsPart) & " Taka Only"
        End If


        Return result
    End Function

    Function millionstowords(ByVal millionnumber As Long)
        Dim thousandpart As Long
        Dim millionpart As Long

        ' Splits at 100,000 per lac, and the remainder below it is handled as thousands, using the
        ' same joining rule as above.
        thousandpart = Int(millionnumber / 100000)
        millionpart = millionnumber Mod 100000

        Dim MyText As Object

        MyText = HundredsToWords(thousandpart) & IIf(thousandpart <> 0, " Lac", "")
        If millionpart > 99 Then
            MyText = MyText & IIf(millionpart <> 0 And thousandpart <> 0, " ", "") & thousandstowords(millionpart)
        Else
            MyText = MyText & IIf(millionpart <> 0 And thousandpart <> 0, " and ", "") & thousandstowords(millionpart)
        End If

        millionstowords = MyText

    End Function

    Function thousandstowords(ByVal thousandnumber As Long) As String
        Dim rest As Long
        rest = thousandnumber Mod 1000
        Dim thousandpart As Long
        Dim result As String
        thousandpart = Int(thousandnumber / 1000)

        ' The thousands count here is at most 99 for inputs below 100,000, so HundredsToWords only
        ' uses its tens path for it.
        result = HundredsToWords(thousandpart) & IIf(thousandpart <> 0, " thousand", "")
        If rest > 99 Then
            result = result & IIf(rest <> 0 And thousandpart <> 0, " ", "") & HundredsToWords(rest)
        Else
            result = result & IIf(rest <> 0 And thousandpart <> 0, " and ", "") & HundredsToWords(rest)
        End If

        thousandstowords = result

    End Function

    Function HundredsToWords(ByVal HundredNumber As Long) As String
        Dim tenspart As Long
        Dim HundredPart As Long
        tenspart = HundredNumber Mod 100
        HundredPart = Int(HundredNumber / 100)

        Select Case HundredPart
            Case 0
                HundredsToWords = TensToWords(tenspart)
            Case Else
                ' " and " is added only when tens remain, so 300 gives "Three Hundred" and 305
                ' gives "Three Hundred and Five".
                HundredsToWords = SingleToWord(HundredPart) + " Hundred" & IIf(tenspart <> 0, " and ", "") & TensToWords(tenspart)
        End Select
    End Function

    Function TensToWords(ByVal TensNumber As Long) As String
        Dim tensdigit As Long
        Dim digit As Long
        tensdigit = Int(TensNumber / 10)
        digit = TensNumber Mod 10

        ' A tens digit of 1 goes to teens, because 10 to 19 have their own words rather than a
        ' tens word plus a digit.
        Select Case tensdigit
            Case 0
                TensToWords = SingleToWord(digit)
            Case 1
                TensToWords = teens(TensNumber)
            Case 2
                TensToWords = "Twenty" & IIf(digit <> 0, " ", "") & SingleToWord(digit)
            Case 3
                TensToWords = "Thirty" & IIf(digit <> 0, " ", "") & SingleToWord(digit)
            Case 4
                TensToWords = "Forty" & IIf(digit <> 0, " ", "") & SingleToWord(digit)
            Case 5
                TensToWords = "Fifty" & IIf(digit <> 0, " ", "") & SingleToWord(digit)
            Case 6
                TensToWords = "Sixty" & IIf(digit <> 0, " ", "") & SingleToWord(digit)
            Case 7
                TensToWords = "Seventy" & IIf(digit <> 0, " ", "") & SingleToWord(digit)
            Case 8
                TensToWords = "Eighty" & IIf(digit <> 0, " ", "") & SingleToWord(digit)
            Case 9
                TensToWords = "Ninety" & IIf(digit <> 0, " ", "") & SingleToWord(digit)
        End Select
    End Function

    Function SingleToWord(ByVal SingleDigit As Long) As String

        ' Zero maps to an empty string, so zero digits and zero groups add no words. The callers'
        ' IIf checks on zero keep the spacing from doubling.
        Select Case SingleDigit
            Case 1
                SingleToWord = "One"
            Case 2
                SingleToWord = "Two"
            Case 3
                SingleToWord = "Three"
            Case 4
                SingleToWord = "Four"
            Case 5
                SingleToWord = "Five"
            Case 6
                SingleToWord = "Six"
            Case 7
                SingleToWord = "Seven"
            Case 8
                SingleToWord = "Eight"
            Case 9
                SingleToWord = "Nine"
            Case 0
                SingleToWord = ""
        End Select
    End Function

    Function teens(ByVal TeenNumber As Long) As String

        Select Case TeenNumber
            Case 10
                teens = "Ten"
            Case 11
                teens = "Eleven"
            Case 12
                teens = "Twelve"
            Case 13
                teens = "Thirteen"
            Case 14
                teens = "Fourteen"
            Case 15
                teens = "Fifteen"
            Case 16
                teens = "Sixteen"
            Case 17
                teens = "Seventeen"
            Case 18
                teens = "Eighteen"
            Case 19
                teens = "Nineteen"
        End Select

    End Function
End Class
