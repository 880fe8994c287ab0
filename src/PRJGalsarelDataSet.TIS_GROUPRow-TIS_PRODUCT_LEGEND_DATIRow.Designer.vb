Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_GROUPRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIS_GROUP As TIS_GROUPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGROUP_NOT_USEDNull()
            Me(Me.tableTIS_GROUP.GROUP_NOT_USEDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TIS_PRODUCT_LEGEND_DATIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIS_PRODUCT_LEGEND_DATI As TIS_PRODUCT_LEGEND_DATIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIS_PRODUCT_LEGEND_DATI = CType(Me.Table,TIS_PRODUCT_LEGEND_DATIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRODUCT_ID() As Integer
            Get
                Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.PRODUCT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.PRODUCT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.TRFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRF' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.TRFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.GEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GE' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOLTAGE_3F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.VOLTAGE_3FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLTAGE_3F' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.VOLTAGE_3FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PE_N_SEPARATED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.PE_N_SEPARATEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PE_N_SEPARATED' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.PE_N_SEPARATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.NOTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTE' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.NOTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINE_PHASES() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINE_PHASESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINE_PHASES' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINE_PHASESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_CARICO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_CARICOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_CARICO' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_CARICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POWER() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.POWERColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.POWERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KU() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.KUColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KU' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.KUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.KCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KC' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.KCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REAL_POWER() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.REAL_POWERColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REAL_POWER' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.REAL_POWERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNITA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.UNITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNITA' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.UNITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CURRENT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.CURRENTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENT' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.CURRENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COS_PHI_MEDIO() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.COS_PHI_MEDIOColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COS_PHI_MEDIO' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.COS_PHI_MEDIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RENDIMENTO() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.RENDIMENTOColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RENDIMENTO' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.RENDIMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARMONICHE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ARMONICHEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARMONICHE' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ARMONICHEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RATED_POWER_P() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.RATED_POWER_PColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RATED_POWER_P' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.RATED_POWER_PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RATED_POWER_Q() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.RATED_POWER_QColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RATED_POWER_Q' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.RATED_POWER_QColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SFASAMENTO_L1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SFASAMENTO_L1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFASAMENTO_L1' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SFASAMENTO_L1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SFASAMENTO_L2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SFASAMENTO_L2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFASAMENTO_L2' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SFASAMENTO_L2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SFASAMENTO_L3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SFASAMENTO_L3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFASAMENTO_L3' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SFASAMENTO_L3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REAL_CURRENT_L1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.REAL_CURRENT_L1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REAL_CURRENT_L1' in table 'TIS_PRODUCT_LEGEND_DATI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.REAL_CURRENT_L1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REAL_CURRENT_L2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.REAL_CURRENT_L2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REAL_CURRENT_L2' in table 'TIS_PRODUCT_LEGEND_DATI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.REAL_CURRENT_L2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REAL_CURRENT_L3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.REAL_CURRENT_L3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REAL_CURRENT_L3' in table 'TIS_PRODUCT_LEGEND_DATI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.REAL_CURRENT_L3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REAL_CURRENT_N() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.REAL_CURRENT_NColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REAL_CURRENT_N' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.REAL_CURRENT_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COS_PHI_L1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.COS_PHI_L1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COS_PHI_L1' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.COS_PHI_L1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COS_PHI_L2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.COS_PHI_L2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COS_PHI_L2' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.COS_PHI_L2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COS_PHI_L3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.COS_PHI_L3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COS_PHI_L3' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.COS_PHI_L3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I_L1_A() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.I_L1_AColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I_L1_A' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.I_L1_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I_L2_A() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.I_L2_AColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I_L2_A' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.I_L2_AColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
