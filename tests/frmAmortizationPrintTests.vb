''' <summary>
''' Fills MainMod's dtAmortization and dtAmorTable, then shows frmAmortizationPrint through
''' FormDriver and checks what the form loads into its own PFCDataSet and its grids. Each test
''' replaces both MainMod tables first, because every test shares that module. One test expects the
''' rows to arrive without any message box. The other removes a column and expects exactly one error
''' box.
''' </summary>
Public Class frmAmortizationPrintTests
    Private Shared Function Grid(ByVal form As Form, ByVal name As String) As DataGridView
        ' Find searches nested controls too; Single fails the test when the name is missing or
        ' found twice. The names are the report's DataSet names, which the viewer gives its grids.
        Return CType(form.Controls.Find(name, True).Single(), DataGridView)
    End Function

    <Fact>
    Public Sub ShowsTheLoanAndItsScheduleFromMainMod()
        dtAmortization = New PFCDataSet.tbLoanAmortizationDataTable
        dtAmorTable = New PFCDataSet.tbLoanAmortizationTableDataTable
        Dim loan As PFCDataSet.tbLoanAmortizationRow = dtAmortization.NewRow()
        loan.L_Name = "Car"
        loan.L_LoanAmount = 3000D
        dtAmortization.Rows.Add(loan)
        ' Two payments, with balances of 3000 - 1*1000 = 2000 and 3000 - 2*1000 = 1000, which the
        ' schedule grid must show in that order.
        For term = 1 To 2
            Dim payment As PFCDataSet.tbLoanAmortizationTableRow = dtAmorTable.NewRow()
            payment("LA_Terms") = term
            payment.LA_Balance = 3000D - term * 1000D
            dtAmorTable.Rows.Add(payment)
        Next

        Dim form As New frmAmortizationPrint
        Dim driver As New FormDriver()
        Dim loans As DataGridView = Nothing, schedule As DataGridView = Nothing
        ' The grids are looked up while the dialog is still on screen, before the driver closes
        ' it.
        driver.Show(form, Sub()
                              loans = Grid(form, "PFCDataSet_tbLoanAmortization")
                              schedule = Grid(form, "PFCDataSet_tbLoanAmortizationTable")
                          End Sub)

        Assert.Empty(driver.Messages)
        Assert.Equal("Car", form.PFCDataSet.tbLoanAmortization.Rows(0)("L_Name"))
        Assert.Equal(2, form.PFCDataSet.tbLoanAmortizationTable.Rows.Count)
        Assert.Equal("Car", loans.Rows.Cast(Of DataGridViewRow)().Single().Cells("L_Name").Value)
        Assert.Equal(3000D, loans.Rows(0).Cells("L_LoanAmount").Value)
        Assert.Equal({2000D, 1000D}, schedule.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("LA_Balance").Value))
    End Sub

    <Fact>
    Public Sub MissingColumnInMainModEndsInTheErrorMessage()
        dtAmortization = New PFCDataSet.tbLoanAmortizationDataTable
        ' Without L_Description, the MainMod table no longer matches the form's loan table. The
        ' test expects a single box tagged (Open Print Screen) that names the column.
        dtAmortization.Columns.Remove("L_Description")
        dtAmortization.Rows.Add(dtAmortization.NewRow())
        dtAmorTable = New PFCDataSet.tbLoanAmortizationTableDataTable

        Dim driver As New FormDriver()
        driver.Show(New frmAmortizationPrint)

        Dim message As String = Assert.Single(driver.Messages)
        Assert.Contains("(Open Print Screen)", message)
        Assert.Contains("L_Description", message)
    End Sub
End Class
