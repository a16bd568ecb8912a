''' <summary>
''' Builds a print preview of a loan amortization report when the form loads. It copies the loan
''' summary rows from MainMod.dtAmortization and the per-term schedule rows from MainMod.dtAmorTable
''' into the form's PFCDataSet tables. It then loads rptAmortization.rdlc from the application's
''' folder and binds both tables to it by name. Finally it shows the report in print layout. Any
''' exception along the way ends the load and shows its message in a message box.
''' </summary>
Public Class frmAmortizationPrint

    ''' <summary>
    ''' Report data sources kept at form level; the names given to them at load must match the
    ''' dataset names in the report definition, or the report finds no data.
    ''' </summary>
    Private Ds1 As New Microsoft.Reporting.WinForms.ReportDataSource
    Private Ds2 As New Microsoft.Reporting.WinForms.ReportDataSource
    Private Ds3 As New Microsoft.Reporting.WinForms.ReportDataSource

    Private Sub frmAmortizationPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Clearing first keeps rows from an earlier load from being shown twice, so the report
            ' holds only what MainMod currently has.
            PFCDataSet.tbLoanAmortization.Clear()
            PFCDataSet.tbLoanAmortizationTable.Clear()

            Dim row1 As DataRow
            Dim row2 As DataRow

            ' Each summary field is copied by name, so both tables need these columns with
            ' compatible types; a missing column throws and the Catch reports it.
            For Each row2 In MainMod.dtAmortization.Rows
                row1 = PFCDataSet.tbLoanAmortization.NewRow()

                row1("L_Name") = row2("L_Name")
                row1("L_Description") = row2("L_Description")
                row1("L_LoanAmount") = row2("L_LoanAmount")
                row1("L_Interest") = row2("L_Interest")
                row1("L_Terms") = row2("L_Terms")
                row1("L_StartDate") = row2("L_StartDate")
                row1("L_Period") = row2("L_Period")
                row1("L_ExtraPayment") = row2("L_ExtraPayment")
                row1("L_XstraChecked") = row2("L_XstraChecked")
                row1("L_XstraStartDate") = row2("L_XstraStartDate")
                row1("L_OnceOff") = row2("L_OnceOff")
                row1("L_OnceOffChecked") = row2("L_OnceOffChecked")
                row1("L_OnceOffDate") = row2("L_OnceOffDate")
                row1("L_TotalLoanAmount") = row2("L_TotalLoanAmount")
                row1("L_TotalTerms") = row2("L_TotalTerms")
                row1("L_TotalInterest") = row2("L_TotalInterest")
                row1("L_Repayment") = row2("L_Repayment")
                row1("L_DateTimeStamp") = row2("L_DateTimeStamp")

                PFCDataSet.tbLoanAmortization.Rows.Add(row1)
            Next

            ' Schedule rows are added in the order MainMod.dtAmorTable holds them.
            For Each row2 In MainMod.dtAmorTable.Rows
                row1 = PFCDataSet.tbLoanAmortizationTable.NewRow()

                row1("LA_Terms") = row2("LA_Terms")
                row1("LA_Date") = row2("LA_Date")
                row1("LA_Principle") = row2("LA_Principle")
                row1("LA_Interest") = row2("LA_Interest")
                row1("LA_Repayment") = row2("LA_Repayment")
                row1("LA_Balance") = row2("LA_Balance")
                row1("LA_TotalInterest") = row2("LA_TotalInterest")
                row1("LA_ExtraPayment") = row2("LA_ExtraPayment")

                PFCDataSet.tbLoanAmortizationTable.Rows.Add(row1)
            Next

            ' Reset drops any earlier report definition so the new ReportPath is loaded.
            ReportViewer1.Reset()
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Reports\rptAmortization.rdlc"

            Ds1.Name = "PFCDataSet_tbLoanAmortization"
            Ds1.Value = PFCDataSet.tbLoanAmortization
            Ds2.Name = "PFCDataSet_tbLoanAmortizationTable"
            Ds2.Value = PFCDataSet.tbLoanAmortizationTable

            ' Clearing the data sources avoids keeping duplicate or stale sources from an earlier
            ' binding.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(Ds1)
            ReportViewer1.LocalReport.DataSources.Add(Ds2)

            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

            ' Rendering happens only after the path, data sources and display mode are all set.
            ReportViewer1.RefreshReport()
        Catch ex As Exception : MsgBox("An Error has occured while opening a form, below is the error message, please consult support." & vbLf & vbLf & "______________________________________________" & vbLf & "ERROR MESSAGE" & vbLf & "(Open Print Screen)" & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "Loan Calc Error")
        End Try
    End Sub
End Class
