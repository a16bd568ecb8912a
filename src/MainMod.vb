' What the dialogs share with the program that opens them.
Public Module MainMod
    ' Set by frmOpenLoanCalc: True when OPEN chose LoanAmorName, False after CANCEL.
    Public OpenCalc As Boolean
    Public LoanAmorName As String

    ' The loan and its schedule that frmAmortizationPrint reports.
    Public dtAmortization As New PFCDataSet.tbLoanAmortizationDataTable
    Public dtAmorTable As New PFCDataSet.tbLoanAmortizationTableDataTable
End Module
