<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Print_Inv_direct_Form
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Sales_ReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.Owner_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Sales_ReportTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_ReportTableAdapter()
        Me.Owner_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Owner_TableTableAdapter()
        CType(Me.Sales_ReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Owner_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Sales_ReportBindingSource
        '
        Me.Sales_ReportBindingSource.DataMember = "Sales_Report"
        Me.Sales_ReportBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Owner_TableBindingSource
        '
        Me.Owner_TableBindingSource.DataMember = "Owner_Table"
        Me.Owner_TableBindingSource.DataSource = Me.DataSet1
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Sales_ReportBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.Owner_TableBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Restaurant_Master_Pro.Print_inv_direct_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(8, 6)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(551, 371)
        Me.ReportViewer1.TabIndex = 0
        '
        'Sales_ReportTableAdapter
        '
        Me.Sales_ReportTableAdapter.ClearBeforeFill = True
        '
        'Owner_TableTableAdapter
        '
        Me.Owner_TableTableAdapter.ClearBeforeFill = True
        '
        'Print_Inv_direct_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(565, 381)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Print_Inv_direct_Form"
        Me.Text = "Print_Inv_direct_Form"
        CType(Me.Sales_ReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Owner_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Sales_ReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As Restaurant_Master_Pro.DataSet1
    Friend WithEvents Sales_ReportTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_ReportTableAdapter
    Friend WithEvents Owner_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Owner_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Owner_TableTableAdapter
End Class
