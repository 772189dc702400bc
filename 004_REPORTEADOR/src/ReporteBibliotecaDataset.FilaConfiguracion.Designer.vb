Option Strict Off
Option Explicit On

Partial Public Class ReporteBibliotecaDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONFIGURACIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableCONFIGURACION As CONFIGURACIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACTCON() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.ACTCONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACTCON' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.ACTCONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACTESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.ACTESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACTESC' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.ACTESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAMUSU1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.CAMUSU1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAMUSU1' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.CAMUSU1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAMUSU2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.CAMUSU2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAMUSU2' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.CAMUSU2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAMUSU3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.CAMUSU3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAMUSU3' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.CAMUSU3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAMUSU4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.CAMUSU4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAMUSU4' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.CAMUSU4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CARRESCTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.CARRESCTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARRESCTE' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.CARRESCTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CARRESEMP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.CARRESEMPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARRESEMP' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.CARRESEMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONCAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.CONCATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONCAT' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.CONCATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONCUA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.CONCUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONCUA' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.CONCUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.CONESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONESC' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.CONESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONFOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.CONFORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONFOR' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.CONFORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONGPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.CONGPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONGPO' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.CONGPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESPRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.DESPROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESPRO' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.DESPROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIRCTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.DIRCTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIRCTE' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.DIRCTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIREMP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.DIREMPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIREMP' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.DIREMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ELAPRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.ELAPROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ELAPRO' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.ELAPROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ENC1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.ENC1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENC1' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.ENC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ENC2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.ENC2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENC2' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.ENC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ENC3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.ENC3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENC3' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.ENC3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FECHACON() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.FECHACONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FECHACON' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.FECHACONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FECHAPRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.FECHAPROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FECHAPRO' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.FECHAPROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUMCONPRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.NUMCONPROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUMCONPRO' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.NUMCONPROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLAPRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.PLAPROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLAPRO' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.PLAPROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PP1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.PP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PP1' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.PP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PP2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.PP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PP2' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.PP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PP3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.PP3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PP3' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.PP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RAZSOCCTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.RAZSOCCTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAZSOCCTE' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.RAZSOCCTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RAZSOCEMP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.RAZSOCEMPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAZSOCEMP' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.RAZSOCEMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RESCTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.RESCTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESCTE' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.RESCTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RESEMP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.RESEMPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESEMP' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.RESEMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UBIPRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION.UBIPROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UBIPRO' in table 'CONFIGURACION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION.UBIPROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsACTCATNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACION.ACTCATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetACTCATNull()
            Me(Me.tableCONFIGURACION.ACTCATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsACTCONNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACION.ACTCONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetACTCONNull()
            Me(Me.tableCONFIGURACION.ACTCONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsACTESCNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACION.ACTESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetACTESCNull()
            Me(Me.tableCONFIGURACION.ACTESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCAMUSU1Null() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACION.CAMUSU1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCAMUSU1Null()
            Me(Me.tableCONFIGURACION.CAMUSU1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCAMUSU2Null() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACION.CAMUSU2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCAMUSU2Null()
            Me(Me.tableCONFIGURACION.CAMUSU2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCAMUSU3Null() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACION.CAMUSU3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCAMUSU3Null()
            Me(Me.tableCONFIGURACION.CAMUSU3Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
