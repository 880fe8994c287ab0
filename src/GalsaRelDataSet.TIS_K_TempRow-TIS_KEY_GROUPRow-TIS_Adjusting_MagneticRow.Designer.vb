Option Strict Off
Option Explicit On

Partial Public Class GalsaRelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_K_TempRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIS_K_Temp As TIS_K_TempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCRI_STANDARD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_K_Temp.DESCRI_STANDARDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRI_STANDARD' in table 'TIS_K_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_K_Temp.DESCRI_STANDARDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY_TEMPERATURE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_K_Temp.KEY_TEMPERATUREColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KEY_TEMPERATURE' in table 'TIS_K_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_K_Temp.KEY_TEMPERATUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALORE_TEMPERATURE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_K_Temp.VALORE_TEMPERATUREColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALORE_TEMPERATURE' in table 'TIS_K_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_K_Temp.VALORE_TEMPERATUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALUE_DEFAULT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_K_Temp.VALUE_DEFAULTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALUE_DEFAULT' in table 'TIS_K_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_K_Temp.VALUE_DEFAULTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property K_TEMPERATURE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_K_Temp.K_TEMPERATUREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_TEMPERATURE' in table 'TIS_K_Temp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_K_Temp.K_TEMPERATUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTANDARDNull() As Boolean
            Return Me.IsNull(Me.tableTIS_K_Temp.STANDARDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTANDARDNull()
            Me(Me.tableTIS_K_Temp.STANDARDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDESCRI_STANDARDNull() As Boolean
            Return Me.IsNull(Me.tableTIS_K_Temp.DESCRI_STANDARDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDESCRI_STANDARDNull()
            Me(Me.tableTIS_K_Temp.DESCRI_STANDARDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKEY_TEMPERATURENull() As Boolean
            Return Me.IsNull(Me.tableTIS_K_Temp.KEY_TEMPERATUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKEY_TEMPERATURENull()
            Me(Me.tableTIS_K_Temp.KEY_TEMPERATUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVALORE_TEMPERATURENull() As Boolean
            Return Me.IsNull(Me.tableTIS_K_Temp.VALORE_TEMPERATUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVALORE_TEMPERATURENull()
            Me(Me.tableTIS_K_Temp.VALORE_TEMPERATUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVALUE_DEFAULTNull() As Boolean
            Return Me.IsNull(Me.tableTIS_K_Temp.VALUE_DEFAULTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVALUE_DEFAULTNull()
            Me(Me.tableTIS_K_Temp.VALUE_DEFAULTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsK_TEMPERATURENull() As Boolean
            Return Me.IsNull(Me.tableTIS_K_Temp.K_TEMPERATUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetK_TEMPERATURENull()
            Me(Me.tableTIS_K_Temp.K_TEMPERATUREColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TIS_KEY_GROUPRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIS_KEY_GROUP As TIS_KEY_GROUPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIS_KEY_GROUP = CType(Me.Table,TIS_KEY_GROUPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTER() As Integer
            Get
                Return CType(Me(Me.tableTIS_KEY_GROUP.COUNTERColumn),Integer)
            End Get
            Set
                Me(Me.tableTIS_KEY_GROUP.COUNTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STANDARD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_KEY_GROUP.STANDARDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STANDARD' in table 'TIS_KEY_GROUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_KEY_GROUP.STANDARDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCRI_STANDARD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_KEY_GROUP.DESCRI_STANDARDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRI_STANDARD' in table 'TIS_KEY_GROUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_KEY_GROUP.DESCRI_STANDARDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY_GROUPING() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_KEY_GROUP.KEY_GROUPINGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KEY_GROUPING' in table 'TIS_KEY_GROUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_KEY_GROUP.KEY_GROUPINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_CIRCUITS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_KEY_GROUP.N_CIRCUITSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_CIRCUITS' in table 'TIS_KEY_GROUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_KEY_GROUP.N_CIRCUITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_PASS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_KEY_GROUP.N_PASSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_PASS' in table 'TIS_KEY_GROUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_KEY_GROUP.N_PASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DISTANCE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_KEY_GROUP.DISTANCEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISTANCE' in table 'TIS_KEY_GROUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_KEY_GROUP.DISTANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property K_GROUPING() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_KEY_GROUP.K_GROUPINGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_GROUPING' in table 'TIS_KEY_GROUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_KEY_GROUP.K_GROUPINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTANDARDNull() As Boolean
            Return Me.IsNull(Me.tableTIS_KEY_GROUP.STANDARDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTANDARDNull()
            Me(Me.tableTIS_KEY_GROUP.STANDARDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDESCRI_STANDARDNull() As Boolean
            Return Me.IsNull(Me.tableTIS_KEY_GROUP.DESCRI_STANDARDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDESCRI_STANDARDNull()
            Me(Me.tableTIS_KEY_GROUP.DESCRI_STANDARDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKEY_GROUPINGNull() As Boolean
            Return Me.IsNull(Me.tableTIS_KEY_GROUP.KEY_GROUPINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKEY_GROUPINGNull()
            Me(Me.tableTIS_KEY_GROUP.KEY_GROUPINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsN_CIRCUITSNull() As Boolean
            Return Me.IsNull(Me.tableTIS_KEY_GROUP.N_CIRCUITSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetN_CIRCUITSNull()
            Me(Me.tableTIS_KEY_GROUP.N_CIRCUITSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsN_PASSNull() As Boolean
            Return Me.IsNull(Me.tableTIS_KEY_GROUP.N_PASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetN_PASSNull()
            Me(Me.tableTIS_KEY_GROUP.N_PASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDISTANCENull() As Boolean
            Return Me.IsNull(Me.tableTIS_KEY_GROUP.DISTANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDISTANCENull()
            Me(Me.tableTIS_KEY_GROUP.DISTANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsK_GROUPINGNull() As Boolean
            Return Me.IsNull(Me.tableTIS_KEY_GROUP.K_GROUPINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetK_GROUPINGNull()
            Me(Me.tableTIS_KEY_GROUP.K_GROUPINGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TIS_Adjusting_MagneticRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIS_Adjusting_Magnetic As TIS_Adjusting_MagneticDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIS_Adjusting_Magnetic = CType(Me.Table,TIS_Adjusting_MagneticDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTER() As Integer
            Get
                Return CType(Me(Me.tableTIS_Adjusting_Magnetic.COUNTERColumn),Integer)
            End Get
            Set
                Me(Me.tableTIS_Adjusting_Magnetic.COUNTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_ADJUSTING_MAGNETIC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Adjusting_Magnetic.ID_ADJUSTING_MAGNETICColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_ADJUSTING_MAGNETIC' in table 'TIS_Adjusting_Magnetic'" & _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Adjusting_Magnetic.ID_ADJUSTING_MAGNETICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALUE_ADJUSTING_MAGNETIC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Adjusting_Magnetic.VALUE_ADJUSTING_MAGNETICColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALUE_ADJUSTING_MAGNETIC' in table 'TIS_Adjusting_Magneti"& _ 
                            "c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Adjusting_Magnetic.VALUE_ADJUSTING_MAGNETICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAGNETIC_DELAY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Adjusting_Magnetic.MAGNETIC_DELAYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAGNETIC_DELAY' in table 'TIS_Adjusting_Magnetic' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Adjusting_Magnetic.MAGNETIC_DELAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TERMIC_DELAY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Adjusting_Magnetic.TERMIC_DELAYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TERMIC_DELAY' in table 'TIS_Adjusting_Magnetic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Adjusting_Magnetic.TERMIC_DELAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEUTRAL_PROTECTION() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Adjusting_Magnetic.NEUTRAL_PROTECTIONColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEUTRAL_PROTECTION' in table 'TIS_Adjusting_Magnetic' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Adjusting_Magnetic.NEUTRAL_PROTECTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SELECTIVITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Adjusting_Magnetic.SELECTIVITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SELECTIVITY' in table 'TIS_Adjusting_Magnetic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Adjusting_Magnetic.SELECTIVITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCRI_ADJUSTING_MAGNETIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Adjusting_Magnetic.DESCRI_ADJUSTING_MAGNETICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRI_ADJUSTING_MAGNETIC' in table 'TIS_Adjusting_Magneti"& _ 
                            "c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Adjusting_Magnetic.DESCRI_ADJUSTING_MAGNETICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _DEFAULT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Adjusting_Magnetic.DEFAULTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEFAULT' in table 'TIS_Adjusting_Magnetic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Adjusting_Magnetic.DEFAULTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_ADJUSTING_MAGNETICNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Adjusting_Magnetic.ID_ADJUSTING_MAGNETICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_ADJUSTING_MAGNETICNull()
            Me(Me.tableTIS_Adjusting_Magnetic.ID_ADJUSTING_MAGNETICColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
