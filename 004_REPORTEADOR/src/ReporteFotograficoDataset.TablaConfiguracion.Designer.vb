Option Strict Off
Option Explicit On

Partial Public Class ReporteFotograficoDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONFIGURACIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of CONFIGURACIONRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACTCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACTCAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACTCONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACTCON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACTESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACTESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAMUSU1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAMUSU1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAMUSU2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAMUSU2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAMUSU3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAMUSU3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAMUSU4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAMUSU4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CARRESCTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARRESCTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CARRESEMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARRESEMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONCAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONCUAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONCUA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONFORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONFOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONGPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONGPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESPROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIRCTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRCTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIREMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIREMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ELAPROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnELAPRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ENC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnENC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ENC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnENC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ENC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnENC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FECHACONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHACON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FECHAPROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHAPRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NUMCONPROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMCONPRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLAPROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLAPRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RAZSOCCTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAZSOCCTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RAZSOCEMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAZSOCEMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RESCTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESCTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RESEMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESEMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UBIPROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUBIPRO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CONFIGURACIONRow
            Get
                Return CType(Me.Rows(index),CONFIGURACIONRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CONFIGURACIONRowChanging As CONFIGURACIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CONFIGURACIONRowChanged As CONFIGURACIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CONFIGURACIONRowDeleting As CONFIGURACIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CONFIGURACIONRowDeleted As CONFIGURACIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCONFIGURACIONRow(ByVal row As CONFIGURACIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCONFIGURACIONRow( _
                    ByVal ACTCAT As String,  _
                    ByVal ACTCON As String,  _
                    ByVal ACTESC As String,  _
                    ByVal CAMUSU1 As String,  _
                    ByVal CAMUSU2 As String,  _
                    ByVal CAMUSU3 As String,  _
                    ByVal CAMUSU4 As String,  _
                    ByVal CARRESCTE As String,  _
                    ByVal CARRESEMP As String,  _
                    ByVal CONCAT As String,  _
                    ByVal CONCUA As String,  _
                    ByVal CONESC As String,  _
                    ByVal CONFOR As String,  _
                    ByVal CONGPO As String,  _
                    ByVal DESPRO As String,  _
                    ByVal DIRCTE As String,  _
                    ByVal DIREMP As String,  _
                    ByVal ELAPRO As String,  _
                    ByVal ENC1 As String,  _
                    ByVal ENC2 As String,  _
                    ByVal ENC3 As String,  _
                    ByVal FECHACON As String,  _
                    ByVal FECHAPRO As String,  _
                    ByVal GUID As String,  _
                    ByVal NUMCONPRO As String,  _
                    ByVal PLAPRO As String,  _
                    ByVal PP1 As String,  _
                    ByVal PP2 As String,  _
                    ByVal PP3 As String,  _
                    ByVal RAZSOCCTE As String,  _
                    ByVal RAZSOCEMP As String,  _
                    ByVal RESCTE As String,  _
                    ByVal RESEMP As String,  _
                    ByVal UBIPRO As String) As CONFIGURACIONRow
            Dim rowCONFIGURACIONRow As CONFIGURACIONRow = CType(Me.NewRow,CONFIGURACIONRow)
            Dim columnValuesArray() As Object = New Object() {ACTCAT, ACTCON, ACTESC, CAMUSU1, CAMUSU2, CAMUSU3, CAMUSU4, CARRESCTE, CARRESEMP, CONCAT, CONCUA, CONESC, CONFOR, CONGPO, DESPRO, DIRCTE, DIREMP, ELAPRO, ENC1, ENC2, ENC3, FECHACON, FECHAPRO, GUID, NUMCONPRO, PLAPRO, PP1, PP2, PP3, RAZSOCCTE, RAZSOCEMP, RESCTE, RESEMP, UBIPRO}
            rowCONFIGURACIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCONFIGURACIONRow)
            Return rowCONFIGURACIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CONFIGURACIONDataTable = CType(MyBase.Clone,CONFIGURACIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CONFIGURACIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnACTCAT = MyBase.Columns("ACTCAT")
            Me.columnACTCON = MyBase.Columns("ACTCON")
            Me.columnACTESC = MyBase.Columns("ACTESC")
            Me.columnCAMUSU1 = MyBase.Columns("CAMUSU1")
            Me.columnCAMUSU2 = MyBase.Columns("CAMUSU2")
            Me.columnCAMUSU3 = MyBase.Columns("CAMUSU3")
            Me.columnCAMUSU4 = MyBase.Columns("CAMUSU4")
            Me.columnCARRESCTE = MyBase.Columns("CARRESCTE")
            Me.columnCARRESEMP = MyBase.Columns("CARRESEMP")
            Me.columnCONCAT = MyBase.Columns("CONCAT")
            Me.columnCONCUA = MyBase.Columns("CONCUA")
            Me.columnCONESC = MyBase.Columns("CONESC")
            Me.columnCONFOR = MyBase.Columns("CONFOR")
            Me.columnCONGPO = MyBase.Columns("CONGPO")
            Me.columnDESPRO = MyBase.Columns("DESPRO")
            Me.columnDIRCTE = MyBase.Columns("DIRCTE")
            Me.columnDIREMP = MyBase.Columns("DIREMP")
            Me.columnELAPRO = MyBase.Columns("ELAPRO")
            Me.columnENC1 = MyBase.Columns("ENC1")
            Me.columnENC2 = MyBase.Columns("ENC2")
            Me.columnENC3 = MyBase.Columns("ENC3")
            Me.columnFECHACON = MyBase.Columns("FECHACON")
            Me.columnFECHAPRO = MyBase.Columns("FECHAPRO")
            Me.columnGUID = MyBase.Columns("GUID")
            Me.columnNUMCONPRO = MyBase.Columns("NUMCONPRO")
            Me.columnPLAPRO = MyBase.Columns("PLAPRO")
            Me.columnPP1 = MyBase.Columns("PP1")
            Me.columnPP2 = MyBase.Columns("PP2")
            Me.columnPP3 = MyBase.Columns("PP3")
            Me.columnRAZSOCCTE = MyBase.Columns("RAZSOCCTE")
            Me.columnRAZSOCEMP = MyBase.Columns("RAZSOCEMP")
            Me.columnRESCTE = MyBase.Columns("RESCTE")
            Me.columnRESEMP = MyBase.Columns("RESEMP")
            Me.columnUBIPRO = MyBase.Columns("UBIPRO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnACTCAT = New Global.System.Data.DataColumn("ACTCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACTCAT)
            Me.columnACTCON = New Global.System.Data.DataColumn("ACTCON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACTCON)
            Me.columnACTESC = New Global.System.Data.DataColumn("ACTESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACTESC)
            Me.columnCAMUSU1 = New Global.System.Data.DataColumn("CAMUSU1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAMUSU1)
            Me.columnCAMUSU2 = New Global.System.Data.DataColumn("CAMUSU2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAMUSU2)
            Me.columnCAMUSU3 = New Global.System.Data.DataColumn("CAMUSU3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAMUSU3)
            Me.columnCAMUSU4 = New Global.System.Data.DataColumn("CAMUSU4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAMUSU4)
            Me.columnCARRESCTE = New Global.System.Data.DataColumn("CARRESCTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARRESCTE)
            Me.columnCARRESEMP = New Global.System.Data.DataColumn("CARRESEMP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARRESEMP)
            Me.columnCONCAT = New Global.System.Data.DataColumn("CONCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONCAT)
            Me.columnCONCUA = New Global.System.Data.DataColumn("CONCUA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONCUA)
            Me.columnCONESC = New Global.System.Data.DataColumn("CONESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONESC)
            Me.columnCONFOR = New Global.System.Data.DataColumn("CONFOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONFOR)
            Me.columnCONGPO = New Global.System.Data.DataColumn("CONGPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONGPO)
            Me.columnDESPRO = New Global.System.Data.DataColumn("DESPRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPRO)
            Me.columnDIRCTE = New Global.System.Data.DataColumn("DIRCTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIRCTE)
            Me.columnDIREMP = New Global.System.Data.DataColumn("DIREMP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIREMP)
            Me.columnELAPRO = New Global.System.Data.DataColumn("ELAPRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnELAPRO)
            Me.columnENC1 = New Global.System.Data.DataColumn("ENC1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENC1)
            Me.columnENC2 = New Global.System.Data.DataColumn("ENC2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENC2)
            Me.columnENC3 = New Global.System.Data.DataColumn("ENC3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENC3)
            Me.columnFECHACON = New Global.System.Data.DataColumn("FECHACON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHACON)
            Me.columnFECHAPRO = New Global.System.Data.DataColumn("FECHAPRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHAPRO)
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnNUMCONPRO = New Global.System.Data.DataColumn("NUMCONPRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMCONPRO)
            Me.columnPLAPRO = New Global.System.Data.DataColumn("PLAPRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLAPRO)
            Me.columnPP1 = New Global.System.Data.DataColumn("PP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP1)
            Me.columnPP2 = New Global.System.Data.DataColumn("PP2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP2)
            Me.columnPP3 = New Global.System.Data.DataColumn("PP3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP3)
            Me.columnRAZSOCCTE = New Global.System.Data.DataColumn("RAZSOCCTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAZSOCCTE)
            Me.columnRAZSOCEMP = New Global.System.Data.DataColumn("RAZSOCEMP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAZSOCEMP)
            Me.columnRESCTE = New Global.System.Data.DataColumn("RESCTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESCTE)
            Me.columnRESEMP = New Global.System.Data.DataColumn("RESEMP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESEMP)
            Me.columnUBIPRO = New Global.System.Data.DataColumn("UBIPRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUBIPRO)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCONFIGURACIONRow() As CONFIGURACIONRow
            Return CType(Me.NewRow,CONFIGURACIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CONFIGURACIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CONFIGURACIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CONFIGURACIONRowChangedEvent) Is Nothing) Then
                RaiseEvent CONFIGURACIONRowChanged(Me, New CONFIGURACIONRowChangeEvent(CType(e.Row,CONFIGURACIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CONFIGURACIONRowChangingEvent) Is Nothing) Then
                RaiseEvent CONFIGURACIONRowChanging(Me, New CONFIGURACIONRowChangeEvent(CType(e.Row,CONFIGURACIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CONFIGURACIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent CONFIGURACIONRowDeleted(Me, New CONFIGURACIONRowChangeEvent(CType(e.Row,CONFIGURACIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CONFIGURACIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent CONFIGURACIONRowDeleting(Me, New CONFIGURACIONRowChangeEvent(CType(e.Row,CONFIGURACIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCONFIGURACIONRow(ByVal row As CONFIGURACIONRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
