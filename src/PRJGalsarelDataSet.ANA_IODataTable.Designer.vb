Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ANA_IODataTable
        Inherits Global.System.Data.TypedTableBase(Of ANA_IORow)
        
        Private columnId_IO As Global.System.Data.DataColumn
        
        Private columnId_Blocco As Global.System.Data.DataColumn
        
        Private columnIO_InOut As Global.System.Data.DataColumn
        
        Private columnIO_Type As Global.System.Data.DataColumn
        
        Private columnIO_Passthrough As Global.System.Data.DataColumn
        
        Private columnIO_Loads As Global.System.Data.DataColumn
        
        Private columnLink_Type As Global.System.Data.DataColumn
        
        Private columnIO_BUS As Global.System.Data.DataColumn
        
        Private columnIO_Z As Global.System.Data.DataColumn
        
        Private columnIO_N As Global.System.Data.DataColumn
        
        Private columnIO_Top As Global.System.Data.DataColumn
        
        Private columnIO_Left As Global.System.Data.DataColumn
        
        Private columnLink_Style As Global.System.Data.DataColumn
        
        Private columnDeltaX_Link As Global.System.Data.DataColumn
        
        Private columnDeltaY_Link As Global.System.Data.DataColumn
        
        Private columnIO_BUS_REF As Global.System.Data.DataColumn
        
        Private columnIO_Z_REF As Global.System.Data.DataColumn
        
        Private columnIO_N_REF As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ANA_IO"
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
        Public ReadOnly Property Id_IOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_IO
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
        Public ReadOnly Property IO_InOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO_InOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IO_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IO_PassthroughColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO_Passthrough
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IO_LoadsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO_Loads
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Link_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLink_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IO_BUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO_BUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IO_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO_Z
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IO_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO_N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IO_TopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO_Top
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IO_LeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO_Left
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Link_StyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLink_Style
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeltaX_LinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeltaX_Link
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeltaY_LinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeltaY_Link
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IO_BUS_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO_BUS_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IO_Z_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO_Z_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IO_N_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO_N_REF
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ANA_IORow
            Get
                Return CType(Me.Rows(index),ANA_IORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_IORowChanging As ANA_IORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_IORowChanged As ANA_IORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_IORowDeleting As ANA_IORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_IORowDeleted As ANA_IORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddANA_IORow(ByVal row As ANA_IORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddANA_IORow(ByVal Id_IO As Integer, ByVal Id_Blocco As Integer, ByVal IO_InOut As String, ByVal IO_Type As String, ByVal IO_Passthrough As Boolean, ByVal IO_Loads As Integer, ByVal Link_Type As String, ByVal IO_BUS As String, ByVal IO_Z As String, ByVal IO_N As String, ByVal IO_Top As Integer, ByVal IO_Left As Integer, ByVal Link_Style As String, ByVal DeltaX_Link As Integer, ByVal DeltaY_Link As Integer, ByVal IO_BUS_REF As String, ByVal IO_Z_REF As String, ByVal IO_N_REF As String) As ANA_IORow
            Dim rowANA_IORow As ANA_IORow = CType(Me.NewRow,ANA_IORow)
            Dim columnValuesArray() As Object = New Object() {Id_IO, Id_Blocco, IO_InOut, IO_Type, IO_Passthrough, IO_Loads, Link_Type, IO_BUS, IO_Z, IO_N, IO_Top, IO_Left, Link_Style, DeltaX_Link, DeltaY_Link, IO_BUS_REF, IO_Z_REF, IO_N_REF}
            rowANA_IORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowANA_IORow)
            Return rowANA_IORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_IOId_Blocco(ByVal Id_IO As Integer, ByVal Id_Blocco As Integer) As ANA_IORow
            Return CType(Me.Rows.Find(New Object() {Id_IO, Id_Blocco}),ANA_IORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ANA_IODataTable = CType(MyBase.Clone,ANA_IODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ANA_IODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_IO = MyBase.Columns("Id_IO")
            Me.columnId_Blocco = MyBase.Columns("Id_Blocco")
            Me.columnIO_InOut = MyBase.Columns("IO_InOut")
            Me.columnIO_Type = MyBase.Columns("IO_Type")
            Me.columnIO_Passthrough = MyBase.Columns("IO_Passthrough")
            Me.columnIO_Loads = MyBase.Columns("IO_Loads")
            Me.columnLink_Type = MyBase.Columns("Link_Type")
            Me.columnIO_BUS = MyBase.Columns("IO_BUS")
            Me.columnIO_Z = MyBase.Columns("IO_Z")
            Me.columnIO_N = MyBase.Columns("IO_N")
            Me.columnIO_Top = MyBase.Columns("IO_Top")
            Me.columnIO_Left = MyBase.Columns("IO_Left")
            Me.columnLink_Style = MyBase.Columns("Link_Style")
            Me.columnDeltaX_Link = MyBase.Columns("DeltaX_Link")
            Me.columnDeltaY_Link = MyBase.Columns("DeltaY_Link")
            Me.columnIO_BUS_REF = MyBase.Columns("IO_BUS_REF")
            Me.columnIO_Z_REF = MyBase.Columns("IO_Z_REF")
            Me.columnIO_N_REF = MyBase.Columns("IO_N_REF")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnLink_Style = New Global.System.Data.DataColumn("Link_Style", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLink_Style)
            Me.columnDeltaX_Link = New Global.System.Data.DataColumn("DeltaX_Link", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeltaX_Link)
            Me.columnDeltaY_Link = New Global.System.Data.DataColumn("DeltaY_Link", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeltaY_Link)
            Me.columnIO_BUS_REF = New Global.System.Data.DataColumn("IO_BUS_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO_BUS_REF)
            Me.columnIO_Z_REF = New Global.System.Data.DataColumn("IO_Z_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO_Z_REF)
            Me.columnIO_N_REF = New Global.System.Data.DataColumn("IO_N_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO_N_REF)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_IO, Me.columnId_Blocco}, true))
            Me.columnId_IO.AllowDBNull = false
            Me.columnId_Blocco.AllowDBNull = false
            Me.columnIO_InOut.MaxLength = 50
            Me.columnIO_Type.MaxLength = 50
            Me.columnLink_Type.MaxLength = 50
            Me.columnIO_BUS.MaxLength = 50
            Me.columnIO_Z.MaxLength = 50
            Me.columnIO_N.MaxLength = 50
            Me.columnLink_Style.MaxLength = 255
            Me.columnIO_BUS_REF.MaxLength = 50
            Me.columnIO_Z_REF.MaxLength = 50
            Me.columnIO_N_REF.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewANA_IORow() As ANA_IORow
            Return CType(Me.NewRow,ANA_IORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ANA_IORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ANA_IORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ANA_IORowChanged(Me, New ANA_IORowChangeEvent(CType(e.Row,ANA_IORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ANA_IORowChanging(Me, New ANA_IORowChangeEvent(CType(e.Row,ANA_IORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ANA_IORowDeleted(Me, New ANA_IORowChangeEvent(CType(e.Row,ANA_IORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ANA_IORowDeleting(Me, New ANA_IORowChangeEvent(CType(e.Row,ANA_IORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveANA_IORow(ByVal row As ANA_IORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PRJGalsarelDataSet = New PRJGalsarelDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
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
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
End Class
