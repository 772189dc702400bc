' A small recursive-descent evaluator standing in for the math-parser component the plug-in
' calls. Grammar, lowest precedence first ("^" is right-associative and binds tighter than a
' leading minus, so -2^2 is -4):
'   suma     = producto {("+" | "-") producto}
'   producto = signo {("*" | "/") signo}
'   signo    = "-" signo | potencia
'   potencia = factor ["^" signo]
'   factor   = numero | variable | "(" suma ")"
' Numbers use the invariant culture ("." as decimal point); an unknown variable or bad syntax
' raises an Exception.
Imports System.Globalization

Namespace Bestcode.MathParser

    Public Class MathParser
        Private ReadOnly variables As New Dictionary(Of String, Double)(StringComparer.OrdinalIgnoreCase)
        Private texto As String
        Private pos As Integer

        Public Property Expression As String
        Public Property OptimizationOn As Boolean

        ' The value may be a number or its invariant text, such as "3".
        Public Sub SetVariable(ByVal name As String, ByVal value As Object, ByVal description As Object)
            variables(name.Trim()) = Convert.ToDouble(value, CultureInfo.InvariantCulture)
        End Sub

        Public ReadOnly Property ValueAsString As String
            Get
                Return Evaluar().ToString(CultureInfo.InvariantCulture)
            End Get
        End Property

        Private Function Evaluar() As Double
            texto = If(Expression, String.Empty)
            pos = 0
            Dim valor As Double = Suma()
            SaltarEspacios()
            If pos < texto.Length Then Throw New Exception("Unexpected '" & texto(pos) & "' at position " & (pos + 1))
            Return valor
        End Function

        Private Function Suma() As Double
            Dim valor As Double = Producto()
            Do
                If Acepta("+"c) Then
                    valor += Producto()
                ElseIf Acepta("-"c) Then
                    valor -= Producto()
                Else
                    Return valor
                End If
            Loop
        End Function

        Private Function Producto() As Double
            Dim valor As Double = Signo()
            Do
                If Acepta("*"c) Then
                    valor *= Signo()
                ElseIf Acepta("/"c) Then
                    valor /= Signo()
                Else
                    Return valor
                End If
            Loop
        End Function

        Private Function Signo() As Double
            If Acepta("-"c) Then Return -Signo()
            Return Potencia()
        End Function

        Private Function Potencia() As Double
            Dim base As Double = Factor()
            If Acepta("^"c) Then Return Math.Pow(base, Signo())
            Return base
        End Function

        ''' <summary>
        ''' Only numbers, variables and parentheses are operands here, so a name followed by "("
        ''' such as sin(x) fails, while the component also evaluates built-in functions.
        ''' </summary>
        Private Function Factor() As Double
            SaltarEspacios()
            If Acepta("("c) Then
                Dim valor As Double = Suma()
                If Not Acepta(")"c) Then Throw New Exception("Missing ')' at position " & (pos + 1))
                Return valor
            End If
            Dim inicio As Integer = pos
            If pos < texto.Length AndAlso (Char.IsDigit(texto(pos)) OrElse texto(pos) = "."c) Then
                While pos < texto.Length AndAlso (Char.IsDigit(texto(pos)) OrElse texto(pos) = "."c)
                    pos += 1
                End While
                Return Double.Parse(texto.Substring(inicio, pos - inicio), NumberStyles.AllowDecimalPoint, CultureInfo.InvariantCulture)
            End If
            If pos < texto.Length AndAlso (Char.IsLetter(texto(pos)) OrElse texto(pos) = "_"c) Then
                While pos < texto.Length AndAlso (Char.IsLetterOrDigit(texto(pos)) OrElse texto(pos) = "_"c)
                    pos += 1
                End While
                Dim nombre As String = texto.Substring(inicio, pos - inicio)
                Dim valor As Double
                If Not variables.TryGetValue(nombre, valor) Then Throw New Exception("Unknown variable '" & nombre & "'")
                Return valor
            End If
            Throw New Exception("Operand expected at position " & (pos + 1))
        End Function

        Private Function Acepta(ByVal c As Char) As Boolean
            SaltarEspacios()
            If pos < texto.Length AndAlso texto(pos) = c Then
                pos += 1
                Return True
            End If
            Return False
        End Function

        Private Sub SaltarEspacios()
            While pos < texto.Length AndAlso Char.IsWhiteSpace(texto(pos))
                pos += 1
            End While
        End Sub
    End Class

End Namespace
