' Defines strongly typed in-memory tables inside the GalsaRelDataSet DataSet: ANA_IO, keyed by the
' pair Id_IO/Id_Blocco, and ANA_PACK, keyed by ID_Pack. Each table builds its columns and
' constraints in InitClass and keeps the DataColumn objects in private fields. InitVars rebinds
' those fields by name whenever the base class has produced the columns itself, as after
' deserialization or Clone. Rows are created through NewRowFromBuilder, so each row a table makes
' is its typed row class, and the base row notifications are re-raised as typed events.
' GetTypedTableSchema supplies the table's XML schema and adds the DataSet schema to the caller's
' set unless an identical one is already there.
Option Strict Off
Option Explicit On

Partial Public Class GalsaRelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ANA_IODataTable
        Inherits Global.System.Data.TypedTableBase(Of ANA_IORow)
        
        ''' <summary>
        ''' Builds the fifteen ANA_IO columns in a fixed order, from Id_IO to DeltaY_Link; that
        ''' order is also the ItemArray order, so any code passing row values by position must
        ''' follow it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Every column uses MappingType.Element, so in XML each value is written as a child
            ' element of the row rather than as an attribute; the Nothing argument means no
            ' computed expression.
            Me.columnId_IO = New Global.System.Data.DataColumn("Id_IO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_IO)
            Me.columnId_Blocco = New Global.System.Data.DataColumn("Id_Blocco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Blocco)
            Me.columnIO_InOut = New Global.System.Data.DataColumn("IO_InOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO_InOut)
            Me.columnIO_Type = New Global.System.Data.DataColumn("IO_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO_Type)
            Me.columnIO_Passthrough = New Global.System.Data.DataColumn("IO_Passthrough", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO_Passthrough)
            Me.columnIO_Loads = New Global.System.Data.DataColumn("IO_Loads", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO_Loads)
            Me.columnLink_Type = New Global.System.Data.DataColumn("Link_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLink_Type)
            Me.columnIO_BUS = New Global.System.Data.DataColumn("IO_BUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO_BUS)
            Me.columnIO_Z = New Global.System.Data.DataColumn("IO_Z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO_Z)
            Me.columnIO_N = New Global.System.Data.DataColumn("IO_N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO_N)
            Me.columnIO_Top = New Global.System.Data.DataColumn("IO_Top", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO_Top)
            Me.columnIO_Left = New Global.System.Data.DataColumn("IO_Left", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO_Left)
            Me.columnLink_Style = New Global.System.Data.DataColumn("Link_Style", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLink_Style)
            Me.columnDeltaX_Link = New Global.System.Data.DataColumn("DeltaX_Link", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeltaX_Link)
            Me.columnDeltaY_Link = New Global.System.Data.DataColumn("DeltaY_Link", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeltaY_Link)
            ' The final True makes this composite constraint the table's primary key over Id_IO
            ' plus Id_Blocco. The pairs (1,10) and (1,11) can coexist, but adding a second (1,10)
            ' raises a ConstraintException, and Rows.Find then needs both values.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_IO, Me.columnId_Blocco}, true))
            ' Both key columns reject DBNull, so a row must have Id_IO and Id_Blocco set before it
            ' is added to the table.
            Me.columnId_IO.AllowDBNull = false
            Me.columnId_Blocco.AllowDBNull = false
            ' String columns are capped at 50 characters; assigning a longer value throws an
            ' ArgumentException. The Integer and Boolean columns carry no length limit.
            Me.columnIO_InOut.MaxLength = 50
            Me.columnIO_Type.MaxLength = 50
            Me.columnLink_Type.MaxLength = 50
            Me.columnIO_BUS.MaxLength = 50
            Me.columnIO_Z.MaxLength = 50
            Me.columnIO_N.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewANA_IORow() As ANA_IORow
            ' NewRow goes through NewRowFromBuilder below, so the cast always holds; the returned
            ' row is detached and joins the table only when it is added.
            Return CType(Me.NewRow,ANA_IORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override is what makes NewRow and the base loading code build ANA_IORow
            ' instances; the casts in the typed members depend on it.
            Return New ANA_IORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, which uses it when it needs the row
            ' type, for example to build typed row arrays.
            Return GetType(ANA_IORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, then the typed event. The check on the hidden backing
            ' field skips building the typed event arguments when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.ANA_IORowChangedEvent) Is Nothing) Then
                RaiseEvent ANA_IORowChanged(Me, New ANA_IORowChangeEvent(CType(e.Row,ANA_IORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied, with the typed row and the DataRowAction
            ' describing the pending change.
            MyBase.OnRowChanging(e)
            If (Not (Me.ANA_IORowChangingEvent) Is Nothing) Then
                RaiseEvent ANA_IORowChanging(Me, New ANA_IORowChangeEvent(CType(e.Row,ANA_IORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row has been marked deleted; the row still exists in memory, but
            ' reading its current values is no longer possible.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ANA_IORowDeletedEvent) Is Nothing) Then
                RaiseEvent ANA_IORowDeleted(Me, New ANA_IORowChangeEvent(CType(e.Row,ANA_IORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ANA_IORowDeletingEvent) Is Nothing) Then
                RaiseEvent ANA_IORowDeleting(Me, New ANA_IORowChangeEvent(CType(e.Row,ANA_IORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveANA_IORow(ByVal row As ANA_IORow)
            ' Rows.Remove deletes the row and also drops it from the collection at once. No
            ' Deleted-state record remains for a later database update, unlike calling Delete on
            ' the row.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The table is exposed as an open complex type: a sequence holding any elements from
            ' the XML Schema namespace (the inline schema), then any elements from the diffgram
            ' namespace (the data). Two fixed attributes name the DataSet namespace and the table
            ' type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is created only to read its Namespace and its
            ' serializable schema.
            Dim ds As GalsaRelDataSet = New GalsaRelDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The schema part may appear zero to unbounded times, while the diffgram part must
            ' appear at least once; Lax processing validates content only where a matching schema
            ' is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ANA_IODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the caller's set already holds schemas for the same target namespace, each one
            ' is compared byte for byte with this DataSet's schema. An identical match returns
            ' early, so the same schema is never added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The second stream is reused for each candidate, so it is truncated
                        ' before the candidate is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first rules out most candidates without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test until a mismatch or the end
                            ' of s1. With 100-byte streams that differ at index 40, the loop stops
                            ' with s1.Position at 41. That is short of 100, so there is no match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equal to Length means every byte matched, so the existing
                            ' schema is reused and dsSchema is not added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched byte for byte; the
            ' DataSet schema is then registered in the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ANA_PACKDataTable
        Inherits Global.System.Data.TypedTableBase(Of ANA_PACKRow)
        
        ''' <summary>
        ''' Column fields are set by InitClass on normal construction and by InitVars after
        ''' deserialization or cloning; the typed accessors return them directly.
        ''' </summary>
        Private columnID_Pack As Global.System.Data.DataColumn
        
        Private columnDescri_Pack As Global.System.Data.DataColumn
        
        Private columnCodice_Pack As Global.System.Data.DataColumn
        
        Private columnId_Blocco As Global.System.Data.DataColumn
        
        Private columnDescri_Blocco As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass. BeginInit and EndInit bracket the column and
        ''' constraint setup so the table is in its initializing state while the schema is built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ANA_PACK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns. The source
        ''' table must belong to a DataSet, because its DataSet properties are read unconditionally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value; otherwise the new table keeps inheriting them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name strings, not by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column. It is Nothing if neither InitClass nor InitVars has assigned
        ''' it, or if InitVars found no column with that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_PackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Pack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Descri_PackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescri_Pack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Codice_PackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Pack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_BloccoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Blocco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Descri_BloccoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescri_Blocco
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted. Browsable(False) hides the property from design-time property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes into Rows and casts the result; an out-of-range index throws from the underlying
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ANA_PACKRow
            Get
                Return CType(Me.Rows(index),ANA_PACKRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the On* overrides further down, each only when at
        ''' least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_PACKRowChanging As ANA_PACKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_PACKRowChanged As ANA_PACKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_PACKRowDeleting As ANA_PACKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_PACKRowDeleted As ANA_PACKRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewANA_PACKRow and still be detached; a row already in a table
        ''' is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddANA_PACKRow(ByVal row As ANA_PACKRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are assigned by position in column order: ID_Pack, Descri_Pack, Codice_Pack,
        ''' Id_Blocco, Descri_Blocco. Calling this twice with ID_Pack 3.0 throws a
        ''' ConstraintException on the second Rows.Add, and that row is not kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddANA_PACKRow(ByVal ID_Pack As Double, ByVal Descri_Pack As String, ByVal Codice_Pack As String, ByVal Id_Blocco As Integer, ByVal Descri_Blocco As String) As ANA_PACKRow
            Dim rowANA_PACKRow As ANA_PACKRow = CType(Me.NewRow,ANA_PACKRow)
            Dim columnValuesArray() As Object = New Object() {ID_Pack, Descri_Pack, Codice_Pack, Id_Blocco, Descri_Blocco}
            ' Assigning ItemArray checks each value against its column's type and MaxLength, so a
            ' 300-character Descri_Pack fails here, before the row reaches the table.
            rowANA_PACKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowANA_PACKRow)
            Return rowANA_PACKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID_Pack(ByVal ID_Pack As Double) As ANA_PACKRow
            ' Looks the row up through the ID_Pack primary key and returns Nothing when no row
            ' matches. The Double comparison is exact, so 1.0 and 1.0000001 are different keys.
            Return CType(Me.Rows.Find(New Object() {ID_Pack}),ANA_PACKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' After the base Clone, InitVars rebinds the column fields by name to the clone's own
            ' columns, so its typed accessors do not point at another table's columns.
            Dim cln As ANA_PACKDataTable = CType(MyBase.Clone,ANA_PACKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy logic build an ANA_PACKDataTable rather than a plain
            ' DataTable.
            Return New ANA_PACKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name; a missing name leaves the field Nothing without
            ' raising an error.
            Me.columnID_Pack = MyBase.Columns("ID_Pack")
            Me.columnDescri_Pack = MyBase.Columns("Descri_Pack")
            Me.columnCodice_Pack = MyBase.Columns("Codice_Pack")
            Me.columnId_Blocco = MyBase.Columns("Id_Blocco")
            Me.columnDescri_Blocco = MyBase.Columns("Descri_Blocco")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID_Pack is stored as a Double, which is why FindByID_Pack and the AddANA_PACKRow
            ' overload take a Double key.
            Me.columnID_Pack = New Global.System.Data.DataColumn("ID_Pack", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Pack)
            Me.columnDescri_Pack = New Global.System.Data.DataColumn("Descri_Pack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri_Pack)
            Me.columnCodice_Pack = New Global.System.Data.DataColumn("Codice_Pack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Pack)
            Me.columnId_Blocco = New Global.System.Data.DataColumn("Id_Blocco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Blocco)
            Me.columnDescri_Blocco = New Global.System.Data.DataColumn("Descri_Blocco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri_Blocco)
            ' The True flag makes ID_Pack the primary key, which is what Rows.Find in
            ' FindByID_Pack relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Pack}, true))
            ' The key column rejects DBNull, so every row needs an ID_Pack value before it is
            ' added.
            Me.columnID_Pack.AllowDBNull = false
            Me.columnID_Pack.Unique = true
            ' Descri_Pack allows 255 characters, and the code and block-description strings allow
            ' 50 each; longer values are rejected when assigned.
            Me.columnDescri_Pack.MaxLength = 255
            Me.columnCodice_Pack.MaxLength = 50
            Me.columnDescri_Blocco.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewANA_PACKRow() As ANA_PACKRow
            ' Returns a detached typed row built through NewRowFromBuilder; set its values and
            ' pass it to AddANA_PACKRow.
            Return CType(Me.NewRow,ANA_PACKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override is what makes NewRow produce ANA_PACKRow instances, so the casts in
            ' this class succeed.
            Return New ANA_PACKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table for the places where it needs the row
            ' type.
            Return GetType(ANA_PACKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, then the typed ANA_PACKRowChanged event, which carries
            ' the typed row and the action taken.
            MyBase.OnRowChanged(e)
            If (Not (Me.ANA_PACKRowChangedEvent) Is Nothing) Then
                RaiseEvent ANA_PACKRowChanged(Me, New ANA_PACKRowChangeEvent(CType(e.Row,ANA_PACKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied, so handlers see the pending action on the typed
            ' row.
            MyBase.OnRowChanging(e)
            If (Not (Me.ANA_PACKRowChangingEvent) Is Nothing) Then
                RaiseEvent ANA_PACKRowChanging(Me, New ANA_PACKRowChangeEvent(CType(e.Row,ANA_PACKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row has been marked deleted; its current values can no longer be
            ' read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ANA_PACKRowDeletedEvent) Is Nothing) Then
                RaiseEvent ANA_PACKRowDeleted(Me, New ANA_PACKRowChangeEvent(CType(e.Row,ANA_PACKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ANA_PACKRowDeletingEvent) Is Nothing) Then
                RaiseEvent ANA_PACKRowDeleting(Me, New ANA_PACKRowChangeEvent(CType(e.Row,ANA_PACKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveANA_PACKRow(ByVal row As ANA_PACKRow)
            ' Removes the row entirely instead of marking it Deleted, so no pending delete remains
            ' for a later database update.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
