Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ANA_BLOCCODataTable
        Inherits Global.System.Data.TypedTableBase(Of ANA_BLOCCORow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_L_Posizionamento_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_L_Posizionamento_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INSERTEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSERTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_WMF_Block_DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_WMF_Block_Default
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_WMF_Block_CustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_WMF_Block_Custom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_PackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Pack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CALCULATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALCULATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_SelezionabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Selezionabile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_SYMBOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_SYMBOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESCRI_GRAPHICS_SYMBOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRI_GRAPHICS_SYMBOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CURVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PANEL_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPANEL_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WMF_ACCESSORIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWMF_ACCESSORI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ART_MODIFICATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_MODIFICATO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ANA_BLOCCORow
            Get
                Return CType(Me.Rows(index),ANA_BLOCCORow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddANA_BLOCCORow(ByVal row As ANA_BLOCCORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddANA_BLOCCORow(ByVal Id_Blocco As Integer, ByVal Id_Blocco_REF As Integer, ByVal Descri_Blocco As String, ByVal Block_Type As String, ByVal Block_Symbol_Default As String, ByVal Block_Cancellabile As Boolean, ByVal Block_Chiamata As String, ByVal Block_Isolante As Boolean, ByVal Block_Bus As Integer, ByVal Block_Z As Integer, ByVal Block_N As Integer, ByVal Block_MF As Integer, ByVal Block_L As Integer, ByVal Block_Categoria_Posizionamento As String, ByVal Block_Max_IO_Contemporanei As Integer, ByVal Block_Top As Integer, ByVal Block_Left As Integer, ByVal Block_Width As Integer, ByVal Block_Height As Integer, ByVal Block_Bus_Trascinamento_REF As String, ByVal Block_Z_Trascinamento_REF As String, ByVal Block_N_Forzato__Trascinamento_REF As String, ByVal Block_MF_Posizionamento_REF As String, ByVal Block_L_Posizionamento_REF As String, ByVal INSERTED As Boolean, ByVal Id_WMF_Block_Default As Integer, ByVal Id_WMF_Block_Custom As Integer, ByVal Id_Pack As Integer, ByVal CALCULATED As Boolean, ByVal Block_Selezionabile As Boolean, ByVal ID_SYMBOL As Integer, ByVal DESCRI_GRAPHICS_SYMBOL As String, ByVal CURVE As Boolean, ByVal PANEL_ID As Integer, ByVal WMF_ACCESSORI As String, ByVal ART_MODIFICATO As Boolean) As ANA_BLOCCORow
            Dim rowANA_BLOCCORow As ANA_BLOCCORow = CType(Me.NewRow,ANA_BLOCCORow)
            Dim columnValuesArray() As Object = New Object() {Id_Blocco, Id_Blocco_REF, Descri_Blocco, Block_Type, Block_Symbol_Default, Block_Cancellabile, Block_Chiamata, Block_Isolante, Block_Bus, Block_Z, Block_N, Block_MF, Block_L, Block_Categoria_Posizionamento, Block_Max_IO_Contemporanei, Block_Top, Block_Left, Block_Width, Block_Height, Block_Bus_Trascinamento_REF, Block_Z_Trascinamento_REF, Block_N_Forzato__Trascinamento_REF, Block_MF_Posizionamento_REF, Block_L_Posizionamento_REF, INSERTED, Id_WMF_Block_Default, Id_WMF_Block_Custom, Id_Pack, CALCULATED, Block_Selezionabile, ID_SYMBOL, DESCRI_GRAPHICS_SYMBOL, CURVE, PANEL_ID, WMF_ACCESSORI, ART_MODIFICATO}
            rowANA_BLOCCORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowANA_BLOCCORow)
            Return rowANA_BLOCCORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_Blocco(ByVal Id_Blocco As Integer) As ANA_BLOCCORow
            Return CType(Me.Rows.Find(New Object() {Id_Blocco}),ANA_BLOCCORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ANA_BLOCCODataTable = CType(MyBase.Clone,ANA_BLOCCODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ANA_BLOCCODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Blocco = MyBase.Columns("Id_Blocco")
            Me.columnId_Blocco_REF = MyBase.Columns("Id_Blocco_REF")
            Me.columnDescri_Blocco = MyBase.Columns("Descri_Blocco")
            Me.columnBlock_Type = MyBase.Columns("Block_Type")
            Me.columnBlock_Symbol_Default = MyBase.Columns("Block_Symbol_Default")
            Me.columnBlock_Cancellabile = MyBase.Columns("Block_Cancellabile")
            Me.columnBlock_Chiamata = MyBase.Columns("Block_Chiamata")
            Me.columnBlock_Isolante = MyBase.Columns("Block_Isolante")
            Me.columnBlock_Bus = MyBase.Columns("Block_Bus")
            Me.columnBlock_Z = MyBase.Columns("Block_Z")
            Me.columnBlock_N = MyBase.Columns("Block_N")
            Me.columnBlock_MF = MyBase.Columns("Block_MF")
            Me.columnBlock_L = MyBase.Columns("Block_L")
            Me.columnBlock_Categoria_Posizionamento = MyBase.Columns("Block_Categoria_Posizionamento")
            Me.columnBlock_Max_IO_Contemporanei = MyBase.Columns("Block_Max_IO_Contemporanei")
            Me.columnBlock_Top = MyBase.Columns("Block_Top")
            Me.columnBlock_Left = MyBase.Columns("Block_Left")
            Me.columnBlock_Width = MyBase.Columns("Block_Width")
            Me.columnBlock_Height = MyBase.Columns("Block_Height")
            Me.columnBlock_Bus_Trascinamento_REF = MyBase.Columns("Block_Bus_Trascinamento_REF")
            Me.columnBlock_Z_Trascinamento_REF = MyBase.Columns("Block_Z_Trascinamento_REF")
            Me.columnBlock_N_Forzato__Trascinamento_REF = MyBase.Columns("Block_N_Forzato__Trascinamento_REF")
            Me.columnBlock_MF_Posizionamento_REF = MyBase.Columns("Block_MF_Posizionamento_REF")
            Me.columnBlock_L_Posizionamento_REF = MyBase.Columns("Block_L_Posizionamento_REF")
            Me.columnINSERTED = MyBase.Columns("INSERTED")
            Me.columnId_WMF_Block_Default = MyBase.Columns("Id_WMF_Block_Default")
            Me.columnId_WMF_Block_Custom = MyBase.Columns("Id_WMF_Block_Custom")
            Me.columnId_Pack = MyBase.Columns("Id_Pack")
            Me.columnCALCULATED = MyBase.Columns("CALCULATED")
            Me.columnBlock_Selezionabile = MyBase.Columns("Block_Selezionabile")
            Me.columnID_SYMBOL = MyBase.Columns("ID_SYMBOL")
            Me.columnDESCRI_GRAPHICS_SYMBOL = MyBase.Columns("DESCRI_GRAPHICS_SYMBOL")
            Me.columnCURVE = MyBase.Columns("CURVE")
            Me.columnPANEL_ID = MyBase.Columns("PANEL_ID")
            Me.columnWMF_ACCESSORI = MyBase.Columns("WMF_ACCESSORI")
            Me.columnART_MODIFICATO = MyBase.Columns("ART_MODIFICATO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Blocco = New Global.System.Data.DataColumn("Id_Blocco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Blocco)
            Me.columnId_Blocco_REF = New Global.System.Data.DataColumn("Id_Blocco_REF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Blocco_REF)
            Me.columnDescri_Blocco = New Global.System.Data.DataColumn("Descri_Blocco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri_Blocco)
            Me.columnBlock_Type = New Global.System.Data.DataColumn("Block_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Type)
            Me.columnBlock_Symbol_Default = New Global.System.Data.DataColumn("Block_Symbol_Default", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Symbol_Default)
            Me.columnBlock_Cancellabile = New Global.System.Data.DataColumn("Block_Cancellabile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Cancellabile)
            Me.columnBlock_Chiamata = New Global.System.Data.DataColumn("Block_Chiamata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Chiamata)
            Me.columnBlock_Isolante = New Global.System.Data.DataColumn("Block_Isolante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Isolante)
            Me.columnBlock_Bus = New Global.System.Data.DataColumn("Block_Bus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Bus)
            Me.columnBlock_Z = New Global.System.Data.DataColumn("Block_Z", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Z)
            Me.columnBlock_N = New Global.System.Data.DataColumn("Block_N", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_N)
            Me.columnBlock_MF = New Global.System.Data.DataColumn("Block_MF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_MF)
            Me.columnBlock_L = New Global.System.Data.DataColumn("Block_L", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_L)
            Me.columnBlock_Categoria_Posizionamento = New Global.System.Data.DataColumn("Block_Categoria_Posizionamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Categoria_Posizionamento)
            Me.columnBlock_Max_IO_Contemporanei = New Global.System.Data.DataColumn("Block_Max_IO_Contemporanei", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Max_IO_Contemporanei)
            Me.columnBlock_Top = New Global.System.Data.DataColumn("Block_Top", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Top)
            Me.columnBlock_Left = New Global.System.Data.DataColumn("Block_Left", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Left)
            Me.columnBlock_Width = New Global.System.Data.DataColumn("Block_Width", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Width)
            Me.columnBlock_Height = New Global.System.Data.DataColumn("Block_Height", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Height)
            Me.columnBlock_Bus_Trascinamento_REF = New Global.System.Data.DataColumn("Block_Bus_Trascinamento_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Bus_Trascinamento_REF)
            Me.columnBlock_Z_Trascinamento_REF = New Global.System.Data.DataColumn("Block_Z_Trascinamento_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Z_Trascinamento_REF)
            Me.columnBlock_N_Forzato__Trascinamento_REF = New Global.System.Data.DataColumn("Block_N_Forzato__Trascinamento_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_N_Forzato__Trascinamento_REF)
            Me.columnBlock_MF_Posizionamento_REF = New Global.System.Data.DataColumn("Block_MF_Posizionamento_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_MF_Posizionamento_REF)
            Me.columnBlock_L_Posizionamento_REF = New Global.System.Data.DataColumn("Block_L_Posizionamento_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_L_Posizionamento_REF)
            Me.columnINSERTED = New Global.System.Data.DataColumn("INSERTED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSERTED)
            Me.columnId_WMF_Block_Default = New Global.System.Data.DataColumn("Id_WMF_Block_Default", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_WMF_Block_Default)
            Me.columnId_WMF_Block_Custom = New Global.System.Data.DataColumn("Id_WMF_Block_Custom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_WMF_Block_Custom)
            Me.columnId_Pack = New Global.System.Data.DataColumn("Id_Pack", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Pack)
            Me.columnCALCULATED = New Global.System.Data.DataColumn("CALCULATED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALCULATED)
            Me.columnBlock_Selezionabile = New Global.System.Data.DataColumn("Block_Selezionabile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Selezionabile)
            Me.columnID_SYMBOL = New Global.System.Data.DataColumn("ID_SYMBOL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_SYMBOL)
            Me.columnDESCRI_GRAPHICS_SYMBOL = New Global.System.Data.DataColumn("DESCRI_GRAPHICS_SYMBOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRI_GRAPHICS_SYMBOL)
            Me.columnCURVE = New Global.System.Data.DataColumn("CURVE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURVE)
            Me.columnPANEL_ID = New Global.System.Data.DataColumn("PANEL_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPANEL_ID)
            Me.columnWMF_ACCESSORI = New Global.System.Data.DataColumn("WMF_ACCESSORI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWMF_ACCESSORI)
            Me.columnART_MODIFICATO = New Global.System.Data.DataColumn("ART_MODIFICATO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_MODIFICATO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Blocco}, true))
            Me.columnId_Blocco.AllowDBNull = false
            Me.columnId_Blocco.Unique = true
            Me.columnDescri_Blocco.MaxLength = 50
            Me.columnBlock_Type.MaxLength = 50
            Me.columnBlock_Symbol_Default.MaxLength = 50
            Me.columnBlock_Chiamata.MaxLength = 50
            Me.columnBlock_Categoria_Posizionamento.MaxLength = 50
            Me.columnBlock_Bus_Trascinamento_REF.MaxLength = 50
            Me.columnBlock_Z_Trascinamento_REF.MaxLength = 50
            Me.columnBlock_N_Forzato__Trascinamento_REF.MaxLength = 50
            Me.columnBlock_MF_Posizionamento_REF.MaxLength = 50
            Me.columnBlock_L_Posizionamento_REF.MaxLength = 50
            Me.columnDESCRI_GRAPHICS_SYMBOL.MaxLength = 50
            Me.columnWMF_ACCESSORI.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewANA_BLOCCORow() As ANA_BLOCCORow
            Return CType(Me.NewRow,ANA_BLOCCORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ANA_BLOCCORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ANA_BLOCCORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ANA_BLOCCORowChanged(Me, New ANA_BLOCCORowChangeEvent(CType(e.Row,ANA_BLOCCORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ANA_BLOCCORowChanging(Me, New ANA_BLOCCORowChangeEvent(CType(e.Row,ANA_BLOCCORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ANA_BLOCCORowDeleted(Me, New ANA_BLOCCORowChangeEvent(CType(e.Row,ANA_BLOCCORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ANA_BLOCCORowDeleting(Me, New ANA_BLOCCORowChangeEvent(CType(e.Row,ANA_BLOCCORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveANA_BLOCCORow(ByVal row As ANA_BLOCCORow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
