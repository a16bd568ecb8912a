Option Strict Off
Option Explicit On

Partial Public Class PFCDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletbLoanAmortization As tbLoanAmortizationDataTable
    Private tabletbLoanAmortizationTable As tbLoanAmortizationTableDataTable
    Private tabletbAmortizationTable As tbAmortizationTableDataTable
    Private tabletbAmortization As tbAmortizationDataTable
    Private tabletbOnePayment As tbOnePaymentDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbLoanAmortization() As tbLoanAmortizationDataTable
        Get
            Return Me.tabletbLoanAmortization
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbLoanAmortizationTable() As tbLoanAmortizationTableDataTable
        Get
            Return Me.tabletbLoanAmortizationTable
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbAmortizationTable() As tbAmortizationTableDataTable
        Get
            Return Me.tabletbAmortizationTable
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbAmortization() As tbAmortizationDataTable
        Get
            Return Me.tabletbAmortization
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbOnePayment() As tbOnePaymentDataTable
        Get
            Return Me.tabletbOnePayment
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PFCDataSet"
        Me.tabletbLoanAmortization = New tbLoanAmortizationDataTable()
        MyBase.Tables.Add(Me.tabletbLoanAmortization)
        Me.tabletbLoanAmortizationTable = New tbLoanAmortizationTableDataTable()
        MyBase.Tables.Add(Me.tabletbLoanAmortizationTable)
        Me.tabletbAmortizationTable = New tbAmortizationTableDataTable()
        MyBase.Tables.Add(Me.tabletbAmortizationTable)
        Me.tabletbAmortization = New tbAmortizationDataTable()
        MyBase.Tables.Add(Me.tabletbAmortization)
        Me.tabletbOnePayment = New tbOnePaymentDataTable()
        MyBase.Tables.Add(Me.tabletbOnePayment)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbLoanAmortizationDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnL_ID As Global.System.Data.DataColumn
        Private columnL_Name As Global.System.Data.DataColumn
        Private columnL_Description As Global.System.Data.DataColumn
        Private columnL_LoanAmount As Global.System.Data.DataColumn
        Private columnL_Interest As Global.System.Data.DataColumn
        Private columnL_Terms As Global.System.Data.DataColumn
        Private columnL_StartDate As Global.System.Data.DataColumn
        Private columnL_Period As Global.System.Data.DataColumn
        Private columnL_ExtraPayment As Global.System.Data.DataColumn
        Private columnL_XstraChecked As Global.System.Data.DataColumn
        Private columnL_XstraStartDate As Global.System.Data.DataColumn
        Private columnL_OnceOff As Global.System.Data.DataColumn
        Private columnL_OnceOffChecked As Global.System.Data.DataColumn
        Private columnL_OnceOffDate As Global.System.Data.DataColumn
        Private columnL_TotalLoanAmount As Global.System.Data.DataColumn
        Private columnL_TotalTerms As Global.System.Data.DataColumn
        Private columnL_TotalInterest As Global.System.Data.DataColumn
        Private columnL_Repayment As Global.System.Data.DataColumn
        Private columnL_DateTimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbLoanAmortization"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_LoanAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_LoanAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_InterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Interest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_TermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Terms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_StartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_PeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_ExtraPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_ExtraPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_XstraCheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_XstraChecked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_XstraStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_XstraStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_OnceOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_OnceOff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_OnceOffCheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_OnceOffChecked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_OnceOffDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_OnceOffDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_TotalLoanAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_TotalLoanAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_TotalTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_TotalTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_TotalInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_TotalInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_RepaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Repayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_DateTimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_DateTimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbLoanAmortizationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbLoanAmortizationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnL_ID = New Global.System.Data.DataColumn("L_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_ID)
            Me.columnL_Name = New Global.System.Data.DataColumn("L_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Name)
            Me.columnL_Description = New Global.System.Data.DataColumn("L_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Description)
            Me.columnL_LoanAmount = New Global.System.Data.DataColumn("L_LoanAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_LoanAmount)
            Me.columnL_Interest = New Global.System.Data.DataColumn("L_Interest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Interest)
            Me.columnL_Terms = New Global.System.Data.DataColumn("L_Terms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Terms)
            Me.columnL_StartDate = New Global.System.Data.DataColumn("L_StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_StartDate)
            Me.columnL_Period = New Global.System.Data.DataColumn("L_Period", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Period)
            Me.columnL_ExtraPayment = New Global.System.Data.DataColumn("L_ExtraPayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_ExtraPayment)
            Me.columnL_XstraChecked = New Global.System.Data.DataColumn("L_XstraChecked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_XstraChecked)
            Me.columnL_XstraStartDate = New Global.System.Data.DataColumn("L_XstraStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_XstraStartDate)
            Me.columnL_OnceOff = New Global.System.Data.DataColumn("L_OnceOff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_OnceOff)
            Me.columnL_OnceOffChecked = New Global.System.Data.DataColumn("L_OnceOffChecked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_OnceOffChecked)
            Me.columnL_OnceOffDate = New Global.System.Data.DataColumn("L_OnceOffDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_OnceOffDate)
            Me.columnL_TotalLoanAmount = New Global.System.Data.DataColumn("L_TotalLoanAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_TotalLoanAmount)
            Me.columnL_TotalTerms = New Global.System.Data.DataColumn("L_TotalTerms", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_TotalTerms)
            Me.columnL_TotalInterest = New Global.System.Data.DataColumn("L_TotalInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_TotalInterest)
            Me.columnL_Repayment = New Global.System.Data.DataColumn("L_Repayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Repayment)
            Me.columnL_DateTimeStamp = New Global.System.Data.DataColumn("L_DateTimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_DateTimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnL_ID}, true))
            Me.columnL_ID.AutoIncrement = true
            Me.columnL_ID.AllowDBNull = false
            Me.columnL_ID.Unique = true
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbLoanAmortizationTableDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnL_ID As Global.System.Data.DataColumn
        Private columnLA_Terms As Global.System.Data.DataColumn
        Private columnLA_Date As Global.System.Data.DataColumn
        Private columnLA_Principle As Global.System.Data.DataColumn
        Private columnLA_Interest As Global.System.Data.DataColumn
        Private columnLA_Repayment As Global.System.Data.DataColumn
        Private columnLA_Balance As Global.System.Data.DataColumn
        Private columnLA_TotalInterest As Global.System.Data.DataColumn
        Private columnLA_ExtraPayment As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbLoanAmortizationTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LA_TermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLA_Terms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LA_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLA_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LA_PrincipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLA_Principle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LA_InterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLA_Interest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LA_RepaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLA_Repayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LA_BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLA_Balance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LA_TotalInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLA_TotalInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LA_ExtraPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLA_ExtraPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbLoanAmortizationTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbLoanAmortizationTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnL_ID = New Global.System.Data.DataColumn("L_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_ID)
            Me.columnLA_Terms = New Global.System.Data.DataColumn("LA_Terms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLA_Terms)
            Me.columnLA_Date = New Global.System.Data.DataColumn("LA_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLA_Date)
            Me.columnLA_Principle = New Global.System.Data.DataColumn("LA_Principle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLA_Principle)
            Me.columnLA_Interest = New Global.System.Data.DataColumn("LA_Interest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLA_Interest)
            Me.columnLA_Repayment = New Global.System.Data.DataColumn("LA_Repayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLA_Repayment)
            Me.columnLA_Balance = New Global.System.Data.DataColumn("LA_Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLA_Balance)
            Me.columnLA_TotalInterest = New Global.System.Data.DataColumn("LA_TotalInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLA_TotalInterest)
            Me.columnLA_ExtraPayment = New Global.System.Data.DataColumn("LA_ExtraPayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLA_ExtraPayment)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbAmortizationTableDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnA_ID As Global.System.Data.DataColumn
        Private columnL_ID As Global.System.Data.DataColumn
        Private columnA_Terms As Global.System.Data.DataColumn
        Private columnA_Date As Global.System.Data.DataColumn
        Private columnA_Principle As Global.System.Data.DataColumn
        Private columnA_Interest As Global.System.Data.DataColumn
        Private columnA_Repayment As Global.System.Data.DataColumn
        Private columnA_Balance As Global.System.Data.DataColumn
        Private columnA_TotalInterest As Global.System.Data.DataColumn
        Private columnA_ExtraPayment As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbAmortizationTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_TermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Terms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_PrincipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Principle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_InterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Interest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_RepaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Repayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Balance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_TotalInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_TotalInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_ExtraPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ExtraPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbAmortizationTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbAmortizationTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnA_ID = New Global.System.Data.DataColumn("A_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ID)
            Me.columnL_ID = New Global.System.Data.DataColumn("L_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_ID)
            Me.columnA_Terms = New Global.System.Data.DataColumn("A_Terms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Terms)
            Me.columnA_Date = New Global.System.Data.DataColumn("A_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Date)
            Me.columnA_Principle = New Global.System.Data.DataColumn("A_Principle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Principle)
            Me.columnA_Interest = New Global.System.Data.DataColumn("A_Interest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Interest)
            Me.columnA_Repayment = New Global.System.Data.DataColumn("A_Repayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Repayment)
            Me.columnA_Balance = New Global.System.Data.DataColumn("A_Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Balance)
            Me.columnA_TotalInterest = New Global.System.Data.DataColumn("A_TotalInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_TotalInterest)
            Me.columnA_ExtraPayment = New Global.System.Data.DataColumn("A_ExtraPayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ExtraPayment)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnA_ID}, true))
            Me.columnA_ID.AutoIncrement = true
            Me.columnA_ID.AllowDBNull = false
            Me.columnA_ID.Unique = true
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbAmortizationDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnL_ID As Global.System.Data.DataColumn
        Private columnHP_ID As Global.System.Data.DataColumn
        Private columnL_Name As Global.System.Data.DataColumn
        Private columnL_Description As Global.System.Data.DataColumn
        Private columnL_LoanAmount As Global.System.Data.DataColumn
        Private columnL_Interest As Global.System.Data.DataColumn
        Private columnL_Terms As Global.System.Data.DataColumn
        Private columnL_StartDate As Global.System.Data.DataColumn
        Private columnL_Period As Global.System.Data.DataColumn
        Private columnL_ExtraPayment As Global.System.Data.DataColumn
        Private columnL_XstraChecked As Global.System.Data.DataColumn
        Private columnL_XstraStartDate As Global.System.Data.DataColumn
        Private columnL_OnceOff As Global.System.Data.DataColumn
        Private columnL_OnceOffChecked As Global.System.Data.DataColumn
        Private columnL_OnceOffDate As Global.System.Data.DataColumn
        Private columnL_TotalLoanAmount As Global.System.Data.DataColumn
        Private columnL_TotalTerms As Global.System.Data.DataColumn
        Private columnL_TotalInterest As Global.System.Data.DataColumn
        Private columnL_Repayment As Global.System.Data.DataColumn
        Private columnL_DateTimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbAmortization"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHP_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_LoanAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_LoanAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_InterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Interest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_TermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Terms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_StartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_PeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_ExtraPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_ExtraPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_XstraCheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_XstraChecked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_XstraStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_XstraStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_OnceOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_OnceOff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_OnceOffCheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_OnceOffChecked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_OnceOffDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_OnceOffDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_TotalLoanAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_TotalLoanAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_TotalTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_TotalTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_TotalInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_TotalInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_RepaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Repayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_DateTimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_DateTimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbAmortizationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbAmortizationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnL_ID = New Global.System.Data.DataColumn("L_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_ID)
            Me.columnHP_ID = New Global.System.Data.DataColumn("HP_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHP_ID)
            Me.columnL_Name = New Global.System.Data.DataColumn("L_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Name)
            Me.columnL_Description = New Global.System.Data.DataColumn("L_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Description)
            Me.columnL_LoanAmount = New Global.System.Data.DataColumn("L_LoanAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_LoanAmount)
            Me.columnL_Interest = New Global.System.Data.DataColumn("L_Interest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Interest)
            Me.columnL_Terms = New Global.System.Data.DataColumn("L_Terms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Terms)
            Me.columnL_StartDate = New Global.System.Data.DataColumn("L_StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_StartDate)
            Me.columnL_Period = New Global.System.Data.DataColumn("L_Period", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Period)
            Me.columnL_ExtraPayment = New Global.System.Data.DataColumn("L_ExtraPayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_ExtraPayment)
            Me.columnL_XstraChecked = New Global.System.Data.DataColumn("L_XstraChecked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_XstraChecked)
            Me.columnL_XstraStartDate = New Global.System.Data.DataColumn("L_XstraStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_XstraStartDate)
            Me.columnL_OnceOff = New Global.System.Data.DataColumn("L_OnceOff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_OnceOff)
            Me.columnL_OnceOffChecked = New Global.System.Data.DataColumn("L_OnceOffChecked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_OnceOffChecked)
            Me.columnL_OnceOffDate = New Global.System.Data.DataColumn("L_OnceOffDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_OnceOffDate)
            Me.columnL_TotalLoanAmount = New Global.System.Data.DataColumn("L_TotalLoanAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_TotalLoanAmount)
            Me.columnL_TotalTerms = New Global.System.Data.DataColumn("L_TotalTerms", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_TotalTerms)
            Me.columnL_TotalInterest = New Global.System.Data.DataColumn("L_TotalInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_TotalInterest)
            Me.columnL_Repayment = New Global.System.Data.DataColumn("L_Repayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Repayment)
            Me.columnL_DateTimeStamp = New Global.System.Data.DataColumn("L_DateTimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_DateTimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnL_ID}, true))
            Me.columnL_ID.AutoIncrement = true
            Me.columnL_ID.AllowDBNull = false
            Me.columnL_ID.Unique = true
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbOnePaymentDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnOP_ID As Global.System.Data.DataColumn
        Private columnL_ID As Global.System.Data.DataColumn
        Private columnOP_Amount As Global.System.Data.DataColumn
        Private columnOP_Date As Global.System.Data.DataColumn
        Private columnOP_Note As Global.System.Data.DataColumn
        Private columnOP_DateTimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbOnePayment"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OP_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_Amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OP_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OP_NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_Note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OP_DateTimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_DateTimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbOnePaymentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbOnePaymentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOP_ID = New Global.System.Data.DataColumn("OP_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_ID)
            Me.columnL_ID = New Global.System.Data.DataColumn("L_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_ID)
            Me.columnOP_Amount = New Global.System.Data.DataColumn("OP_Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_Amount)
            Me.columnOP_Date = New Global.System.Data.DataColumn("OP_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_Date)
            Me.columnOP_Note = New Global.System.Data.DataColumn("OP_Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_Note)
            Me.columnOP_DateTimeStamp = New Global.System.Data.DataColumn("OP_DateTimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_DateTimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOP_ID}, true))
            Me.columnOP_ID.AutoIncrement = true
            Me.columnOP_ID.AllowDBNull = false
            Me.columnOP_ID.Unique = true
        End Sub
    End Class
    
    Partial Public Class tbLoanAmortizationTableRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbLoanAmortizationTable As tbLoanAmortizationTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbLoanAmortizationTable = CType(Me.Table,tbLoanAmortizationTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LA_Principle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortizationTable.LA_PrincipleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LA_Principle' in table 'tbLoanAmortizationTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortizationTable.LA_PrincipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LA_Interest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortizationTable.LA_InterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LA_Interest' in table 'tbLoanAmortizationTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortizationTable.LA_InterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LA_Repayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortizationTable.LA_RepaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LA_Repayment' in table 'tbLoanAmortizationTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortizationTable.LA_RepaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LA_Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortizationTable.LA_BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LA_Balance' in table 'tbLoanAmortizationTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortizationTable.LA_BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LA_TotalInterest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortizationTable.LA_TotalInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LA_TotalInterest' in table 'tbLoanAmortizationTable' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortizationTable.LA_TotalInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LA_ExtraPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortizationTable.LA_ExtraPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LA_ExtraPayment' in table 'tbLoanAmortizationTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortizationTable.LA_ExtraPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_IDNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortizationTable.L_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_IDNull()
            Me(Me.tabletbLoanAmortizationTable.L_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLA_TermsNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortizationTable.LA_TermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLA_TermsNull()
            Me(Me.tabletbLoanAmortizationTable.LA_TermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLA_DateNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortizationTable.LA_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLA_DateNull()
            Me(Me.tabletbLoanAmortizationTable.LA_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLA_PrincipleNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortizationTable.LA_PrincipleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLA_PrincipleNull()
            Me(Me.tabletbLoanAmortizationTable.LA_PrincipleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLA_InterestNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortizationTable.LA_InterestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLA_InterestNull()
            Me(Me.tabletbLoanAmortizationTable.LA_InterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLA_RepaymentNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortizationTable.LA_RepaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLA_RepaymentNull()
            Me(Me.tabletbLoanAmortizationTable.LA_RepaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLA_BalanceNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortizationTable.LA_BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLA_BalanceNull()
            Me(Me.tabletbLoanAmortizationTable.LA_BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLA_TotalInterestNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortizationTable.LA_TotalInterestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLA_TotalInterestNull()
            Me(Me.tabletbLoanAmortizationTable.LA_TotalInterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLA_ExtraPaymentNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortizationTable.LA_ExtraPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLA_ExtraPaymentNull()
            Me(Me.tabletbLoanAmortizationTable.LA_ExtraPaymentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbLoanAmortizationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbLoanAmortization As tbLoanAmortizationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbLoanAmortization = CType(Me.Table,tbLoanAmortizationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_ID() As Integer
            Get
                Return CType(Me(Me.tabletbLoanAmortization.L_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Name' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Description' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_LoanAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_LoanAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_LoanAmount' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_LoanAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Interest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_InterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Interest' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_InterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Terms() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_TermsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Terms' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_TermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_StartDate' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Period() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_PeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Period' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_PeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_ExtraPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_ExtraPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_ExtraPayment' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_ExtraPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_XstraChecked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_XstraCheckedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_XstraChecked' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_XstraCheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_XstraStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_XstraStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_XstraStartDate' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_XstraStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_OnceOff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_OnceOffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_OnceOff' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_OnceOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_OnceOffChecked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_OnceOffCheckedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_OnceOffChecked' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_OnceOffCheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_OnceOffDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_OnceOffDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_OnceOffDate' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_OnceOffDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_TotalLoanAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_TotalLoanAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_TotalLoanAmount' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_TotalLoanAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_TotalTerms() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_TotalTermsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_TotalTerms' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_TotalTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_TotalInterest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_TotalInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_TotalInterest' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_TotalInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Repayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_RepaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Repayment' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_RepaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_DateTimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbLoanAmortization.L_DateTimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_DateTimeStamp' in table 'tbLoanAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbLoanAmortization.L_DateTimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_NameNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_NameNull()
            Me(Me.tabletbLoanAmortization.L_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_DescriptionNull()
            Me(Me.tabletbLoanAmortization.L_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_LoanAmountNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_LoanAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_LoanAmountNull()
            Me(Me.tabletbLoanAmortization.L_LoanAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_InterestNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_InterestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_InterestNull()
            Me(Me.tabletbLoanAmortization.L_InterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_TermsNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_TermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_TermsNull()
            Me(Me.tabletbLoanAmortization.L_TermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_StartDateNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_StartDateNull()
            Me(Me.tabletbLoanAmortization.L_StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_PeriodNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_PeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_PeriodNull()
            Me(Me.tabletbLoanAmortization.L_PeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_ExtraPaymentNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_ExtraPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_ExtraPaymentNull()
            Me(Me.tabletbLoanAmortization.L_ExtraPaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_XstraCheckedNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_XstraCheckedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_XstraCheckedNull()
            Me(Me.tabletbLoanAmortization.L_XstraCheckedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_XstraStartDateNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_XstraStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_XstraStartDateNull()
            Me(Me.tabletbLoanAmortization.L_XstraStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_OnceOffNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_OnceOffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_OnceOffNull()
            Me(Me.tabletbLoanAmortization.L_OnceOffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_OnceOffCheckedNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_OnceOffCheckedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_OnceOffCheckedNull()
            Me(Me.tabletbLoanAmortization.L_OnceOffCheckedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_OnceOffDateNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_OnceOffDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_OnceOffDateNull()
            Me(Me.tabletbLoanAmortization.L_OnceOffDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_TotalLoanAmountNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_TotalLoanAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_TotalLoanAmountNull()
            Me(Me.tabletbLoanAmortization.L_TotalLoanAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_TotalTermsNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_TotalTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_TotalTermsNull()
            Me(Me.tabletbLoanAmortization.L_TotalTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_TotalInterestNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_TotalInterestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_TotalInterestNull()
            Me(Me.tabletbLoanAmortization.L_TotalInterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_RepaymentNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_RepaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_RepaymentNull()
            Me(Me.tabletbLoanAmortization.L_RepaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_DateTimeStampNull() As Boolean
            Return Me.IsNull(Me.tabletbLoanAmortization.L_DateTimeStampColumn)
        End Function
        
    End Class
    
End Class

Namespace PFCDataSetTableAdapters
    
    '''<summary>
    '''The adapters that the forms place on themselves; the tables are filled in memory, so none holds a connection.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class tbLoanAmortizationTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill As Boolean
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class tbLoanAmortizationTableTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill As Boolean
    End Class
    
    Partial Public Class tbAmortizationTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class tbAmortizationTableTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class tbOnePaymentTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder As UpdateOrderOption
        
        Public Property tbLoanAmortizationTableAdapter As tbLoanAmortizationTableAdapter
        
        Public Property tbLoanAmortizationTableTableAdapter As tbLoanAmortizationTableTableAdapter
        
        Public Property tbAmortizationTableAdapter As tbAmortizationTableAdapter
        
        Public Property tbAmortizationTableTableAdapter As tbAmortizationTableTableAdapter
        
        Public Property tbOnePaymentTableAdapter As tbOnePaymentTableAdapter
        
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
