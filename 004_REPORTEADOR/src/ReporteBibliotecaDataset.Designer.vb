Partial Public Class ReporteBibliotecaDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class BIBLIOTECAGENERALDEFORMULASDataTable
        Inherits Global.System.Data.TypedTableBase(Of BIBLIOTECAGENERALDEFORMULASRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BIBLIOTECAGENERALDEFORMULASRowChanged As BIBLIOTECAGENERALDEFORMULASRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BIBLIOTECAGENERALDEFORMULASRowDeleting As BIBLIOTECAGENERALDEFORMULASRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BIBLIOTECAGENERALDEFORMULASRowDeleted As BIBLIOTECAGENERALDEFORMULASRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBIBLIOTECAGENERALDEFORMULASRow(ByVal row As BIBLIOTECAGENERALDEFORMULASRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBIBLIOTECAGENERALDEFORMULASRow( _
                    ByVal Tipo As String,  _
                    ByVal ParentKey As String,  _
                    ByVal Key As String,  _
                    ByVal Formula As String,  _
                    ByVal TextoNodo As String,  _
                    ByVal Descripcio As String,  _
                    ByVal Unidad As String,  _
                    ByVal TF1 As String,  _
                    ByVal NF1 As String,  _
                    ByVal VF1 As Double,  _
                    ByVal TF2 As String,  _
                    ByVal NF2 As String,  _
                    ByVal VF2 As Double,  _
                    ByVal TF3 As String,  _
                    ByVal NF3 As String,  _
                    ByVal VF3 As Double,  _
                    ByVal TF4 As String,  _
                    ByVal NF4 As String,  _
                    ByVal VF4 As Double,  _
                    ByVal TF5 As String,  _
                    ByVal NF5 As String,  _
                    ByVal VF5 As Double,  _
                    ByVal TF6 As String,  _
                    ByVal NF6 As String,  _
                    ByVal VF6 As Double,  _
                    ByVal TF7 As String,  _
                    ByVal NF7 As String,  _
                    ByVal VF7 As Double,  _
                    ByVal TF8 As String,  _
                    ByVal NF8 As String,  _
                    ByVal VF8 As Double,  _
                    ByVal TF9 As String,  _
                    ByVal NF9 As String,  _
                    ByVal VF9 As Double,  _
                    ByVal TF10 As String,  _
                    ByVal NF10 As String,  _
                    ByVal VF10 As Double,  _
                    ByVal PATHIMAGEN As String) As BIBLIOTECAGENERALDEFORMULASRow
            Dim rowBIBLIOTECAGENERALDEFORMULASRow As BIBLIOTECAGENERALDEFORMULASRow = CType(Me.NewRow,BIBLIOTECAGENERALDEFORMULASRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, ParentKey, Key, Formula, TextoNodo, Descripcio, Unidad, TF1, NF1, VF1, TF2, NF2, VF2, TF3, NF3, VF3, TF4, NF4, VF4, TF5, NF5, VF5, TF6, NF6, VF6, TF7, NF7, VF7, TF8, NF8, VF8, TF9, NF9, VF9, TF10, NF10, VF10, PATHIMAGEN}
            rowBIBLIOTECAGENERALDEFORMULASRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBIBLIOTECAGENERALDEFORMULASRow)
            Return rowBIBLIOTECAGENERALDEFORMULASRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BIBLIOTECAGENERALDEFORMULASDataTable = CType(MyBase.Clone,BIBLIOTECAGENERALDEFORMULASDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BIBLIOTECAGENERALDEFORMULASDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnParentKey = MyBase.Columns("ParentKey")
            Me.columnKey = MyBase.Columns("Key")
            Me.columnFormula = MyBase.Columns("Formula")
            Me.columnTextoNodo = MyBase.Columns("TextoNodo")
            Me.columnDescripcio = MyBase.Columns("Descripcio")
            Me.columnUnidad = MyBase.Columns("Unidad")
            Me.columnTF1 = MyBase.Columns("TF1")
            Me.columnNF1 = MyBase.Columns("NF1")
            Me.columnVF1 = MyBase.Columns("VF1")
            Me.columnTF2 = MyBase.Columns("TF2")
            Me.columnNF2 = MyBase.Columns("NF2")
            Me.columnVF2 = MyBase.Columns("VF2")
            Me.columnTF3 = MyBase.Columns("TF3")
            Me.columnNF3 = MyBase.Columns("NF3")
            Me.columnVF3 = MyBase.Columns("VF3")
            Me.columnTF4 = MyBase.Columns("TF4")
            Me.columnNF4 = MyBase.Columns("NF4")
            Me.columnVF4 = MyBase.Columns("VF4")
            Me.columnTF5 = MyBase.Columns("TF5")
            Me.columnNF5 = MyBase.Columns("NF5")
            Me.columnVF5 = MyBase.Columns("VF5")
            Me.columnTF6 = MyBase.Columns("TF6")
            Me.columnNF6 = MyBase.Columns("NF6")
            Me.columnVF6 = MyBase.Columns("VF6")
            Me.columnTF7 = MyBase.Columns("TF7")
            Me.columnNF7 = MyBase.Columns("NF7")
            Me.columnVF7 = MyBase.Columns("VF7")
            Me.columnTF8 = MyBase.Columns("TF8")
            Me.columnNF8 = MyBase.Columns("NF8")
            Me.columnVF8 = MyBase.Columns("VF8")
            Me.columnTF9 = MyBase.Columns("TF9")
            Me.columnNF9 = MyBase.Columns("NF9")
            Me.columnVF9 = MyBase.Columns("VF9")
            Me.columnTF10 = MyBase.Columns("TF10")
            Me.columnNF10 = MyBase.Columns("NF10")
            Me.columnVF10 = MyBase.Columns("VF10")
            Me.columnPATHIMAGEN = MyBase.Columns("PATHIMAGEN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnParentKey = New Global.System.Data.DataColumn("ParentKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentKey)
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnFormula = New Global.System.Data.DataColumn("Formula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormula)
            Me.columnTextoNodo = New Global.System.Data.DataColumn("TextoNodo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextoNodo)
            Me.columnDescripcio = New Global.System.Data.DataColumn("Descripcio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcio)
            Me.columnUnidad = New Global.System.Data.DataColumn("Unidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad)
            Me.columnTF1 = New Global.System.Data.DataColumn("TF1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTF1)
            Me.columnNF1 = New Global.System.Data.DataColumn("NF1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNF1)
            Me.columnVF1 = New Global.System.Data.DataColumn("VF1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF1)
            Me.columnTF2 = New Global.System.Data.DataColumn("TF2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTF2)
            Me.columnNF2 = New Global.System.Data.DataColumn("NF2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNF2)
            Me.columnVF2 = New Global.System.Data.DataColumn("VF2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF2)
            Me.columnTF3 = New Global.System.Data.DataColumn("TF3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTF3)
            Me.columnNF3 = New Global.System.Data.DataColumn("NF3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNF3)
            Me.columnVF3 = New Global.System.Data.DataColumn("VF3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF3)
            Me.columnTF4 = New Global.System.Data.DataColumn("TF4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTF4)
            Me.columnNF4 = New Global.System.Data.DataColumn("NF4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNF4)
            Me.columnVF4 = New Global.System.Data.DataColumn("VF4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF4)
            Me.columnTF5 = New Global.System.Data.DataColumn("TF5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTF5)
            Me.columnNF5 = New Global.System.Data.DataColumn("NF5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNF5)
            Me.columnVF5 = New Global.System.Data.DataColumn("VF5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF5)
            Me.columnTF6 = New Global.System.Data.DataColumn("TF6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTF6)
            Me.columnNF6 = New Global.System.Data.DataColumn("NF6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNF6)
            Me.columnVF6 = New Global.System.Data.DataColumn("VF6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF6)
            Me.columnTF7 = New Global.System.Data.DataColumn("TF7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTF7)
            Me.columnNF7 = New Global.System.Data.DataColumn("NF7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNF7)
            Me.columnVF7 = New Global.System.Data.DataColumn("VF7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF7)
            Me.columnTF8 = New Global.System.Data.DataColumn("TF8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTF8)
            Me.columnNF8 = New Global.System.Data.DataColumn("NF8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNF8)
            Me.columnVF8 = New Global.System.Data.DataColumn("VF8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF8)
            Me.columnTF9 = New Global.System.Data.DataColumn("TF9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTF9)
            Me.columnNF9 = New Global.System.Data.DataColumn("NF9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNF9)
            Me.columnVF9 = New Global.System.Data.DataColumn("VF9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF9)
            Me.columnTF10 = New Global.System.Data.DataColumn("TF10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTF10)
            Me.columnNF10 = New Global.System.Data.DataColumn("NF10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNF10)
            Me.columnVF10 = New Global.System.Data.DataColumn("VF10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVF10)
            Me.columnPATHIMAGEN = New Global.System.Data.DataColumn("PATHIMAGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPATHIMAGEN)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBIBLIOTECAGENERALDEFORMULASRow() As BIBLIOTECAGENERALDEFORMULASRow
            Return CType(Me.NewRow,BIBLIOTECAGENERALDEFORMULASRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BIBLIOTECAGENERALDEFORMULASRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BIBLIOTECAGENERALDEFORMULASRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BIBLIOTECAGENERALDEFORMULASRowChanged(Me, New BIBLIOTECAGENERALDEFORMULASRowChangeEvent(CType(e.Row,BIBLIOTECAGENERALDEFORMULASRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BIBLIOTECAGENERALDEFORMULASRowChanging(Me, New BIBLIOTECAGENERALDEFORMULASRowChangeEvent(CType(e.Row,BIBLIOTECAGENERALDEFORMULASRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BIBLIOTECAGENERALDEFORMULASRowDeleted(Me, New BIBLIOTECAGENERALDEFORMULASRowChangeEvent(CType(e.Row,BIBLIOTECAGENERALDEFORMULASRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BIBLIOTECAGENERALDEFORMULASRowDeleting(Me, New BIBLIOTECAGENERALDEFORMULASRowChangeEvent(CType(e.Row,BIBLIOTECAGENERALDEFORMULASRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveBIBLIOTECAGENERALDEFORMULASRow(ByVal row As BIBLIOTECAGENERALDEFORMULASRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ReporteBibliotecaDataset = New ReporteBibliotecaDataset()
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
            attribute2.FixedValue = "BIBLIOTECAGENERALDEFORMULASDataTable"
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
        
    End Class
    
End Class
