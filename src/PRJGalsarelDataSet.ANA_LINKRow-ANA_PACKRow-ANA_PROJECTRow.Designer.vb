Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ANA_LINKRow
        Inherits Global.System.Data.DataRow
        
        Private tableANA_LINK As ANA_LINKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIS_FOR_GENull()
            Me(Me.tableANA_LINK.IS_FOR_GEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINSERTEDNull() As Boolean
            Return Me.IsNull(Me.tableANA_LINK.INSERTEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINSERTEDNull()
            Me(Me.tableANA_LINK.INSERTEDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ANA_PACKRow
        Inherits Global.System.Data.DataRow
        
        Private tableANA_PACK As ANA_PACKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableANA_PACK = CType(Me.Table,ANA_PACKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_pack() As Double
            Get
                Return CType(Me(Me.tableANA_PACK.id_packColumn),Double)
            End Get
            Set
                Me(Me.tableANA_PACK.id_packColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Sistema() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_PACK.id_SistemaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_Sistema' in table 'ANA_PACK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PACK.id_SistemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Pack_REF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_PACK.id_Pack_REFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_Pack_REF' in table 'ANA_PACK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PACK.id_Pack_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Descri_Pack() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_PACK.Descri_PackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descri_Pack' in table 'ANA_PACK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PACK.Descri_PackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_SistemaNull() As Boolean
            Return Me.IsNull(Me.tableANA_PACK.id_SistemaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_SistemaNull()
            Me(Me.tableANA_PACK.id_SistemaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_Pack_REFNull() As Boolean
            Return Me.IsNull(Me.tableANA_PACK.id_Pack_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_Pack_REFNull()
            Me(Me.tableANA_PACK.id_Pack_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescri_PackNull() As Boolean
            Return Me.IsNull(Me.tableANA_PACK.Descri_PackColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescri_PackNull()
            Me(Me.tableANA_PACK.Descri_PackColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ANA_PROJECTRow
        Inherits Global.System.Data.DataRow
        
        Private tableANA_PROJECT As ANA_PROJECTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableANA_PROJECT = CType(Me.Table,ANA_PROJECTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHK_Progetto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.CHK_ProgettoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHK_Progetto' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.CHK_ProgettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Progetto() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.ProgettoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Progetto' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.ProgettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHK_Descrizione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.CHK_DescrizioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHK_Descrizione' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.CHK_DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descrizione' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHK_Tipologia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.CHK_TipologiaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHK_Tipologia' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.CHK_TipologiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tipologia() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.TipologiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipologia' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.TipologiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHK_Note() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.CHK_NoteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHK_Note' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.CHK_NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHK_Disegno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.CHK_DisegnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHK_Disegno' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.CHK_DisegnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Disegno() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.DisegnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disegno' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.DisegnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHK_Data() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.CHK_DataColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHK_Data' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.CHK_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHK_Esecutore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.CHK_EsecutoreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHK_Esecutore' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.CHK_EsecutoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Esecutore() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.EsecutoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Esecutore' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.EsecutoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHK_Aggiornamento() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.CHK_AggiornamentoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHK_Aggiornamento' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.CHK_AggiornamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aggiornamento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.AggiornamentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aggiornamento' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.AggiornamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHK_Nome_Azienda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.CHK_Nome_AziendaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHK_Nome_Azienda' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.CHK_Nome_AziendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nome_Azienda() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.Nome_AziendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome_Azienda' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.Nome_AziendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHK_Descri_Azienda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.CHK_Descri_AziendaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHK_Descri_Azienda' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.CHK_Descri_AziendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Descri_Azienda() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.Descri_AziendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descri_Azienda' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.Descri_AziendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHK_Logo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.CHK_LogoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHK_Logo' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.CHK_LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zoom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_PROJECT.ZoomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zoom' in table 'ANA_PROJECT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_PROJECT.ZoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHK_ProgettoNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.CHK_ProgettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHK_ProgettoNull()
            Me(Me.tableANA_PROJECT.CHK_ProgettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProgettoNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.ProgettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProgettoNull()
            Me(Me.tableANA_PROJECT.ProgettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHK_DescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.CHK_DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHK_DescrizioneNull()
            Me(Me.tableANA_PROJECT.CHK_DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableANA_PROJECT.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHK_TipologiaNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.CHK_TipologiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHK_TipologiaNull()
            Me(Me.tableANA_PROJECT.CHK_TipologiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipologiaNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.TipologiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipologiaNull()
            Me(Me.tableANA_PROJECT.TipologiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHK_NoteNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.CHK_NoteColumn)
        End Function
        
    End Class
    
End Class
