Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_PRODUCT_LEGEND_DATIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_PRODUCT_LEGEND_DATIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTIS_PRODUCT_LEGEND_DATIRow() As TIS_PRODUCT_LEGEND_DATIRow
            Return CType(Me.NewRow,TIS_PRODUCT_LEGEND_DATIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TIS_PRODUCT_LEGEND_DATIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TIS_PRODUCT_LEGEND_DATIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TIS_PRODUCT_LEGEND_DATIRowChangedEvent) Is Nothing) Then
                RaiseEvent TIS_PRODUCT_LEGEND_DATIRowChanged(Me, New TIS_PRODUCT_LEGEND_DATIRowChangeEvent(CType(e.Row,TIS_PRODUCT_LEGEND_DATIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TIS_PRODUCT_LEGEND_DATIRowChangingEvent) Is Nothing) Then
                RaiseEvent TIS_PRODUCT_LEGEND_DATIRowChanging(Me, New TIS_PRODUCT_LEGEND_DATIRowChangeEvent(CType(e.Row,TIS_PRODUCT_LEGEND_DATIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TIS_PRODUCT_LEGEND_DATIRowDeletedEvent) Is Nothing) Then
                RaiseEvent TIS_PRODUCT_LEGEND_DATIRowDeleted(Me, New TIS_PRODUCT_LEGEND_DATIRowChangeEvent(CType(e.Row,TIS_PRODUCT_LEGEND_DATIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TIS_PRODUCT_LEGEND_DATIRowDeletingEvent) Is Nothing) Then
                RaiseEvent TIS_PRODUCT_LEGEND_DATIRowDeleting(Me, New TIS_PRODUCT_LEGEND_DATIRowChangeEvent(CType(e.Row,TIS_PRODUCT_LEGEND_DATIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTIS_PRODUCT_LEGEND_DATIRow(ByVal row As TIS_PRODUCT_LEGEND_DATIRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PRJGalsarelDataSet = New PRJGalsarelDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TIS_PRODUCT_LEGEND_DATIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TIS_TRF_LEGEND_DATIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_TRF_LEGEND_DATIRow)
        
        Private columnPRODUCT_ID As Global.System.Data.DataColumn
        
        Private columnTRF_ID As Global.System.Data.DataColumn
        
        Private columnAn As Global.System.Data.DataColumn
        
        Private columnUcc As Global.System.Data.DataColumn
        
        Private columnPcu As Global.System.Data.DataColumn
        
        Private columnIb_TRF As Global.System.Data.DataColumn
        
        Private columnZt As Global.System.Data.DataColumn
        
        Private columnRt As Global.System.Data.DataColumn
        
        Private columnXt As Global.System.Data.DataColumn
        
        Private columnMotori As Global.System.Data.DataColumn
        
        Private columnPMotori As Global.System.Data.DataColumn
        
        Private columnKMotori As Global.System.Data.DataColumn
        
        Private columnU2n As Global.System.Data.DataColumn
        
        Private columnIb_TRF_Available As Global.System.Data.DataColumn
        
        Private columnID_BRAND As Global.System.Data.DataColumn
        
        Private columnID_TYPE As Global.System.Data.DataColumn
        
        Private columnID_CLASSE As Global.System.Data.DataColumn
        
        Private columnPRODUCT_ID_SON As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TIS_TRF_LEGEND_DATI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRODUCT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRF_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PcuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPcu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ib_TRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIb_TRF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXt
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
        Public ReadOnly Property U2nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU2n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ib_TRF_AvailableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIb_TRF_Available
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_BRANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_BRAND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_CLASSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_CLASSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRODUCT_ID_SONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCT_ID_SON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TIS_TRF_LEGEND_DATIRow
            Get
                Return CType(Me.Rows(index),TIS_TRF_LEGEND_DATIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_TRF_LEGEND_DATIRowChanging As TIS_TRF_LEGEND_DATIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_TRF_LEGEND_DATIRowChanged As TIS_TRF_LEGEND_DATIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_TRF_LEGEND_DATIRowDeleting As TIS_TRF_LEGEND_DATIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_TRF_LEGEND_DATIRowDeleted As TIS_TRF_LEGEND_DATIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTIS_TRF_LEGEND_DATIRow(ByVal row As TIS_TRF_LEGEND_DATIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTIS_TRF_LEGEND_DATIRow(ByVal PRODUCT_ID As Integer, ByVal TRF_ID As Integer, ByVal An As Single, ByVal Ucc As Single, ByVal Pcu As Single, ByVal Ib_TRF As Single, ByVal Zt As Single, ByVal Rt As Single, ByVal Xt As Single, ByVal Motori As Boolean, ByVal PMotori As Single, ByVal KMotori As Single, ByVal U2n As Integer, ByVal Ib_TRF_Available As Single, ByVal ID_BRAND As Integer, ByVal ID_TYPE As Integer, ByVal ID_CLASSE As Integer, ByVal PRODUCT_ID_SON As Integer) As TIS_TRF_LEGEND_DATIRow
            Dim rowTIS_TRF_LEGEND_DATIRow As TIS_TRF_LEGEND_DATIRow = CType(Me.NewRow,TIS_TRF_LEGEND_DATIRow)
            Dim columnValuesArray() As Object = New Object() {PRODUCT_ID, TRF_ID, An, Ucc, Pcu, Ib_TRF, Zt, Rt, Xt, Motori, PMotori, KMotori, U2n, Ib_TRF_Available, ID_BRAND, ID_TYPE, ID_CLASSE, PRODUCT_ID_SON}
            rowTIS_TRF_LEGEND_DATIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIS_TRF_LEGEND_DATIRow)
            Return rowTIS_TRF_LEGEND_DATIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPRODUCT_ID(ByVal PRODUCT_ID As Integer) As TIS_TRF_LEGEND_DATIRow
            Return CType(Me.Rows.Find(New Object() {PRODUCT_ID}),TIS_TRF_LEGEND_DATIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIS_TRF_LEGEND_DATIDataTable = CType(MyBase.Clone,TIS_TRF_LEGEND_DATIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIS_TRF_LEGEND_DATIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPRODUCT_ID = MyBase.Columns("PRODUCT_ID")
            Me.columnTRF_ID = MyBase.Columns("TRF_ID")
            Me.columnAn = MyBase.Columns("An")
            Me.columnUcc = MyBase.Columns("Ucc")
            Me.columnPcu = MyBase.Columns("Pcu")
            Me.columnIb_TRF = MyBase.Columns("Ib_TRF")
            Me.columnZt = MyBase.Columns("Zt")
            Me.columnRt = MyBase.Columns("Rt")
            Me.columnXt = MyBase.Columns("Xt")
            Me.columnMotori = MyBase.Columns("Motori")
            Me.columnPMotori = MyBase.Columns("PMotori")
            Me.columnKMotori = MyBase.Columns("KMotori")
            Me.columnU2n = MyBase.Columns("U2n")
            Me.columnIb_TRF_Available = MyBase.Columns("Ib_TRF_Available")
            Me.columnID_BRAND = MyBase.Columns("ID_BRAND")
            Me.columnID_TYPE = MyBase.Columns("ID_TYPE")
            Me.columnID_CLASSE = MyBase.Columns("ID_CLASSE")
            Me.columnPRODUCT_ID_SON = MyBase.Columns("PRODUCT_ID_SON")
        End Sub
        
    End Class
    
End Class
