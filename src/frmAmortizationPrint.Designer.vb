<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAmortizationPrint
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
        Me.tbLoanAmortizationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PFCDataSet = New jaltalin.PFCDataSet()
        Me.tbLoanAmortizationTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tbLoanAmortizationTableAdapter = New jaltalin.PFCDataSetTableAdapters.tbLoanAmortizationTableAdapter()
        Me.tbLoanAmortizationTableTableAdapter = New jaltalin.PFCDataSetTableAdapters.tbLoanAmortizationTableTableAdapter()
        CType(Me.tbLoanAmortizationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PFCDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbLoanAmortizationTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbLoanAmortizationBindingSource
        '
        Me.tbLoanAmortizationBindingSource.DataMember = "tbLoanAmortization"
        Me.tbLoanAmortizationBindingSource.DataSource = Me.PFCDataSet
        '
        'PFCDataSet
        '
        Me.PFCDataSet.DataSetName = "PFCDataSet"
        Me.PFCDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbLoanAmortizationTableBindingSource
        '
        Me.tbLoanAmortizationTableBindingSource.DataMember = "tbLoanAmortizationTable"
        Me.tbLoanAmortizationTableBindingSource.DataSource = Me.PFCDataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "PFCDataSet_tbLoanAmortization"
        ReportDataSource1.Value = Me.tbLoanAmortizationBindingSource
        ReportDataSource2.Name = "PFCDataSet_tbLoanAmortizationTable"
        ReportDataSource2.Value = Me.tbLoanAmortizationTableBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "PersonalFinanceControl.rptAmortization.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(699, 700)
        Me.ReportViewer1.TabIndex = 0
        '
        'tbLoanAmortizationTableAdapter
        '
        Me.tbLoanAmortizationTableAdapter.ClearBeforeFill = True
        '
        'tbLoanAmortizationTableTableAdapter
        '
        Me.tbLoanAmortizationTableTableAdapter.ClearBeforeFill = True
        '
        'frmAmortizationPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 700)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmAmortizationPrint"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LOAN AMORTIZATION REPORT"
        CType(Me.tbLoanAmortizationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PFCDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbLoanAmortizationTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbLoanAmortizationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PFCDataSet As jaltalin.PFCDataSet
    Friend WithEvents tbLoanAmortizationTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbLoanAmortizationTableAdapter As jaltalin.PFCDataSetTableAdapters.tbLoanAmortizationTableAdapter
    Friend WithEvents tbLoanAmortizationTableTableAdapter As jaltalin.PFCDataSetTableAdapters.tbLoanAmortizationTableTableAdapter
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
