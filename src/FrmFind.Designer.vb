Partial Class FrmFind
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lstDatos As System.Windows.Forms.ListBox
    Friend WithEvents PICFoto As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lstDatos = New System.Windows.Forms.ListBox
        Me.PICFoto = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'lstDatos
        '
        Me.lstDatos.ItemHeight = 14
        Me.lstDatos.Location = New System.Drawing.Point(8, 8)
        Me.lstDatos.Name = "lstDatos"
        Me.lstDatos.Size = New System.Drawing.Size(320, 214)
        Me.lstDatos.TabIndex = 0
        '
        'PICFoto
        '
        Me.PICFoto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PICFoto.Location = New System.Drawing.Point(336, 8)
        Me.PICFoto.Name = "PICFoto"
        Me.PICFoto.Size = New System.Drawing.Size(120, 112)
        Me.PICFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PICFoto.TabIndex = 1
        Me.PICFoto.TabStop = False
        '
        'FrmFind
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(464, 232)
        Me.Controls.Add(Me.PICFoto)
        Me.Controls.Add(Me.lstDatos)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmFind"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buscar Registro"
        Me.ResumeLayout(False)

    End Sub

End Class
