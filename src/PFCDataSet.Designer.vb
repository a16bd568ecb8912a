Option Strict Off
Option Explicit On

Partial Public Class PFCDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbLoanAmortizationTableRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbLoanAmortizationTable As tbLoanAmortizationTableDataTable
        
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
