''' <summary>
''' Checks the typed PFCDataSet: the print form's copy must list its five tables in this order,
''' typed row properties must return what was stored, and reading a DBNull column through a typed
''' property must throw StrongTypingException.
''' </summary>
Public Class PFCDataSetTests
    <Fact>
    Public Sub FormsDataSetHoldsItsFiveTables()
        Using form As New frmAmortizationPrint
            ' Assert.Equal compares the two sequences item by item, so a table list in another
            ' order fails as well.
            Assert.Equal({"tbLoanAmortization", "tbLoanAmortizationTable", "tbAmortizationTable", "tbAmortization", "tbOnePayment"},
                         form.PFCDataSet.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName))
        End Using
    End Sub

    <Fact>
    Public Sub TypedPropertiesReadBackWhatWasSet()
        Dim ds As New PFCDataSet
        Dim loan As PFCDataSet.tbLoanAmortizationRow = ds.tbLoanAmortization.NewRow()
        loan.L_Name = "Car"
        loan.L_LoanAmount = 12000.5D
        loan.L_StartDate = #1/15/2026#
        loan.L_XstraChecked = True
        loan.L_TotalTerms = 36
        ds.tbLoanAmortization.Rows.Add(loan)
        Dim second As PFCDataSet.tbLoanAmortizationRow = ds.tbLoanAmortization.NewRow()
        ' The second row is given no values; it is added only so its L_ID can be compared with the
        ' first row's.
        ds.tbLoanAmortization.Rows.Add(second)

        Dim payment As PFCDataSet.tbLoanAmortizationTableRow = ds.tbLoanAmortizationTable.NewRow()
        payment.LA_Principle = 310.25D
        ' LA_Date is set through the untyped indexer, and the IsType check below expects the
        ' column to keep the value as a Date.
        payment("LA_Date") = #2/15/2026#

        Assert.Equal("Car", loan.L_Name)
        Assert.Equal(12000.5D, loan.L_LoanAmount)
        Assert.Equal(#1/15/2026#, loan.L_StartDate)
        Assert.True(loan.L_XstraChecked)
        Assert.Equal(36, loan.L_TotalTerms)
        ' Whatever value the first row receives, L_ID is expected to be assigned on Rows.Add and
        ' to rise by one, so if the first is 5, the second is 6.
        Assert.Equal(loan.L_ID + 1, second.L_ID)
        Assert.Equal(310.25D, payment.LA_Principle)
        Assert.IsType(Of Date)(payment("LA_Date"))
    End Sub

    <Fact>
    Public Sub ReadingDBNullThroughTypedPropertyThrows()
        ' A new row's columns start as DBNull, even on a row that was never added to its table, so
        ' the typed getters throw instead of returning Nothing.
        Dim ds As New PFCDataSet
        Dim loan As PFCDataSet.tbLoanAmortizationRow = ds.tbLoanAmortization.NewRow()
        Dim payment As PFCDataSet.tbLoanAmortizationTableRow = ds.tbLoanAmortizationTable.NewRow()

        Assert.True(loan.IsL_NameNull())
        Assert.Throws(Of StrongTypingException)(Function() loan.L_Name)
        Assert.Throws(Of StrongTypingException)(Function() payment.LA_Balance)
        loan.L_Name = "Car"
        ' SetL_NameNull puts DBNull back after a value was set, so the getter throws again.
        loan.SetL_NameNull()
        Assert.Throws(Of StrongTypingException)(Function() loan.L_Name)
    End Sub
End Class
