Partial Public Class ReporteBibliotecaDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BIBLIOTECAGENERALDEFORMULASRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.ParentKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentKey' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.ParentKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Key() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.KeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Key' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Formula() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.FormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Formula' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextoNodo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TextoNodoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextoNodo' in table 'BIBLIOTECAGENERALDEFORMULAS' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TextoNodoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Descripcio() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.DescripcioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcio' in table 'BIBLIOTECAGENERALDEFORMULAS' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.DescripcioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.UnidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.UnidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF1' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NF1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NF1' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VF1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VF1' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF2' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NF2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NF2' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VF2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VF2' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF3' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NF3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NF3' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VF3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VF3' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF4() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF4' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NF4() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NF4' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VF4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VF4' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF5() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF5' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NF5() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NF5' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VF5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VF5' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF6() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF6' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NF6() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NF6' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VF6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VF6' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF7() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF7' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NF7() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NF7' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VF7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VF7' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF8() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF8' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NF8() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NF8' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VF8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VF8' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF9() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF9' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NF9() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NF9' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VF9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VF9' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.VF9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF10() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF10' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.TF10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NF10() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NF10' in table 'BIBLIOTECAGENERALDEFORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIBLIOTECAGENERALDEFORMULAS.NF10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
