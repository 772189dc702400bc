' Exposes an AutoCAD Lisp function that evaluates a math expression with optional variable values
' and returns the result to Lisp as text. The single string argument is split on "|": the first
' part is the expression, and each later part is a "name,value" pair passed to the Bestcode parser
' before evaluation. For example, "x*2|x,3" sets x to 3 and evaluates x*2 to 6. Any runtime error
' skips straight to building the reply, so Lisp always receives one text value.
Imports System
Imports System.ComponentModel
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.EditorInput
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.DatabaseServices

Public Class EvaluadorLispFunction
    Inherits Component
    Implements Autodesk.AutoCAD.Runtime.IExtensionApplication

    Private ed As Editor

    Public Sub New()
        ed = Core.Application.DocumentManager.MdiActiveDocument.Editor
    End Sub

    Public Sub Initialize() Implements Autodesk.AutoCAD.Runtime.IExtensionApplication.Initialize

    End Sub

    Public Sub Terminate() Implements Autodesk.AutoCAD.Runtime.IExtensionApplication.Terminate

    End Sub


    <LispFunction("LispFunctionEvaluarFuncionConParametros")> _
    Public Function LispFunctionEvaluarFuncionConParametros(ByVal argumentos As ResultBuffer) As ResultBuffer
        Dim svResultEval As String = String.Empty
        On Error GoTo salida
        Dim cadena As String = String.Empty
        Dim mathPa As Bestcode.MathParser.MathParser

        ' Only the first Lisp argument is read; CStr turns its value into the input string.
        If argumentos IsNot Nothing AndAlso Not IsDBNull(argumentos) Then
            Dim valores As Array = argumentos.AsArray()

            If valores.Length > 0 Then
                Dim argumento As TypedValue = CType(valores.GetValue(0), TypedValue)
                cadena = CStr(argumento.Value)
            End If
        End If

        If Not String.IsNullOrEmpty(cadena) Then
            Dim partes As String() = cadena.Split("|"c)
            If partes.Length > 0 Then
                Dim funcionPrincipal As String = partes(0)

                '---- Crear una instancia y calculamos la expresiones ingresando el parametro x
                mathPa = New Bestcode.MathParser.MathParser()
                mathPa.Expression = funcionPrincipal
                mathPa.OptimizationOn = True
                For Each parte As String In partes
                    ' IsNot compares references, so only the first array element is skipped, even
                    ' if a later part has the same text.
                    If parte IsNot funcionPrincipal Then
                        Dim parVariable As String() = parte.Split(","c)
                        If parVariable.Length > 0 Then
                            ' Text after a second comma in a part is ignored.
                            mathPa.SetVariable(parVariable(0), parVariable(1), Nothing)
                        End If
                    End If
                Next
                svResultEval = mathPa.ValueAsString
            End If
        End If

' Errors land here with svResultEval holding whatever was assigned before, which is empty if
' evaluation never finished.
salida:
        Dim arr(0) As TypedValue
        arr(0) = New TypedValue(LispDataType.Text, svResultEval)
        Return New ResultBuffer(arr)
    End Function

End Class
