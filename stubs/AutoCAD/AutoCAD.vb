' A plain stand-in for the CAD host program's API, so the LISP plug-in can load and run:
' only the members the plug-in and its host call, under the same namespaces.

Namespace Autodesk.AutoCAD.Runtime

    Public Interface IExtensionApplication
        Sub Initialize()
        Sub Terminate()
    End Interface

    ' Marks a method the host publishes to LISP under GlobalName.
    <AttributeUsage(AttributeTargets.Method)> _
    Public NotInheritable Class LispFunctionAttribute
        Inherits Attribute

        Public Sub New(ByVal globalName As String)
            Me.GlobalName = globalName
        End Sub

        Public ReadOnly Property GlobalName As String
    End Class

    Public Enum LispDataType
        Text
    End Enum

End Namespace

Namespace Autodesk.AutoCAD.DatabaseServices

    Public Structure TypedValue
        Public Sub New(ByVal typeCode As Short, ByVal value As Object)
            Me.TypeCode = typeCode
            Me.Value = value
        End Sub

        Public ReadOnly Property TypeCode As Short
        Public ReadOnly Property Value As Object
    End Structure

    Public Class ResultBuffer
        Private ReadOnly valores As TypedValue()

        Public Sub New(ByVal ParamArray values As TypedValue())
            valores = values
        End Sub

        Public Function AsArray() As TypedValue()
            Return CType(valores.Clone(), TypedValue())
        End Function
    End Class

End Namespace

Namespace Autodesk.AutoCAD.EditorInput

    Public Class Editor
    End Class

End Namespace

Namespace Autodesk.AutoCAD.ApplicationServices

    Public Class Document
        Public ReadOnly Property Editor As New EditorInput.Editor()
    End Class

    Public Class DocumentCollection
        Public ReadOnly Property MdiActiveDocument As New Document()
    End Class

    Namespace Core
        Public NotInheritable Class Application
            Public Shared ReadOnly Property DocumentManager As New DocumentCollection()
        End Class
    End Namespace

End Namespace
