Option Strict Off
Option Explicit On

Partial Public Class ReporteFotograficoDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GENERADORDataTable
        Inherits Global.System.Data.TypedTableBase(Of GENERADORRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VF10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVF10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PATHIMAGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPATHIMAGEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nf1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnf1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nf2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnf2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nf3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnf3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nf4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnf4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nf5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnf5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nf6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnf6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nf7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnf7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nf8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnf8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nf9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnf9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nf10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnf10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GENERADORRow
            Get
                Return CType(Me.Rows(index),GENERADORRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGENERADORRow(ByVal row As GENERADORRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGENERADORRow( _
                    ByVal IDCAT As String,  _
                    ByVal IDESC As String,  _
                    ByVal IDCON As String,  _
                    ByVal HANENT As String,  _
                    ByVal MACA1 As String,  _
                    ByVal ETIQUETA As String,  _
                    ByVal EJE As String,  _
                    ByVal DE As String,  _
                    ByVal A As String,  _
                    ByVal TIPOFOR As String,  _
                    ByVal FORMULA As String,  _
                    ByVal DESCRIPCIO As String,  _
                    ByVal VF1 As Double,  _
                    ByVal VF2 As Double,  _
                    ByVal VF3 As Double,  _
                    ByVal VF4 As Double,  _
                    ByVal VF5 As Double,  _
                    ByVal VF6 As Double,  _
                    ByVal VF7 As Double,  _
                    ByVal VF8 As Double,  _
                    ByVal VF9 As Double,  _
                    ByVal VF10 As Double,  _
                    ByVal CANTIDAD As Double,  _
                    ByVal VISTA As String,  _
                    ByVal PATHIMAGEN As String,  _
                    ByVal nf1 As String,  _
                    ByVal nf2 As String,  _
                    ByVal nf3 As String,  _
                    ByVal nf4 As String,  _
                    ByVal nf5 As String,  _
                    ByVal nf6 As String,  _
                    ByVal nf7 As String,  _
                    ByVal nf8 As String,  _
                    ByVal nf9 As String,  _
                    ByVal nf10 As String) As GENERADORRow
            Dim rowGENERADORRow As GENERADORRow = CType(Me.NewRow,GENERADORRow)
            Dim columnValuesArray() As Object = New Object() {IDCAT, IDESC, IDCON, HANENT, MACA1, ETIQUETA, EJE, DE, A, TIPOFOR, FORMULA, DESCRIPCIO, VF1, VF2, VF3, VF4, VF5, VF6, VF7, VF8, VF9, VF10, CANTIDAD, VISTA, PATHIMAGEN, nf1, nf2, nf3, nf4, nf5, nf6, nf7, nf8, nf9, nf10}
            rowGENERADORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGENERADORRow)
            Return rowGENERADORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GENERADORDataTable = CType(MyBase.Clone,GENERADORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GENERADORDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDCAT = MyBase.Columns("idcat")
            Me.columnIDESC = MyBase.Columns("idesc")
            Me.columnIDCON = MyBase.Columns("idcon")
            Me.columnHANENT = MyBase.Columns("HANENT")
            Me.columnMACA1 = MyBase.Columns("MACA1")
            Me.columnETIQUETA = MyBase.Columns("ETIQUETA")
            Me.columnEJE = MyBase.Columns("EJE")
            Me.columnDE = MyBase.Columns("DE")
            Me.columnA = MyBase.Columns("A")
            Me.columnTIPOFOR = MyBase.Columns("TIPOFOR")
            Me.columnFORMULA = MyBase.Columns("FORMULA")
            Me.columnDESCRIPCIO = MyBase.Columns("DESCRIPCIO")
            Me.columnVF1 = MyBase.Columns("VF1")
            Me.columnVF2 = MyBase.Columns("VF2")
            Me.columnVF3 = MyBase.Columns("VF3")
            Me.columnVF4 = MyBase.Columns("VF4")
            Me.columnVF5 = MyBase.Columns("VF5")
            Me.columnVF6 = MyBase.Columns("VF6")
            Me.columnVF7 = MyBase.Columns("VF7")
            Me.columnVF8 = MyBase.Columns("VF8")
            Me.columnVF9 = MyBase.Columns("VF9")
            Me.columnVF10 = MyBase.Columns("VF10")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
            Me.columnVISTA = MyBase.Columns("VISTA")
            Me.columnPATHIMAGEN = MyBase.Columns("PATHIMAGEN")
            Me.columnnf1 = MyBase.Columns("nf1")
            Me.columnnf2 = MyBase.Columns("nf2")
            Me.columnnf3 = MyBase.Columns("nf3")
            Me.columnnf4 = MyBase.Columns("nf4")
            Me.columnnf5 = MyBase.Columns("nf5")
            Me.columnnf6 = MyBase.Columns("nf6")
            Me.columnnf7 = MyBase.Columns("nf7")
            Me.columnnf8 = MyBase.Columns("nf8")
            Me.columnnf9 = MyBase.Columns("nf9")
            Me.columnnf10 = MyBase.Columns("nf10")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDCAT = New Global.System.Data.DataColumn("idcat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnIDCAT.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "IDCAT")
            Me.columnIDCAT.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "IDCATColumn")
            Me.columnIDCAT.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnIDCAT")
            Me.columnIDCAT.ExtendedProperties.Add("Generator_UserColumnName", "idcat")
            MyBase.Columns.Add(Me.columnIDCAT)
            Me.columnIDESC = New Global.System.Data.DataColumn("idesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnIDESC.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "IDESC")
            Me.columnIDESC.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "IDESCColumn")
            Me.columnIDESC.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnIDESC")
            Me.columnIDESC.ExtendedProperties.Add("Generator_UserColumnName", "idesc")
            MyBase.Columns.Add(Me.columnIDESC)
            Me.columnIDCON = New Global.System.Data.DataColumn("idcon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnIDCON.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "IDCON")
            Me.columnIDCON.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "IDCONColumn")
            Me.columnIDCON.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnIDCON")
            Me.columnIDCON.ExtendedProperties.Add("Generator_UserColumnName", "idcon")
            MyBase.Columns.Add(Me.columnIDCON)
            Me.columnHANENT = New Global.System.Data.DataColumn("HANENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHANENT)
            Me.columnMACA1 = New Global.System.Data.DataColumn("MACA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMACA1)
            Me.columnETIQUETA = New Global.System.Data.DataColumn("ETIQUETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETIQUETA)
            Me.columnEJE = New Global.System.Data.DataColumn("EJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEJE)
            Me.columnDE = New Global.System.Data.DataColumn("DE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDE)
            Me.columnA = New Global.System.Data.DataColumn("A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA)
            Me.columnTIPOFOR = New Global.System.Data.DataColumn("TIPOFOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOFOR)
            Me.columnFORMULA = New Global.System.Data.DataColumn("FORMULA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMULA)
            Me.columnDESCRIPCIO = New Global.System.Data.DataColumn("DESCRIPCIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCIO)
            Me.columnVF1 = New Global.System.Data.DataColumn("VF1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF1)
            Me.columnVF2 = New Global.System.Data.DataColumn("VF2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF2)
            Me.columnVF3 = New Global.System.Data.DataColumn("VF3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF3)
            Me.columnVF4 = New Global.System.Data.DataColumn("VF4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF4)
            Me.columnVF5 = New Global.System.Data.DataColumn("VF5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF5)
            Me.columnVF6 = New Global.System.Data.DataColumn("VF6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF6)
            Me.columnVF7 = New Global.System.Data.DataColumn("VF7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF7)
            Me.columnVF8 = New Global.System.Data.DataColumn("VF8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF8)
            Me.columnVF9 = New Global.System.Data.DataColumn("VF9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF9)
            Me.columnVF10 = New Global.System.Data.DataColumn("VF10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF10)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.columnVISTA = New Global.System.Data.DataColumn("VISTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVISTA)
            Me.columnPATHIMAGEN = New Global.System.Data.DataColumn("PATHIMAGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPATHIMAGEN)
            Me.columnnf1 = New Global.System.Data.DataColumn("nf1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf1)
            Me.columnnf2 = New Global.System.Data.DataColumn("nf2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf2)
            Me.columnnf3 = New Global.System.Data.DataColumn("nf3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf3)
            Me.columnnf4 = New Global.System.Data.DataColumn("nf4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf4)
            Me.columnnf5 = New Global.System.Data.DataColumn("nf5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf5)
            Me.columnnf6 = New Global.System.Data.DataColumn("nf6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf6)
            Me.columnnf7 = New Global.System.Data.DataColumn("nf7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf7)
            Me.columnnf8 = New Global.System.Data.DataColumn("nf8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf8)
            Me.columnnf9 = New Global.System.Data.DataColumn("nf9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf9)
            Me.columnnf10 = New Global.System.Data.DataColumn("nf10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf10)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGENERADORRow() As GENERADORRow
            Return CType(Me.NewRow,GENERADORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GENERADORRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GENERADORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GENERADORRowChangedEvent) Is Nothing) Then
                RaiseEvent GENERADORRowChanged(Me, New GENERADORRowChangeEvent(CType(e.Row,GENERADORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GENERADORRowChangingEvent) Is Nothing) Then
                RaiseEvent GENERADORRowChanging(Me, New GENERADORRowChangeEvent(CType(e.Row,GENERADORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GENERADORRowDeletedEvent) Is Nothing) Then
                RaiseEvent GENERADORRowDeleted(Me, New GENERADORRowChangeEvent(CType(e.Row,GENERADORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GENERADORRowDeletingEvent) Is Nothing) Then
                RaiseEvent GENERADORRowDeleting(Me, New GENERADORRowChangeEvent(CType(e.Row,GENERADORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGENERADORRow(ByVal row As GENERADORRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ReporteFotograficoDataset = New ReporteFotograficoDataset()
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
            attribute2.FixedValue = "GENERADORDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CONFIGURACIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of CONFIGURACIONRow)
        
        Private columnACTCAT As Global.System.Data.DataColumn
        
        Private columnACTCON As Global.System.Data.DataColumn
        
        Private columnACTESC As Global.System.Data.DataColumn
        
        Private columnCAMUSU1 As Global.System.Data.DataColumn
        
        Private columnCAMUSU2 As Global.System.Data.DataColumn
        
        Private columnCAMUSU3 As Global.System.Data.DataColumn
        
        Private columnCAMUSU4 As Global.System.Data.DataColumn
        
        Private columnCARRESCTE As Global.System.Data.DataColumn
        
        Private columnCARRESEMP As Global.System.Data.DataColumn
        
        Private columnCONCAT As Global.System.Data.DataColumn
        
        Private columnCONCUA As Global.System.Data.DataColumn
        
        Private columnCONESC As Global.System.Data.DataColumn
        
        Private columnCONFOR As Global.System.Data.DataColumn
        
        Private columnCONGPO As Global.System.Data.DataColumn
        
        Private columnDESPRO As Global.System.Data.DataColumn
        
        Private columnDIRCTE As Global.System.Data.DataColumn
        
        Private columnDIREMP As Global.System.Data.DataColumn
        
        Private columnELAPRO As Global.System.Data.DataColumn
        
        Private columnENC1 As Global.System.Data.DataColumn
        
        Private columnENC2 As Global.System.Data.DataColumn
        
        Private columnENC3 As Global.System.Data.DataColumn
        
        Private columnFECHACON As Global.System.Data.DataColumn
        
        Private columnFECHAPRO As Global.System.Data.DataColumn
        
        Private columnGUID As Global.System.Data.DataColumn
        
        Private columnNUMCONPRO As Global.System.Data.DataColumn
        
        Private columnPLAPRO As Global.System.Data.DataColumn
        
        Private columnPP1 As Global.System.Data.DataColumn
        
        Private columnPP2 As Global.System.Data.DataColumn
        
        Private columnPP3 As Global.System.Data.DataColumn
        
        Private columnRAZSOCCTE As Global.System.Data.DataColumn
        
        Private columnRAZSOCEMP As Global.System.Data.DataColumn
        
        Private columnRESCTE As Global.System.Data.DataColumn
        
        Private columnRESEMP As Global.System.Data.DataColumn
        
        Private columnUBIPRO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CONFIGURACION"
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
        
    End Class
    
End Class
