Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one long-lived UI thread with a message loop, on a new database made from the
''' shipped script, and answers the message boxes and print dialogs the program opens.
''' </summary>
Public Module Ui
    Private _host As Control
    Private ReadOnly _started As New ManualResetEvent(False)

    ''' <summary>The text of each message box closed so far, and the titles of print dialogs.</summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>The answers given to Yes/No questions in turn; Yes when none is left.</summary>
    Public ReadOnly Answers As New Queue(Of DialogResult)

    Private Sub Start()
        If _host IsNot Nothing Then Return
        Dim thread As New Thread(Sub()
                                     _host = New Control()
                                     _host.CreateControl()
                                     Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                                     AddHandler closer.Tick, AddressOf CloseDialogs
                                     closer.Start()
                                     _started.Set()
                                     Application.Run()
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        _started.WaitOne()
    End Sub

    Private Sub CloseDialogs(sender As Object, e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If form.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)))
                Dim buttons = CType(form.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), MessageBoxButtons)
                form.DialogResult = If(buttons = MessageBoxButtons.YesNo, If(Answers.Count > 0, Answers.Dequeue(), DialogResult.Yes), DialogResult.OK)
            ElseIf form.GetType().Name = "DialogForm" AndAlso form.Text = "Print" Then
                Messages.Add("Print dialog")
                form.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    ''' <summary>Runs the code on the UI thread, then lets the pending events (timers, renders) run.</summary>
    Public Sub Run(ByVal action As Action, Optional ByVal settleMilliseconds As Integer = 300)
        Start()
        Dim failure As Exception = Nothing
        _host.Invoke(Sub()
                         Try
                             action()
                             Dim until = DateTime.Now.AddMilliseconds(settleMilliseconds)
                             While DateTime.Now < until
                                 Application.DoEvents()
                                 Thread.Sleep(10)
                             End While
                         Catch ex As Exception
                             failure = ex
                         End Try
                     End Sub)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>A new database file from the shipped script, logged out, and the program's forms closed.</summary>
    Public Sub NewDatabase()
        Run(Sub()
                For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    form.Dispose()
                Next
                Dim settings = My.MySettings.Default
                settings.Reset()
                settings.Database_File = Path.Combine(Path.GetTempPath(), "rmp-test-" & Guid.NewGuid().ToString("N") & ".db")
            End Sub, 0)
        Messages.Clear()
        Answers.Clear()
    End Sub

    ''' <summary>Runs SQL on the test database and returns the first column of the first row.</summary>
    Public Function Sql(ByVal text As String) As Object
        Using connection = TableAdapterBase.OpenConnection(), command As New Mono.Data.Sqlite.SqliteCommand(text, connection)
            Return command.ExecuteScalar()
        End Using
    End Function
End Module

''' <summary>Steps that many jobs begin with, taken as a user takes them.</summary>
Public Module Steps
    ''' <summary>Starts the main window as the program does, on the test database.</summary>
    Public Function StartProgram() As Main_Form
        Dim main As Main_Form = Nothing
        Run(Sub()
                main = My.MyProject.Forms.Main_Form
                main.Show()
            End Sub, 500)
        Return main
    End Function

    ''' <summary>A new database, the program started and Admin logged in.</summary>
    Public Function StartAsAdmin() As Main_Form
        NewDatabase()
        Dim main = StartProgram()
        LogIn(main, "Admin", "admin")
        Return main
    End Function

    ''' <summary>Toolbar "Login", then the user id, the password and the Login button.</summary>
    Public Sub LogIn(ByVal main As Main_Form, ByVal userId As String, ByVal password As String)
        Run(Sub()
                main.ToolLog_Status.PerformClick()
                Dim login = My.MyProject.Forms.Login_Form
                login.Txt_User_ID.Text = userId
                login.Txt_Password.Text = password
                login.Button1.PerformClick()
            End Sub)
    End Sub

    ''' <summary>File > View Invoice, then a click on the invoice at that place in the list.</summary>
    Public Function ViewInvoice(ByVal main As Main_Form, ByVal index As Integer) As Temp_Inv_Form
        Dim view As Temp_Inv_Form = Nothing
        Run(Sub()
                main.PrintToolStripMenuItem.PerformClick()
                view = My.MyProject.Forms.Temp_Inv_Form
                ClickItem(view.ListBox1, index)
            End Sub)
        Return view
    End Function

    ''' <summary>A mouse click on the item at that place in the list.</summary>
    Public Sub ClickItem(ByVal list As ListBox, ByVal index As Integer)
        list.SelectedIndex = index
        list.GetType().GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {New MouseEventArgs(MouseButtons.Left, 1, 5, 20, 0)})
    End Sub

    ''' <summary>A user with the role given, straight into the database.</summary>
    Public Sub AddUser(ByVal userId As String, ByVal role As String)
        Sql("INSERT INTO User_Table VALUES ('" & userId & "', 'pw', 'User " & userId & "', 'Q?', 'A', '', '" & role & "', 'Yes')")
    End Sub
