Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_PRODUCT_LEGEND_DATIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_SECTION_N() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_NColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_SECTION_N' in table 'TIS_PRODUCT_LEGEND_DATI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_NUMBER_OF_N() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_NUMBER_OF_NColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_NUMBER_OF_N' in table 'TIS_PRODUCT_LEGEND_DATI' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_NUMBER_OF_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_SECTION_PE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_PEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_SECTION_PE' in table 'TIS_PRODUCT_LEGEND_DATI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_PEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_NUMBER_OF_PE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_NUMBER_OF_PEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_NUMBER_OF_PE' in table 'TIS_PRODUCT_LEGEND_DATI' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_NUMBER_OF_PEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_SECTION_PEN() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_PENColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_SECTION_PEN' in table 'TIS_PRODUCT_LEGEND_DATI' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_PENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_NUMBER_OF_PEN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_NUMBER_OF_PENColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_NUMBER_OF_PEN' in table 'TIS_PRODUCT_LEGEND_DATI' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_NUMBER_OF_PENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_SECTION_INTERNAL_F() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_INTERNAL_FColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_SECTION_INTERNAL_F' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_INTERNAL_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_SECTION_INTERNAL_PAR_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_INTERNAL_PAR_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_SECTION_INTERNAL_PAR_F' in table 'TIS_PRODUCT_LEGEND_"& _ 
                            "DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_INTERNAL_PAR_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_SECTION_INTERNAL_N() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_INTERNAL_NColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_SECTION_INTERNAL_N' in table 'TIS_PRODUCT_LEGEND_DATI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_INTERNAL_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LINK_SECTION_INTERNAL_PAR_N() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_INTERNAL_PAR_NColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINK_SECTION_INTERNAL_PAR_N' in table 'TIS_PRODUCT_LEGEND_"& _ 
                            "DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.LINK_SECTION_INTERNAL_PAR_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IZ_RATED_F() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IZ_RATED_FColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IZ_RATED_F' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IZ_RATED_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IZ_REAL_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IZ_REAL_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IZ_REAL_F' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IZ_REAL_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IZ_RATED_N() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IZ_RATED_NColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IZ_RATED_N' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IZ_RATED_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IZ_REAL_N() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IZ_REAL_NColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IZ_REAL_N' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IZ_REAL_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IZ_RATED_PEN() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IZ_RATED_PENColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IZ_RATED_PEN' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IZ_RATED_PENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IZ_REAL_PEN() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IZ_REAL_PENColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IZ_REAL_PEN' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IZ_REAL_PENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DROP_VOLTAGE_REAL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DROP_VOLTAGE_REALColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DROP_VOLTAGE_REAL' in table 'TIS_PRODUCT_LEGEND_DATI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DROP_VOLTAGE_REALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DROP_VOLTAGE_MAX_LINE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DROP_VOLTAGE_MAX_LINEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DROP_VOLTAGE_MAX_LINE' in table 'TIS_PRODUCT_LEGEND_DATI' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DROP_VOLTAGE_MAX_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERCENTAGE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.PERCENTAGEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERCENTAGE' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.PERCENTAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERCENTAGE_TOTAL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.PERCENTAGE_TOTALColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERCENTAGE_TOTAL' in table 'TIS_PRODUCT_LEGEND_DATI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.PERCENTAGE_TOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_SYMBOL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_SYMBOLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_SYMBOL' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_SYMBOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_POLES() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_POLESColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_POLES' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_POLESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_ELECTRONIC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_ELECTRONICColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_ELECTRONIC' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_ELECTRONICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IN_FIGLI() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IN_FIGLIColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IN_FIGLI' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.IN_FIGLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CURRENT_SWITCH() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.CURRENT_SWITCHColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENT_SWITCH' in table 'TIS_PRODUCT_LEGEND_DATI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.CURRENT_SWITCHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCRI_ART() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DESCRI_ARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRI_ART' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DESCRI_ARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTICLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ARTICLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTICLE' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ARTICLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIFF() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DIFFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFF' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.DIFFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_ADJUSTING_PHASE_CALIBRATION() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_ADJUSTING_PHASE_CALIBRATIONColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_ADJUSTING_PHASE_CALIBRATION' in table 'TIS_PRODUCT_LEGEN"& _ 
                            "D_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.ID_ADJUSTING_PHASE_CALIBRATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALUE_ADJUSTING_PHASE_CALIBRATION() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.VALUE_ADJUSTING_PHASE_CALIBRATIONColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALUE_ADJUSTING_PHASE_CALIBRATION' in table 'TIS_PRODUCT_LE"& _ 
                            "GEND_DATI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.VALUE_ADJUSTING_PHASE_CALIBRATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RATED_CURRENT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_PRODUCT_LEGEND_DATI.RATED_CURRENTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RATED_CURRENT' in table 'TIS_PRODUCT_LEGEND_DATI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_PRODUCT_LEGEND_DATI.RATED_CURRENTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
