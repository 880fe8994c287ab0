Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_PRODUCT_LEGEND_DATIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FN_MAX_END_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MAX_END_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FN_MAX_END_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MAX_END_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPE_MAX_BEGIN_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MAX_BEGIN_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPE_MAX_BEGIN_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_D"& _ 
                            "ATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MAX_BEGIN_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPE_MAX_END_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MAX_END_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPE_MAX_END_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DATI' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MAX_END_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPEN_MAX_BEGIN_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MAX_BEGIN_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPEN_MAX_BEGIN_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_D"& _ 
                            "ATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MAX_BEGIN_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPEN_MAX_END_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MAX_END_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPEN_MAX_END_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DAT"& _ 
                            "I' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MAX_END_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FF_MIN_BEGIN_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MIN_BEGIN_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FF_MIN_BEGIN_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MIN_BEGIN_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FF_MIN_END_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MIN_END_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FF_MIN_END_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DATI' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FF_MIN_END_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FN_MIN_BEGIN_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MIN_BEGIN_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FN_MIN_BEGIN_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MIN_BEGIN_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FN_MIN_END_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MIN_END_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FN_MIN_END_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DATI' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FN_MIN_END_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPE_MIN_BEGIN_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MIN_BEGIN_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPE_MIN_BEGIN_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DAT"& _ 
                            "I' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MIN_BEGIN_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPE_MIN_END_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MIN_END_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPE_MIN_END_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DATI'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPE_MIN_END_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPEN_MIN_BEGIN_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MIN_BEGIN_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPEN_MIN_BEGIN_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DAT"& _ 
                            "I' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MIN_BEGIN_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICC_FPEN_MIN_END_OF_LINE_GE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MIN_END_OF_LINE_GEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC_FPEN_MIN_END_OF_LINE_GE' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ICC_FPEN_MIN_END_OF_LINE_GEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VISUALIZZA_CONDUTTURA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.VISUALIZZA_CONDUTTURAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VISUALIZZA_CONDUTTURA' in table 'TIS_PRODUCT_LEGEND_DATI' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.VISUALIZZA_CONDUTTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_TO_MATERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_MATERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_TO_MATERIAL' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_MATERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_TO_INSULATOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_INSULATORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_TO_INSULATOR' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_INSULATORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_TO_CABLE_TYPE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_CABLE_TYPEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_TO_CABLE_TYPE' in table 'TIS_PRODUCT_LEGEND_DATI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_CABLE_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_TO_INSTALLATION_GROUP() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_INSTALLATION_GROUPColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_TO_INSTALLATION_GROUP' in table 'TIS_PRODUCT_LEGEND_DATI'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_INSTALLATION_GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_TO_INSTALLATION_TYPE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_INSTALLATION_TYPEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_TO_INSTALLATION_TYPE' in table 'TIS_PRODUCT_LEGEND_DATI'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_INSTALLATION_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Temperature() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.TemperatureColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temperature' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.TemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property K_TEMPERATURE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.K_TEMPERATUREColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_TEMPERATURE' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.K_TEMPERATUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GROUPED_CIRCUITS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.GROUPED_CIRCUITSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GROUPED_CIRCUITS' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.GROUPED_CIRCUITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property K_GROUPING() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.K_GROUPINGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_GROUPING' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.K_GROUPINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_PASS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.N_PASSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_PASS' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.N_PASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property K_USER() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.K_USERColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_USER' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.K_USERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_TO_UPSTREAM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_UPSTREAMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_TO_UPSTREAM' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_UPSTREAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_TO_DOWNSTREAM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_DOWNSTREAMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_TO_DOWNSTREAM' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_TO_DOWNSTREAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_INTERNAL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_INTERNALColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_INTERNAL' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_INTERNALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_SECTION_F() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_FColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_SECTION_F' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_NUMBER_OF_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_NUMBER_OF_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_NUMBER_OF_F' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_NUMBER_OF_FColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
