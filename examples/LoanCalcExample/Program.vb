' The caller's part that the dialogs were made for: the loan calculator screen opens a saved
' calculation with frmOpenLoanCalc and shows its report with frmAmortizationPrint.
Module Program
    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        Using dialog As New frmOpenLoanCalc
            dialog.ShowDialog()
        End Using
        Console.WriteLine("OpenCalc: " & OpenCalc)
        Console.WriteLine("LoanAmorName: " & LoanAmorName)

        If OpenCalc Then
            ' A saved calculation is the PFCDataSet's loan and schedule as DataSet.WriteXml wrote them.
            Dim calc As New PFCDataSet
            calc.ReadXml(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\LoanCalc\Calcs\" & LoanAmorName & ".xml")
            dtAmortization = calc.tbLoanAmortization
            dtAmorTable = calc.tbLoanAmortizationTable
            Using report As New frmAmortizationPrint
                report.ShowDialog()
            End Using
        End If
    End Sub
End Module
