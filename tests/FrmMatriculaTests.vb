Imports System.Drawing.Imaging
Imports System.IO
Imports Matricula

''' <summary>
''' Drives a FrmMatricula window through its tabs, buttons and lists as a user would, and checks
''' what it lists, shows and locks. xUnit builds a new instance for each test, so each test starts
''' from a fresh form, shown in the constructor, and every open form is disposed at the end. Modal
''' dialogs are answered through Responder, which must be armed before the click that opens them,
''' because PerformClick does not return while a dialog is open. Guardar, AgregarFoto, Eliminar and
''' Buscar bundle the steps of each action, and Buscar hands back the newest open form as the
''' FrmFind it opened.
''' </summary>
Public Class FrmMatriculaTests
    Implements IDisposable

    Dim frm As New FrmMatricula
    Dim foto As String = Path.Combine(Path.GetTempPath(), "matricula-foto.jpg")

    Public Sub New()
        ' Show raises the form's load and layout events, and DoEvents lets them run before any
        ' test reads a control.
        frm.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Counts down because each Dispose takes the form out of OpenForms, so counting up would
        ' skip forms, such as the FrmFind windows left by Buscar.
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Application.OpenForms(i).Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Fills every field of a new record as a user would, clicks Guardar and answers its message.
    ''' </summary>
    Sub Guardar(ByVal nombre As String)
        ' Nuevo is enabled only after a save has locked the form, so the first record of a test is
        ' typed straight in.
        If frm.btnnuevo.Enabled Then frm.btnnuevo.PerformClick()
        frm.txtnomb.Text = nombre
        frm.txtdir.Text = "Av. Lima 1"
        frm.txtemail.Text = "alumno@correo.example"
        frm.txttel.Text = "5550101"
        frm.txtdni.Text = "87654321"
        ' Index 1 of cmbdis is "San Juan", index 1 of cmbest is "Casado" and index 2 of cmbciclo
        ' is "III", the values the Buscar test expects.
        frm.cmbdis.SelectedIndex = 1
        frm.cmbest.SelectedIndex = 1
        frm.cmbciclo.SelectedIndex = 2
        frm.RTBoxObs.Text = "Nota"
        ' Armed before the click, since the save shows a message box and the click blocks until it
        ' closes.
        Responder("OK")
        frm.btnguardar.PerformClick()
    End Sub

    Sub AgregarFoto()
        ' A real 4 by 3 JPEG file, so the tests can tell that the picture was loaded by comparing
        ' its size.
        Using bmp As New Bitmap(4, 3)
            bmp.Save(foto, ImageFormat.Jpeg)
        End Using
        frm.TabControl1.SelectedIndex = 2
        ' Types the photo path into the open-file dialog and presses its Open button.
        Responder("Open", foto)
        frm.btnagregar.PerformClick()
    End Sub

    Sub Eliminar(ByVal fila As Integer, ByVal respuesta As String)
        frm.TabControl1.SelectedIndex = 3
        ' The row is picked with a mouse press, the way a selection reaches the other lists.
        ClicFila(frm.lstcodNomb, fila)
        Responder(respuesta)
        frm.btneliminar.PerformClick()
    End Sub

    Function Buscar(ByVal fila As Integer) As FrmFind
        frm.TabControl1.SelectedIndex = 3
        ClicFila(frm.lstcodNomb, fila)
        frm.btnbuscar.PerformClick()
        ' The window that Buscar opened is the last one in OpenForms.
        Return Application.OpenForms(Application.OpenForms.Count - 1)
    End Function

    Function Listas() As ListBox()
        ' Same column order as the expected first row in GuardarListsTheRecordAndLocksTheForm:
        ' code and name, district, civil status, condition, cycle, turn, observation.
        Return {frm.lstcodNomb, frm.LstDistrito, frm.lstEstCiv, frm.lstCond, frm.lstCiclo, frm.LstTurno, frm.LstObs}
    End Function

    <Fact>
    Public Sub StartsInItsInitialState()
        Assert.Equal("1", frm.txtcod.Text)
        Assert.True(frm.btnguardar.Enabled)
        Assert.False(frm.btnnuevo.Enabled Or frm.btneliminar.Enabled Or frm.btnbuscar.Enabled)
        For Each b As Button In {frm.btnnuevo, frm.btnbuscar, frm.btnsalir, frm.btneliminar, frm.btnguardar}
            Assert.NotNull(b.Image)
        Next
    End Sub

    <Fact>
    Public Sub AgregarDistritoInsertsTheAnswerBeforeAgregar()
        ' Index 6 of the seven starting entries is "Agregar ...", which asks for a name; the
        ' answer is put in before "Agregar ..." and selected.
        Responder("OK", "Miraflores")
        frm.cmbdis.SelectedIndex = 6
        Assert.Equal({"Lince", "San Juan", "Zarumilla", "Cercado", "Rimac", "Reynoso", "Miraflores", "Agregar ..."}, frm.cmbdis.Items.Cast(Of String))
        Assert.Equal("Miraflores", frm.cmbdis.Text)
        ' An empty answer adds nothing and leaves no selection, so the count stays at 8.
        Responder("OK", "")
        frm.cmbdis.SelectedIndex = 7
        Assert.Equal(8, frm.cmbdis.Items.Count)
        Assert.Equal(-1, frm.cmbdis.SelectedIndex)
    End Sub

    <Fact>
    Public Sub CicloFillsItsCoursesAndTheArrowsMoveThem()
        frm.TabControl1.SelectedIndex = 1
        frm.cmbciclo.SelectedIndex = 1
        Assert.Equal({"Cálculo II", "Dibujo Profesional", "Fisica II", "Ingles I", "Programación", "Máquinas"}, frm.lstCurso.Items.Cast(Of String))
        frm.lstCurso.SelectedIndex = 2
        frm.btnD.PerformClick()
        Assert.Equal({"Fisica II"}, frm.LstLleva.Items.Cast(Of String))
        ' Moving a course clears its selection, so a second click finds nothing to move.
        frm.btnD.PerformClick()
        Assert.Equal(1, frm.LstLleva.Items.Count)
        frm.btnDAll.PerformClick()
        Assert.Empty(frm.lstCurso.Items)
        Assert.Equal(6, frm.LstLleva.Items.Count)
        frm.LstLleva.SelectedIndex = 0
        frm.BtnIz.PerformClick()
        Assert.Equal({"Fisica II"}, frm.lstCurso.Items.Cast(Of String))
        frm.BtnIz.PerformClick()
        Assert.Equal(1, frm.lstCurso.Items.Count)
        frm.BtnIzAll.PerformClick()
        Assert.Empty(frm.LstLleva.Items)
        Assert.Equal(6, frm.lstCurso.Items.Count)
    End Sub

    <Fact>
    Public Sub AgregarShowsThePickedPhotoAndQuitarClearsIt()
        AgregarFoto()
        Assert.Equal(New Size(4, 3), frm.PICFoto.Image.Size)
        frm.btnquitar.PerformClick()
        Assert.Null(frm.PICFoto.Image)
        ' A cancelled pick must not bring back the removed photo, and the saved record must have
        ' an empty Foto line, item 12.
        Responder("Cancel")
        frm.btnagregar.PerformClick()
        Assert.Null(frm.PICFoto.Image)
        Guardar("Ana")
        Assert.Equal("Foto: ", Buscar(0).lstDatos.Items(12))
    End Sub

    <Fact>
    Public Sub GuardarListsTheRecordAndLocksTheForm()
        ' Only the three combo boxes are chosen; the form's own starting entries fill the other
        ' fields, as the expected first row shows.
        frm.cmbdis.SelectedIndex = 0
        frm.cmbest.SelectedIndex = 0
        frm.cmbciclo.SelectedIndex = 0
        Responder("OK")
        frm.btnguardar.PerformClick()
        Assert.Equal({"1 - Carlos", "Lince", "Soltero", "Ninguno", "I", "M", "Ese soy yop :P"}, Array.ConvertAll(Listas(), Function(l) l.Items(0)))
        Assert.Equal("2", frm.txtcod.Text)
        Assert.False(frm.TPage1.Enabled Or frm.TPage2.Enabled Or frm.TPage3.Enabled Or frm.btnguardar.Enabled)
        Assert.True(frm.btnnuevo.Enabled)
    End Sub

    <Fact>
    Public Sub GuardarWithAFieldMissingSavesNothing()
        ' The district is left unchosen, so the save is refused, nothing is listed and the next
        ' code stays at 1.
        frm.cmbest.SelectedIndex = 0
        frm.cmbciclo.SelectedIndex = 0
        Responder("OK")
        frm.btnguardar.PerformClick()
        Assert.Contains("Falta Ingresar Datos al Formulario", Mensajes)
        Assert.Empty(frm.lstcodNomb.Items)
        Assert.Equal("1", frm.txtcod.Text)
    End Sub

    <Fact>
    Public Sub NuevoClearsAndUnlocksTheForm()
        frm.TabControl1.SelectedIndex = 1
        frm.cmbciclo.SelectedIndex = 0
        frm.btnDAll.PerformClick()
        AgregarFoto()
        ' Courses and a photo are set before the save, so Nuevo has something to clear.
        Guardar("Carlos")
        frm.btnnuevo.PerformClick()
        Assert.True(frm.TPage1.Enabled And frm.TPage2.Enabled And frm.TPage3.Enabled And frm.btnguardar.Enabled)
        Assert.False(frm.btnnuevo.Enabled)
        For Each c As Control In {frm.txtnomb, frm.txtdir, frm.txtemail, frm.txttel, frm.txtdni, frm.cmbdis, frm.cmbest, frm.cmbciclo, frm.RTBoxObs}
            Assert.Equal("", c.Text)
        Next
        Assert.Empty(frm.lstCurso.Items)
        Assert.Empty(frm.LstLleva.Items)
        Assert.Null(frm.PICFoto.Image)
        Guardar("Ana")
        ' Ana's Foto line is empty only if Nuevo also cleared the photo path.
        Assert.Equal("Foto: ", Buscar(1).lstDatos.Items(12))
    End Sub

    <Fact>
    Public Sub ClickingARowSelectsItInEveryList()
        Guardar("Ana")
        Guardar("Luis")
        frm.TabControl1.SelectedIndex = 3
        ClicFila(frm.lstcodNomb, 1)
        For Each l As ListBox In Listas()
            Assert.Equal(1, l.SelectedIndex)
        Next
        Assert.True(frm.btneliminar.Enabled And frm.btnbuscar.Enabled)
    End Sub

    <Fact>
    Public Sub EliminarRemovesTheRecordOnYesAndFreesItsRow()
        ' Twenty-one records fill every row; the twenty-second save is refused.
        For n As Integer = 1 To 21
            Guardar("Alumno " & n)
        Next
        Guardar("Alumno 22")
        Assert.Contains("No hay Espacio para mas Registros", Mensajes)
        ' "No" keeps the record.
        Eliminar(0, "No")
        Assert.Equal(21, frm.lstcodNomb.Items.Count)
        Eliminar(0, "Yes")
        For Each l As ListBox In Listas()
            Assert.Equal(20, l.Items.Count)
        Next
        Assert.Equal("2 - Alumno 2", frm.lstcodNomb.Items(0))
        ' Every other row is taken, so Eva is listed only if she takes the freed row 0.
        Guardar("Eva")
        ' Codes keep counting after a deletion, so Eva gets code 22 and is listed last, at index
        ' 20.
        Assert.Equal("22 - Eva", frm.lstcodNomb.Items(20))
        ' Eva is listed last but sits in row 0: deleting the first line must free its own row.
        Eliminar(0, "Yes")
        ' Deleting "2 - Alumno 2" must leave Eva, now at listing index 19, still found by her
        ' code.
        Assert.Contains("Nombre: Eva", Buscar(19).lstDatos.Items.Cast(Of String))
        ' A row picked with the keyboard raises no MouseDown.
        ClicFila(frm.lstcodNomb, 0)
        ' Setting SelectedIndex stands for a keyboard pick, so the delete must follow index 1 ("4
        ' - Alumno 4") and not the row pressed with the mouse.
        frm.lstcodNomb.SelectedIndex = 1
        Responder("Yes")
        frm.btneliminar.PerformClick()
        Assert.Equal({"3 - Alumno 3", "5 - Alumno 5"}, frm.lstcodNomb.Items.Cast(Of String).Take(2))
    End Sub

    <Fact>
    Public Sub BuscarShowsTheSelectedRecordAfterADeletionAbove()
        Guardar("Ana")
        frm.btnnuevo.PerformClick()
        AgregarFoto()
        Guardar("Luis")
        ' With Ana deleted, Luis is listed first but still sits in the second row, so FrmFind must
        ' find him by code.
        Eliminar(0, "Yes")
        Dim find As FrmFind = Buscar(0)
        ' Lines follow FrmFind's title order, filled with Guardar's values and the picked photo's
        ' path.
        Assert.Equal({"Codigo: 2", "Nombre: Luis", "Direccion: Av. Lima 1", "Email: alumno@correo.example", "Telefono: 5550101", "Distrito: San Juan", "DNI: 87654321", "Estado Civil: Casado", "Sexo: Hombre", "Turno: M", "Condicion: Ninguno", "Observacion: Nota", "Foto: " & foto, "Ciclo: III"}, find.lstDatos.Items.Cast(Of String))
        Assert.Equal(New Size(4, 3), find.PICFoto.Image.Size)
    End Sub

    <Theory>
    <InlineData(True, True, "Estudia Trabaja")>
    <InlineData(False, True, "Trabaja")>
    <InlineData(True, False, "Estudia ")>
    <InlineData(False, False, "Ninguno")>
    Public Sub CondicionColumnFollowsBothBoxes(ByVal estudia As Boolean, ByVal trabaja As Boolean, ByVal condicion As String)
        ' Both boxes give "Estudia Trabaja", only Estudia gives "Estudia " with a trailing space,
        ' and neither gives "Ninguno".
        frm.chkest.Checked = estudia
        frm.chktrab.Checked = trabaja
        Guardar("Ana")
        Assert.Equal(condicion, frm.lstCond.Items(0))
    End Sub

    <Theory>
    <InlineData(0, False, "M", "Sexo: Mujer")>
    <InlineData(1, True, "T", "Sexo: Hombre")>
    <InlineData(2, False, "N", "Sexo: Mujer")>
    Public Sub TurnoAndSexoColumnsFollowTheOptions(ByVal turno As Integer, ByVal masculino As Boolean, ByVal letra As String, ByVal sexo As String)
        ' Option indexes 0, 1 and 2 stand for the turn letters M, T and N; item 8 of FrmFind is
        ' the Sexo line.
        Dim turnos() As RadioButton = {frm.OptM, frm.OptT, frm.OptN}
        turnos(turno).Checked = True
        frm.optmas.Checked = masculino
        frm.optfem.Checked = Not masculino
        Guardar("Ana")
        Assert.Equal(letra, frm.LstTurno.Items(0))
        Assert.Equal(sexo, Buscar(0).lstDatos.Items(8))
    End Sub
End Class
