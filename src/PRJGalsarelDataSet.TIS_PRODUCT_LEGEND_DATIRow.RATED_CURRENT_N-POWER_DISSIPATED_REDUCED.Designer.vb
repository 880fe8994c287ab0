Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_PRODUCT_LEGEND_DATIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RATED_CURRENT_N() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.RATED_CURRENT_NColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RATED_CURRENT_N' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.RATED_CURRENT_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROTEZIONE_NEUTRO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.PROTEZIONE_NEUTROColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROTEZIONE_NEUTRO' in table 'TIS_PRODUCT_LEGEND_DATI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.PROTEZIONE_NEUTROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_ADJUSTING_MAGNETIC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_ADJUSTING_MAGNETICColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_ADJUSTING_MAGNETIC' in table 'TIS_PRODUCT_LEGEND_DATI' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_ADJUSTING_MAGNETICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADJUSTING_MAGNETIC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ADJUSTING_MAGNETICColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADJUSTING_MAGNETIC' in table 'TIS_PRODUCT_LEGEND_DATI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ADJUSTING_MAGNETICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAGNETIC_DELAY() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.MAGNETIC_DELAYColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAGNETIC_DELAY' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.MAGNETIC_DELAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_RESIDUAL_CURRENT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_RESIDUAL_CURRENTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_RESIDUAL_CURRENT' in table 'TIS_PRODUCT_LEGEND_DATI' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_RESIDUAL_CURRENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALUE_RESIDUAL_CURRENT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.VALUE_RESIDUAL_CURRENTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALUE_RESIDUAL_CURRENT' in table 'TIS_PRODUCT_LEGEND_DATI' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.VALUE_RESIDUAL_CURRENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELAY_RESIDUAL_CURRENT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DELAY_RESIDUAL_CURRENTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELAY_RESIDUAL_CURRENT' in table 'TIS_PRODUCT_LEGEND_DATI' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DELAY_RESIDUAL_CURRENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEMPO_TERMICO() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.TEMPO_TERMICOColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMPO_TERMICO' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.TEMPO_TERMICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ENERGIA_COSTANTE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ENERGIA_COSTANTEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENERGIA_COSTANTE' in table 'TIS_PRODUCT_LEGEND_DATI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ENERGIA_COSTANTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PI() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.PIColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.PIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BACK_UP_SELE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.BACK_UP_SELEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACK_UP_SELE' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.BACK_UP_SELEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BACK_UP_SELE_NONNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.BACK_UP_SELE_NONNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACK_UP_SELE_NONNO' in table 'TIS_PRODUCT_LEGEND_DATI' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.BACK_UP_SELE_NONNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BACKUP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.BACKUPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACKUP' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.BACKUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BACKUP_VALUE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.BACKUP_VALUEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACKUP_VALUE' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.BACKUP_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SELETTIVITA_H_L() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SELETTIVITA_H_LColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SELETTIVITA_H_L' in table 'TIS_PRODUCT_LEGEND_DATI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SELETTIVITA_H_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SELETTIVITA_VALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SELETTIVITA_VALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SELETTIVITA_VALUE' in table 'TIS_PRODUCT_LEGEND_DATI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SELETTIVITA_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TERMINALS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.TERMINALSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TERMINALS' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.TERMINALSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODE_TERMINAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.CODE_TERMINALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODE_TERMINAL' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.CODE_TERMINALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIM_TERMINAL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DIM_TERMINALColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIM_TERMINAL' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DIM_TERMINALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTICLE_BLOCKED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ARTICLE_BLOCKEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTICLE_BLOCKED' in table 'TIS_PRODUCT_LEGEND_DATI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ARTICLE_BLOCKEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SECTION_BLOCKED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SECTION_BLOCKEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SECTION_BLOCKED' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.SECTION_BLOCKEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GROUP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.GROUPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GROUP' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY_BLINDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.KEY_BLINDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KEY_BLINDO' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.KEY_BLINDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Earthing_System() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.Earthing_SystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Earthing_System' in table 'TIS_PRODUCT_LEGEND_DATI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.Earthing_SystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UPS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.UPSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPS' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.UPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRF_BT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.TRF_BTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRF_BT' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.TRF_BTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOLTAGE_1F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.VOLTAGE_1FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLTAGE_1F' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.VOLTAGE_1FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLINDO_KEY() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.BLINDO_KEYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLINDO_KEY' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.BLINDO_KEYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLINDO_COSTRUTTORE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.BLINDO_COSTRUTTOREColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLINDO_COSTRUTTORE' in table 'TIS_PRODUCT_LEGEND_DATI' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.BLINDO_COSTRUTTOREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POWER_DISSIPATED() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.POWER_DISSIPATEDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER_DISSIPATED' in table 'TIS_PRODUCT_LEGEND_DATI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.POWER_DISSIPATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POWER_DISSIPATED_REDUCED() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.POWER_DISSIPATED_REDUCEDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER_DISSIPATED_REDUCED' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.POWER_DISSIPATED_REDUCEDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
