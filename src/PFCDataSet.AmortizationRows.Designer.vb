Option Strict Off
Option Explicit On

Partial Public Class PFCDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbLoanAmortizationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_DateTimeStampNull()
            Me(Me.tabletbLoanAmortization.L_DateTimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbAmortizationTableRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbAmortizationTable As tbAmortizationTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbAmortizationTable = CType(Me.Table,tbAmortizationTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_ID() As Integer
            Get
                Return CType(Me(Me.tabletbAmortizationTable.A_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbAmortizationTable.A_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortizationTable.L_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_ID' in table 'tbAmortizationTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortizationTable.L_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Terms() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortizationTable.A_TermsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Terms' in table 'tbAmortizationTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortizationTable.A_TermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortizationTable.A_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Date' in table 'tbAmortizationTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortizationTable.A_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Principle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortizationTable.A_PrincipleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Principle' in table 'tbAmortizationTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortizationTable.A_PrincipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Interest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortizationTable.A_InterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Interest' in table 'tbAmortizationTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortizationTable.A_InterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Repayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortizationTable.A_RepaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Repayment' in table 'tbAmortizationTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortizationTable.A_RepaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortizationTable.A_BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Balance' in table 'tbAmortizationTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortizationTable.A_BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_TotalInterest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortizationTable.A_TotalInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_TotalInterest' in table 'tbAmortizationTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortizationTable.A_TotalInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_ExtraPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortizationTable.A_ExtraPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ExtraPayment' in table 'tbAmortizationTable' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortizationTable.A_ExtraPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_IDNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortizationTable.L_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_IDNull()
            Me(Me.tabletbAmortizationTable.L_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_TermsNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortizationTable.A_TermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_TermsNull()
            Me(Me.tabletbAmortizationTable.A_TermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_DateNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortizationTable.A_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_DateNull()
            Me(Me.tabletbAmortizationTable.A_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_PrincipleNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortizationTable.A_PrincipleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_PrincipleNull()
            Me(Me.tabletbAmortizationTable.A_PrincipleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_InterestNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortizationTable.A_InterestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_InterestNull()
            Me(Me.tabletbAmortizationTable.A_InterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_RepaymentNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortizationTable.A_RepaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_RepaymentNull()
            Me(Me.tabletbAmortizationTable.A_RepaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_BalanceNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortizationTable.A_BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_BalanceNull()
            Me(Me.tabletbAmortizationTable.A_BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_TotalInterestNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortizationTable.A_TotalInterestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_TotalInterestNull()
            Me(Me.tabletbAmortizationTable.A_TotalInterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_ExtraPaymentNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortizationTable.A_ExtraPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_ExtraPaymentNull()
            Me(Me.tabletbAmortizationTable.A_ExtraPaymentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbAmortizationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbAmortization As tbAmortizationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbAmortization = CType(Me.Table,tbAmortizationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_ID() As Integer
            Get
                Return CType(Me(Me.tabletbAmortization.L_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbAmortization.L_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HP_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.HP_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HP_ID' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.HP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Name' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Description' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_LoanAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_LoanAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_LoanAmount' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_LoanAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Interest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_InterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Interest' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_InterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Terms() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_TermsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Terms' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_TermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_StartDate' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Period() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_PeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Period' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_PeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_ExtraPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_ExtraPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_ExtraPayment' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_ExtraPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_XstraChecked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_XstraCheckedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_XstraChecked' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_XstraCheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_XstraStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_XstraStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_XstraStartDate' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_XstraStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_OnceOff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_OnceOffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_OnceOff' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_OnceOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_OnceOffChecked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_OnceOffCheckedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_OnceOffChecked' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_OnceOffCheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_OnceOffDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_OnceOffDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_OnceOffDate' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_OnceOffDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_TotalLoanAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_TotalLoanAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_TotalLoanAmount' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_TotalLoanAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_TotalTerms() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_TotalTermsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_TotalTerms' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_TotalTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_TotalInterest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_TotalInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_TotalInterest' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_TotalInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Repayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_RepaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Repayment' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_RepaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_DateTimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbAmortization.L_DateTimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_DateTimeStamp' in table 'tbAmortization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbAmortization.L_DateTimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHP_IDNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.HP_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHP_IDNull()
            Me(Me.tabletbAmortization.HP_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_NameNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_NameNull()
            Me(Me.tabletbAmortization.L_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_DescriptionNull()
            Me(Me.tabletbAmortization.L_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_LoanAmountNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_LoanAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_LoanAmountNull()
            Me(Me.tabletbAmortization.L_LoanAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_InterestNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_InterestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_InterestNull()
            Me(Me.tabletbAmortization.L_InterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_TermsNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_TermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_TermsNull()
            Me(Me.tabletbAmortization.L_TermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_StartDateNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_StartDateNull()
            Me(Me.tabletbAmortization.L_StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_PeriodNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_PeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_PeriodNull()
            Me(Me.tabletbAmortization.L_PeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_ExtraPaymentNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_ExtraPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_ExtraPaymentNull()
            Me(Me.tabletbAmortization.L_ExtraPaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_XstraCheckedNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_XstraCheckedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_XstraCheckedNull()
            Me(Me.tabletbAmortization.L_XstraCheckedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_XstraStartDateNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_XstraStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_XstraStartDateNull()
            Me(Me.tabletbAmortization.L_XstraStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_OnceOffNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_OnceOffColumn)
        End Function
        
    End Class
    
End Class
