' Part of a strongly typed DataSet: a schema hook that XML serialization calls to describe a
' table, and a typed table whose rows carry 26 named columns. GetTypedTableSchema builds a complex
' type that admits an inline XML Schema followed by a diffgram. It also registers the whole
' DataSet schema in the caller's XmlSchemaSet unless an identical serialized copy is already
' there. The legend table keeps one DataColumn field per column, and InitVars fills those fields
' by name; the serialization constructor and Clone both call it, so a table built without the
' public constructor still has working column properties. Rows enter either as prepared typed rows
' or through a value overload that fills ItemArray in column order, and FindByPRODUCT_ID looks
' them up with a single-value primary-key search.
Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_CONFIG_PROJECTDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_CONFIG_PROJECTRow)
        
        ''' <summary>
        ''' Returns the complex type XML serialization uses to describe this table, and makes sure
        ''' the DataSet's own schema is in xs. The schema is added at most once: when xs already
        ''' holds a schema for the same target namespace that serializes to the same bytes, the type
        ''' is returned without touching xs. Calling it twice with the same set therefore adds
        ''' nothing the second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' This type is the return value on every path; only its particle and two fixed
            ' attributes are filled in, and the schema registration below does not change it.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance supplies both the namespace used for the fixed
            ' attribute and the serializable schema that is compared and registered.
            Dim ds As PRJGalsarelDataSet = New PRJGalsarelDataSet()
            ' The first wildcard accepts any number of elements, including none, from the XML
            ' Schema namespace, so an inline schema may come before the data; Decimal.MaxValue as
            ' MaxOccurs stands for unbounded.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only where a matching declaration is known
            ' and otherwise lets them through.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one diffgram element; MaxOccurs is left at its
            ' default of one, so exactly one diffgram element is allowed after the optional schema
            ' elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes carry the DataSet namespace and the table type name, so a reader of
            ' the schema can tell which typed table this type stands for.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TIS_CONFIG_PROJECTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema of the whole DataSet is registered, not a schema for this table alone, so
            ' every table type in the set resolves against one shared schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison is needed only when xs already has schemas under the same target
            ' namespace; otherwise control goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is written once into s1, and each schema already in xs
                    ' is written into s2 in turn for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before every candidate is written, so an earlier, longer
                        ' schema cannot leave trailing bytes that would change its length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first as a cheap filter; schemas of different
                        ' sizes are skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, because each ReadByte moves
                            ' its stream forward even when the bytes differ. With two 3-byte
                            ' streams that differ at the second byte, the loop stops with Position
                            ' at 2, which is not 3, so the next candidate is tried. When all bytes
                            ' match, Position reaches Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already registered, so the type is
                                ' returned and dsSchema is not added a second time.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or none of them serialized to the
            ' same bytes.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TIS_GE_LEGEND_DATIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_GE_LEGEND_DATIRow)
        
        ''' <summary>
        ''' Each column field holds a DataColumn from this table's own Columns collection. InitVars
        ''' assigns it by column name, and the matching read-only property returns it, so callers
        ''' can reach a column without a string lookup.
        ''' </summary>
        Private columnPRODUCT_ID As Global.System.Data.DataColumn
        
        Private columnGE_ID As Global.System.Data.DataColumn
        
        Private columnLINE_PHASES As Global.System.Data.DataColumn
        
        Private columnVOLTAGE As Global.System.Data.DataColumn
        
        Private columnSng_NOMINALE As Global.System.Data.DataColumn
        
        Private columnPng_ATTIVA As Global.System.Data.DataColumn
        
        Private columnSta_APPARENTE As Global.System.Data.DataColumn
        
        Private columnCOS_PHI As Global.System.Data.DataColumn
        
        Private columnIng_NOMINALE As Global.System.Data.DataColumn
        
        Private columnX_SUBTRANSITORIA_X100 As Global.System.Data.DataColumn
        
        Private columnX_SUBTRANSITORIA As Global.System.Data.DataColumn
        
        Private columnX_TRANSITORIA_X100 As Global.System.Data.DataColumn
        
        Private columnX_TRANSITORIA As Global.System.Data.DataColumn
        
        Private columnX_OMOPOLARE_X100 As Global.System.Data.DataColumn
        
        Private columnX_OMOPOLARE As Global.System.Data.DataColumn
        
        Private columnR_FASE_X100 As Global.System.Data.DataColumn
        
        Private columnR_FASE As Global.System.Data.DataColumn
        
        Private columnR_OMOPOLARE_X100 As Global.System.Data.DataColumn
        
        Private columnR_OMOPOLARE As Global.System.Data.DataColumn
        
        Private columnR_FN As Global.System.Data.DataColumn
        
        Private columnX_SUB_FN_MAX As Global.System.Data.DataColumn
        
        Private columnX_TRAN_FN_MIN As Global.System.Data.DataColumn
        
        Private columnMotori As Global.System.Data.DataColumn
        
        Private columnPMotori As Global.System.Data.DataColumn
        
        Private columnKMotori As Global.System.Data.DataColumn
        
        Private columnIb_GE_Available As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name before initialization, then wraps InitClass in BeginInit/EndInit so
        ''' that work done during setup is completed together when EndInit runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TIS_GE_LEGEND_DATI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table: case sensitivity, locale and namespace are copied
        ''' only when the source table differs from its own DataSet, so values it merely inherits
        ''' stay inherited here too. The source table must belong to a DataSet, because its
        ''' DataSet's settings are read for each comparison. Locales are compared by their string
        ''' names. Prefix and MinimumCapacity are always copied, and no columns or rows are copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor rebuilds the columns from the serialized data, and InitVars then
        ''' binds the typed column fields to them; without that call the column properties would
        ''' stay Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column properties return the cached fields; they are Nothing until InitVars or table
        ''' setup has assigned them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRODUCT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LINE_PHASESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINE_PHASES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VOLTAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOLTAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sng_NOMINALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSng_NOMINALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Png_ATTIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPng_ATTIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sta_APPARENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSta_APPARENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COS_PHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOS_PHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ing_NOMINALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIng_NOMINALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property X_SUBTRANSITORIA_X100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnX_SUBTRANSITORIA_X100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property X_SUBTRANSITORIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnX_SUBTRANSITORIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property X_TRANSITORIA_X100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnX_TRANSITORIA_X100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property X_TRANSITORIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnX_TRANSITORIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property X_OMOPOLARE_X100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnX_OMOPOLARE_X100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property X_OMOPOLAREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnX_OMOPOLARE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_FASE_X100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_FASE_X100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_FASEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_FASE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_OMOPOLARE_X100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_OMOPOLARE_X100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_OMOPOLAREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_OMOPOLARE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_FNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_FN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property X_SUB_FN_MAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnX_SUB_FN_MAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property X_TRAN_FN_MINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnX_TRAN_FN_MIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MotoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PMotoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMotori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KMotoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKMotori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ib_GE_AvailableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIb_GE_Available
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, so it counts deleted rows that are still in the collection;
        ''' Browsable(false) keeps it out of property grids.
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
        ''' Indexes Rows by position and casts to the typed row; an index outside 0 to Count - 1
        ''' makes the Rows indexer throw before the cast is reached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TIS_GE_LEGEND_DATIRow
            Get
                Return CType(Me.Rows(index),TIS_GE_LEGEND_DATIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_GE_LEGEND_DATIRowChanging As TIS_GE_LEGEND_DATIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_GE_LEGEND_DATIRowChanged As TIS_GE_LEGEND_DATIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_GE_LEGEND_DATIRowDeleting As TIS_GE_LEGEND_DATIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_GE_LEGEND_DATIRowDeleted As TIS_GE_LEGEND_DATIRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that the caller built, normally from NewRow on this table, since the row
        ''' collection rejects a row created by another table or one already added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTIS_GE_LEGEND_DATIRow(ByVal row As TIS_GE_LEGEND_DATIRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a typed row from NewRow, then assigns all values at once through ItemArray. The
        ''' array must list the values in the table's column order, so adding, removing or
        ''' reordering a column means changing this array to match. A value that cannot convert to
        ''' its column type, or that breaks a constraint when Rows.Add runs, raises an exception and
        ''' the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTIS_GE_LEGEND_DATIRow( _
                    ByVal PRODUCT_ID As Integer,  _
                    ByVal GE_ID As Integer,  _
                    ByVal LINE_PHASES As String,  _
                    ByVal VOLTAGE As Integer,  _
                    ByVal Sng_NOMINALE As Double,  _
                    ByVal Png_ATTIVA As Double,  _
                    ByVal Sta_APPARENTE As Double,  _
                    ByVal COS_PHI As Single,  _
                    ByVal Ing_NOMINALE As Single,  _
                    ByVal X_SUBTRANSITORIA_X100 As Single,  _
                    ByVal X_SUBTRANSITORIA As Single,  _
                    ByVal X_TRANSITORIA_X100 As Single,  _
                    ByVal X_TRANSITORIA As Single,  _
                    ByVal X_OMOPOLARE_X100 As Single,  _
                    ByVal X_OMOPOLARE As Single,  _
                    ByVal R_FASE_X100 As Single,  _
                    ByVal R_FASE As Single,  _
                    ByVal R_OMOPOLARE_X100 As Single,  _
                    ByVal R_OMOPOLARE As Single,  _
                    ByVal R_FN As Single,  _
                    ByVal X_SUB_FN_MAX As Single,  _
                    ByVal X_TRAN_FN_MIN As Single,  _
                    ByVal Motori As Boolean,  _
                    ByVal PMotori As Single,  _
                    ByVal KMotori As Single,  _
                    ByVal Ib_GE_Available As Single) As TIS_GE_LEGEND_DATIRow
            Dim rowTIS_GE_LEGEND_DATIRow As TIS_GE_LEGEND_DATIRow = CType(Me.NewRow,TIS_GE_LEGEND_DATIRow)
            ' Value types such as Integer, Single and Boolean are boxed here, so this overload
            ' cannot store DBNull; a null column has to be set on the returned row afterwards.
            Dim columnValuesArray() As Object = New Object() {PRODUCT_ID, GE_ID, LINE_PHASES, VOLTAGE, Sng_NOMINALE, Png_ATTIVA, Sta_APPARENTE, COS_PHI, Ing_NOMINALE, X_SUBTRANSITORIA_X100, X_SUBTRANSITORIA, X_TRANSITORIA_X100, X_TRANSITORIA, X_OMOPOLARE_X100, X_OMOPOLARE, R_FASE_X100, R_FASE, R_OMOPOLARE_X100, R_OMOPOLARE, R_FN, X_SUB_FN_MAX, X_TRAN_FN_MIN, Motori, PMotori, KMotori, Ib_GE_Available}
            rowTIS_GE_LEGEND_DATIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIS_GE_LEGEND_DATIRow)
            Return rowTIS_GE_LEGEND_DATIRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the table's primary key with a single value and returns Nothing when
        ''' no row matches; a table with no primary key makes Find throw instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPRODUCT_ID(ByVal PRODUCT_ID As Integer) As TIS_GE_LEGEND_DATIRow
            Return CType(Me.Rows.Find(New Object() {PRODUCT_ID}),TIS_GE_LEGEND_DATIRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the rows, and builds the copy through
        ''' CreateInstance. InitVars then re-points the cached fields at the clone's own columns, so
        ''' its column properties do not refer to columns of the source table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIS_GE_LEGEND_DATIDataTable = CType(MyBase.Clone,TIS_GE_LEGEND_DATIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base DataTable operations that need a new table of the same kind call this override, so
        ''' copies stay TIS_GE_LEGEND_DATIDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIS_GE_LEGEND_DATIDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up every column by its name in this table's Columns collection. The name indexer
        ''' returns Nothing for a missing column, so renaming a column without changing the string
        ''' here leaves that field and its property Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPRODUCT_ID = MyBase.Columns("PRODUCT_ID")
            Me.columnGE_ID = MyBase.Columns("GE_ID")
            Me.columnLINE_PHASES = MyBase.Columns("LINE_PHASES")
            Me.columnVOLTAGE = MyBase.Columns("VOLTAGE")
            Me.columnSng_NOMINALE = MyBase.Columns("Sng_NOMINALE")
            Me.columnPng_ATTIVA = MyBase.Columns("Png_ATTIVA")
            Me.columnSta_APPARENTE = MyBase.Columns("Sta_APPARENTE")
            Me.columnCOS_PHI = MyBase.Columns("COS_PHI")
            Me.columnIng_NOMINALE = MyBase.Columns("Ing_NOMINALE")
            Me.columnX_SUBTRANSITORIA_X100 = MyBase.Columns("X_SUBTRANSITORIA_X100")
            Me.columnX_SUBTRANSITORIA = MyBase.Columns("X_SUBTRANSITORIA")
            Me.columnX_TRANSITORIA_X100 = MyBase.Columns("X_TRANSITORIA_X100")
            Me.columnX_TRANSITORIA = MyBase.Columns("X_TRANSITORIA")
            Me.columnX_OMOPOLARE_X100 = MyBase.Columns("X_OMOPOLARE_X100")
            Me.columnX_OMOPOLARE = MyBase.Columns("X_OMOPOLARE")
            Me.columnR_FASE_X100 = MyBase.Columns("R_FASE_X100")
            Me.columnR_FASE = MyBase.Columns("R_FASE")
            Me.columnR_OMOPOLARE_X100 = MyBase.Columns("R_OMOPOLARE_X100")
            Me.columnR_OMOPOLARE = MyBase.Columns("R_OMOPOLARE")
            Me.columnR_FN = MyBase.Columns("R_FN")
            Me.columnX_SUB_FN_MAX = MyBase.Columns("X_SUB_FN_MAX")
            Me.columnX_TRAN_FN_MIN = MyBase.Columns("X_TRAN_FN_MIN")
            Me.columnMotori = MyBase.Columns("Motori")
            Me.columnPMotori = MyBase.Columns("PMotori")
            Me.columnKMotori = MyBase.Columns("KMotori")
            Me.columnIb_GE_Available = MyBase.Columns("Ib_GE_Available")
        End Sub
        
    End Class
    
End Class
