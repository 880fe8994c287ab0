Option Strict Off
Option Explicit On

Partial Public Class GalsaRelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_BLINDO_ZUCCHINIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIS_BLINDO_ZUCCHINI As TIS_BLINDO_ZUCCHINIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFILE_INSTALLATION_TYPENull()
            Me(Me.tableTIS_BLINDO_ZUCCHINI.FILE_INSTALLATION_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPORTATANull() As Boolean
            Return Me.IsNull(Me.tableTIS_BLINDO_ZUCCHINI.PORTATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPORTATANull()
            Me(Me.tableTIS_BLINDO_ZUCCHINI.PORTATAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Tabellacorrispondenze_51_70Row
        Inherits Global.System.Data.DataRow
        
        Private tableTabellacorrispondenze_51_70 As Tabellacorrispondenze_51_70DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabellacorrispondenze_51_70 = CType(Me.Table,Tabellacorrispondenze_51_70DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROG() As Integer
            Get
                Return CType(Me(Me.tableTabellacorrispondenze_51_70.PROGColumn),Integer)
            End Get
            Set
                Me(Me.tableTabellacorrispondenze_51_70.PROGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEGNO_IN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabellacorrispondenze_51_70.SEGNO_INColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEGNO_IN' in table 'Tabellacorrispondenze_51_70' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabellacorrispondenze_51_70.SEGNO_INColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ART_IN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabellacorrispondenze_51_70.ART_INColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_IN' in table 'Tabellacorrispondenze_51_70' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabellacorrispondenze_51_70.ART_INColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIFF_IN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabellacorrispondenze_51_70.DIFF_INColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFF_IN' in table 'Tabellacorrispondenze_51_70' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabellacorrispondenze_51_70.DIFF_INColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEGNO_OUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabellacorrispondenze_51_70.SEGNO_OUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEGNO_OUT' in table 'Tabellacorrispondenze_51_70' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabellacorrispondenze_51_70.SEGNO_OUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ART_OUT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabellacorrispondenze_51_70.ART_OUTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_OUT' in table 'Tabellacorrispondenze_51_70' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabellacorrispondenze_51_70.ART_OUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIFF_OUT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabellacorrispondenze_51_70.DIFF_OUTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFF_OUT' in table 'Tabellacorrispondenze_51_70' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabellacorrispondenze_51_70.DIFF_OUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSEGNO_INNull() As Boolean
            Return Me.IsNull(Me.tableTabellacorrispondenze_51_70.SEGNO_INColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSEGNO_INNull()
            Me(Me.tableTabellacorrispondenze_51_70.SEGNO_INColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsART_INNull() As Boolean
            Return Me.IsNull(Me.tableTabellacorrispondenze_51_70.ART_INColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetART_INNull()
            Me(Me.tableTabellacorrispondenze_51_70.ART_INColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIFF_INNull() As Boolean
            Return Me.IsNull(Me.tableTabellacorrispondenze_51_70.DIFF_INColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIFF_INNull()
            Me(Me.tableTabellacorrispondenze_51_70.DIFF_INColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSEGNO_OUTNull() As Boolean
            Return Me.IsNull(Me.tableTabellacorrispondenze_51_70.SEGNO_OUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSEGNO_OUTNull()
            Me(Me.tableTabellacorrispondenze_51_70.SEGNO_OUTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsART_OUTNull() As Boolean
            Return Me.IsNull(Me.tableTabellacorrispondenze_51_70.ART_OUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetART_OUTNull()
            Me(Me.tableTabellacorrispondenze_51_70.ART_OUTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIFF_OUTNull() As Boolean
            Return Me.IsNull(Me.tableTabellacorrispondenze_51_70.DIFF_OUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIFF_OUTNull()
            Me(Me.tableTabellacorrispondenze_51_70.DIFF_OUTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TIS_Search_LightRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIS_Search_Light As TIS_Search_LightDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIS_Search_Light = CType(Me.Table,TIS_Search_LightDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTER() As Double
            Get
                Return CType(Me(Me.tableTIS_Search_Light.COUNTERColumn),Double)
            End Get
            Set
                Me(Me.tableTIS_Search_Light.COUNTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_SEARCH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Search_Light.ID_SEARCHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_SEARCH' in table 'TIS_Search_Light' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Search_Light.ID_SEARCHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODE_ART() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Search_Light.CODE_ARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODE_ART' in table 'TIS_Search_Light' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Search_Light.CODE_ARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODE_ART_DIFF() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Search_Light.CODE_ART_DIFFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODE_ART_DIFF' in table 'TIS_Search_Light' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Search_Light.CODE_ART_DIFFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SELECTION_GROUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Search_Light.SELECTION_GROUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SELECTION_GROUP' in table 'TIS_Search_Light' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Search_Light.SELECTION_GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_SYMBOL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Search_Light.ID_SYMBOLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_SYMBOL' in table 'TIS_Search_Light' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Search_Light.ID_SYMBOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCRI_SYMBOL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Search_Light.DESCRI_SYMBOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRI_SYMBOL' in table 'TIS_Search_Light' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Search_Light.DESCRI_SYMBOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_POLES() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Search_Light.ID_POLESColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_POLES' in table 'TIS_Search_Light' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Search_Light.ID_POLESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCRI_POLES() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Search_Light.DESCRI_POLESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRI_POLES' in table 'TIS_Search_Light' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Search_Light.DESCRI_POLESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHASE_CALIBRATION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Search_Light.PHASE_CALIBRATIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHASE_CALIBRATION' in table 'TIS_Search_Light' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Search_Light.PHASE_CALIBRATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WATT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Search_Light.WATTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WATT' in table 'TIS_Search_Light' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Search_Light.WATTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_ART_PICTURE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Search_Light.ID_ART_PICTUREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_ART_PICTURE' in table 'TIS_Search_Light' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Search_Light.ID_ART_PICTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FILE_ART_PICTURE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIS_Search_Light.FILE_ART_PICTUREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FILE_ART_PICTURE' in table 'TIS_Search_Light' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_Search_Light.FILE_ART_PICTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_SEARCHNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Search_Light.ID_SEARCHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_SEARCHNull()
            Me(Me.tableTIS_Search_Light.ID_SEARCHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCODE_ARTNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Search_Light.CODE_ARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCODE_ARTNull()
            Me(Me.tableTIS_Search_Light.CODE_ARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCODE_ART_DIFFNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Search_Light.CODE_ART_DIFFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCODE_ART_DIFFNull()
            Me(Me.tableTIS_Search_Light.CODE_ART_DIFFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSELECTION_GROUPNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Search_Light.SELECTION_GROUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSELECTION_GROUPNull()
            Me(Me.tableTIS_Search_Light.SELECTION_GROUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_SYMBOLNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Search_Light.ID_SYMBOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_SYMBOLNull()
            Me(Me.tableTIS_Search_Light.ID_SYMBOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDESCRI_SYMBOLNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Search_Light.DESCRI_SYMBOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDESCRI_SYMBOLNull()
            Me(Me.tableTIS_Search_Light.DESCRI_SYMBOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_POLESNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Search_Light.ID_POLESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_POLESNull()
            Me(Me.tableTIS_Search_Light.ID_POLESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDESCRI_POLESNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Search_Light.DESCRI_POLESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDESCRI_POLESNull()
            Me(Me.tableTIS_Search_Light.DESCRI_POLESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPHASE_CALIBRATIONNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Search_Light.PHASE_CALIBRATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPHASE_CALIBRATIONNull()
            Me(Me.tableTIS_Search_Light.PHASE_CALIBRATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWATTNull() As Boolean
            Return Me.IsNull(Me.tableTIS_Search_Light.WATTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWATTNull()
            Me(Me.tableTIS_Search_Light.WATTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_ART_PICTURENull() As Boolean
            Return Me.IsNull(Me.tableTIS_Search_Light.ID_ART_PICTUREColumn)
        End Function
        
    End Class
    
End Class
