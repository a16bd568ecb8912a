Option Strict Off
Option Explicit On

Partial Public Class PFCDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbAmortizationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_OnceOffNull()
            Me(Me.tabletbAmortization.L_OnceOffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_OnceOffCheckedNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_OnceOffCheckedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_OnceOffCheckedNull()
            Me(Me.tabletbAmortization.L_OnceOffCheckedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_OnceOffDateNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_OnceOffDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_OnceOffDateNull()
            Me(Me.tabletbAmortization.L_OnceOffDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_TotalLoanAmountNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_TotalLoanAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_TotalLoanAmountNull()
            Me(Me.tabletbAmortization.L_TotalLoanAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_TotalTermsNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_TotalTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_TotalTermsNull()
            Me(Me.tabletbAmortization.L_TotalTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_TotalInterestNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_TotalInterestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_TotalInterestNull()
            Me(Me.tabletbAmortization.L_TotalInterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_RepaymentNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_RepaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_RepaymentNull()
            Me(Me.tabletbAmortization.L_RepaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_DateTimeStampNull() As Boolean
            Return Me.IsNull(Me.tabletbAmortization.L_DateTimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_DateTimeStampNull()
            Me(Me.tabletbAmortization.L_DateTimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbOnePaymentRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbOnePayment As tbOnePaymentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbOnePayment = CType(Me.Table,tbOnePaymentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OP_ID() As Integer
            Get
                Return CType(Me(Me.tabletbOnePayment.OP_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbOnePayment.OP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbOnePayment.L_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_ID' in table 'tbOnePayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbOnePayment.L_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OP_Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbOnePayment.OP_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OP_Amount' in table 'tbOnePayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbOnePayment.OP_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OP_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbOnePayment.OP_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OP_Date' in table 'tbOnePayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbOnePayment.OP_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OP_Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbOnePayment.OP_NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OP_Note' in table 'tbOnePayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbOnePayment.OP_NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OP_DateTimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbOnePayment.OP_DateTimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OP_DateTimeStamp' in table 'tbOnePayment' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbOnePayment.OP_DateTimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_IDNull() As Boolean
            Return Me.IsNull(Me.tabletbOnePayment.L_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_IDNull()
            Me(Me.tabletbOnePayment.L_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOP_AmountNull() As Boolean
            Return Me.IsNull(Me.tabletbOnePayment.OP_AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOP_AmountNull()
            Me(Me.tabletbOnePayment.OP_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOP_DateNull() As Boolean
            Return Me.IsNull(Me.tabletbOnePayment.OP_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOP_DateNull()
            Me(Me.tabletbOnePayment.OP_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOP_NoteNull() As Boolean
            Return Me.IsNull(Me.tabletbOnePayment.OP_NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOP_NoteNull()
            Me(Me.tabletbOnePayment.OP_NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOP_DateTimeStampNull() As Boolean
            Return Me.IsNull(Me.tabletbOnePayment.OP_DateTimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOP_DateTimeStampNull()
            Me(Me.tabletbOnePayment.OP_DateTimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbLoanAmortizationTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbLoanAmortizationTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbLoanAmortizationTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbLoanAmortizationTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbLoanAmortizationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbLoanAmortizationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbLoanAmortizationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbLoanAmortizationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbAmortizationTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbAmortizationTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbAmortizationTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbAmortizationTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbAmortizationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbAmortizationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbAmortizationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbAmortizationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbOnePaymentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbOnePaymentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbOnePaymentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbOnePaymentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub tbAmortizationRowChangeEventHandler(ByVal sender As Object, ByVal e As tbAmortizationRowChangeEvent)
    
    Public Delegate Sub tbAmortizationTableRowChangeEventHandler(ByVal sender As Object, ByVal e As tbAmortizationTableRowChangeEvent)
    
    Public Delegate Sub tbLoanAmortizationRowChangeEventHandler(ByVal sender As Object, ByVal e As tbLoanAmortizationRowChangeEvent)
    
    Public Delegate Sub tbLoanAmortizationTableRowChangeEventHandler(ByVal sender As Object, ByVal e As tbLoanAmortizationTableRowChangeEvent)
    
    Public Delegate Sub tbOnePaymentRowChangeEventHandler(ByVal sender As Object, ByVal e As tbOnePaymentRowChangeEvent)
    
End Class
