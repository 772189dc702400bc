<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DesignView
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DesignPanel = New DevExpress.XtraReports.UserDesigner.XRDesignPanel()
        Me.XrDesignDockManager1 = New DevExpress.XtraReports.UserDesigner.XRDesignDockManager(Me.components)
        Me.SuspendLayout()
        '
        'DesignPanel
        '
        Me.DesignPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DesignPanel.Name = "DesignPanel"
        '
        'XrDesignDockManager1
        '
        Me.XrDesignDockManager1.Form = Me
        Me.XrDesignDockManager1.XRDesignPanel = Me.DesignPanel
        '
        'DesignView
        '
        Me.Controls.Add(Me.DesignPanel)
        Me.Name = "DesignView"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DesignPanel As DevExpress.XtraReports.UserDesigner.XRDesignPanel
    Friend WithEvents XrDesignDockManager1 As DevExpress.XtraReports.UserDesigner.XRDesignDockManager

End Class
