<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class liniaRuta
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(liniaRuta))
        Me.Pestanyes = New System.Windows.Forms.TabControl()
        Me.General = New System.Windows.Forms.TabPage()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GRuta = New System.Windows.Forms.Label()
        Me.GTip = New System.Windows.Forms.Label()
        Me.GModel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Davis = New System.Windows.Forms.Label()
        Me.CliCheck = New System.Windows.Forms.CheckBox()
        Me.InstCheck = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GAvis = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TrucaG = New System.Windows.Forms.PictureBox()
        Me.GLoc = New System.Windows.Forms.Label()
        Me.Gtlf = New System.Windows.Forms.Label()
        Me.Gnom = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Client = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Mail = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.EnviarMail = New System.Windows.Forms.PictureBox()
        Me.Clicog = New System.Windows.Forms.Label()
        Me.cliNom = New System.Windows.Forms.Label()
        Me.Clicod = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.cliloc = New System.Windows.Forms.Label()
        Me.clicp = New System.Windows.Forms.Label()
        Me.cliadr = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TrucaTlf2 = New System.Windows.Forms.PictureBox()
        Me.TrucaTlf1 = New System.Windows.Forms.PictureBox()
        Me.TrucaF = New System.Windows.Forms.PictureBox()
        Me.TrucaP = New System.Windows.Forms.PictureBox()
        Me.clit2 = New System.Windows.Forms.Label()
        Me.clit1 = New System.Windows.Forms.Label()
        Me.clitf = New System.Windows.Forms.Label()
        Me.clitp = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Maquina = New System.Windows.Forms.TabPage()
        Me.Matricula = New System.Windows.Forms.Label()
        Me.Model = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Hist = New System.Windows.Forms.Button()
        Me.any = New System.Windows.Forms.Label()
        Me.optecnic = New System.Windows.Forms.Label()
        Me.Instal = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Operari = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.tCont = New System.Windows.Forms.Label()
        Me.tRuta = New System.Windows.Forms.Label()
        Me.Mant = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cincanys = New System.Windows.Forms.CheckBox()
        Me.Garantia = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Inter = New System.Windows.Forms.TabPage()
        Me.Foto = New System.Windows.Forms.Button()
        Me.SIPClose = New System.Windows.Forms.PictureBox()
        Me.Acabat = New System.Windows.Forms.CheckBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Kmfi = New System.Windows.Forms.TextBox()
        Me.Kminici = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Grava = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Hfm = New System.Windows.Forms.NumericUpDown()
        Me.Him = New System.Windows.Forms.NumericUpDown()
        Me.Hfh = New System.Windows.Forms.NumericUpDown()
        Me.Hih = New System.Windows.Forms.NumericUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TextInter = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel()
        Me.Gravar = New System.Windows.Forms.Button()
        Me.TextInt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Pestanyes.SuspendLayout()
        Me.General.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Client.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Maquina.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Inter.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pestanyes
        '
        Me.Pestanyes.Controls.Add(Me.General)
        Me.Pestanyes.Controls.Add(Me.Client)
        Me.Pestanyes.Controls.Add(Me.Maquina)
        Me.Pestanyes.Controls.Add(Me.Inter)
        Me.Pestanyes.Location = New System.Drawing.Point(0, 0)
        Me.Pestanyes.Name = "Pestanyes"
        Me.Pestanyes.SelectedIndex = 0
        Me.Pestanyes.Size = New System.Drawing.Size(240, 214)
        Me.Pestanyes.TabIndex = 0
        '
        'General
        '
        Me.General.Controls.Add(Me.Label34)
        Me.General.Controls.Add(Me.Panel2)
        Me.General.Controls.Add(Me.Panel3)
        Me.General.Controls.Add(Me.Panel1)
        Me.General.Location = New System.Drawing.Point(0, 0)
        Me.General.Name = "General"
        Me.General.Size = New System.Drawing.Size(240, 191)
        Me.General.Text = "General"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label34.Location = New System.Drawing.Point(66, 4)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(109, 14)
        Me.Label34.Text = "DADES GENERAL"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.GRuta)
        Me.Panel2.Controls.Add(Me.GTip)
        Me.Panel2.Controls.Add(Me.GModel)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Location = New System.Drawing.Point(115, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(122, 81)
        '
        'GRuta
        '
        Me.GRuta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.GRuta.Location = New System.Drawing.Point(40, 60)
        Me.GRuta.Name = "GRuta"
        Me.GRuta.Size = New System.Drawing.Size(79, 17)
        '
        'GTip
        '
        Me.GTip.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.GTip.Location = New System.Drawing.Point(40, 41)
        Me.GTip.Name = "GTip"
        Me.GTip.Size = New System.Drawing.Size(79, 17)
        '
        'GModel
        '
        Me.GModel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.GModel.Location = New System.Drawing.Point(40, 21)
        Me.GModel.Name = "GModel"
        Me.GModel.Size = New System.Drawing.Size(79, 18)
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(3, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 20)
        Me.Label9.Text = "Ruta:"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(3, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 20)
        Me.Label10.Text = "Tip.:"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(3, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 20)
        Me.Label11.Text = "Mod.:"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(31, 1)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(69, 17)
        Me.Label13.Text = "MAQUINA"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSalmon
        Me.Panel3.Controls.Add(Me.Label46)
        Me.Panel3.Controls.Add(Me.Label45)
        Me.Panel3.Controls.Add(Me.Davis)
        Me.Panel3.Controls.Add(Me.CliCheck)
        Me.Panel3.Controls.Add(Me.InstCheck)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.GAvis)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Location = New System.Drawing.Point(3, 109)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(234, 80)
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label46.Location = New System.Drawing.Point(186, 18)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(43, 13)
        Me.Label46.Text = "Client"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label45.Location = New System.Drawing.Point(140, 18)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(25, 13)
        Me.Label45.Text = "Inst"
        '
        'Davis
        '
        Me.Davis.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Davis.Location = New System.Drawing.Point(121, 1)
        Me.Davis.Name = "Davis"
        Me.Davis.Size = New System.Drawing.Size(79, 15)
        '
        'CliCheck
        '
        Me.CliCheck.Enabled = False
        Me.CliCheck.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.CliCheck.Location = New System.Drawing.Point(166, 17)
        Me.CliCheck.Name = "CliCheck"
        Me.CliCheck.Size = New System.Drawing.Size(20, 16)
        Me.CliCheck.TabIndex = 7
        '
        'InstCheck
        '
        Me.InstCheck.Enabled = False
        Me.InstCheck.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.InstCheck.Location = New System.Drawing.Point(119, 17)
        Me.InstCheck.Name = "InstCheck"
        Me.InstCheck.Size = New System.Drawing.Size(21, 16)
        Me.InstCheck.TabIndex = 6
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label36.Location = New System.Drawing.Point(63, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(66, 15)
        Me.Label36.Text = "Avisat per:"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label35.Location = New System.Drawing.Point(63, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(66, 15)
        Me.Label35.Text = "Data avís:"
        '
        'GAvis
        '
        Me.GAvis.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.GAvis.Location = New System.Drawing.Point(4, 36)
        Me.GAvis.Name = "GAvis"
        Me.GAvis.Size = New System.Drawing.Size(228, 41)
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(14, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 17)
        Me.Label14.Text = "AVÍS"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.TrucaG)
        Me.Panel1.Controls.Add(Me.GLoc)
        Me.Panel1.Controls.Add(Me.Gtlf)
        Me.Panel1.Controls.Add(Me.Gnom)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(3, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(109, 81)
        '
        'TrucaG
        '
        Me.TrucaG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrucaG.Image = CType(resources.GetObject("TrucaG.Image"), System.Drawing.Image)
        Me.TrucaG.Location = New System.Drawing.Point(89, 37)
        Me.TrucaG.Name = "TrucaG"
        Me.TrucaG.Size = New System.Drawing.Size(20, 20)
        '
        'GLoc
        '
        Me.GLoc.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.GLoc.Location = New System.Drawing.Point(36, 60)
        Me.GLoc.Name = "GLoc"
        Me.GLoc.Size = New System.Drawing.Size(70, 17)
        '
        'Gtlf
        '
        Me.Gtlf.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Gtlf.Location = New System.Drawing.Point(36, 42)
        Me.Gtlf.Name = "Gtlf"
        Me.Gtlf.Size = New System.Drawing.Size(50, 17)
        '
        'Gnom
        '
        Me.Gnom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Gnom.Location = New System.Drawing.Point(36, 21)
        Me.Gnom.Name = "Gnom"
        Me.Gnom.Size = New System.Drawing.Size(70, 18)
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(4, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 20)
        Me.Label8.Text = "Loc.:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(4, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 20)
        Me.Label7.Text = "Tlf.:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(4, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 20)
        Me.Label5.Text = "Nom:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(36, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 15)
        Me.Label1.Text = "CLIENT"
        '
        'Client
        '
        Me.Client.Controls.Add(Me.Panel11)
        Me.Client.Controls.Add(Me.Clicog)
        Me.Client.Controls.Add(Me.cliNom)
        Me.Client.Controls.Add(Me.Clicod)
        Me.Client.Controls.Add(Me.Label16)
        Me.Client.Controls.Add(Me.Label15)
        Me.Client.Controls.Add(Me.Label12)
        Me.Client.Controls.Add(Me.Panel7)
        Me.Client.Controls.Add(Me.Panel5)
        Me.Client.Controls.Add(Me.Label2)
        Me.Client.Location = New System.Drawing.Point(0, 0)
        Me.Client.Name = "Client"
        Me.Client.Size = New System.Drawing.Size(240, 191)
        Me.Client.Text = "Client"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel11.Controls.Add(Me.Mail)
        Me.Panel11.Controls.Add(Me.Label47)
        Me.Panel11.Controls.Add(Me.EnviarMail)
        Me.Panel11.Location = New System.Drawing.Point(3, 116)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(234, 21)
        '
        'Mail
        '
        Me.Mail.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Mail.Location = New System.Drawing.Point(43, 3)
        Me.Mail.Name = "Mail"
        Me.Mail.Size = New System.Drawing.Size(165, 15)
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label47.Location = New System.Drawing.Point(2, 4)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(45, 15)
        Me.Label47.Text = "E-Mail:"
        '
        'EnviarMail
        '
        Me.EnviarMail.Image = CType(resources.GetObject("EnviarMail.Image"), System.Drawing.Image)
        Me.EnviarMail.Location = New System.Drawing.Point(214, 2)
        Me.EnviarMail.Name = "EnviarMail"
        Me.EnviarMail.Size = New System.Drawing.Size(20, 18)
        '
        'Clicog
        '
        Me.Clicog.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Clicog.Location = New System.Drawing.Point(118, 41)
        Me.Clicog.Name = "Clicog"
        Me.Clicog.Size = New System.Drawing.Size(118, 16)
        '
        'cliNom
        '
        Me.cliNom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cliNom.Location = New System.Drawing.Point(119, 24)
        Me.cliNom.Name = "cliNom"
        Me.cliNom.Size = New System.Drawing.Size(118, 16)
        '
        'Clicod
        '
        Me.Clicod.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Clicod.Location = New System.Drawing.Point(5, 40)
        Me.Clicod.Name = "Clicod"
        Me.Clicod.Size = New System.Drawing.Size(42, 17)
        Me.Clicod.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(52, 41)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 18)
        Me.Label16.Text = "Cognoms:"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(80, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 21)
        Me.Label15.Text = "Nom:"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(5, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 17)
        Me.Label12.Text = "Codi"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.Controls.Add(Me.cliloc)
        Me.Panel7.Controls.Add(Me.clicp)
        Me.Panel7.Controls.Add(Me.cliadr)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Location = New System.Drawing.Point(3, 60)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(234, 53)
        '
        'cliloc
        '
        Me.cliloc.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cliloc.Location = New System.Drawing.Point(40, 37)
        Me.cliloc.Name = "cliloc"
        Me.cliloc.Size = New System.Drawing.Size(191, 15)
        '
        'clicp
        '
        Me.clicp.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.clicp.Location = New System.Drawing.Point(40, 18)
        Me.clicp.Name = "clicp"
        Me.clicp.Size = New System.Drawing.Size(191, 16)
        '
        'cliadr
        '
        Me.cliadr.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cliadr.Location = New System.Drawing.Point(40, 1)
        Me.cliadr.Name = "cliadr"
        Me.cliadr.Size = New System.Drawing.Size(191, 16)
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.Location = New System.Drawing.Point(2, 37)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 15)
        Me.Label19.Text = "Loc.:"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(2, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(42, 16)
        Me.Label18.Text = "CP:"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(2, 1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 16)
        Me.Label17.Text = "Adr.:"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.Controls.Add(Me.TrucaTlf2)
        Me.Panel5.Controls.Add(Me.TrucaTlf1)
        Me.Panel5.Controls.Add(Me.TrucaF)
        Me.Panel5.Controls.Add(Me.TrucaP)
        Me.Panel5.Controls.Add(Me.clit2)
        Me.Panel5.Controls.Add(Me.clit1)
        Me.Panel5.Controls.Add(Me.clitf)
        Me.Panel5.Controls.Add(Me.clitp)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Location = New System.Drawing.Point(3, 140)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(234, 50)
        '
        'TrucaTlf2
        '
        Me.TrucaTlf2.Image = CType(resources.GetObject("TrucaTlf2.Image"), System.Drawing.Image)
        Me.TrucaTlf2.Location = New System.Drawing.Point(214, 28)
        Me.TrucaTlf2.Name = "TrucaTlf2"
        Me.TrucaTlf2.Size = New System.Drawing.Size(20, 20)
        '
        'TrucaTlf1
        '
        Me.TrucaTlf1.Image = CType(resources.GetObject("TrucaTlf1.Image"), System.Drawing.Image)
        Me.TrucaTlf1.Location = New System.Drawing.Point(214, 5)
        Me.TrucaTlf1.Name = "TrucaTlf1"
        Me.TrucaTlf1.Size = New System.Drawing.Size(20, 20)
        '
        'TrucaF
        '
        Me.TrucaF.Image = CType(resources.GetObject("TrucaF.Image"), System.Drawing.Image)
        Me.TrucaF.Location = New System.Drawing.Point(109, 28)
        Me.TrucaF.Name = "TrucaF"
        Me.TrucaF.Size = New System.Drawing.Size(20, 20)
        '
        'TrucaP
        '
        Me.TrucaP.Image = CType(resources.GetObject("TrucaP.Image"), System.Drawing.Image)
        Me.TrucaP.Location = New System.Drawing.Point(109, 5)
        Me.TrucaP.Name = "TrucaP"
        Me.TrucaP.Size = New System.Drawing.Size(20, 20)
        '
        'clit2
        '
        Me.clit2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.clit2.Location = New System.Drawing.Point(158, 31)
        Me.clit2.Name = "clit2"
        Me.clit2.Size = New System.Drawing.Size(49, 16)
        '
        'clit1
        '
        Me.clit1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.clit1.Location = New System.Drawing.Point(158, 7)
        Me.clit1.Name = "clit1"
        Me.clit1.Size = New System.Drawing.Size(49, 16)
        '
        'clitf
        '
        Me.clitf.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.clitf.Location = New System.Drawing.Point(53, 31)
        Me.clitf.Name = "clitf"
        Me.clitf.Size = New System.Drawing.Size(50, 16)
        '
        'clitp
        '
        Me.clitp.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.clitp.Location = New System.Drawing.Point(53, 7)
        Me.clitp.Name = "clitp"
        Me.clitp.Size = New System.Drawing.Size(50, 16)
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(129, 29)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(42, 16)
        Me.Label23.Text = "Tlf.2:"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(129, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 16)
        Me.Label22.Text = "Tlf.1:"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(0, 29)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 16)
        Me.Label21.Text = "Tlf.Feina:"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(0, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 16)
        Me.Label20.Text = "Tlf.Part. :"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label2.Location = New System.Drawing.Point(71, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 14)
        Me.Label2.Text = "DADES CLIENT"
        '
        'Maquina
        '
        Me.Maquina.Controls.Add(Me.Matricula)
        Me.Maquina.Controls.Add(Me.Model)
        Me.Maquina.Controls.Add(Me.Label3)
        Me.Maquina.Controls.Add(Me.Label25)
        Me.Maquina.Controls.Add(Me.Panel6)
        Me.Maquina.Controls.Add(Me.Panel8)
        Me.Maquina.Controls.Add(Me.Label33)
        Me.Maquina.Location = New System.Drawing.Point(0, 0)
        Me.Maquina.Name = "Maquina"
        Me.Maquina.Size = New System.Drawing.Size(240, 191)
        Me.Maquina.Text = "Maquina"
        '
        'Matricula
        '
        Me.Matricula.Location = New System.Drawing.Point(81, 42)
        Me.Matricula.Name = "Matricula"
        Me.Matricula.Size = New System.Drawing.Size(156, 19)
        '
        'Model
        '
        Me.Model.Location = New System.Drawing.Point(81, 23)
        Me.Model.Name = "Model"
        Me.Model.Size = New System.Drawing.Size(156, 19)
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(15, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 19)
        Me.Label3.Text = "Matrícula:"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(34, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 19)
        Me.Label25.Text = "Model:"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.Controls.Add(Me.Hist)
        Me.Panel6.Controls.Add(Me.any)
        Me.Panel6.Controls.Add(Me.optecnic)
        Me.Panel6.Controls.Add(Me.Instal)
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.Operari)
        Me.Panel6.Controls.Add(Me.Label28)
        Me.Panel6.Location = New System.Drawing.Point(3, 65)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(234, 62)
        '
        'Hist
        '
        Me.Hist.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Hist.Location = New System.Drawing.Point(174, 40)
        Me.Hist.Name = "Hist"
        Me.Hist.Size = New System.Drawing.Size(56, 20)
        Me.Hist.TabIndex = 6
        Me.Hist.Text = "Historial"
        '
        'any
        '
        Me.any.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.any.Location = New System.Drawing.Point(71, 40)
        Me.any.Name = "any"
        Me.any.Size = New System.Drawing.Size(161, 18)
        '
        'optecnic
        '
        Me.optecnic.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.optecnic.Location = New System.Drawing.Point(71, 24)
        Me.optecnic.Name = "optecnic"
        Me.optecnic.Size = New System.Drawing.Size(161, 18)
        '
        'Instal
        '
        Me.Instal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Instal.Location = New System.Drawing.Point(71, 6)
        Me.Instal.Name = "Instal"
        Me.Instal.Size = New System.Drawing.Size(161, 18)
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label26.Location = New System.Drawing.Point(4, 42)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(76, 16)
        Me.Label26.Text = "Any Instal.:"
        '
        'Operari
        '
        Me.Operari.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Operari.Location = New System.Drawing.Point(4, 24)
        Me.Operari.Name = "Operari"
        Me.Operari.Size = New System.Drawing.Size(76, 18)
        Me.Operari.Text = "Tècnic:"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label28.Location = New System.Drawing.Point(4, 6)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(76, 18)
        Me.Label28.Text = "Instal·lador:"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.Controls.Add(Me.tCont)
        Me.Panel8.Controls.Add(Me.tRuta)
        Me.Panel8.Controls.Add(Me.Mant)
        Me.Panel8.Controls.Add(Me.Label30)
        Me.Panel8.Controls.Add(Me.Label29)
        Me.Panel8.Controls.Add(Me.cincanys)
        Me.Panel8.Controls.Add(Me.Garantia)
        Me.Panel8.Controls.Add(Me.Label24)
        Me.Panel8.Controls.Add(Me.Label31)
        Me.Panel8.Controls.Add(Me.Label32)
        Me.Panel8.Location = New System.Drawing.Point(3, 133)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(234, 54)
        '
        'tCont
        '
        Me.tCont.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.tCont.Location = New System.Drawing.Point(76, 36)
        Me.tCont.Name = "tCont"
        Me.tCont.Size = New System.Drawing.Size(89, 16)
        '
        'tRuta
        '
        Me.tRuta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.tRuta.Location = New System.Drawing.Point(76, 20)
        Me.tRuta.Name = "tRuta"
        Me.tRuta.Size = New System.Drawing.Size(89, 16)
        '
        'Mant
        '
        Me.Mant.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Mant.Location = New System.Drawing.Point(76, 4)
        Me.Mant.Name = "Mant"
        Me.Mant.Size = New System.Drawing.Size(89, 16)
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label30.Location = New System.Drawing.Point(174, 28)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 18)
        Me.Label30.Text = "5 anys"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label29.Location = New System.Drawing.Point(165, 12)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(50, 20)
        Me.Label29.Text = "Garantia"
        '
        'cincanys
        '
        Me.cincanys.Enabled = False
        Me.cincanys.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cincanys.Location = New System.Drawing.Point(215, 28)
        Me.cincanys.Name = "cincanys"
        Me.cincanys.Size = New System.Drawing.Size(22, 20)
        Me.cincanys.TabIndex = 11
        '
        'Garantia
        '
        Me.Garantia.Enabled = False
        Me.Garantia.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Garantia.Location = New System.Drawing.Point(215, 10)
        Me.Garantia.Name = "Garantia"
        Me.Garantia.Size = New System.Drawing.Size(22, 20)
        Me.Garantia.TabIndex = 10
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label24.Location = New System.Drawing.Point(4, 36)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 17)
        Me.Label24.Text = "Tip. Contrac.:"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label31.Location = New System.Drawing.Point(4, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(76, 16)
        Me.Label31.Text = "Tip. Ruta:"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label32.Location = New System.Drawing.Point(4, 4)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(89, 16)
        Me.Label32.Text = "Manteniment:"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label33.Location = New System.Drawing.Point(60, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(121, 20)
        Me.Label33.Text = "DADES MAQUINA"
        '
        'Inter
        '
        Me.Inter.Controls.Add(Me.Foto)
        Me.Inter.Controls.Add(Me.SIPClose)
        Me.Inter.Controls.Add(Me.Acabat)
        Me.Inter.Controls.Add(Me.Panel10)
        Me.Inter.Controls.Add(Me.Grava)
        Me.Inter.Controls.Add(Me.Panel9)
        Me.Inter.Controls.Add(Me.Panel4)
        Me.Inter.Controls.Add(Me.Label4)
        Me.Inter.Location = New System.Drawing.Point(0, 0)
        Me.Inter.Name = "Inter"
        Me.Inter.Size = New System.Drawing.Size(240, 191)
        Me.Inter.Text = "Intervenció"
        '
        'Foto
        '
        Me.Foto.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Foto.Location = New System.Drawing.Point(152, 106)
        Me.Foto.Name = "Foto"
        Me.Foto.Size = New System.Drawing.Size(85, 16)
        Me.Foto.TabIndex = 13
        '
        'SIPClose
        '
        Me.SIPClose.Image = CType(resources.GetObject("SIPClose.Image"), System.Drawing.Image)
        Me.SIPClose.Location = New System.Drawing.Point(215, 2)
        Me.SIPClose.Name = "SIPClose"
        Me.SIPClose.Size = New System.Drawing.Size(23, 20)
        Me.SIPClose.Visible = False
        '
        'Acabat
        '
        Me.Acabat.Location = New System.Drawing.Point(160, 135)
        Me.Acabat.Name = "Acabat"
        Me.Acabat.Size = New System.Drawing.Size(69, 20)
        Me.Acabat.TabIndex = 8
        Me.Acabat.Text = "Acabat"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel10.Controls.Add(Me.Kmfi)
        Me.Panel10.Controls.Add(Me.Kminici)
        Me.Panel10.Controls.Add(Me.Label42)
        Me.Panel10.Controls.Add(Me.Label41)
        Me.Panel10.Controls.Add(Me.Label38)
        Me.Panel10.Location = New System.Drawing.Point(152, 23)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(85, 80)
        '
        'Kmfi
        '
        Me.Kmfi.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Kmfi.Location = New System.Drawing.Point(34, 49)
        Me.Kmfi.MaxLength = 6
        Me.Kmfi.Name = "Kmfi"
        Me.Kmfi.Size = New System.Drawing.Size(47, 19)
        Me.Kmfi.TabIndex = 3
        '
        'Kminici
        '
        Me.Kminici.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Kminici.Location = New System.Drawing.Point(34, 27)
        Me.Kminici.MaxLength = 6
        Me.Kminici.Name = "Kminici"
        Me.Kminici.Size = New System.Drawing.Size(47, 19)
        Me.Kminici.TabIndex = 2
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(2, 31)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(32, 15)
        Me.Label42.Text = "Inici:"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(2, 49)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(30, 15)
        Me.Label41.Text = "Fi:"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.Location = New System.Drawing.Point(31, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(30, 15)
        Me.Label38.Text = "KM"
        '
        'Grava
        '
        Me.Grava.Enabled = False
        Me.Grava.Location = New System.Drawing.Point(161, 168)
        Me.Grava.Name = "Grava"
        Me.Grava.Size = New System.Drawing.Size(65, 20)
        Me.Grava.TabIndex = 9
        Me.Grava.Text = "Gravar"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel9.Controls.Add(Me.Label44)
        Me.Panel9.Controls.Add(Me.Label43)
        Me.Panel9.Controls.Add(Me.Hfm)
        Me.Panel9.Controls.Add(Me.Him)
        Me.Panel9.Controls.Add(Me.Hfh)
        Me.Panel9.Controls.Add(Me.Hih)
        Me.Panel9.Controls.Add(Me.Label40)
        Me.Panel9.Controls.Add(Me.Label39)
        Me.Panel9.Controls.Add(Me.Label37)
        Me.Panel9.Location = New System.Drawing.Point(3, 106)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(145, 82)
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.Location = New System.Drawing.Point(83, 53)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(10, 15)
        Me.Label44.Text = ":"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.Location = New System.Drawing.Point(83, 29)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(10, 15)
        Me.Label43.Text = ":"
        '
        'Hfm
        '
        Me.Hfm.Increment = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Hfm.Location = New System.Drawing.Point(93, 51)
        Me.Hfm.Maximum = New Decimal(New Integer() {45, 0, 0, 0})
        Me.Hfm.Name = "Hfm"
        Me.Hfm.ReadOnly = True
        Me.Hfm.Size = New System.Drawing.Size(48, 22)
        Me.Hfm.TabIndex = 7
        '
        'Him
        '
        Me.Him.Increment = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Him.Location = New System.Drawing.Point(93, 27)
        Me.Him.Maximum = New Decimal(New Integer() {45, 0, 0, 0})
        Me.Him.Name = "Him"
        Me.Him.ReadOnly = True
        Me.Him.Size = New System.Drawing.Size(48, 22)
        Me.Him.TabIndex = 5
        '
        'Hfh
        '
        Me.Hfh.Location = New System.Drawing.Point(35, 51)
        Me.Hfh.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.Hfh.Name = "Hfh"
        Me.Hfh.ReadOnly = True
        Me.Hfh.Size = New System.Drawing.Size(48, 22)
        Me.Hfh.TabIndex = 6
        '
        'Hih
        '
        Me.Hih.Location = New System.Drawing.Point(35, 27)
        Me.Hih.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.Hih.Name = "Hih"
        Me.Hih.ReadOnly = True
        Me.Hih.Size = New System.Drawing.Size(48, 22)
        Me.Hih.TabIndex = 4
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(4, 52)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(30, 15)
        Me.Label40.Text = "Fi:"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(4, 30)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(32, 15)
        Me.Label39.Text = "Inici:"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.Location = New System.Drawing.Point(56, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 15)
        Me.Label37.Text = "Hora"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightGreen
        Me.Panel4.Controls.Add(Me.TextInter)
        Me.Panel4.Controls.Add(Me.Label27)
        Me.Panel4.Location = New System.Drawing.Point(3, 22)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(145, 81)
        '
        'TextInter
        '
        Me.TextInter.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextInter.Location = New System.Drawing.Point(3, 17)
        Me.TextInter.MaxLength = 200
        Me.TextInter.Multiline = True
        Me.TextInter.Name = "TextInter"
        Me.TextInter.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextInter.Size = New System.Drawing.Size(137, 61)
        Me.TextInter.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(20, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(106, 14)
        Me.Label27.Text = "Desc. Intervenció"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label4.Location = New System.Drawing.Point(50, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 20)
        Me.Label4.Text = "DADES INTERVENCIÓ"
        '
        'InputPanel1
        '
        '
        'Gravar
        '
        Me.Gravar.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Gravar.Location = New System.Drawing.Point(188, 27)
        Me.Gravar.Name = "Gravar"
        Me.Gravar.Size = New System.Drawing.Size(43, 20)
        Me.Gravar.TabIndex = 4
        Me.Gravar.Text = "Gravar"
        '
        'TextInt
        '
        Me.TextInt.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextInt.Location = New System.Drawing.Point(3, 16)
        Me.TextInt.MaxLength = 200
        Me.TextInt.Multiline = True
        Me.TextInt.Name = "TextInt"
        Me.TextInt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextInt.Size = New System.Drawing.Size(182, 41)
        Me.TextInt.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(67, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 14)
        Me.Label6.Text = "INTERVENCIÓ"
        '
        'liniaRuta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 214)
        Me.Controls.Add(Me.Pestanyes)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "liniaRuta"
        Me.Text = "PDASync - Dades Ruta"
        Me.Pestanyes.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Client.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Maquina.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Inter.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Pestanyes As System.Windows.Forms.TabControl
    Friend WithEvents General As System.Windows.Forms.TabPage
    Friend WithEvents Client As System.Windows.Forms.TabPage
    Friend WithEvents Maquina As System.Windows.Forms.TabPage
    Friend WithEvents Inter As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Operari As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Garantia As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cincanys As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Clicog As System.Windows.Forms.Label
    Friend WithEvents cliNom As System.Windows.Forms.Label
    Friend WithEvents Clicod As System.Windows.Forms.Label
    Friend WithEvents cliloc As System.Windows.Forms.Label
    Friend WithEvents clicp As System.Windows.Forms.Label
    Friend WithEvents cliadr As System.Windows.Forms.Label
    Friend WithEvents clit2 As System.Windows.Forms.Label
    Friend WithEvents clit1 As System.Windows.Forms.Label
    Friend WithEvents clitf As System.Windows.Forms.Label
    Friend WithEvents clitp As System.Windows.Forms.Label
    Friend WithEvents Gtlf As System.Windows.Forms.Label
    Friend WithEvents Gnom As System.Windows.Forms.Label
    Friend WithEvents GLoc As System.Windows.Forms.Label
    Friend WithEvents GRuta As System.Windows.Forms.Label
    Friend WithEvents GTip As System.Windows.Forms.Label
    Friend WithEvents GModel As System.Windows.Forms.Label
    Friend WithEvents GAvis As System.Windows.Forms.Label
    Friend WithEvents Matricula As System.Windows.Forms.Label
    Friend WithEvents Model As System.Windows.Forms.Label
    Friend WithEvents any As System.Windows.Forms.Label
    Friend WithEvents optecnic As System.Windows.Forms.Label
    Friend WithEvents Instal As System.Windows.Forms.Label
    Friend WithEvents Mant As System.Windows.Forms.Label
    Friend WithEvents tCont As System.Windows.Forms.Label
    Friend WithEvents tRuta As System.Windows.Forms.Label
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents Hist As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextInter As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Gravar As System.Windows.Forms.Button
    Friend WithEvents TextInt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CliCheck As System.Windows.Forms.CheckBox
    Friend WithEvents InstCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Grava As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Kmfi As System.Windows.Forms.TextBox
    Friend WithEvents Kminici As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Acabat As System.Windows.Forms.CheckBox
    Friend WithEvents Hih As System.Windows.Forms.NumericUpDown
    Friend WithEvents Hfm As System.Windows.Forms.NumericUpDown
    Friend WithEvents Him As System.Windows.Forms.NumericUpDown
    Friend WithEvents Hfh As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Davis As System.Windows.Forms.Label
    Friend WithEvents SIPClose As System.Windows.Forms.PictureBox
    Friend WithEvents TrucaTlf2 As System.Windows.Forms.PictureBox
    Friend WithEvents TrucaTlf1 As System.Windows.Forms.PictureBox
    Friend WithEvents TrucaF As System.Windows.Forms.PictureBox
    Friend WithEvents TrucaP As System.Windows.Forms.PictureBox
    Friend WithEvents TrucaG As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Foto As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents EnviarMail As System.Windows.Forms.PictureBox
    Friend WithEvents Mail As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
End Class
