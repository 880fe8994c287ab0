Option Strict Off
Option Explicit On

Partial Public Class GalsaRelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_Technical_DatiRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIS_Technical_Dati As TIS_Technical_DatiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_SEARCH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.ID_SEARCHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_SEARCH' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.ID_SEARCHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_SYMBOL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.ID_SYMBOLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_SYMBOL' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.ID_SYMBOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_WMF_BLOCK_CUSTOM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.ID_WMF_BLOCK_CUSTOMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_WMF_BLOCK_CUSTOM' in table 'TIS_Technical_Dati' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.ID_WMF_BLOCK_CUSTOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_POLES() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.ID_POLESColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_POLES' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.ID_POLESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GROUP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.GROUPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GROUP' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUB_GROUP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.SUB_GROUPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUB_GROUP' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.SUB_GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHASE_CALIBRATION_IB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.PHASE_CALIBRATION_IBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHASE_CALIBRATION_IB' in table 'TIS_Technical_Dati' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.PHASE_CALIBRATION_IBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHASE_CALIBRATION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.PHASE_CALIBRATIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHASE_CALIBRATION' in table 'TIS_Technical_Dati' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.PHASE_CALIBRATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_ADJUSTING_PHASE_CALIBRATION() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.ID_ADJUSTING_PHASE_CALIBRATIONColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_ADJUSTING_PHASE_CALIBRATION' in table 'TIS_Technical_Dat"& _ 
                            "i' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.ID_ADJUSTING_PHASE_CALIBRATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALIBRATION_NEUTRAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.CALIBRATION_NEUTRALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALIBRATION_NEUTRAL' in table 'TIS_Technical_Dati' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.CALIBRATION_NEUTRALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_ADJUSTING_MAGNETIC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.ID_ADJUSTING_MAGNETICColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_ADJUSTING_MAGNETIC' in table 'TIS_Technical_Dati' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.ID_ADJUSTING_MAGNETICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_DIFF_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.ID_DIFF_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_DIFF_TYPE' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.ID_DIFF_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_RESIDUAL_CURRENT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.ID_RESIDUAL_CURRENTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_RESIDUAL_CURRENT' in table 'TIS_Technical_Dati' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.ID_RESIDUAL_CURRENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_ELECTRONIC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.ID_ELECTRONICColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_ELECTRONIC' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.ID_ELECTRONICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_CURVA_TC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.TIPO_CURVA_TCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPO_CURVA_TC' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.TIPO_CURVA_TCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAX_ICC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.MAX_ICCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX_ICC' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.MAX_ICCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_CURVE_TC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.N_CURVE_TCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_CURVE_TC' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.N_CURVE_TCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_CURVE_I2T() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.N_CURVE_I2TColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_CURVE_I2T' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.N_CURVE_I2TColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POWER_WATT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.POWER_WATTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER_WATT' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.POWER_WATTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property K_RIDUZ() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.K_RIDUZColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_RIDUZ' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.K_RIDUZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POWER_WATT_RIDUZ() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.POWER_WATT_RIDUZColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER_WATT_RIDUZ' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.POWER_WATT_RIDUZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_ART_PICTURE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.ID_ART_PICTUREColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_ART_PICTURE' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.ID_ART_PICTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BACK_UP_SELE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Technical_Dati.BACK_UP_SELEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACK_UP_SELE' in table 'TIS_Technical_Dati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Technical_Dati.BACK_UP_SELEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_SEARCHNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.ID_SEARCHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_SEARCHNull()
            Me(Me.tableTIS_Technical_Dati.ID_SEARCHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_SYMBOLNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.ID_SYMBOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_SYMBOLNull()
            Me(Me.tableTIS_Technical_Dati.ID_SYMBOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_WMF_BLOCK_CUSTOMNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.ID_WMF_BLOCK_CUSTOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_WMF_BLOCK_CUSTOMNull()
            Me(Me.tableTIS_Technical_Dati.ID_WMF_BLOCK_CUSTOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_POLESNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.ID_POLESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_POLESNull()
            Me(Me.tableTIS_Technical_Dati.ID_POLESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGROUPNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.GROUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGROUPNull()
            Me(Me.tableTIS_Technical_Dati.GROUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSUB_GROUPNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.SUB_GROUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSUB_GROUPNull()
            Me(Me.tableTIS_Technical_Dati.SUB_GROUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPHASE_CALIBRATION_IBNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.PHASE_CALIBRATION_IBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPHASE_CALIBRATION_IBNull()
            Me(Me.tableTIS_Technical_Dati.PHASE_CALIBRATION_IBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPHASE_CALIBRATIONNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.PHASE_CALIBRATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPHASE_CALIBRATIONNull()
            Me(Me.tableTIS_Technical_Dati.PHASE_CALIBRATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_ADJUSTING_PHASE_CALIBRATIONNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.ID_ADJUSTING_PHASE_CALIBRATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_ADJUSTING_PHASE_CALIBRATIONNull()
            Me(Me.tableTIS_Technical_Dati.ID_ADJUSTING_PHASE_CALIBRATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCALIBRATION_NEUTRALNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.CALIBRATION_NEUTRALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCALIBRATION_NEUTRALNull()
            Me(Me.tableTIS_Technical_Dati.CALIBRATION_NEUTRALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_ADJUSTING_MAGNETICNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.ID_ADJUSTING_MAGNETICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_ADJUSTING_MAGNETICNull()
            Me(Me.tableTIS_Technical_Dati.ID_ADJUSTING_MAGNETICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_DIFF_TYPENull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.ID_DIFF_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_DIFF_TYPENull()
            Me(Me.tableTIS_Technical_Dati.ID_DIFF_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_RESIDUAL_CURRENTNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Technical_Dati.ID_RESIDUAL_CURRENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_RESIDUAL_CURRENTNull()
            Me(Me.tableTIS_Technical_Dati.ID_RESIDUAL_CURRENTColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
