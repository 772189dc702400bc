Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Runtime
Imports EvaluadorFuncionesNet
Imports Xunit

''' <summary>
''' Checks the plug-in's Lisp entry point through Evaluar, which passes one text value and reads
''' back the result's text. An expression may be followed by "|name,value" pairs that bind its
''' variables, and the result is the number's text. Any malformed, unbound or unparsable input gives
''' empty text instead.
''' </summary>
Public Class EvaluadorTests

    ' Calls the plug-in as the host does: one text value in, the result's text out.
    Private Shared Function Evaluar(ByVal cadena As String) As String
        Dim plugin As New EvaluadorLispFunction()
        Dim resultado = plugin.LispFunctionEvaluarFuncionConParametros(New ResultBuffer(New TypedValue(LispDataType.Text, cadena)))
        ' The first element of the returned buffer is read as text, so an empty buffer makes
        ' AsArray()(0) throw rather than fail an assertion.
        Return CStr(resultado.AsArray()(0).Value)
    End Function

    <Fact>
    Public Sub EvaluatesFunctionWithItsParameter()
        Assert.Equal("6", Evaluar("x*2|x,3"))
    End Sub

    ''' <summary>
    ''' The cases fix associativity and the unary minus. "2^3^2" gives 512, so ^ groups from the
    ''' right (2^9 rather than 8^2 = 64). "10-4-3" gives 3, so minus groups from the left. "-2^2"
    ''' gives -4, so the sign applies after the power.
    ''' </summary>
    <Theory>
    <InlineData("(a+b)^2|a,1|b,2", "9")>
    <InlineData("1+2*3", "7")>
    <InlineData("10-4-3", "3")>
    <InlineData("5/2", "2.5")>
    <InlineData("2^3^2", "512")>
    <InlineData("-2^2", "-4")>
    <InlineData("2^-1", "0.5")>
    <InlineData("-(1 - x)|x,0.5", "-0.5")>
    Public Sub FollowsUsualPrecedence(ByVal cadena As String, ByVal esperado As String)
        Assert.Equal(esperado, Evaluar(cadena))
    End Sub

    <Theory>
    <InlineData("y*2|x,3")>
    <InlineData("x*2|x")>
    <InlineData("x*2|x,tres")>
    <InlineData("(1+2")>
    <InlineData("1+*2")>
    <InlineData("")>
    Public Sub ReturnsEmptyTextOnError(ByVal cadena As String)
        Assert.Equal("", Evaluar(cadena))
    End Sub

End Class
