<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Print_Inv_rep_Form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Grand_TotalLabel As System.Windows.Forms.Label
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Sales_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Sales_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TableTableAdapter()
        Me.Sales_TotalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sales_TotalsTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TotalsTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager()
        Me.Grand_TotalTextBox = New System.Windows.Forms.TextBox()
        Me.Sales_InvIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sales_InvIDTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_InvIDTableAdapter()
        Grand_TotalLabel = New System.Windows.Forms.Label()
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sales_TotalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sales_InvIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grand_TotalLabel
        '
        Grand_TotalLabel.AutoSize = True
        Grand_TotalLabel.Location = New System.Drawing.Point(36, 294)
        Grand_TotalLabel.Name = "Grand_TotalLabel"
        Grand_TotalLabel.Size = New System.Drawing.Size(66, 13)
        Grand_TotalLabel.TabIndex = 5
        Grand_TotalLabel.Text = "Grand Total:"
        '
        'Sales_TableBindingSource
        '
        Me.Sales_TableBindingSource.DataMember = "Sales_Table"
        Me.Sales_TableBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(27, 324)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtResult
        '
        Me.txtResult.Location = New System.Drawing.Point(108, 326)
        Me.txtResult.Multiline = True
        Me.txtResult.Name = "txtResult"
        Me.txtResult.Size = New System.Drawing.Size(250, 20)
        Me.txtResult.TabIndex = 1
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Sales_TableBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Restaurant_Master_Pro.Print_inv_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(7, 8)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(544, 246)
        Me.ReportViewer1.TabIndex = 3
        '
        'Sales_TableTableAdapter
        '
        Me.Sales_TableTableAdapter.ClearBeforeFill = True
        '
        'Sales_TotalsBindingSource
        '
        Me.Sales_TotalsBindingSource.DataMember = "Sales_Totals"
        Me.Sales_TotalsBindingSource.DataSource = Me.DataSet1
        '
        'Sales_TotalsTableAdapter
        '
        Me.Sales_TotalsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.InvoiceID_TableTableAdapter = Nothing
        Me.TableAdapterManager.Owner_TableTableAdapter = Nothing
        Me.TableAdapterManager.Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Pur_Non_Pur_TableTableAdapter = Nothing
        Me.TableAdapterManager.Purchase_Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Report_Tran_TableTableAdapter = Nothing
        Me.TableAdapterManager.Sales_All_CustomersTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ALL_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ReportTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ReptTableAdapter = Nothing
        Me.TableAdapterManager.Sales_TableTableAdapter = Me.Sales_TableTableAdapter
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.User_TableTableAdapter = Nothing
        '
        'Grand_TotalTextBox
        '
        Me.Grand_TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TotalsBindingSource, "Grand_Total", True))
        Me.Grand_TotalTextBox.Location = New System.Drawing.Point(108, 291)
        Me.Grand_TotalTextBox.Name = "Grand_TotalTextBox"
        Me.Grand_TotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Grand_TotalTextBox.TabIndex = 6
        '
        'Sales_InvIDBindingSource
        '
        Me.Sales_InvIDBindingSource.DataMember = "Sales_InvID"
        Me.Sales_InvIDBindingSource.DataSource = Me.DataSet1
        '
        'Sales_InvIDTableAdapter
        '
        Me.Sales_InvIDTableAdapter.ClearBeforeFill = True
        '
        'Print_Inv_rep_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 361)
        Me.Controls.Add(Grand_TotalLabel)
        Me.Controls.Add(Me.Grand_TotalTextBox)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Print_Inv_rep_Form"
        Me.Text = "Print_Inv_rep_Form"
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sales_TotalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sales_InvIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtResult As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Sales_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As Restaurant_Master_Pro.DataSet1
    Friend WithEvents Sales_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TableTableAdapter
    Friend WithEvents Sales_TotalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_TotalsTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TotalsTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents Grand_TotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sales_InvIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_InvIDTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_InvIDTableAdapter
End Class
