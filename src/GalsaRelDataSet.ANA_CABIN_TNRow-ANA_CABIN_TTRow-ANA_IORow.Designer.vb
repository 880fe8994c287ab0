Option Strict Off
Option Explicit On

Partial Public Class GalsaRelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ANA_CABIN_TNRow
        Inherits Global.System.Data.DataRow
        
        Private tableANA_CABIN_TN As ANA_CABIN_TNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_CABIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TN.ID_CABINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_CABIN' in table 'ANA_CABIN_TN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TN.ID_CABINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCRI_CABIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TN.DESCRI_CABINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRI_CABIN' in table 'ANA_CABIN_TN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TN.DESCRI_CABINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALUE_DEFAULT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TN.VALUE_DEFAULTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALUE_DEFAULT' in table 'ANA_CABIN_TN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TN.VALUE_DEFAULTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_LINES() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TN.N_LINESColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_LINES' in table 'ANA_CABIN_TN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TN.N_LINESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n_trasfo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TN.n_trasfoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n_trasfo' in table 'ANA_CABIN_TN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TN.n_trasfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BMP_CABIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TN.BMP_CABINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BMP_CABIN' in table 'ANA_CABIN_TN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TN.BMP_CABINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSITION() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TN.POSITIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSITION' in table 'ANA_CABIN_TN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TN.POSITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_BLOCCO_START() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TN.ID_BLOCCO_STARTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_BLOCCO_START' in table 'ANA_CABIN_TN' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TN.ID_BLOCCO_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_CABINNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TN.ID_CABINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_CABINNull()
            Me(Me.tableANA_CABIN_TN.ID_CABINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDESCRI_CABINNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TN.DESCRI_CABINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDESCRI_CABINNull()
            Me(Me.tableANA_CABIN_TN.DESCRI_CABINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVALUE_DEFAULTNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TN.VALUE_DEFAULTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVALUE_DEFAULTNull()
            Me(Me.tableANA_CABIN_TN.VALUE_DEFAULTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsN_LINESNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TN.N_LINESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetN_LINESNull()
            Me(Me.tableANA_CABIN_TN.N_LINESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn_trasfoNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TN.n_trasfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn_trasfoNull()
            Me(Me.tableANA_CABIN_TN.n_trasfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBMP_CABINNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TN.BMP_CABINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBMP_CABINNull()
            Me(Me.tableANA_CABIN_TN.BMP_CABINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOSITIONNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TN.POSITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOSITIONNull()
            Me(Me.tableANA_CABIN_TN.POSITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_BLOCCO_STARTNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TN.ID_BLOCCO_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_BLOCCO_STARTNull()
            Me(Me.tableANA_CABIN_TN.ID_BLOCCO_STARTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ANA_CABIN_TTRow
        Inherits Global.System.Data.DataRow
        
        Private tableANA_CABIN_TT As ANA_CABIN_TTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableANA_CABIN_TT = CType(Me.Table,ANA_CABIN_TTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTER() As Integer
            Get
                Return CType(Me(Me.tableANA_CABIN_TT.COUNTERColumn),Integer)
            End Get
            Set
                Me(Me.tableANA_CABIN_TT.COUNTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_CABIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TT.ID_CABINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_CABIN' in table 'ANA_CABIN_TT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TT.ID_CABINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCRI_CABIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TT.DESCRI_CABINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRI_CABIN' in table 'ANA_CABIN_TT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TT.DESCRI_CABINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALUE_DEFAULT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TT.VALUE_DEFAULTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALUE_DEFAULT' in table 'ANA_CABIN_TT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TT.VALUE_DEFAULTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_LINES() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TT.N_LINESColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_LINES' in table 'ANA_CABIN_TT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TT.N_LINESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n_trasfo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TT.n_trasfoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n_trasfo' in table 'ANA_CABIN_TT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TT.n_trasfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BMP_CABIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TT.BMP_CABINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BMP_CABIN' in table 'ANA_CABIN_TT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TT.BMP_CABINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSITION() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TT.POSITIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSITION' in table 'ANA_CABIN_TT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TT.POSITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_BLOCCO_START() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_CABIN_TT.ID_BLOCCO_STARTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_BLOCCO_START' in table 'ANA_CABIN_TT' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_CABIN_TT.ID_BLOCCO_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_CABINNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TT.ID_CABINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_CABINNull()
            Me(Me.tableANA_CABIN_TT.ID_CABINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDESCRI_CABINNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TT.DESCRI_CABINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDESCRI_CABINNull()
            Me(Me.tableANA_CABIN_TT.DESCRI_CABINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVALUE_DEFAULTNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TT.VALUE_DEFAULTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVALUE_DEFAULTNull()
            Me(Me.tableANA_CABIN_TT.VALUE_DEFAULTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsN_LINESNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TT.N_LINESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetN_LINESNull()
            Me(Me.tableANA_CABIN_TT.N_LINESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn_trasfoNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TT.n_trasfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn_trasfoNull()
            Me(Me.tableANA_CABIN_TT.n_trasfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBMP_CABINNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TT.BMP_CABINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBMP_CABINNull()
            Me(Me.tableANA_CABIN_TT.BMP_CABINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOSITIONNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TT.POSITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOSITIONNull()
            Me(Me.tableANA_CABIN_TT.POSITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_BLOCCO_STARTNull() As Boolean
            Return Me.IsNull(Me.tableANA_CABIN_TT.ID_BLOCCO_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_BLOCCO_STARTNull()
            Me(Me.tableANA_CABIN_TT.ID_BLOCCO_STARTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ANA_IORow
        Inherits Global.System.Data.DataRow
        
        Private tableANA_IO As ANA_IODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableANA_IO = CType(Me.Table,ANA_IODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_IO() As Integer
            Get
                Return CType(Me(Me.tableANA_IO.Id_IOColumn),Integer)
            End Get
            Set
                Me(Me.tableANA_IO.Id_IOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Blocco() As Integer
            Get
                Return CType(Me(Me.tableANA_IO.Id_BloccoColumn),Integer)
            End Get
            Set
                Me(Me.tableANA_IO.Id_BloccoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IO_InOut() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_IO.IO_InOutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IO_InOut' in table 'ANA_IO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_IO.IO_InOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IO_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_IO.IO_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IO_Type' in table 'ANA_IO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_IO.IO_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IO_Passthrough() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_IO.IO_PassthroughColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IO_Passthrough' in table 'ANA_IO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_IO.IO_PassthroughColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IO_Loads() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_IO.IO_LoadsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IO_Loads' in table 'ANA_IO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_IO.IO_LoadsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
