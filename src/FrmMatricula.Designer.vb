Partial Class FrmMatricula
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

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtdir As System.Windows.Forms.TextBox
    Friend WithEvents cmbest As System.Windows.Forms.ComboBox
    Friend WithEvents txtnomb As System.Windows.Forms.TextBox
    Friend WithEvents cmbdis As System.Windows.Forms.ComboBox
    Friend WithEvents txtdni As System.Windows.Forms.TextBox
    Friend WithEvents txttel As System.Windows.Forms.TextBox
    Friend WithEvents txtemail As System.Windows.Forms.TextBox
    Friend WithEvents txtcod As System.Windows.Forms.TextBox
    Friend WithEvents optfem As System.Windows.Forms.RadioButton
    Friend WithEvents optmas As System.Windows.Forms.RadioButton
    Friend WithEvents chkest As System.Windows.Forms.CheckBox
    Friend WithEvents chktrab As System.Windows.Forms.CheckBox
    Friend WithEvents btnnuevo As System.Windows.Forms.Button
    Friend WithEvents btnbuscar As System.Windows.Forms.Button
    Friend WithEvents btnsalir As System.Windows.Forms.Button
    Friend WithEvents btneliminar As System.Windows.Forms.Button
    Friend WithEvents btnguardar As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lstCurso As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LstLleva As System.Windows.Forms.ListBox
    Friend WithEvents cmbciclo As System.Windows.Forms.ComboBox
    Friend WithEvents btnD As System.Windows.Forms.Button
    Friend WithEvents btnDAll As System.Windows.Forms.Button
    Friend WithEvents BtnIz As System.Windows.Forms.Button
    Friend WithEvents BtnIzAll As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RTBoxObs As System.Windows.Forms.RichTextBox
    Friend WithEvents GFoto As System.Windows.Forms.GroupBox
    Friend WithEvents btnagregar As System.Windows.Forms.Button
    Friend WithEvents btnquitar As System.Windows.Forms.Button
    Friend WithEvents CMDialog As AxMSComDlg.AxCommonDialog
    Friend WithEvents PICFoto As System.Windows.Forms.PictureBox
    Friend WithEvents lstcodNomb As System.Windows.Forms.ListBox
    Friend WithEvents LstDistrito As System.Windows.Forms.ListBox
    Friend WithEvents lstEstCiv As System.Windows.Forms.ListBox
    Friend WithEvents lstCond As System.Windows.Forms.ListBox
    Friend WithEvents lstCiclo As System.Windows.Forms.ListBox
    Friend WithEvents LstTurno As System.Windows.Forms.ListBox
    Friend WithEvents LstObs As System.Windows.Forms.ListBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents OptT As System.Windows.Forms.RadioButton
    Friend WithEvents OptM As System.Windows.Forms.RadioButton
    Friend WithEvents OptN As System.Windows.Forms.RadioButton
    Friend WithEvents TTipText As System.Windows.Forms.ToolTip

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMatricula))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TPage1 = New System.Windows.Forms.TabPage
        Me.txtdir = New System.Windows.Forms.TextBox
        Me.cmbest = New System.Windows.Forms.ComboBox
        Me.txtnomb = New System.Windows.Forms.TextBox
        Me.cmbdis = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtdni = New System.Windows.Forms.TextBox
        Me.txttel = New System.Windows.Forms.TextBox
        Me.txtemail = New System.Windows.Forms.TextBox
        Me.txtcod = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.optfem = New System.Windows.Forms.RadioButton
        Me.optmas = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkest = New System.Windows.Forms.CheckBox
        Me.chktrab = New System.Windows.Forms.CheckBox
        Me.TPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.OptT = New System.Windows.Forms.RadioButton
        Me.OptM = New System.Windows.Forms.RadioButton
        Me.OptN = New System.Windows.Forms.RadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbciclo = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lstCurso = New System.Windows.Forms.ListBox
        Me.BtnIzAll = New System.Windows.Forms.Button
        Me.BtnIz = New System.Windows.Forms.Button
        Me.btnDAll = New System.Windows.Forms.Button
        Me.btnD = New System.Windows.Forms.Button
        Me.LstLleva = New System.Windows.Forms.ListBox
        Me.TPage3 = New System.Windows.Forms.TabPage
        Me.GFoto = New System.Windows.Forms.GroupBox
        Me.btnagregar = New System.Windows.Forms.Button
        Me.PICFoto = New System.Windows.Forms.PictureBox
        Me.btnquitar = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.RTBoxObs = New System.Windows.Forms.RichTextBox
        Me.TPage4 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.lstcodNomb = New System.Windows.Forms.ListBox
        Me.LstDistrito = New System.Windows.Forms.ListBox
        Me.lstEstCiv = New System.Windows.Forms.ListBox
        Me.lstCond = New System.Windows.Forms.ListBox
        Me.lstCiclo = New System.Windows.Forms.ListBox
        Me.LstTurno = New System.Windows.Forms.ListBox
        Me.LstObs = New System.Windows.Forms.ListBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnnuevo = New System.Windows.Forms.Button
        Me.btnbuscar = New System.Windows.Forms.Button
        Me.btnsalir = New System.Windows.Forms.Button
        Me.btneliminar = New System.Windows.Forms.Button
        Me.btnguardar = New System.Windows.Forms.Button
        Me.CMDialog = New AxMSComDlg.AxCommonDialog
        Me.TTipText = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TPage3.SuspendLayout()
        Me.GFoto.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TPage4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CMDialog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TPage1)
        Me.TabControl1.Controls.Add(Me.TPage2)
        Me.TabControl1.Controls.Add(Me.TPage3)
        Me.TabControl1.Controls.Add(Me.TPage4)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(576, 232)
        Me.TabControl1.TabIndex = 0
        '
        'TPage1
        '
        Me.TPage1.Controls.Add(Me.txtdir)
        Me.TPage1.Controls.Add(Me.cmbest)
        Me.TPage1.Controls.Add(Me.txtnomb)
        Me.TPage1.Controls.Add(Me.cmbdis)
        Me.TPage1.Controls.Add(Me.Label2)
        Me.TPage1.Controls.Add(Me.Label8)
        Me.TPage1.Controls.Add(Me.Label7)
        Me.TPage1.Controls.Add(Me.Label4)
        Me.TPage1.Controls.Add(Me.Label1)
        Me.TPage1.Controls.Add(Me.Label3)
        Me.TPage1.Controls.Add(Me.Label6)
        Me.TPage1.Controls.Add(Me.Label5)
        Me.TPage1.Controls.Add(Me.txtdni)
        Me.TPage1.Controls.Add(Me.txttel)
        Me.TPage1.Controls.Add(Me.txtemail)
        Me.TPage1.Controls.Add(Me.txtcod)
        Me.TPage1.Controls.Add(Me.GroupBox2)
        Me.TPage1.Controls.Add(Me.GroupBox3)
        Me.TPage1.Location = New System.Drawing.Point(4, 23)
        Me.TPage1.Name = "TPage1"
        Me.TPage1.Size = New System.Drawing.Size(568, 205)
        Me.TPage1.TabIndex = 0
        Me.TPage1.Text = "Datos"
        '
        'txtdir
        '
        Me.txtdir.Location = New System.Drawing.Point(72, 48)
        Me.txtdir.Name = "txtdir"
        Me.txtdir.Size = New System.Drawing.Size(192, 20)
        Me.txtdir.TabIndex = 2
        Me.txtdir.Text = "Av. Principal 100"
        '
        'cmbest
        '
        Me.cmbest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbest.Items.AddRange(New Object() {"Soltero", "Casado", "Divorsiado", "Viudo"})
        Me.cmbest.Location = New System.Drawing.Point(352, 112)
        Me.cmbest.Name = "cmbest"
        Me.cmbest.Size = New System.Drawing.Size(200, 22)
        Me.cmbest.TabIndex = 4
        '
        'txtnomb
        '
        Me.txtnomb.Location = New System.Drawing.Point(352, 16)
        Me.txtnomb.Name = "txtnomb"
        Me.txtnomb.Size = New System.Drawing.Size(200, 20)
        Me.txtnomb.TabIndex = 2
        Me.txtnomb.Text = "Carlos"
        '
        'cmbdis
        '
        Me.cmbdis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbdis.Items.AddRange(New Object() {"Lince", "San Juan", "Zarumilla", "Cercado", "Rimac", "Reynoso", "Agregar ..."})
        Me.cmbdis.Location = New System.Drawing.Point(352, 80)
        Me.cmbdis.Name = "cmbdis"
        Me.cmbdis.Size = New System.Drawing.Size(200, 22)
        Me.cmbdis.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Dirrecion:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(288, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 24)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Distrito:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(288, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 24)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Nombre:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "DNI:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Codigo:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Tlfn:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(288, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 24)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Est. Civil:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(288, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 24)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Email:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtdni
        '
        Me.txtdni.Location = New System.Drawing.Point(72, 112)
        Me.txtdni.MaxLength = 8
        Me.txtdni.Name = "txtdni"
        Me.txtdni.Size = New System.Drawing.Size(192, 20)
        Me.txtdni.TabIndex = 2
        Me.txtdni.Text = "12345678"
        '
        'txttel
        '
        Me.txttel.Location = New System.Drawing.Point(72, 80)
        Me.txttel.Name = "txttel"
        Me.txttel.Size = New System.Drawing.Size(192, 20)
        Me.txttel.TabIndex = 2
        Me.txttel.Text = "5550100"
        '
        'txtemail
        '
        Me.txtemail.Location = New System.Drawing.Point(352, 48)
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Size = New System.Drawing.Size(200, 20)
        Me.txtemail.TabIndex = 2
        Me.txtemail.Text = "usuario@correo.example"
        '
        'txtcod
        '
        Me.txtcod.Enabled = False
        Me.txtcod.Location = New System.Drawing.Point(72, 16)
        Me.txtcod.Name = "txtcod"
        Me.txtcod.Size = New System.Drawing.Size(192, 20)
        Me.txtcod.TabIndex = 2
        Me.txtcod.Text = "1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optfem)
        Me.GroupBox2.Controls.Add(Me.optmas)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(264, 48)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sexo"
        '
        'optfem
        '
        Me.optfem.Location = New System.Drawing.Point(136, 24)
        Me.optfem.Name = "optfem"
        Me.optfem.Size = New System.Drawing.Size(80, 16)
        Me.optfem.TabIndex = 3
        Me.optfem.Text = "Femenino"
        '
        'optmas
        '
        Me.optmas.Checked = True
        Me.optmas.Location = New System.Drawing.Point(40, 24)
        Me.optmas.Name = "optmas"
        Me.optmas.Size = New System.Drawing.Size(80, 16)
        Me.optmas.TabIndex = 3
        Me.optmas.TabStop = True
        Me.optmas.Text = "Masculino"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkest)
        Me.GroupBox3.Controls.Add(Me.chktrab)
        Me.GroupBox3.Location = New System.Drawing.Point(288, 144)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(272, 48)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Condición"
        '
        'chkest
        '
        Me.chkest.Location = New System.Drawing.Point(56, 24)
        Me.chkest.Name = "chkest"
        Me.chkest.Size = New System.Drawing.Size(64, 16)
        Me.chkest.TabIndex = 2
        Me.chkest.Text = "Estudia"
        '
        'chktrab
        '
        Me.chktrab.Location = New System.Drawing.Point(176, 24)
        Me.chktrab.Name = "chktrab"
        Me.chktrab.Size = New System.Drawing.Size(64, 16)
        Me.chktrab.TabIndex = 2
        Me.chktrab.Text = "Trabaja"
        '
        'TPage2
        '
        Me.TPage2.Controls.Add(Me.GroupBox5)
        Me.TPage2.Controls.Add(Me.Label9)
        Me.TPage2.Controls.Add(Me.cmbciclo)
        Me.TPage2.Controls.Add(Me.GroupBox4)
        Me.TPage2.Location = New System.Drawing.Point(4, 22)
        Me.TPage2.Name = "TPage2"
        Me.TPage2.Size = New System.Drawing.Size(568, 206)
        Me.TPage2.TabIndex = 1
        Me.TPage2.Text = "Cursos"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.OptT)
        Me.GroupBox5.Controls.Add(Me.OptM)
        Me.GroupBox5.Controls.Add(Me.OptN)
        Me.GroupBox5.Location = New System.Drawing.Point(152, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(408, 40)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Turno"
        '
        'OptT
        '
        Me.OptT.Location = New System.Drawing.Point(184, 16)
        Me.OptT.Name = "OptT"
        Me.OptT.Size = New System.Drawing.Size(56, 16)
        Me.OptT.TabIndex = 3
        Me.OptT.Text = "Tarde"
        '
        'OptM
        '
        Me.OptM.Checked = True
        Me.OptM.Location = New System.Drawing.Point(88, 16)
        Me.OptM.Name = "OptM"
        Me.OptM.Size = New System.Drawing.Size(64, 16)
        Me.OptM.TabIndex = 3
        Me.OptM.TabStop = True
        Me.OptM.Text = "Mañana"
        '
        'OptN
        '
        Me.OptN.Location = New System.Drawing.Point(264, 16)
        Me.OptN.Name = "OptN"
        Me.OptN.Size = New System.Drawing.Size(56, 16)
        Me.OptN.TabIndex = 3
        Me.OptN.Text = "Noche"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 24)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Ciclo:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbciclo
        '
        Me.cmbciclo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbciclo.Items.AddRange(New Object() {"I", "II", "III", "IV", "V", "VI"})
        Me.cmbciclo.Location = New System.Drawing.Point(72, 16)
        Me.cmbciclo.Name = "cmbciclo"
        Me.cmbciclo.Size = New System.Drawing.Size(72, 22)
        Me.cmbciclo.TabIndex = 4
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lstCurso)
        Me.GroupBox4.Controls.Add(Me.BtnIzAll)
        Me.GroupBox4.Controls.Add(Me.BtnIz)
        Me.GroupBox4.Controls.Add(Me.btnDAll)
        Me.GroupBox4.Controls.Add(Me.btnD)
        Me.GroupBox4.Controls.Add(Me.LstLleva)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(552, 136)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        '
        'lstCurso
        '
        Me.lstCurso.ItemHeight = 14
        Me.lstCurso.Location = New System.Drawing.Point(8, 16)
        Me.lstCurso.Name = "lstCurso"
        Me.lstCurso.Size = New System.Drawing.Size(240, 116)
        Me.lstCurso.TabIndex = 6
        '
        'BtnIzAll
        '
        Me.BtnIzAll.Enabled = False
        Me.BtnIzAll.Location = New System.Drawing.Point(256, 72)
        Me.BtnIzAll.Name = "BtnIzAll"
        Me.BtnIzAll.Size = New System.Drawing.Size(48, 23)
        Me.BtnIzAll.TabIndex = 2
        Me.BtnIzAll.Text = "|<"
        '
        'BtnIz
        '
        Me.BtnIz.Enabled = False
        Me.BtnIz.Location = New System.Drawing.Point(256, 96)
        Me.BtnIz.Name = "BtnIz"
        Me.BtnIz.Size = New System.Drawing.Size(48, 23)
        Me.BtnIz.TabIndex = 2
        Me.BtnIz.Text = "<"
        '
        'btnDAll
        '
        Me.btnDAll.Enabled = False
        Me.btnDAll.Location = New System.Drawing.Point(256, 48)
        Me.btnDAll.Name = "btnDAll"
        Me.btnDAll.Size = New System.Drawing.Size(48, 23)
        Me.btnDAll.TabIndex = 2
        Me.btnDAll.Text = ">|"
        '
        'btnD
        '
        Me.btnD.Enabled = False
        Me.btnD.Location = New System.Drawing.Point(256, 24)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(48, 23)
        Me.btnD.TabIndex = 2
        Me.btnD.Text = ">"
        '
        'LstLleva
        '
        Me.LstLleva.ItemHeight = 14
        Me.LstLleva.Location = New System.Drawing.Point(312, 16)
        Me.LstLleva.Name = "LstLleva"
        Me.LstLleva.Size = New System.Drawing.Size(232, 116)
        Me.LstLleva.TabIndex = 6
        '
        'TPage3
        '
        Me.TPage3.Controls.Add(Me.GFoto)
        Me.TPage3.Controls.Add(Me.GroupBox6)
        Me.TPage3.Location = New System.Drawing.Point(4, 22)
        Me.TPage3.Name = "TPage3"
        Me.TPage3.Size = New System.Drawing.Size(568, 206)
        Me.TPage3.TabIndex = 2
        Me.TPage3.Text = "Referencias"
        '
        'GFoto
        '
        Me.GFoto.Controls.Add(Me.btnagregar)
        Me.GFoto.Controls.Add(Me.PICFoto)
        Me.GFoto.Controls.Add(Me.btnquitar)
        Me.GFoto.Location = New System.Drawing.Point(408, 16)
        Me.GFoto.Name = "GFoto"
        Me.GFoto.Size = New System.Drawing.Size(152, 184)
        Me.GFoto.TabIndex = 1
        Me.GFoto.TabStop = False
        Me.GFoto.Text = "Foto"
        '
        'btnagregar
        '
        Me.btnagregar.Location = New System.Drawing.Point(8, 152)
        Me.btnagregar.Name = "btnagregar"
        Me.btnagregar.Size = New System.Drawing.Size(64, 23)
        Me.btnagregar.TabIndex = 1
        Me.btnagregar.Text = "&Agregar"
        '
        'PICFoto
        '
        Me.PICFoto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PICFoto.Location = New System.Drawing.Point(16, 24)
        Me.PICFoto.Name = "PICFoto"
        Me.PICFoto.Size = New System.Drawing.Size(120, 112)
        Me.PICFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PICFoto.TabIndex = 0
        Me.PICFoto.TabStop = False
        '
        'btnquitar
        '
        Me.btnquitar.Location = New System.Drawing.Point(80, 152)
        Me.btnquitar.Name = "btnquitar"
        Me.btnquitar.Size = New System.Drawing.Size(64, 23)
        Me.btnquitar.TabIndex = 1
        Me.btnquitar.Text = "&Quitar"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RTBoxObs)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(392, 184)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Observacion"
        '
        'RTBoxObs
        '
        Me.RTBoxObs.Location = New System.Drawing.Point(8, 16)
        Me.RTBoxObs.Name = "RTBoxObs"
        Me.RTBoxObs.Size = New System.Drawing.Size(376, 160)
        Me.RTBoxObs.TabIndex = 0
        Me.RTBoxObs.Text = "Ese soy yop :P"
        '
        'TPage4
        '
        Me.TPage4.Controls.Add(Me.Label10)
        Me.TPage4.Controls.Add(Me.lstcodNomb)
        Me.TPage4.Controls.Add(Me.LstDistrito)
        Me.TPage4.Controls.Add(Me.lstEstCiv)
        Me.TPage4.Controls.Add(Me.lstCond)
        Me.TPage4.Controls.Add(Me.lstCiclo)
        Me.TPage4.Controls.Add(Me.LstTurno)
        Me.TPage4.Controls.Add(Me.LstObs)
        Me.TPage4.Controls.Add(Me.Label11)
        Me.TPage4.Controls.Add(Me.Label12)
        Me.TPage4.Controls.Add(Me.Label13)
        Me.TPage4.Controls.Add(Me.Label14)
        Me.TPage4.Controls.Add(Me.Label15)
        Me.TPage4.Controls.Add(Me.Label16)
        Me.TPage4.Location = New System.Drawing.Point(4, 22)
        Me.TPage4.Name = "TPage4"
        Me.TPage4.Size = New System.Drawing.Size(568, 206)
        Me.TPage4.TabIndex = 3
        Me.TPage4.Text = "Listado"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 8)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Codigo, Nombre:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstcodNomb
        '
        Me.lstcodNomb.ItemHeight = 14
        Me.lstcodNomb.Location = New System.Drawing.Point(8, 40)
        Me.lstcodNomb.Name = "lstcodNomb"
        Me.lstcodNomb.Size = New System.Drawing.Size(96, 158)
        Me.lstcodNomb.TabIndex = 0
        '
        'LstDistrito
        '
        Me.LstDistrito.ItemHeight = 14
        Me.LstDistrito.Location = New System.Drawing.Point(112, 40)
        Me.LstDistrito.Name = "LstDistrito"
        Me.LstDistrito.Size = New System.Drawing.Size(72, 158)
        Me.LstDistrito.TabIndex = 0
        '
        'lstEstCiv
        '
        Me.lstEstCiv.ItemHeight = 14
        Me.lstEstCiv.Location = New System.Drawing.Point(192, 40)
        Me.lstEstCiv.Name = "lstEstCiv"
        Me.lstEstCiv.Size = New System.Drawing.Size(56, 158)
        Me.lstEstCiv.TabIndex = 0
        '
        'lstCond
        '
        Me.lstCond.ItemHeight = 14
        Me.lstCond.Location = New System.Drawing.Point(256, 40)
        Me.lstCond.Name = "lstCond"
        Me.lstCond.Size = New System.Drawing.Size(88, 158)
        Me.lstCond.TabIndex = 0
        '
        'lstCiclo
        '
        Me.lstCiclo.ItemHeight = 14
        Me.lstCiclo.Location = New System.Drawing.Point(352, 40)
        Me.lstCiclo.Name = "lstCiclo"
        Me.lstCiclo.Size = New System.Drawing.Size(48, 158)
        Me.lstCiclo.TabIndex = 0
        '
        'LstTurno
        '
        Me.LstTurno.ItemHeight = 14
        Me.LstTurno.Location = New System.Drawing.Point(408, 40)
        Me.LstTurno.Name = "LstTurno"
        Me.LstTurno.Size = New System.Drawing.Size(48, 158)
        Me.LstTurno.TabIndex = 0
        '
        'LstObs
        '
        Me.LstObs.ItemHeight = 14
        Me.LstObs.Location = New System.Drawing.Point(464, 40)
        Me.LstObs.Name = "LstObs"
        Me.LstObs.Size = New System.Drawing.Size(96, 158)
        Me.LstObs.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(112, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 8)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Distrito:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(192, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 8)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Est. Civil:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(256, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 8)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Condicion:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(352, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 8)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Ciclo:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(408, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 8)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Turno:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(464, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 8)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Observación:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnnuevo)
        Me.GroupBox1.Controls.Add(Me.btnbuscar)
        Me.GroupBox1.Controls.Add(Me.btnsalir)
        Me.GroupBox1.Controls.Add(Me.btneliminar)
        Me.GroupBox1.Controls.Add(Me.btnguardar)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 248)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(576, 120)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Opciones"
        '
        'btnnuevo
        '
        Me.btnnuevo.Enabled = False
        Me.btnnuevo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnnuevo.Image = CType(resources.GetObject("btnnuevo.Image"), System.Drawing.Image)
        Me.btnnuevo.Location = New System.Drawing.Point(24, 24)
        Me.btnnuevo.Name = "btnnuevo"
        Me.btnnuevo.Size = New System.Drawing.Size(80, 80)
        Me.btnnuevo.TabIndex = 2
        Me.btnnuevo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TTipText.SetToolTip(Me.btnnuevo, "Nueva Matricula")
        '
        'btnbuscar
        '
        Me.btnbuscar.Enabled = False
        Me.btnbuscar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnbuscar.Image = CType(resources.GetObject("btnbuscar.Image"), System.Drawing.Image)
        Me.btnbuscar.Location = New System.Drawing.Point(248, 24)
        Me.btnbuscar.Name = "btnbuscar"
        Me.btnbuscar.Size = New System.Drawing.Size(80, 80)
        Me.btnbuscar.TabIndex = 2
        Me.btnbuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TTipText.SetToolTip(Me.btnbuscar, "Buscar Registro")
        '
        'btnsalir
        '
        Me.btnsalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsalir.Image = CType(resources.GetObject("btnsalir.Image"), System.Drawing.Image)
        Me.btnsalir.Location = New System.Drawing.Point(472, 24)
        Me.btnsalir.Name = "btnsalir"
        Me.btnsalir.Size = New System.Drawing.Size(80, 80)
        Me.btnsalir.TabIndex = 2
        Me.btnsalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TTipText.SetToolTip(Me.btnsalir, "Salir de la aplicacion")
        '
        'btneliminar
        '
        Me.btneliminar.Enabled = False
        Me.btneliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btneliminar.Image = CType(resources.GetObject("btneliminar.Image"), System.Drawing.Image)
        Me.btneliminar.Location = New System.Drawing.Point(136, 24)
        Me.btneliminar.Name = "btneliminar"
        Me.btneliminar.Size = New System.Drawing.Size(80, 80)
        Me.btneliminar.TabIndex = 2
        Me.btneliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TTipText.SetToolTip(Me.btneliminar, "Eliminar Registro")
        '
        'btnguardar
        '
        Me.btnguardar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnguardar.Image = CType(resources.GetObject("btnguardar.Image"), System.Drawing.Image)
        Me.btnguardar.Location = New System.Drawing.Point(360, 24)
        Me.btnguardar.Name = "btnguardar"
        Me.btnguardar.Size = New System.Drawing.Size(80, 80)
        Me.btnguardar.TabIndex = 2
        Me.btnguardar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TTipText.SetToolTip(Me.btnguardar, "Guardar Registro Actual")
        '
        'CMDialog
        '
        Me.CMDialog.Enabled = True
        Me.CMDialog.Location = New System.Drawing.Point(624, 272)
        Me.CMDialog.Name = "CMDialog"
        Me.CMDialog.OcxState = CType(resources.GetObject("CMDialog.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CMDialog.Size = New System.Drawing.Size(32, 32)
        Me.CMDialog.TabIndex = 2
        '
        'FrmMatricula
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(594, 376)
        Me.Controls.Add(Me.CMDialog)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMatricula"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SISTEMA DE MATRICULA - Academia CalneRia"
        Me.TabControl1.ResumeLayout(False)
        Me.TPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TPage2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TPage3.ResumeLayout(False)
        Me.GFoto.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.TPage4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.CMDialog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
