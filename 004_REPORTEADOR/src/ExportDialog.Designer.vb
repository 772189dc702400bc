<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.UiGroupBox1 = New DevExpress.XtraEditors.GroupControl()
        Me.EditDirectorio = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.editnombre = New DevExpress.XtraEditors.TextEdit()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.lblexportar = New System.Windows.Forms.Label()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.EditDirectorio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editnombre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.AllowDrop = True
        Me.UiGroupBox1.Controls.Add(Me.EditDirectorio)
        Me.UiGroupBox1.Controls.Add(Me.btnCancelar)
        Me.UiGroupBox1.Controls.Add(Me.btnOk)
        Me.UiGroupBox1.Controls.Add(Me.editnombre)
        Me.UiGroupBox1.Controls.Add(Me.lblNombre)
        Me.UiGroupBox1.Controls.Add(Me.lblexportar)
        Me.UiGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.ShowCaption = False
        Me.UiGroupBox1.Size = New System.Drawing.Size(292, 115)
        Me.UiGroupBox1.TabIndex = 1
        '
        'EditDirectorio
        '
        Me.EditDirectorio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EditDirectorio.Location = New System.Drawing.Point(105, 13)
        Me.EditDirectorio.Name = "EditDirectorio"
        Me.EditDirectorio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EditDirectorio.Size = New System.Drawing.Size(142, 20)
        Me.EditDirectorio.TabIndex = 7
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.Location = New System.Drawing.Point(212, 80)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 6
        Me.btnCancelar.Text = "Cancelar"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(131, 80)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "Aceptar"
        '
        'editnombre
        '
        Me.editnombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editnombre.Location = New System.Drawing.Point(105, 40)
        Me.editnombre.Name = "editnombre"
        Me.editnombre.Size = New System.Drawing.Size(142, 20)
        Me.editnombre.TabIndex = 4
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(28, 42)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(71, 17)
        Me.lblNombre.TabIndex = 3
        Me.lblNombre.Text = "Nombre:"
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblexportar
        '
        Me.lblexportar.Location = New System.Drawing.Point(31, 16)
        Me.lblexportar.Name = "lblexportar"
        Me.lblexportar.Size = New System.Drawing.Size(68, 17)
        Me.lblexportar.TabIndex = 1
        Me.lblexportar.Text = "Dirección:"
        Me.lblexportar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2013"
        '
        'ExportDialog
        '
        Me.ClientSize = New System.Drawing.Size(292, 115)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Name = "ExportDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Exportar Reporte"
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        CType(Me.EditDirectorio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editnombre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblexportar As System.Windows.Forms.Label
    Friend WithEvents editnombre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EditDirectorio As DevExpress.XtraEditors.ButtonEdit
    Public WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
End Class
