Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_PRODUCT_LEGEND_DATIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I_L3_A() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.I_L3_AColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I_L3_A' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.I_L3_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I_L1_R() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.I_L1_RColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I_L1_R' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.I_L1_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I_L2_R() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.I_L2_RColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I_L2_R' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.I_L2_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I_L3_R() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.I_L3_RColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I_L3_R' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.I_L3_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIN_PHI_L1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SIN_PHI_L1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIN_PHI_L1' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SIN_PHI_L1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIN_PHI_L2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SIN_PHI_L2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIN_PHI_L2' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SIN_PHI_L2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIN_PHI_L3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SIN_PHI_L3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIN_PHI_L3' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SIN_PHI_L3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_MAX_BEGIN_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_MAX_BEGIN_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_MAX_BEGIN_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_MAX_BEGIN_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_MAX_END_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_MAX_END_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_MAX_END_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_MAX_END_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FF_MAX_BEGIN_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MAX_BEGIN_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FF_MAX_BEGIN_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MAX_BEGIN_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FF_MAX_END_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MAX_END_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FF_MAX_END_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MAX_END_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FN_MAX_BEGIN_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MAX_BEGIN_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FN_MAX_BEGIN_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MAX_BEGIN_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FN_MAX_END_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MAX_END_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FN_MAX_END_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MAX_END_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPE_MAX_BEGIN_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MAX_BEGIN_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPE_MAX_BEGIN_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DAT"& _ 
                            "I' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MAX_BEGIN_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPE_MAX_END_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MAX_END_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPE_MAX_END_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MAX_END_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPEN_MAX_BEGIN_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MAX_BEGIN_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPEN_MAX_BEGIN_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DA"& _ 
                            "TI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MAX_BEGIN_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPEN_MAX_END_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MAX_END_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPEN_MAX_END_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MAX_END_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FF_MIN_BEGIN_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MIN_BEGIN_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FF_MIN_BEGIN_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MIN_BEGIN_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FF_MIN_END_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MIN_END_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FF_MIN_END_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MIN_END_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FN_MIN_BEGIN_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MIN_BEGIN_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FN_MIN_BEGIN_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MIN_BEGIN_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FN_MIN_END_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MIN_END_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FN_MIN_END_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MIN_END_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPE_MIN_BEGIN_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MIN_BEGIN_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPE_MIN_BEGIN_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DAT"& _ 
                            "I' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MIN_BEGIN_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPE_MIN_END_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MIN_END_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPE_MIN_END_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MIN_END_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPEN_MIN_BEGIN_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MIN_BEGIN_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPEN_MIN_BEGIN_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DA"& _ 
                            "TI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MIN_BEGIN_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPEN_MIN_END_OF_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MIN_END_OF_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPEN_MIN_END_OF_LINE' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MIN_END_OF_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_MAX_BEGIN_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_MAX_BEGIN_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_MAX_BEGIN_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DATI'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_MAX_BEGIN_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_MAX_END_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_MAX_END_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_MAX_END_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DATI' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_MAX_END_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FF_MAX_BEGIN_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MAX_BEGIN_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FF_MAX_BEGIN_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DA"& _ 
                            "TI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MAX_BEGIN_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FF_MAX_END_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MAX_END_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FF_MAX_END_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MAX_END_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FN_MAX_BEGIN_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MAX_BEGIN_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FN_MAX_BEGIN_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DA"& _ 
                            "TI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MAX_BEGIN_OF_LINE_GEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
