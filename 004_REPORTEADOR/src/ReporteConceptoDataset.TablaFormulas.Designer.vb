Option Strict Off
Option Explicit On

Partial Public Class ReporteConceptoDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FORMULASDataTable
        Inherits Global.System.Data.TypedTableBase(Of FORMULASRow)
        
        Private columnidcat As Global.System.Data.DataColumn
        
        Private columnidcon As Global.System.Data.DataColumn
        
        Private columnformula As Global.System.Data.DataColumn
        
        Private columncolor As Global.System.Data.DataColumn
        
        Private columndescripcio As Global.System.Data.DataColumn
        
        Private columntf1 As Global.System.Data.DataColumn
        
        Private columnnf1 As Global.System.Data.DataColumn
        
        Private columnvf1 As Global.System.Data.DataColumn
        
        Private columntf2 As Global.System.Data.DataColumn
        
        Private columnnf2 As Global.System.Data.DataColumn
        
        Private columnvf2 As Global.System.Data.DataColumn
        
        Private columntf3 As Global.System.Data.DataColumn
        
        Private columnnf3 As Global.System.Data.DataColumn
        
        Private columnvf3 As Global.System.Data.DataColumn
        
        Private columntf4 As Global.System.Data.DataColumn
        
        Private columnnf4 As Global.System.Data.DataColumn
        
        Private columnvf4 As Global.System.Data.DataColumn
        
        Private columntf5 As Global.System.Data.DataColumn
        
        Private columnnf5 As Global.System.Data.DataColumn
        
        Private columnvf5 As Global.System.Data.DataColumn
        
        Private columntf6 As Global.System.Data.DataColumn
        
        Private columnnf6 As Global.System.Data.DataColumn
        
        Private columnvf6 As Global.System.Data.DataColumn
        
        Private columntf7 As Global.System.Data.DataColumn
        
        Private columnnf7 As Global.System.Data.DataColumn
        
        Private columnvf7 As Global.System.Data.DataColumn
        
        Private columntf8 As Global.System.Data.DataColumn
        
        Private columnnf8 As Global.System.Data.DataColumn
        
        Private columnvf8 As Global.System.Data.DataColumn
        
        Private columntf9 As Global.System.Data.DataColumn
        
        Private columnnf9 As Global.System.Data.DataColumn
        
        Private columnvf9 As Global.System.Data.DataColumn
        
        Private columntf10 As Global.System.Data.DataColumn
        
        Private columnnf10 As Global.System.Data.DataColumn
        
        Private columnvf10 As Global.System.Data.DataColumn
        
        Private columnhandle As Global.System.Data.DataColumn
        
        Private columnpathimagen As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FORMULAS"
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
        Public ReadOnly Property idcatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property formulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property colorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descripcioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tf1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntf1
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
        Public ReadOnly Property vf1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvf1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tf2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntf2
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
        Public ReadOnly Property vf2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvf2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tf3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntf3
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
        Public ReadOnly Property vf3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvf3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tf4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntf4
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
        Public ReadOnly Property vf4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvf4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tf5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntf5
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
        Public ReadOnly Property vf5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvf5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tf6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntf6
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
        Public ReadOnly Property vf6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvf6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tf7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntf7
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
        Public ReadOnly Property vf7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvf7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tf8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntf8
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
        Public ReadOnly Property vf8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvf8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tf9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntf9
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
        Public ReadOnly Property vf9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvf9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tf10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntf10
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vf10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvf10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property handleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhandle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pathimagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpathimagen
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FORMULASRow
            Get
                Return CType(Me.Rows(index),FORMULASRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FORMULASRowChanging As FORMULASRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FORMULASRowChanged As FORMULASRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FORMULASRowDeleting As FORMULASRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FORMULASRowDeleted As FORMULASRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFORMULASRow(ByVal row As FORMULASRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFORMULASRow( _
                    ByVal idcat As String,  _
                    ByVal idcon As String,  _
                    ByVal formula As String,  _
                    ByVal color As Integer,  _
                    ByVal descripcio As String,  _
                    ByVal tf1 As String,  _
                    ByVal nf1 As String,  _
                    ByVal vf1 As Double,  _
                    ByVal tf2 As String,  _
                    ByVal nf2 As String,  _
                    ByVal vf2 As Double,  _
                    ByVal tf3 As String,  _
                    ByVal nf3 As String,  _
                    ByVal vf3 As Double,  _
                    ByVal tf4 As String,  _
                    ByVal nf4 As String,  _
                    ByVal vf4 As Double,  _
                    ByVal tf5 As String,  _
                    ByVal nf5 As String,  _
                    ByVal vf5 As Double,  _
                    ByVal tf6 As String,  _
                    ByVal nf6 As String,  _
                    ByVal vf6 As Double,  _
                    ByVal tf7 As String,  _
                    ByVal nf7 As String,  _
                    ByVal vf7 As Double,  _
                    ByVal tf8 As String,  _
                    ByVal nf8 As String,  _
                    ByVal vf8 As Double,  _
                    ByVal tf9 As String,  _
                    ByVal nf9 As String,  _
                    ByVal vf9 As Double,  _
                    ByVal tf10 As String,  _
                    ByVal nf10 As String,  _
                    ByVal vf10 As Double,  _
                    ByVal handle As String,  _
                    ByVal pathimagen As String) As FORMULASRow
            Dim rowFORMULASRow As FORMULASRow = CType(Me.NewRow,FORMULASRow)
            Dim columnValuesArray() As Object = New Object() {idcat, idcon, formula, color, descripcio, tf1, nf1, vf1, tf2, nf2, vf2, tf3, nf3, vf3, tf4, nf4, vf4, tf5, nf5, vf5, tf6, nf6, vf6, tf7, nf7, vf7, tf8, nf8, vf8, tf9, nf9, vf9, tf10, nf10, vf10, handle, pathimagen}
            rowFORMULASRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFORMULASRow)
            Return rowFORMULASRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FORMULASDataTable = CType(MyBase.Clone,FORMULASDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FORMULASDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidcat = MyBase.Columns("idcat")
            Me.columnidcon = MyBase.Columns("idcon")
            Me.columnformula = MyBase.Columns("formula")
            Me.columncolor = MyBase.Columns("color")
            Me.columndescripcio = MyBase.Columns("descripcio")
            Me.columntf1 = MyBase.Columns("tf1")
            Me.columnnf1 = MyBase.Columns("nf1")
            Me.columnvf1 = MyBase.Columns("vf1")
            Me.columntf2 = MyBase.Columns("tf2")
            Me.columnnf2 = MyBase.Columns("nf2")
            Me.columnvf2 = MyBase.Columns("vf2")
            Me.columntf3 = MyBase.Columns("tf3")
            Me.columnnf3 = MyBase.Columns("nf3")
            Me.columnvf3 = MyBase.Columns("vf3")
            Me.columntf4 = MyBase.Columns("tf4")
            Me.columnnf4 = MyBase.Columns("nf4")
            Me.columnvf4 = MyBase.Columns("vf4")
            Me.columntf5 = MyBase.Columns("tf5")
            Me.columnnf5 = MyBase.Columns("nf5")
            Me.columnvf5 = MyBase.Columns("vf5")
            Me.columntf6 = MyBase.Columns("tf6")
            Me.columnnf6 = MyBase.Columns("nf6")
            Me.columnvf6 = MyBase.Columns("vf6")
            Me.columntf7 = MyBase.Columns("tf7")
            Me.columnnf7 = MyBase.Columns("nf7")
            Me.columnvf7 = MyBase.Columns("vf7")
            Me.columntf8 = MyBase.Columns("tf8")
            Me.columnnf8 = MyBase.Columns("nf8")
            Me.columnvf8 = MyBase.Columns("vf8")
            Me.columntf9 = MyBase.Columns("tf9")
            Me.columnnf9 = MyBase.Columns("nf9")
            Me.columnvf9 = MyBase.Columns("vf9")
            Me.columntf10 = MyBase.Columns("tf10")
            Me.columnnf10 = MyBase.Columns("nf10")
            Me.columnvf10 = MyBase.Columns("vf10")
            Me.columnhandle = MyBase.Columns("handle")
            Me.columnpathimagen = MyBase.Columns("pathimagen")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidcat = New Global.System.Data.DataColumn("idcat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcat)
            Me.columnidcon = New Global.System.Data.DataColumn("idcon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcon)
            Me.columnformula = New Global.System.Data.DataColumn("formula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformula)
            Me.columncolor = New Global.System.Data.DataColumn("color", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolor)
            Me.columndescripcio = New Global.System.Data.DataColumn("descripcio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcio)
            Me.columntf1 = New Global.System.Data.DataColumn("tf1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntf1)
            Me.columnnf1 = New Global.System.Data.DataColumn("nf1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf1)
            Me.columnvf1 = New Global.System.Data.DataColumn("vf1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvf1)
            Me.columntf2 = New Global.System.Data.DataColumn("tf2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntf2)
            Me.columnnf2 = New Global.System.Data.DataColumn("nf2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf2)
            Me.columnvf2 = New Global.System.Data.DataColumn("vf2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvf2)
            Me.columntf3 = New Global.System.Data.DataColumn("tf3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntf3)
            Me.columnnf3 = New Global.System.Data.DataColumn("nf3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf3)
            Me.columnvf3 = New Global.System.Data.DataColumn("vf3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvf3)
            Me.columntf4 = New Global.System.Data.DataColumn("tf4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntf4)
            Me.columnnf4 = New Global.System.Data.DataColumn("nf4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf4)
            Me.columnvf4 = New Global.System.Data.DataColumn("vf4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvf4)
            Me.columntf5 = New Global.System.Data.DataColumn("tf5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntf5)
            Me.columnnf5 = New Global.System.Data.DataColumn("nf5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf5)
            Me.columnvf5 = New Global.System.Data.DataColumn("vf5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvf5)
            Me.columntf6 = New Global.System.Data.DataColumn("tf6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntf6)
            Me.columnnf6 = New Global.System.Data.DataColumn("nf6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf6)
            Me.columnvf6 = New Global.System.Data.DataColumn("vf6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvf6)
            Me.columntf7 = New Global.System.Data.DataColumn("tf7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntf7)
            Me.columnnf7 = New Global.System.Data.DataColumn("nf7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf7)
            Me.columnvf7 = New Global.System.Data.DataColumn("vf7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvf7)
            Me.columntf8 = New Global.System.Data.DataColumn("tf8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntf8)
            Me.columnnf8 = New Global.System.Data.DataColumn("nf8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf8)
            Me.columnvf8 = New Global.System.Data.DataColumn("vf8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvf8)
            Me.columntf9 = New Global.System.Data.DataColumn("tf9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntf9)
            Me.columnnf9 = New Global.System.Data.DataColumn("nf9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf9)
            Me.columnvf9 = New Global.System.Data.DataColumn("vf9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvf9)
            Me.columntf10 = New Global.System.Data.DataColumn("tf10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntf10)
            Me.columnnf10 = New Global.System.Data.DataColumn("nf10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnf10)
            Me.columnvf10 = New Global.System.Data.DataColumn("vf10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvf10)
            Me.columnhandle = New Global.System.Data.DataColumn("handle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhandle)
            Me.columnpathimagen = New Global.System.Data.DataColumn("pathimagen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpathimagen)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFORMULASRow() As FORMULASRow
            Return CType(Me.NewRow,FORMULASRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FORMULASRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FORMULASRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FORMULASRowChangedEvent) Is Nothing) Then
                RaiseEvent FORMULASRowChanged(Me, New FORMULASRowChangeEvent(CType(e.Row,FORMULASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FORMULASRowChangingEvent) Is Nothing) Then
                RaiseEvent FORMULASRowChanging(Me, New FORMULASRowChangeEvent(CType(e.Row,FORMULASRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
