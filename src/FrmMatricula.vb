''' <summary>
''' Student enrolment form that keeps up to 21 records in the string matrix M, one row per student,
''' and shows each saved record as a line in seven parallel list boxes. Saving runs in a fixed
''' order: btnguardar finds the first free row, IngresarMatriz fills that row's columns, and listar
''' appends the row to the lists. The shared fields j (row) and i (column) carry that position from
''' one step to the next. Deleting maps a listed line back to its row through BuscarFila, and course
''' picking moves items between lstCurso and LstLleva.
''' </summary>
Public Class FrmMatricula

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' These are shared cursors that btnguardar sets before IngresarMatriz and listar read them,
    ''' and that the course-moving loops and btneliminar also reuse.
    ''' </summary>
    Dim i, j, Ind As Integer
    Dim ruta As String
    ''' <summary>
    ''' A row counts as free when column 0 is empty, because an unset element is Nothing and
    ''' compares equal to "".
    ''' </summary>
    Dim M(20, 20) As String
    Private Sub cmbdis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdis.SelectedIndexChanged

        ' "Agregar ..." is kept as the last entry, so choosing it asks for a new district instead
        ' of selecting one.
        If cmbdis.Text = "Agregar ..." Then
            Dim resp As String
            resp = InputBox("Ingrese el Distrito", "Sistema de Matricula - DradeTor")
            If resp <> "" Then
                ' Inserting at Count - 1 keeps "Agregar ..." as the last entry. An empty or
                ' cancelled answer adds nothing and leaves no district selected.
                cmbdis.Items.Insert(cmbdis.Items.Count - 1, resp)
                cmbdis.Text = resp

            Else
                cmbdis.SelectedIndex = -1
            End If
        End If

    End Sub

    Private Sub cmbciclo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbciclo.SelectedIndexChanged
        btnDAll.Enabled = True
        ' Each index from 0 to 5 replaces lstCurso with that cycle's six courses. Any other index,
        ' such as the -1 set by btnnuevo, leaves the list unchanged. LstLleva is not cleared, so
        ' courses moved there earlier stay.
        Select Case cmbciclo.SelectedIndex
            Case 0
                lstCurso.Items.Clear()
                lstCurso.Items.Add("Algebra")
                lstCurso.Items.Add("Cálculo")
                lstCurso.Items.Add("Quimica")
                lstCurso.Items.Add("Algebra Lineal")
                lstCurso.Items.Add("Dibujo Técnico")
                lstCurso.Items.Add("Fisica I")
            Case 1
                lstCurso.Items.Clear()
                lstCurso.Items.Add("Cálculo II")
                lstCurso.Items.Add("Dibujo Profesional")
                lstCurso.Items.Add("Fisica II")
                lstCurso.Items.Add("Ingles I")
                lstCurso.Items.Add("Programación")
                lstCurso.Items.Add("Máquinas")

            Case 2
                lstCurso.Items.Clear()
                lstCurso.Items.Add("Calculo III")
                lstCurso.Items.Add("Economía")
                lstCurso.Items.Add("Mecánica")
                lstCurso.Items.Add("Topografía")
                lstCurso.Items.Add("Circuitos Eléctricos")
                lstCurso.Items.Add("Ingles II")

            Case 3
                lstCurso.Items.Clear()
                lstCurso.Items.Add("Mecánica de Fluidos")
                lstCurso.Items.Add("Estabilidad I")
                lstCurso.Items.Add("Contrucciones Viales I")
                lstCurso.Items.Add("Edificación I")
                lstCurso.Items.Add("Estabilidad II")
                lstCurso.Items.Add("Máquinas de Construcción")
            Case 4
                lstCurso.Items.Clear()
                lstCurso.Items.Add("Mecánica de Suelos I")
                lstCurso.Items.Add("Computación Aplicada")
                lstCurso.Items.Add("Construcciones Viales II")
                lstCurso.Items.Add("Edificación II")
                lstCurso.Items.Add("Electivo I")
                lstCurso.Items.Add("Hidraúlica Sanitaria")
            Case 5
                lstCurso.Items.Clear()
                lstCurso.Items.Add("Instalaciones Sanitarias")
                lstCurso.Items.Add("Construcción de Puentes")
                lstCurso.Items.Add("Instalaciones Eléctricas")
                lstCurso.Items.Add("Evaluación de Proyectos")
                lstCurso.Items.Add("Urbanismo")
                lstCurso.Items.Add("Prevención de Riesgos")
        End Select

    End Sub

    Private Sub btnD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD.Click
        If lstCurso.SelectedIndex = -1 Then Exit Sub
        ' The item is added before it is removed, because SelectedItem no longer refers to it once
        ' it leaves lstCurso.
        LstLleva.Items.Add(lstCurso.SelectedItem)
        lstCurso.Items.Remove(lstCurso.SelectedItem)
    End Sub

    Private Sub btnDAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDAll.Click
        ' Every remaining course is copied in order, and then the source is emptied in one step,
        ' so no item is removed while the loop is still indexing through the list.
        For i = 0 To lstCurso.Items.Count - 1
            LstLleva.Items.Add(lstCurso.Items.Item(i))
        Next
        lstCurso.Items.Clear()
        btnD.Enabled = False
        btnDAll.Enabled = False
        BtnIzAll.Enabled = True

    End Sub

    Private Sub LstLleva_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstLleva.SelectedIndexChanged
        BtnIz.Enabled = True
        BtnIzAll.Enabled = True

    End Sub

    Private Sub BtnIzAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnIzAll.Click
        ' This mirrors btnDAll_Click and moves every chosen course back to lstCurso.
        For i = 0 To LstLleva.Items.Count - 1
            lstCurso.Items.Add(LstLleva.Items.Item(i))
        Next
        LstLleva.Items.Clear()
        BtnIz.Enabled = False
        BtnIzAll.Enabled = False
        btnDAll.Enabled = True
    End Sub

    Private Sub BtnIz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnIz.Click
        If LstLleva.SelectedIndex = -1 Then Exit Sub
        ' As in btnD_Click, the item is added before it is removed.
        lstCurso.Items.Add(LstLleva.SelectedItem)
        LstLleva.Items.Remove(LstLleva.SelectedItem)

    End Sub

    Private Sub lstCurso_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCurso.SelectedIndexChanged
        btnD.Enabled = True
        btnDAll.Enabled = True
    End Sub
    Private Sub btnagregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnagregar.Click
        ' FileName is cleared first, so if the dialog is cancelled the check below finds it empty
        ' and loads nothing.
        CMDialog.FileName = ""
        CMDialog.Flags = &H2 Or &H8
        CMDialog.Filter = "bmp(*.bmp)|*.bmp|jpg|*.jpg"
        CMDialog.ShowOpen()
        If CMDialog.FileName <> "" Then
            ' btnquitar and btnnuevo clear ruta, and IngresarMatriz stores it as the photo path.
            ruta = CMDialog.FileName
            ' Image.FromFile keeps the file open until the image is disposed, so the previous
            ' picture is released before it is replaced.
            If PICFoto.Image IsNot Nothing Then PICFoto.Image.Dispose()
            PICFoto.Image = Image.FromFile(ruta)
        End If
    End Sub

    Private Sub btnquitar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnquitar.Click
        If PICFoto.Image IsNot Nothing Then PICFoto.Image.Dispose()
        PICFoto.Image = Nothing
        ruta = ""

    End Sub

    Private Sub btnguardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnguardar.Click
        ' Every text box and all three combo boxes must be non-empty. The observations, the photo
        ' and the option buttons are not checked.
        If txtnomb.Text = "" Or txtdir.Text = "" Or txtemail.Text = "" Or txttel.Text = "" Or txtdni.Text = "" Or cmbdis.Text = "" Or cmbest.Text = "" Or cmbciclo.Text = "" Then
            MsgBox("Falta Ingresar Datos al Formulario", MsgBoxStyle.Critical)
        Else
            i = 0
            j = 0
            ' The loop scans rows from 0 for the first one whose column 0 is empty, while i stays
            ' 0 so writing starts at the first column. For example, if rows 0 and 1 are used and
            ' row 2 was deleted, j ends at 2.
            Do
                If M(j, i) = "" Then
                    IngresarMatriz()
                    listar()
                    Exit Do
                End If
                j = j + 1
            Loop While j <= 20
            ' With all 21 rows taken nothing was stored.
            If j > 20 Then
                MsgBox("No hay Espacio para mas Registros", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Val reads the leading number, so "7" becomes 8 and non-numeric text becomes 1, ready
            ' for the next record.
            txtcod.Text = Val(txtcod.Text) + 1
            MsgBox("Se ha Ingresado el Registro", MsgBoxStyle.Information)
            ' Locking the first three tab pages and btnguardar until btnnuevo is pressed stops the
            ' same form from being saved into a second row.
            TabControl1.Controls(0).Enabled = False
            TabControl1.Controls(1).Enabled = False
            TabControl1.Controls(2).Enabled = False
            btnguardar.Enabled = False
            btnnuevo.Enabled = True
        End If
    End Sub


    Private Sub lstcodNomb_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstcodNomb.MouseDown
        ' The clicked line's index is copied to the six other lists, which listar and btneliminar
        ' keep in the same order as lstcodNomb.
        Ind = lstcodNomb.SelectedIndex
        LstDistrito.SelectedIndex = Ind
        lstEstCiv.SelectedIndex = Ind
        lstCond.SelectedIndex = Ind
        lstCiclo.SelectedIndex = Ind
        LstTurno.SelectedIndex = Ind
        LstObs.SelectedIndex = Ind

    End Sub

    Private Sub btnsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsalir.Click
        End
    End Sub

    Private Sub lstcodNomb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstcodNomb.SelectedIndexChanged
        btneliminar.Enabled = True
        btnbuscar.Enabled = True
    End Sub

    Private Sub btnnuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnuevo.Click
        TabControl1.Controls(0).Enabled = True
        TabControl1.Controls(1).Enabled = True
        TabControl1.Controls(2).Enabled = True
        txtnomb.Text = ""
        txtdir.Text = ""
        txtemail.Text = ""
        txttel.Text = ""
        txtdni.Text = ""
        ' Setting SelectedIndex to -1 raises the combo handlers. For cmbciclo no case matches, so
        ' lstCurso is emptied by the lines below instead.
        cmbdis.SelectedIndex = -1
        cmbest.SelectedIndex = -1
        cmbciclo.SelectedIndex = -1
        lstCurso.Items.Clear()
        LstLleva.Items.Clear()
        RTBoxObs.Text = ""
        If PICFoto.Image IsNot Nothing Then PICFoto.Image.Dispose()
        PICFoto.Image = Nothing
        ruta = ""
        btnguardar.Enabled = True
        btnnuevo.Enabled = False

    End Sub

    Private Sub btneliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btneliminar.Click
        If MsgBox("Usted Desea Eliminar a: '" & lstcodNomb.SelectedItem & "' de la Lista seleccionada?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            ' After a deletion the listing index and the matrix row differ.
            j = BuscarFila(M, lstcodNomb.SelectedItem)
            ' A row chosen with the keyboard raises no MouseDown, so Ind is read here.
            Ind = lstcodNomb.SelectedIndex
            ' The same index is removed from all seven lists so their lines stay aligned.
            lstcodNomb.Items.RemoveAt(Ind)
            LstDistrito.Items.RemoveAt(Ind)
            lstEstCiv.Items.RemoveAt(Ind)
            lstCond.Items.RemoveAt(Ind)
            lstCiclo.Items.RemoveAt(Ind)
            LstTurno.Items.RemoveAt(Ind)
            LstObs.Items.RemoveAt(Ind)
            ' Columns 0 to 14 cover every slot IngresarMatriz writes, and once column 0 is empty
            ' btnguardar can reuse the row.
            For i = 0 To 14
                M(j, i) = Nothing
            Next
            btneliminar.Enabled = False
            btnbuscar.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Writes one record into row j, starting at column i (0). With one shift option checked, the
    ''' columns are: 0 code, 1 name, 2 address, 3 email, 4 phone, 5 district, 6 DNI, 7 civil status,
    ''' 8 sex, 9 shift, 10 condition, 11 observations, 12 photo path and 13 cycle.
    ''' </summary>
    Sub IngresarMatriz()
        M(j, i) = txtcod.Text
        i = i + 1
        M(j, i) = txtnomb.Text
        i = i + 1
        M(j, i) = txtdir.Text
        i = i + 1
        M(j, i) = txtemail.Text
        i = i + 1
        M(j, i) = txttel.Text
        i = i + 1
        M(j, i) = cmbdis.Text
        i = i + 1
        M(j, i) = txtdni.Text
        i = i + 1
        M(j, i) = cmbest.Text
        i = i + 1
        If optmas.Checked Then
            M(j, i) = "Hombre"
            i = i + 1
        Else
            M(j, i) = "Mujer"
            i = i + 1
        End If
        ' Each checked shift option takes a column of its own, and listar's fixed column numbers
        ' hold only when exactly one of them is checked.
        If OptM.Checked Then
            M(j, i) = "M"
            i = i + 1
        End If
        If OptT.Checked Then
            M(j, i) = "T"
            i = i + 1
        End If
        If OptN.Checked Then
            M(j, i) = "N"
            i = i + 1
        End If

        ' The condition column is built in place without advancing i. Estudia alone gives "Estudia
        ' ", Trabaja alone gives "Trabaja" (appending to an unset slot), both give "Estudia
        ' Trabaja", and neither gives "Ninguno".
        If chkest.Checked Then
            M(j, i) = "Estudia "
        End If

        If chktrab.Checked Then
            M(j, i) = M(j, i) + "Trabaja"
        End If
        If (chkest.Checked = False And chktrab.Checked = False) Then
            M(j, i) = "Ninguno"
        End If

        i = i + 1
        M(j, i) = RTBoxObs.Text
        i = i + 1
        M(j, i) = ruta
        i = i + 1
        M(j, i) = cmbciclo.Text
    End Sub
    ''' <summary>
    ''' Reads row j using the column layout from IngresarMatriz. Code and name are joined with " -
    ''' ", the separator that BuscarFila splits on.
    ''' </summary>
    Sub listar()
        lstcodNomb.Items.Add(M(j, 0) + " - " + M(j, 1))
        LstDistrito.Items.Add(M(j, 5))
        lstEstCiv.Items.Add(M(j, 7))
        lstCond.Items.Add(M(j, 10))
        lstCiclo.Items.Add(M(j, 13))
        LstTurno.Items.Add(M(j, 9))
        LstObs.Items.Add(M(j, 11))
    End Sub

    ''' <summary>
    ''' The row of M whose column 0 holds the code of codNomb, a line that listar writes as
    ''' code, " - ", name; 21 when no row does.
    ''' </summary>
    Shared Function BuscarFila(ByVal M(,) As String, ByVal codNomb As String) As Integer
        ' For example, "12 - Ana" splits to "12", which is then compared as text with column 0 of
        ' each row.
        Dim codigo As String = Split(codNomb, " - ")(0)
        Dim j As Integer
        For j = 0 To 20
            If M(j, 0) = codigo Then Exit For
        Next
        Return j
    End Function


    Private Sub btnbuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbuscar.Click
        ' M is an array, so FrmFind receives the same matrix object rather than a copy, together
        ' with the selected listing line, and the new form opens without blocking this one.
        Dim frm As New FrmFind(M, lstcodNomb.SelectedItem)
        frm.Show()

    End Sub

    Private Sub FrmMatricula_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
