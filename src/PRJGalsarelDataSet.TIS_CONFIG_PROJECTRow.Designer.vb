Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_CONFIG_PROJECTRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIS_CONFIG_PROJECT As TIS_CONFIG_PROJECTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COSphiCCO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.COSphiCCOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COSphiCCO' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.COSphiCCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SINphiCCO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.SINphiCCOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SINphiCCO' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.SINphiCCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zof() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.ZofColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zof' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.ZofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rof() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.RofColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rof' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.RofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Xon() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.XonColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Xon' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.XonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zofn() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.ZofnColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zofn' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.ZofnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rofn() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.RofnColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rofn' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.RofnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Xof() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.XofColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Xof' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.XofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ron() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.RonColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ron' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.RonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Xofn() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.XofnColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Xofn' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.XofnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Method_cdt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.Method_cdtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method_cdt' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.Method_cdtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.AccColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zq() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.ZqColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zq' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.ZqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rq() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.RqColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rq' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.RqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Xq() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.XqColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Xq' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.XqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RtIccMax() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.RtIccMaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RtIccMax' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.RtIccMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XtIccMax() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.XtIccMaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XtIccMax' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.XtIccMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RtIccMin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.RtIccMinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RtIccMin' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.RtIccMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XtIccMin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.XtIccMinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XtIccMin' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.XtIccMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Motori() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.MotoriColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motori' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.MotoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PMotori() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.PMotoriColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMotori' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.PMotoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KMotori() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.KMotoriColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KMotori' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.KMotoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Calculated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.CalculatedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Calculated' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.CalculatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACC_INFINITA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.ACC_INFINITAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_INFINITA' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.ACC_INFINITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NORM_CALCULATED() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.NORM_CALCULATEDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NORM_CALCULATED' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.NORM_CALCULATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CABIN_DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_CONFIG_PROJECT.CABIN_DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CABIN_DESCRIPTION' in table 'TIS_CONFIG_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PROJECT.CABIN_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNORMNull() As Boolean
            Return Me.IsNull(Me.tableTIS_CONFIG_PROJECT.NORMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNORMNull()
            Me(Me.tableTIS_CONFIG_PROJECT.NORMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEarthing_SystemNull() As Boolean
            Return Me.IsNull(Me.tableTIS_CONFIG_PROJECT.Earthing_SystemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEarthing_SystemNull()
            Me(Me.tableTIS_CONFIG_PROJECT.Earthing_SystemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCabinConfigurationNull() As Boolean
            Return Me.IsNull(Me.tableTIS_CONFIG_PROJECT.CabinConfigurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCabinConfigurationNull()
            Me(Me.tableTIS_CONFIG_PROJECT.CabinConfigurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVoltage_3FNull() As Boolean
            Return Me.IsNull(Me.tableTIS_CONFIG_PROJECT.Voltage_3FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVoltage_3FNull()
            Me(Me.tableTIS_CONFIG_PROJECT.Voltage_3FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVoltage_1FNull() As Boolean
            Return Me.IsNull(Me.tableTIS_CONFIG_PROJECT.Voltage_1FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVoltage_1FNull()
            Me(Me.tableTIS_CONFIG_PROJECT.Voltage_1FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDROP_VOLTAGE_PLANTNull() As Boolean
            Return Me.IsNull(Me.tableTIS_CONFIG_PROJECT.DROP_VOLTAGE_PLANTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDROP_VOLTAGE_PLANTNull()
            Me(Me.tableTIS_CONFIG_PROJECT.DROP_VOLTAGE_PLANTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOSphiCCONull() As Boolean
            Return Me.IsNull(Me.tableTIS_CONFIG_PROJECT.COSphiCCOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOSphiCCONull()
            Me(Me.tableTIS_CONFIG_PROJECT.COSphiCCOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSINphiCCONull() As Boolean
            Return Me.IsNull(Me.tableTIS_CONFIG_PROJECT.SINphiCCOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSINphiCCONull()
            Me(Me.tableTIS_CONFIG_PROJECT.SINphiCCOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZofNull() As Boolean
            Return Me.IsNull(Me.tableTIS_CONFIG_PROJECT.ZofColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZofNull()
            Me(Me.tableTIS_CONFIG_PROJECT.ZofColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRofNull() As Boolean
            Return Me.IsNull(Me.tableTIS_CONFIG_PROJECT.RofColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRofNull()
            Me(Me.tableTIS_CONFIG_PROJECT.RofColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsXonNull() As Boolean
            Return Me.IsNull(Me.tableTIS_CONFIG_PROJECT.XonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetXonNull()
            Me(Me.tableTIS_CONFIG_PROJECT.XonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZofnNull() As Boolean
            Return Me.IsNull(Me.tableTIS_CONFIG_PROJECT.ZofnColumn)
        End Function
        
    End Class
    
End Class
