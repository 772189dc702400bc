' Plays the CAD program's part: creates the plug-in, initializes it, calls the method published
' under the LISP name given as first argument with the second argument as a text value, prints
' the returned text and terminates the plug-in.
' Usage: LispHost.exe LispFunctionEvaluarFuncionConParametros "x*2|x,3"
Imports System.Reflection
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Runtime
Imports EvaluadorFuncionesNet

Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("Usage: LispHost.exe <LISP function name> <text argument>")
            Return 1
        End If

        Dim plugin As IExtensionApplication = New EvaluadorLispFunction()
        plugin.Initialize()
        Try
            Dim metodo As MethodInfo = plugin.GetType().GetMethods().FirstOrDefault(
                Function(m) m.GetCustomAttributes(GetType(LispFunctionAttribute), False).
                    Cast(Of LispFunctionAttribute)().Any(Function(a) a.GlobalName = args(0)))
            If metodo Is Nothing Then
                Console.Error.WriteLine("Unknown LISP function: " & args(0))
                Return 1
            End If

            Dim argumento As New ResultBuffer(New TypedValue(LispDataType.Text, args(1)))
            Dim resultado As ResultBuffer = CType(metodo.Invoke(plugin, New Object() {argumento}), ResultBuffer)
            Console.WriteLine(resultado.AsArray()(0).Value)
            Return 0
        Finally
            plugin.Terminate()
        End Try
    End Function

End Module
