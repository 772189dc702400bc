Imports System.IO
Imports System.Runtime.InteropServices

Namespace SendFileTo

    ''' <summary>
    ''' Hands a message and its attachments to the mail client through Simple MAPI (MAPISendMail in
    ''' MAPI32.DLL).
    ''' </summary>
    Public Class MAPI

        ''' <summary>
        ''' Simple MAPI flag that lets the mail client show its logon prompt when no session is
        ''' open, since SendMailPopup passes no session handle.
        ''' </summary>
        Private Const MAPI_LOGON_UI As Integer = &H1
        ''' <summary>
        ''' Simple MAPI flag that opens the message in the client's compose window for the user to
        ''' edit and send, rather than sending it directly.
        ''' </summary>
        Private Const MAPI_DIALOG As Integer = &H8

        ''' <summary>
        ''' Paths collected by AddAttachment; SendMailPopup reads them but never clears them, so a
        ''' later call sends the same files again.
        ''' </summary>
        Private ReadOnly adjuntos As New List(Of String)

        ''' <summary>
        ''' MapiMessage is a class with a sequential layout, so passing it ByVal hands the native
        ''' function a pointer to the marshaled structure.
        ''' </summary>
        <DllImport("MAPI32.DLL", CharSet:=CharSet.Ansi)> _
        Private Shared Function MAPISendMail(ByVal sesion As IntPtr, ByVal ventana As IntPtr, ByVal mensaje As MapiMessage, ByVal flags As Integer, ByVal reservado As Integer) As Integer
        End Function

        Public Sub AddAttachment(ByVal archivo As String)
            adjuntos.Add(archivo)
        End Sub

        ''' <summary>
        ''' Shows the mail client's window with the message; returns the MAPI result (0 on success).
        ''' </summary>
        Public Function SendMailPopup(ByVal asunto As String, ByVal cuerpo As String) As Integer
            Dim mensaje As New MapiMessage()
            mensaje.subject = asunto
            mensaje.noteText = cuerpo

            ' The descriptors sit back to back in one unmanaged block: with two attachments, the
            ' second starts at files + 1 * tamaño.
            Dim tamaño As Integer = Marshal.SizeOf(GetType(MapiFileDesc))
            mensaje.fileCount = adjuntos.Count
            mensaje.files = Marshal.AllocHGlobal(tamaño * adjuntos.Count)
            For i As Integer = 0 To adjuntos.Count - 1
                Dim archivo As New MapiFileDesc()
                ' A position of -1 tells MAPI not to place the attachment inside the body text.
                archivo.position = -1
                archivo.path = adjuntos(i)
                archivo.name = Path.GetFileName(adjuntos(i))
                Marshal.StructureToPtr(archivo, mensaje.files + i * tamaño, False)
            Next

            Try
                Return MAPISendMail(IntPtr.Zero, IntPtr.Zero, mensaje, MAPI_LOGON_UI Or MAPI_DIALOG, 0)
            Finally
                For i As Integer = 0 To adjuntos.Count - 1
                    ' StructureToPtr made unmanaged ANSI copies of path and name; DestroyStructure
                    ' frees them, which FreeHGlobal alone would not.
                    Marshal.DestroyStructure(mensaje.files + i * tamaño, GetType(MapiFileDesc))
                Next
                Marshal.FreeHGlobal(mensaje.files)
            End Try
        End Function

    End Class

    ''' <summary>
    ''' Field order and types must match the native MapiMessage; recipCount stays 0, so the message
    ''' opens with no recipients filled in.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Public Class MapiMessage
        Public reserved As Integer
        Public subject As String
        Public noteText As String
        Public messageType As String
        Public dateReceived As String
        Public conversationID As String
        Public flags As Integer
        Public originator As IntPtr
        Public recipCount As Integer
        Public recips As IntPtr
        Public fileCount As Integer
        Public files As IntPtr
    End Class

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Public Class MapiFileDesc
        Public reserved As Integer
        Public flags As Integer
        Public position As Integer
        Public path As String
        Public name As String
        Public type As IntPtr
    End Class

End Namespace
