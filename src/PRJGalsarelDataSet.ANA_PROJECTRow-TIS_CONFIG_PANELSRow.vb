' Gives typed, column-by-column access to two tables of the project dataset. ANA_PROJECTRow adds
' helpers that either test a column for DBNull or write DBNull into it. TIS_CONFIG_PANELSRow
' exposes each TIS_CONFIG_PANELS column as a typed property. Every member reaches its field the
' same way: the row's cached typed table reference supplies the DataColumn object, and the DataRow
' indexer holds the storage, events and change tracking. Typed getters convert the boxed value
' with CType and turn a failed conversion into StrongTypingException, so callers must keep DBNull
' out of a column, or catch that exception, before reading it through a property.
Imports System.CodeDom.Compiler

Partial Public Class PRJGalsarelDataSet
    Inherits DataSet
    
    Partial Public Class ANA_PROJECTRow
        Inherits DataRow
        
        ''' <summary>
        ''' Clears CHK_Note by storing System.Convert.DBNull, the value DataRow treats as a missing
        ''' field. The write goes through the row indexer, so it raises the table's ColumnChanging
        ''' and ColumnChanged events and moves a row in the Unchanged state to Modified.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHK_NoteNull()
            ' If CHK_Note is declared with AllowDBNull set to False, this assignment throws
            ' NoNullAllowedException instead of clearing the field, and the previous value stays
            ' in place.
            Me(Me.tableANA_PROJECT.CHK_NoteColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports True only when the stored value is DBNull, which is what SetNoteNull leaves
        ''' behind. Any stored text, whatever its content, reports False.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNoteNull() As Boolean
            ' DataRow.IsNull reads the row's default version, so on a row already marked Deleted
            ' this call throws DeletedRowInaccessibleException rather than returning a result.
            Return Me.IsNull(Me.tableANA_PROJECT.NoteColumn)
        End Function
        
        ''' <summary>
        ''' After this runs, IsNoteNull returns True until a new value is written to Note or the
        ''' change is undone with RejectChanges.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNoteNull()
            ' Indexing by the DataColumn object instead of the column name avoids a name lookup.
            ' It throws ArgumentException if the column belongs to a different table.
            Me(Me.tableANA_PROJECT.NoteColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CHK_Disegno and Disegno are separate columns with separate helpers. Testing or clearing
        ''' one never reads or changes the other, so code that keeps them in step has to call both.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHK_DisegnoNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.CHK_DisegnoColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHK_DisegnoNull()
            ' Between BeginEdit and EndEdit this write lands in the row's Proposed version, and
            ' CancelEdit discards it, leaving CHK_Disegno with its earlier value.
            Me(Me.tableANA_PROJECT.CHK_DisegnoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: right after SetDisegnoNull, this returns True. Once a value is assigned to the
        ''' Disegno column again, it returns False.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisegnoNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.DisegnoColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisegnoNull()
            Me(Me.tableANA_PROJECT.DisegnoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as null here, so a column holding its type's default value still
        ''' reports False.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHK_DataNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.CHK_DataColumn)
        End Function
        
        ''' <summary>
        ''' A ColumnChanging handler on the table sees DBNull as the proposed value and can stop the
        ''' write by throwing. The exception then leaves this method and CHK_Data is unchanged.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHK_DataNull()
            Me(Me.tableANA_PROJECT.CHK_DataColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataNull() As Boolean
            ' Reads the current value without converting it, so unlike a typed getter it never
            ' throws on DBNull for a live row.
            Return Me.IsNull(Me.tableANA_PROJECT.DataColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataNull()
            Me(Me.tableANA_PROJECT.DataColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Follows the same test pattern as the helpers above and shares no state with them beyond
        ''' the row's storage.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHK_EsecutoreNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.CHK_EsecutoreColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHK_EsecutoreNull()
            ' On a detached row, one created by the table but not yet added to its Rows, the value
            ' is stored but RowState stays Detached, so no change is recorded until the row is
            ' added.
            Me(Me.tableANA_PROJECT.CHK_EsecutoreColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEsecutoreNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.EsecutoreColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEsecutoreNull()
            Me(Me.tableANA_PROJECT.EsecutoreColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True for a freshly added row only if CHK_Aggiornamento got no value and no
        ''' non-null default when the row was created.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHK_AggiornamentoNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.CHK_AggiornamentoColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHK_AggiornamentoNull()
            ' Outside BeginEdit each such write is its own edit, raising RowChanging and
            ' RowChanged per column. Clearing several columns inside one BeginEdit and EndEdit
            ' raises RowChanged once at the end.
            Me(Me.tableANA_PROJECT.CHK_AggiornamentoColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAggiornamentoNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.AggiornamentoColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAggiornamentoNull()
            Me(Me.tableANA_PROJECT.AggiornamentoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CHK_Nome_Azienda and Nome_Azienda are tested independently; a True from one says nothing
        ''' about the other.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHK_Nome_AziendaNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.CHK_Nome_AziendaColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHK_Nome_AziendaNull()
            ' Once the row is Modified, DataSet.HasChanges and DataTable.GetChanges include it, so
            ' this clear is carried into any change set taken afterwards.
            Me(Me.tableANA_PROJECT.CHK_Nome_AziendaColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNome_AziendaNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.Nome_AziendaColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNome_AziendaNull()
            Me(Me.tableANA_PROJECT.Nome_AziendaColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CHK_Descri_Azienda, read from the row's default version like every IsNull
        ''' call here.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHK_Descri_AziendaNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.CHK_Descri_AziendaColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHK_Descri_AziendaNull()
            ' AcceptChanges after this call makes DBNull the original value of CHK_Descri_Azienda,
            ' so a later RejectChanges no longer brings back the older value.
            Me(Me.tableANA_PROJECT.CHK_Descri_AziendaColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescri_AziendaNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.Descri_AziendaColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescri_AziendaNull()
            Me(Me.tableANA_PROJECT.Descri_AziendaColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only CHK_Logo; the Logo column has its own test below.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHK_LogoNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.CHK_LogoColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHK_LogoNull()
            Me(Me.tableANA_PROJECT.CHK_LogoColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.LogoColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLogoNull()
            ' Works the same whatever Logo's data type is, because DBNull is accepted by any
            ' column that allows nulls.
            Me(Me.tableANA_PROJECT.LogoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Zoom has no CHK_ companion column among these helpers, unlike the pairs above.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZoomNull() As Boolean
            Return Me.IsNull(Me.tableANA_PROJECT.ZoomColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZoomNull()
            ' Clearing Zoom through the indexer fires the same ColumnChanging and ColumnChanged
            ' events as a normal assignment, so handlers cannot tell a clear from an edit except
            ' by the DBNull value.
            Me(Me.tableANA_PROJECT.ZoomColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TIS_CONFIG_PANELSRow
        Inherits DataRow
        
        ''' <summary>
        ''' Set once in the constructor so each property reaches its DataColumn through the typed
        ''' table without casting Me.Table again. Every accessor in this class depends on it.
        ''' </summary>
        Private tableTIS_CONFIG_PANELS As TIS_CONFIG_PANELSDataTable
        
        ''' <summary>
        ''' Friend and fed a DataRowBuilder, so rows are made by the owning table, for example
        ''' through NewRow, rather than constructed by callers.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is available only after MyBase.New has bound the row to its table. CType
            ' throws InvalidCastException if that table is not a TIS_CONFIG_PANELSDataTable.
            Me.tableTIS_CONFIG_PANELS = CType(Me.Table,TIS_CONFIG_PANELSDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_PANEL() As Integer
            Get
                ' Unlike the other getters there is no Try here, so a DBNull in ID_PANEL surfaces
                ' as a plain InvalidCastException. A stored Int32 such as 42 comes back as 42.
                Return CType(Me(Me.tableTIS_CONFIG_PANELS.ID_PANELColumn),Integer)
            End Get
            Set
                ' If the table holds a unique constraint on ID_PANEL, assigning a value another
                ' row already has raises ConstraintException.
                Me(Me.tableTIS_CONFIG_PANELS.ID_PANELColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Descri() As String
            Get
                Try 
                    ' CType from Object follows Visual Basic conversion rules; DBNull cannot be
                    ' converted to String, which produces the InvalidCastException caught below.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.DescriColumn),String)
                Catch e As InvalidCastException
                    ' The original InvalidCastException becomes InnerException, and the message
                    ' names both the column and the table.
                    Throw New StrongTypingException("The value for column 'Descri' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing here throws ArgumentException, because the row indexer accepts
                ' DBNull but not a null reference for a missing value.
                Me(Me.tableTIS_CONFIG_PANELS.DescriColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Standard_947_898() As String
            Get
                Try 
                    ' Stored text is returned as is; a DBNull field raises StrongTypingException
                    ' instead of returning Nothing.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.Standard_947_898Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Standard_947_898' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.Standard_947_898Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I_ICU_ICS() As String
            Get
                Try 
                    ' Same guarded read as Descri, applied to I_ICU_ICS.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.I_ICU_ICSColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'I_ICU_ICS' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.I_ICU_ICSColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Section_PE() As Integer
            Get
                Try 
                    ' Example: a stored 16 returns 16; a DBNull value fails the conversion and is
                    ' rethrown as StrongTypingException naming Section_PE.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.Section_PEColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Section_PE' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer parameter cannot carry DBNull, so this setter can change Section_PE
                ' but never clear it.
                Me(Me.tableTIS_CONFIG_PANELS.Section_PEColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Section_N() As Integer
            Get
                Try 
                    ' Guarded Integer read of Section_N; the cast rules match Section_PE above.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.Section_NColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Section_N' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.Section_NColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modules() As Integer
            Get
                Try 
                    ' Modules is read the same way, so reading an unset Modules throws rather than
                    ' yielding zero.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.ModulesColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Modules' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.ModulesColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INtoIB() As Integer
            Get
                Try 
                    ' INtoIB uses the same guarded Integer conversion.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.INtoIBColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'INtoIB' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.INtoIBColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Backup() As Boolean
            Get
                Try 
                    ' A stored True or False returns unchanged; only a failed conversion such as
                    ' DBNull reaches the Catch.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.BackupColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Backup' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Boolean is boxed and stored; the column converts it to its own data type or
                ' throws ArgumentException.
                Me(Me.tableTIS_CONFIG_PANELS.BackupColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Morsetti() As Boolean
            Get
                Try 
                    ' Morsetti follows the same Boolean pattern as Backup.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.MorsettiColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Morsetti' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.MorsettiColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sez_min() As Double
            Get
                Try 
                    ' A stored Double such as 2.5 returns 2.5; a DBNull field raises
                    ' StrongTypingException.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.Sez_minColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Sez_min' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.Sez_minColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property In_min() As Double
            Get
                Try 
                    ' In_min is read with the same Double conversion as Sez_min.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.In_minColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'In_min' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.In_minColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Max_Serie() As Integer
            Get
                Try 
                    ' Guarded Integer read of Max_Serie.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.Max_SerieColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Max_Serie' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.Max_SerieColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    ' This Note belongs to TIS_CONFIG_PANELS and is unrelated to the Note column
                    ' handled by ANA_PROJECTRow above.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.NoteColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Note' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing throws ArgumentException here as for Descri.
                Me(Me.tableTIS_CONFIG_PANELS.NoteColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIFF_A() As Boolean
            Get
                Try 
                    ' The four DIFF_ flags are separate columns, each read with the same guarded
                    ' Boolean conversion.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.DIFF_AColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DIFF_A' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.DIFF_AColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIFF_AC() As Boolean
            Get
                Try 
                    ' Guarded Boolean read of DIFF_AC.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.DIFF_ACColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DIFF_AC' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.DIFF_ACColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIFF_HPI() As Boolean
            Get
                Try 
                    ' Guarded Boolean read of DIFF_HPI.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.DIFF_HPIColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DIFF_HPI' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.DIFF_HPIColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIFF_S() As Boolean
            Get
                Try 
                    ' Guarded Boolean read of DIFF_S.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.DIFF_SColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DIFF_S' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.DIFF_SColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Icc() As Double
            Get
                Try 
                    ' Icc is read as Double; a DBNull field raises StrongTypingException.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.IccColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Icc' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.IccColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property File_TiQ() As String
            Get
                Try 
                    ' File_TiQ is returned as stored text, guarded like the other String columns.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.File_TiQColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'File_TiQ' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIS_CONFIG_PANELS.File_TiQColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POWER_DISSIPATED() As Single
            Get
                Try 
                    ' Converted to Single, which keeps about seven significant digits, so a value
                    ' with more precision comes back rounded.
                    Return CType(Me(Me.tableTIS_CONFIG_PANELS.POWER_DISSIPATEDColumn),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'POWER_DISSIPATED' in table 'TIS_CONFIG_PANELS' is DBNull.", e)
                End Try
            End Get
            Set
                ' Callers passing a Double must narrow it to Single first, and the lost precision
                ' is not recovered on the next read.
                Me(Me.tableTIS_CONFIG_PANELS.POWER_DISSIPATEDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
