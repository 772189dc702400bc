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
    Public Function LispFunctionEvaluarFuncionConParametros(ByVal xcadena As ResultBuffer) As ResultBuffer
        Dim svResultEval As String = String.Empty
        On Error GoTo salida
        Dim cadena As String = String.Empty
        Dim result As ResultBuffer
        Dim mathPa As Bestcode.MathParser.MathParser

        If xcadena IsNot Nothing AndAlso Not IsDBNull(xcadena) Then
            Dim ValI As Array = xcadena.AsArray()

            If ValI.Length > 0 Then
                ' Only the first argument is read; CStr converts a non-text value to its text
                ' form.
                Dim trval As TypedValue = CType(ValI.GetValue(0), TypedValue)
                cadena = CStr(trval.Value)
            End If
        End If

        If Not String.IsNullOrEmpty(cadena) Then
            ' For example, "x*2|x,3" splits into "x*2" and "x,3", which sets x to "3".
            Dim objetos As String() = cadena.Split("|"c)
            If objetos.Length > 0 Then
                Dim funcionPrincipal As String = objetos(0)

                '---- Crear una instancia y calculamos la expresiones ingresando el parametro x
                mathPa = New Bestcode.MathParser.MathParser()
                mathPa.Expression = funcionPrincipal
                mathPa.OptimizationOn = True
                For Each it As String In objetos
                    ' This is a reference comparison, so element 0 itself is skipped.
                    If it IsNot funcionPrincipal Then
                        Dim objetos2 As String() = it.Split(","c)
                        If objetos2.Length > 0 Then
                            ' A pair without a comma raises an error here and returns the empty
                            ' result.
                            mathPa.SetVariable(objetos2(0), objetos2(1), Nothing)
                        End If
                    End If
                Next
                svResultEval = mathPa.ValueAsString
            End If
        End If

salida:
        Dim arr(0) As TypedValue
        arr(0) = New TypedValue(LispDataType.Text, svResultEval.ToString())
        result = New ResultBuffer(arr)
        Return result
    End Function

End Class
