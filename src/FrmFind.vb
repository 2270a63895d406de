Public Class FrmFind

    ''' <summary>
    ''' Shows the record of M whose code begins codNomb, the line that listar writes as code,
    ''' " - ", name. The row is found by code, since after a deletion the listing index and the
    ''' matrix row differ.
    ''' </summary>
    Public Sub New(ByVal M(,) As String, ByVal codNomb As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Dim titulos() As String = {"Codigo", "Nombre", "Direccion", "Email", "Telefono", "Distrito", "DNI", "Estado Civil", "Sexo", "Turno", "Condicion", "Observacion", "Foto", "Ciclo"}
        Dim i As Integer
        Dim j As Integer = FrmMatricula.BuscarFila(M, codNomb)
        If j <= 20 Then
            For i = 0 To 13
                lstDatos.Items.Add(titulos(i) & ": " & M(j, i))
            Next
            If M(j, 12) <> "" Then
                PICFoto.Image = Image.FromFile(M(j, 12))
            End If
        End If
    End Sub

End Class
