Public Class CarpetaDialog
    ''' <summary>
    ''' Stays empty unless the dialog closes with OK and a non-blank name.
    ''' </summary>
    Public nom As String = String.Empty

    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnClosing(e)
        ' Only an OK close is validated; any other close leaves nom unchanged.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            If validateData() Then
                nom = txtNombre.Text
            Else
                ' Cancelling the close keeps the dialog open after the warning so a name can be
                ' typed.
                e.Cancel = True
            End If
        End If

    End Sub

    Protected Function validateData() As Boolean
        If String.IsNullOrWhiteSpace(Me.txtNombre.Text) Then
            MessageBox.Show("Esciba un nombre para la carpeta.", "Nueva Carpeta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtNombre.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        ' Setting the result closes the modal dialog through OnClosing. No Close call: after a
        ' refused name it could close the dialog anyway.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
