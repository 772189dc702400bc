Option Strict Off
Option Explicit On

Partial Public Class DataSetCubicador
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FORMULASRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idcon() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.idconColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcon' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.idconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property formula() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.formulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formula' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.formulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property color() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.colorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'color' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.colorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descripcion' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tf1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.tf1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tf1' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.tf1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nf1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.nf1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nf1' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.nf1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vf1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.vf1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vf1' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.vf1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tf2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.tf2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tf2' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.tf2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nf2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.nf2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nf2' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.nf2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vf2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.vf2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vf2' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.vf2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tf3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.tf3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tf3' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.tf3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nf3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.nf3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nf3' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.nf3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vf3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.vf3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vf3' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.vf3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tf4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.tf4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tf4' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.tf4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nf4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.nf4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nf4' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.nf4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vf4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.vf4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vf4' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.vf4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tf5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.tf5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tf5' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.tf5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nf5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.nf5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nf5' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.nf5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vf5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.vf5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vf5' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.vf5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tf6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.tf6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tf6' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.tf6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nf6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.nf6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nf6' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.nf6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vf6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.vf6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vf6' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.vf6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tf7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.tf7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tf7' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.tf7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nf7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.nf7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nf7' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.nf7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vf7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.vf7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vf7' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.vf7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tf8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.tf8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tf8' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.tf8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nf8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.nf8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nf8' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.nf8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vf8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.vf8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vf8' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.vf8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tf9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.tf9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tf9' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.tf9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nf9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.nf9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nf9' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.nf9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vf9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.vf9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vf9' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.vf9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tf10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.tf10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tf10' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.tf10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nf10() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.nf10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nf10' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.nf10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vf10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.vf10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vf10' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.vf10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handle() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMULAS.handleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'handle' in table 'FORMULAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMULAS.handleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONENENTRowParent() As CONENENTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CONENENT_FORMULAS")),CONENENTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CONENENT_FORMULAS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidcatNull() As Boolean
            Return Me.IsNull(Me.tableFORMULAS.idcatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidcatNull()
            Me(Me.tableFORMULAS.idcatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidconNull() As Boolean
            Return Me.IsNull(Me.tableFORMULAS.idconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidconNull()
            Me(Me.tableFORMULAS.idconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsformulaNull() As Boolean
            Return Me.IsNull(Me.tableFORMULAS.formulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetformulaNull()
            Me(Me.tableFORMULAS.formulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscolorNull() As Boolean
            Return Me.IsNull(Me.tableFORMULAS.colorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcolorNull()
            Me(Me.tableFORMULAS.colorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableFORMULAS.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableFORMULAS.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