End Module

Public Module Keyboard
    ''' <summary>Raises a key press on the control as the keyboard does (KeyDown, with the form's preview).</summary>
    Public Sub Press(ByVal control As Control, ByVal key As Keys)
        Dim args As New KeyEventArgs(key)
        Dim form = control.FindForm()
        If form IsNot Nothing AndAlso form.KeyPreview Then Invoke(form, "OnKeyDown", args)
        If Not args.Handled Then Invoke(control, "OnKeyDown", args)
    End Sub

    Private Sub Invoke(ByVal target As Control, ByVal method As String, ByVal args As KeyEventArgs)
        Dim info = target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        info.Invoke(target, {args})
    End Sub
End Module

Public Module Fixtures
    ''' <summary>Pizza (P1, 100) and Burger (B1, 50, on a 10% offer) with stock bought.</summary>
    Public Sub AddProducts()
        Sql("INSERT INTO Product_Table (Product_Code, Product_Name, Sell_Price, Offer_Status, Offer_Value) VALUES ('P1', 'Pizza', 100, 'no', 0), ('B1', 'Burger', 50, 'yes', 10)")
        Sql("INSERT INTO Purchase_Product_Table (PP_ProID, PP_Qty, PP_Date) VALUES (1, 20, '2026-01-01'), (2, 10, '2026-01-01')")
    End Sub

    ''' <summary>A saved line of an invoice, as Sales_Form's Save leaves it (no VAT).</summary>
    Public Sub AddSoldLine(ByVal invoice As Integer, ByVal code As String, ByVal qty As Integer, Optional ByVal customer As String = "Ann", Optional ByVal mobile As String = "0171", Optional ByVal day As String = "2026-12-01")
        Dim price As Integer = If(code = "P1", 100, 50)
        Dim offer As Integer = If(code = "P1", 0, 10)
        Sql(String.Format("INSERT INTO Sales_Table (Sell_Pro_ID, Sell_Price, Sell_Cus_Name, Sell_Cus_Info, Sell_TAX, Sell_Discount, Sell_Inputer, Sell_Date, Sell_Pro_Name, Sell_Pro_Code, Sell_Status, Sell_Qty, Sell_Inv_ID, Sell_Ist_Disc, Sell_Totals, Sell_Table_No, Sell_Pay_Method, Sell_Cus_Mob, Sell_Edit_Valid, Sell_Dis_Percentage) " &
            "VALUES ({0}, {1}, '{2}', 'Road 1', 0, {3}, 'Admin', '{4} 00:00:00', '{5}', '{6}', 'Sell', {7}, '{8}', 0, {9}, '4', 'Cash', '{10}', 'Yes', {11})",
            If(code = "P1", 1, 2), price, customer, price * qty * offer / 100, day, If(code = "P1", "Pizza", "Burger"), code, qty, invoice, price * qty, mobile, offer))
        Sql("INSERT OR IGNORE INTO InvoiceID_Table (InvId) VALUES (" & invoice & ")")
    End Sub
End Module
