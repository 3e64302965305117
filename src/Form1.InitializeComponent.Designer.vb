Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btenclosureprobar = New System.Windows.Forms.Button
        Me.btenclosurecopiar = New System.Windows.Forms.Button
        Me.cbenclosuretype = New System.Windows.Forms.ComboBox
        Me.tbenclosurelength = New System.Windows.Forms.TextBox
        Me.btsourceobtenerdeurl = New System.Windows.Forms.Button
        Me.btTestLink = New System.Windows.Forms.Button
        Me.CbPubdate = New System.Windows.Forms.CheckBox
        Me.tbsourcetitle = New System.Windows.Forms.TextBox
        Me.btguid = New System.Windows.Forms.Button
        Me.btSource = New System.Windows.Forms.Button
        Me.tbauthor2 = New System.Windows.Forms.TextBox
        Me.dtppubtime = New System.Windows.Forms.DateTimePicker
        Me.dtppubdate = New System.Windows.Forms.DateTimePicker
        Me.cbunesco = New System.Windows.Forms.ComboBox
        Me.cbdirectriz = New System.Windows.Forms.ComboBox
        Me.cbIsPermalink = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbenclosure = New System.Windows.Forms.TextBox
        Me.tbsourceurl = New System.Windows.Forms.TextBox
        Me.tbguid = New System.Windows.Forms.TextBox
        Me.tbcomments = New System.Windows.Forms.TextBox
        Me.tbauthor = New System.Windows.Forms.TextBox
        Me.tbdescription = New System.Windows.Forms.TextBox
        Me.tblink = New System.Windows.Forms.TextBox
        Me.tbtitle = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btgimagelinkprobar = New System.Windows.Forms.Button
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.PBgimagelink00 = New System.Windows.Forms.PictureBox
        Me.PBgimagelink09 = New System.Windows.Forms.PictureBox
        Me.PBgimagelink08 = New System.Windows.Forms.PictureBox
        Me.PBgimagelink07 = New System.Windows.Forms.PictureBox
        Me.PBgimagelink06 = New System.Windows.Forms.PictureBox
        Me.PBgimagelink05 = New System.Windows.Forms.PictureBox
        Me.PBgimagelink04 = New System.Windows.Forms.PictureBox
        Me.PBgimagelink03 = New System.Windows.Forms.PictureBox
        Me.PBgimagelink02 = New System.Windows.Forms.PictureBox
        Me.PBgimagelink01 = New System.Windows.Forms.PictureBox
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Tbgimagelink00 = New System.Windows.Forms.TextBox
        Me.Tbgimagelink09 = New System.Windows.Forms.TextBox
        Me.Tbgimagelink08 = New System.Windows.Forms.TextBox
        Me.Tbgimagelink07 = New System.Windows.Forms.TextBox
        Me.Tbgimagelink06 = New System.Windows.Forms.TextBox
        Me.Tbgimagelink05 = New System.Windows.Forms.TextBox
        Me.Tbgimagelink04 = New System.Windows.Forms.TextBox
        Me.Tbgimagelink03 = New System.Windows.Forms.TextBox
        Me.Tbgimagelink02 = New System.Windows.Forms.TextBox
        Me.Tbgimagelink01 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbPais = New System.Windows.Forms.TextBox
        Me.TbLocalidad = New System.Windows.Forms.TextBox
        Me.TbCodigoPostal = New System.Windows.Forms.TextBox
        Me.TbCalle = New System.Windows.Forms.TextBox
        Me.TbProvincia = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.cbLocationIncluir = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.dtpgpublishdateFecha = New System.Windows.Forms.DateTimePicker
        Me.RbVoD = New System.Windows.Forms.RadioButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.RbLive = New System.Windows.Forms.RadioButton
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.dtpgstartFecha = New System.Windows.Forms.DateTimePicker
        Me.dtpgendFecha = New System.Windows.Forms.DateTimePicker
        Me.dtpgstartHora = New System.Windows.Forms.DateTimePicker
        Me.dtpgendHora = New System.Windows.Forms.DateTimePicker
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.PBmediathumbnail = New System.Windows.Forms.PictureBox
        Me.btCalcularmediathumbnail = New System.Windows.Forms.Button
        Me.btCopiarmediathumbnail = New System.Windows.Forms.Button
        Me.tbmediacredit3rol = New System.Windows.Forms.TextBox
        Me.tbmediacredit3 = New System.Windows.Forms.TextBox
        Me.tbmediacredit2rol = New System.Windows.Forms.TextBox
        Me.tbmediacredit2 = New System.Windows.Forms.TextBox
        Me.tbmediacredit1rol = New System.Windows.Forms.TextBox
        Me.tbmediacopyright = New System.Windows.Forms.TextBox
        Me.tbmediathumbnailwidth = New System.Windows.Forms.TextBox
        Me.tbmediathumbnailheight = New System.Windows.Forms.TextBox
        Me.cbmediaunesco = New System.Windows.Forms.ComboBox
        Me.cbmediadirectriz = New System.Windows.Forms.ComboBox
        Me.btCopiarmediacategory = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.btCopiarmediadescription = New System.Windows.Forms.Button
        Me.tbmediadescription = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.btCopiarmediatitle = New System.Windows.Forms.Button
        Me.tbmediatitle = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cbmediacontenttype = New System.Windows.Forms.ComboBox
        Me.btmediacontentProbar = New System.Windows.Forms.Button
        Me.btObtenerdatosdearchivo = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.btmediagroup4 = New System.Windows.Forms.Button
        Me.btmediagroup3 = New System.Windows.Forms.Button
        Me.btmediagroup2 = New System.Windows.Forms.Button
        Me.btmediagroup1 = New System.Windows.Forms.Button
        Me.btmediagroup5 = New System.Windows.Forms.Button
        Me.btmediagroup6 = New System.Windows.Forms.Button
        Me.cbmediagroupUsar = New System.Windows.Forms.CheckBox
        Me.cbmediacontentexpression = New System.Windows.Forms.ComboBox
        Me.cbmediacontentisdefault = New System.Windows.Forms.CheckBox
        Me.cbmediacontentmedium = New System.Windows.Forms.ComboBox
        Me.btCopiarmediacontenturl = New System.Windows.Forms.Button
        Me.tbmediacontentlang = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.tbmediacontentheight = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.tbmediacontentduration = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.tbmediacontentsamplingrate = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.tbmediacontentchannels = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.tbmediacontentframerate = New System.Windows.Forms.TextBox
        Me.tbmediacontentbitrate = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.tbmediacontentwidth = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.tbmediacontentfilesize = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.tbmediacontenturl = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.tbmediacredit1 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.tbmediacopyrighturl = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.tbmediathumbnailurl = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.tbmediakeywords = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.btitunesduration = New System.Windows.Forms.Button
        Me.btitunesauthor = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.tbitunesduration = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.tbitunesauthor = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.tbitunessubtitle = New System.Windows.Forms.TextBox
        Me.tbitunessummary = New System.Windows.Forms.TextBox
        Me.tbituneskeywords = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.btitunessummary = New System.Windows.Forms.Button
        Me.btituneskeyword = New System.Windows.Forms.Button
        Me.btgenerar = New System.Windows.Forms.Button
        Me.ofdSource = New System.Windows.Forms.OpenFileDialog
        Me.btgenerarlinea = New System.Windows.Forms.Button
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.tbgeorsspoint = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.PBgimagelink00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBgimagelink09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBgimagelink08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBgimagelink07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBgimagelink06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBgimagelink05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBgimagelink04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBgimagelink03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBgimagelink02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBgimagelink01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PBmediathumbnail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(787, 580)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btenclosureprobar)
        Me.TabPage1.Controls.Add(Me.btenclosurecopiar)
        Me.TabPage1.Controls.Add(Me.cbenclosuretype)
        Me.TabPage1.Controls.Add(Me.tbenclosurelength)
        Me.TabPage1.Controls.Add(Me.btsourceobtenerdeurl)
        Me.TabPage1.Controls.Add(Me.btTestLink)
        Me.TabPage1.Controls.Add(Me.CbPubdate)
        Me.TabPage1.Controls.Add(Me.tbsourcetitle)
        Me.TabPage1.Controls.Add(Me.btguid)
        Me.TabPage1.Controls.Add(Me.btSource)
        Me.TabPage1.Controls.Add(Me.tbauthor2)
        Me.TabPage1.Controls.Add(Me.dtppubtime)
        Me.TabPage1.Controls.Add(Me.dtppubdate)
        Me.TabPage1.Controls.Add(Me.cbunesco)
        Me.TabPage1.Controls.Add(Me.cbdirectriz)
        Me.TabPage1.Controls.Add(Me.cbIsPermalink)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.tbenclosure)
        Me.TabPage1.Controls.Add(Me.tbsourceurl)
        Me.TabPage1.Controls.Add(Me.tbguid)
        Me.TabPage1.Controls.Add(Me.tbcomments)
        Me.TabPage1.Controls.Add(Me.tbauthor)
        Me.TabPage1.Controls.Add(Me.tbdescription)
        Me.TabPage1.Controls.Add(Me.tblink)
        Me.TabPage1.Controls.Add(Me.tbtitle)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(779, 554)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "RSS 2.0"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btenclosureprobar
        '
        Me.btenclosureprobar.Location = New System.Drawing.Point(534, 481)
        Me.btenclosureprobar.Name = "btenclosureprobar"
        Me.btenclosureprobar.Size = New System.Drawing.Size(51, 20)
        Me.btenclosureprobar.TabIndex = 27
        Me.btenclosureprobar.Text = "Probar"
        Me.btenclosureprobar.UseVisualStyleBackColor = True
        '
        'btenclosurecopiar
        '
        Me.btenclosurecopiar.Location = New System.Drawing.Point(452, 481)
        Me.btenclosurecopiar.Name = "btenclosurecopiar"
        Me.btenclosurecopiar.Size = New System.Drawing.Size(76, 20)
        Me.btenclosurecopiar.TabIndex = 26
        Me.btenclosurecopiar.Text = "Copiar URL"
        Me.btenclosurecopiar.UseVisualStyleBackColor = True
        '
        'cbenclosuretype
        '
        Me.cbenclosuretype.FormattingEnabled = True
        Me.cbenclosuretype.Location = New System.Drawing.Point(676, 481)
        Me.cbenclosuretype.Name = "cbenclosuretype"
        Me.cbenclosuretype.Size = New System.Drawing.Size(95, 21)
        Me.cbenclosuretype.TabIndex = 25
        Me.cbenclosuretype.Text = "MIME"
        '
        'tbenclosurelength
        '
        Me.tbenclosurelength.Location = New System.Drawing.Point(591, 481)
        Me.tbenclosurelength.Name = "tbenclosurelength"
        Me.tbenclosurelength.Size = New System.Drawing.Size(79, 20)
        Me.tbenclosurelength.TabIndex = 24
        Me.tbenclosurelength.Text = "length"
        '
        'btsourceobtenerdeurl
        '
        Me.btsourceobtenerdeurl.Location = New System.Drawing.Point(568, 445)
        Me.btsourceobtenerdeurl.Name = "btsourceobtenerdeurl"
        Me.btsourceobtenerdeurl.Size = New System.Drawing.Size(102, 20)
        Me.btsourceobtenerdeurl.TabIndex = 23
        Me.btsourceobtenerdeurl.Text = "Obtener de URL"
        Me.btsourceobtenerdeurl.UseVisualStyleBackColor = True
        '
        'btTestLink
        '
        Me.btTestLink.Location = New System.Drawing.Point(696, 45)
        Me.btTestLink.Name = "btTestLink"
        Me.btTestLink.Size = New System.Drawing.Size(75, 20)
        Me.btTestLink.TabIndex = 22
        Me.btTestLink.Text = "Probar"
        Me.btTestLink.UseVisualStyleBackColor = True
        '
        'CbPubdate
        '
        Me.CbPubdate.AutoSize = True
        Me.CbPubdate.Location = New System.Drawing.Point(153, 376)
        Me.CbPubdate.Name = "CbPubdate"
        Me.CbPubdate.Size = New System.Drawing.Size(54, 17)
        Me.CbPubdate.TabIndex = 9
        Me.CbPubdate.Text = "Incluir"
        Me.CbPubdate.UseVisualStyleBackColor = True
        '
        'tbsourcetitle
        '
        Me.tbsourcetitle.Location = New System.Drawing.Point(153, 445)
        Me.tbsourcetitle.Name = "tbsourcetitle"
        Me.tbsourcetitle.Size = New System.Drawing.Size(409, 20)
        Me.tbsourcetitle.TabIndex = 12
        '
        'btguid
        '
        Me.btguid.Location = New System.Drawing.Point(659, 337)
        Me.btguid.Name = "btguid"
        Me.btguid.Size = New System.Drawing.Size(112, 20)
        Me.btguid.TabIndex = 8
        Me.btguid.Text = "Copiar"
        Me.btguid.UseVisualStyleBackColor = True
        '
        'btSource
        '
        Me.btSource.Location = New System.Drawing.Point(676, 445)
        Me.btSource.Name = "btSource"
        Me.btSource.Size = New System.Drawing.Size(95, 20)
        Me.btSource.TabIndex = 13
        Me.btSource.Text = "XML Local"
        Me.btSource.UseVisualStyleBackColor = True
        '
        'tbauthor2
        '
        Me.tbauthor2.Location = New System.Drawing.Point(463, 266)
        Me.tbauthor2.Name = "tbauthor2"
        Me.tbauthor2.Size = New System.Drawing.Size(309, 20)
        Me.tbauthor2.TabIndex = 4
        Me.tbauthor2.Text = "nombre"
        '
        'dtppubtime
        '
        Me.dtppubtime.Enabled = False
        Me.dtppubtime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtppubtime.Location = New System.Drawing.Point(540, 373)
        Me.dtppubtime.Name = "dtppubtime"
        Me.dtppubtime.ShowUpDown = True
        Me.dtppubtime.Size = New System.Drawing.Size(231, 20)
        Me.dtppubtime.TabIndex = 10
        '
        'dtppubdate
        '
        Me.dtppubdate.CustomFormat = "ddd, dd MMM yyyy HH:mm:SS +0100"
        Me.dtppubdate.Enabled = False
        Me.dtppubdate.Location = New System.Drawing.Point(249, 373)
        Me.dtppubdate.Name = "dtppubdate"
        Me.dtppubdate.Size = New System.Drawing.Size(239, 20)
        Me.dtppubdate.TabIndex = 9
        '
        'cbunesco
        '
        Me.cbunesco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbunesco.FormattingEnabled = True
        Me.cbunesco.Items.AddRange(New Object() {"Lógica", "Matemáticas", "Astronomía y Astrofísica", "Física", "Química", "Ciencias de la Vida", "Ciencias de la tierra y el espacio", "Ciencias agrarias", "Ciencias médicas", "Ciencias tecnológicas", "Antropología", "Demografía", "Ciencias económicas", "Geografía", "Historia", "Ciencias jurídicas y Derecho", "Lingüistica", "Pedagogía", "Ciencia política", "Psicología", "Ciencias de las artes y las letras", "Sociología", "Ética", "Filosofía"})
        Me.cbunesco.Location = New System.Drawing.Point(467, 516)
        Me.cbunesco.Name = "cbunesco"
        Me.cbunesco.Size = New System.Drawing.Size(304, 21)
        Me.cbunesco.TabIndex = 16
        '
        'cbdirectriz
        '
        Me.cbdirectriz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbdirectriz.FormattingEnabled = True
        Me.cbdirectriz.Items.AddRange(New Object() {"Ciencias de la Salud", "Ciencias Experimentales", "Ciencias Sociales y Jurídicas", "Enseñanzas Técnicas", "Humanidades ", ""})
        Me.cbdirectriz.Location = New System.Drawing.Point(153, 516)
        Me.cbdirectriz.Name = "cbdirectriz"
        Me.cbdirectriz.Size = New System.Drawing.Size(304, 21)
        Me.cbdirectriz.TabIndex = 15
        '
        'cbIsPermalink
        '
        Me.cbIsPermalink.AutoSize = True
        Me.cbIsPermalink.Location = New System.Drawing.Point(52, 340)
        Me.cbIsPermalink.Name = "cbIsPermalink"
        Me.cbIsPermalink.Size = New System.Drawing.Size(79, 17)
        Me.cbIsPermalink.TabIndex = 6
        Me.cbIsPermalink.Text = "isPermalink"
        Me.cbIsPermalink.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 519)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "category"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 484)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "enclosure"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 413)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "source"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 377)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "pubDate"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 341)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "guid"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 305)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "comments"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 269)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "author"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "description"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "link"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "title"
        '
        'tbenclosure
        '
        Me.tbenclosure.Location = New System.Drawing.Point(153, 481)
        Me.tbenclosure.Name = "tbenclosure"
        Me.tbenclosure.Size = New System.Drawing.Size(293, 20)
        Me.tbenclosure.TabIndex = 14
        '
        'tbsourceurl
        '
        Me.tbsourceurl.Location = New System.Drawing.Point(153, 410)
        Me.tbsourceurl.Name = "tbsourceurl"
        Me.tbsourceurl.Size = New System.Drawing.Size(618, 20)
        Me.tbsourceurl.TabIndex = 11
        Me.tbsourceurl.Text = "url"
        '
        'tbguid
        '
        Me.tbguid.Location = New System.Drawing.Point(153, 337)
        Me.tbguid.Name = "tbguid"
        Me.tbguid.Size = New System.Drawing.Size(500, 20)
        Me.tbguid.TabIndex = 7
        '
        'tbcomments
        '
        Me.tbcomments.Location = New System.Drawing.Point(153, 302)
        Me.tbcomments.Name = "tbcomments"
        Me.tbcomments.Size = New System.Drawing.Size(619, 20)
        Me.tbcomments.TabIndex = 5
        '
        'tbauthor
        '
        Me.tbauthor.Location = New System.Drawing.Point(153, 266)
        Me.tbauthor.Name = "tbauthor"
        Me.tbauthor.Size = New System.Drawing.Size(304, 20)
        Me.tbauthor.TabIndex = 3
        Me.tbauthor.Text = "e-mail"
        '
        'tbdescription
        '
        Me.tbdescription.Location = New System.Drawing.Point(153, 80)
        Me.tbdescription.Multiline = True
        Me.tbdescription.Name = "tbdescription"
        Me.tbdescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbdescription.Size = New System.Drawing.Size(619, 180)
        Me.tbdescription.TabIndex = 2
        '
        'tblink
        '
        Me.tblink.Location = New System.Drawing.Point(153, 45)
        Me.tblink.Name = "tblink"
        Me.tblink.Size = New System.Drawing.Size(537, 20)
        Me.tblink.TabIndex = 1
        '
        'tbtitle
        '
        Me.tbtitle.Location = New System.Drawing.Point(153, 9)
        Me.tbtitle.Name = "tbtitle"
        Me.tbtitle.Size = New System.Drawing.Size(619, 20)
        Me.tbtitle.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(779, 554)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Google"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btgimagelinkprobar)
        Me.GroupBox4.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox4.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 201)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(767, 334)
        Me.GroupBox4.TabIndex = 53
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "g:imagelink"
        '
        'btgimagelinkprobar
        '
        Me.btgimagelinkprobar.Location = New System.Drawing.Point(346, 183)
        Me.btgimagelinkprobar.Name = "btgimagelinkprobar"
        Me.btgimagelinkprobar.Size = New System.Drawing.Size(75, 23)
        Me.btgimagelinkprobar.TabIndex = 2
        Me.btgimagelinkprobar.Text = "Probar"
        Me.btgimagelinkprobar.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 10
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.PBgimagelink00, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PBgimagelink09, 9, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PBgimagelink08, 8, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PBgimagelink07, 7, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PBgimagelink06, 6, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PBgimagelink05, 5, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PBgimagelink04, 4, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PBgimagelink03, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PBgimagelink02, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PBgimagelink01, 1, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(13, 212)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(741, 116)
        Me.TableLayoutPanel6.TabIndex = 1
        '
        'PBgimagelink00
        '
        Me.PBgimagelink00.Location = New System.Drawing.Point(3, 3)
        Me.PBgimagelink00.Name = "PBgimagelink00"
        Me.PBgimagelink00.Size = New System.Drawing.Size(68, 110)
        Me.PBgimagelink00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBgimagelink00.TabIndex = 10
        Me.PBgimagelink00.TabStop = False
        '
        'PBgimagelink09
        '
        Me.PBgimagelink09.Location = New System.Drawing.Point(669, 3)
        Me.PBgimagelink09.Name = "PBgimagelink09"
        Me.PBgimagelink09.Size = New System.Drawing.Size(68, 110)
        Me.PBgimagelink09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBgimagelink09.TabIndex = 8
        Me.PBgimagelink09.TabStop = False
        '
        'PBgimagelink08
        '
        Me.PBgimagelink08.Location = New System.Drawing.Point(595, 3)
        Me.PBgimagelink08.Name = "PBgimagelink08"
        Me.PBgimagelink08.Size = New System.Drawing.Size(68, 110)
        Me.PBgimagelink08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBgimagelink08.TabIndex = 7
        Me.PBgimagelink08.TabStop = False
        '
        'PBgimagelink07
        '
        Me.PBgimagelink07.Location = New System.Drawing.Point(521, 3)
        Me.PBgimagelink07.Name = "PBgimagelink07"
        Me.PBgimagelink07.Size = New System.Drawing.Size(68, 110)
        Me.PBgimagelink07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBgimagelink07.TabIndex = 6
        Me.PBgimagelink07.TabStop = False
        '
        'PBgimagelink06
        '
        Me.PBgimagelink06.Location = New System.Drawing.Point(447, 3)
        Me.PBgimagelink06.Name = "PBgimagelink06"
        Me.PBgimagelink06.Size = New System.Drawing.Size(68, 110)
        Me.PBgimagelink06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBgimagelink06.TabIndex = 5
        Me.PBgimagelink06.TabStop = False
        '
        'PBgimagelink05
        '
        Me.PBgimagelink05.Location = New System.Drawing.Point(373, 3)
        Me.PBgimagelink05.Name = "PBgimagelink05"
        Me.PBgimagelink05.Size = New System.Drawing.Size(68, 110)
        Me.PBgimagelink05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBgimagelink05.TabIndex = 4
        Me.PBgimagelink05.TabStop = False
        '
        'PBgimagelink04
        '
        Me.PBgimagelink04.Location = New System.Drawing.Point(299, 3)
        Me.PBgimagelink04.Name = "PBgimagelink04"
        Me.PBgimagelink04.Size = New System.Drawing.Size(68, 110)
        Me.PBgimagelink04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBgimagelink04.TabIndex = 3
        Me.PBgimagelink04.TabStop = False
        '
        'PBgimagelink03
        '
        Me.PBgimagelink03.Location = New System.Drawing.Point(225, 3)
        Me.PBgimagelink03.Name = "PBgimagelink03"
        Me.PBgimagelink03.Size = New System.Drawing.Size(68, 110)
        Me.PBgimagelink03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBgimagelink03.TabIndex = 2
        Me.PBgimagelink03.TabStop = False
        '
        'PBgimagelink02
        '
        Me.PBgimagelink02.Location = New System.Drawing.Point(151, 3)
        Me.PBgimagelink02.Name = "PBgimagelink02"
        Me.PBgimagelink02.Size = New System.Drawing.Size(68, 110)
        Me.PBgimagelink02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBgimagelink02.TabIndex = 1
        Me.PBgimagelink02.TabStop = False
        '
        'PBgimagelink01
        '
        Me.PBgimagelink01.Location = New System.Drawing.Point(77, 3)
        Me.PBgimagelink01.Name = "PBgimagelink01"
        Me.PBgimagelink01.Size = New System.Drawing.Size(68, 110)
        Me.PBgimagelink01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBgimagelink01.TabIndex = 0
        Me.PBgimagelink01.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Tbgimagelink00, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Tbgimagelink09, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Tbgimagelink08, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Tbgimagelink07, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Tbgimagelink06, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Tbgimagelink05, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Tbgimagelink04, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Tbgimagelink03, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Tbgimagelink02, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Tbgimagelink01, 0, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(13, 19)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(741, 158)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Tbgimagelink00
        '
        Me.Tbgimagelink00.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Tbgimagelink00.Location = New System.Drawing.Point(11, 5)
        Me.Tbgimagelink00.Name = "Tbgimagelink00"
        Me.Tbgimagelink00.Size = New System.Drawing.Size(347, 20)
        Me.Tbgimagelink00.TabIndex = 30
        '
        'Tbgimagelink09
        '
        Me.Tbgimagelink09.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Tbgimagelink09.Location = New System.Drawing.Point(383, 131)
        Me.Tbgimagelink09.Name = "Tbgimagelink09"
        Me.Tbgimagelink09.Size = New System.Drawing.Size(345, 20)
        Me.Tbgimagelink09.TabIndex = 39
        '
        'Tbgimagelink08
        '
        Me.Tbgimagelink08.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Tbgimagelink08.Location = New System.Drawing.Point(383, 98)
        Me.Tbgimagelink08.Name = "Tbgimagelink08"
        Me.Tbgimagelink08.Size = New System.Drawing.Size(345, 20)
        Me.Tbgimagelink08.TabIndex = 38
        '
        'Tbgimagelink07
        '
        Me.Tbgimagelink07.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Tbgimagelink07.Location = New System.Drawing.Point(383, 67)
        Me.Tbgimagelink07.Name = "Tbgimagelink07"
        Me.Tbgimagelink07.Size = New System.Drawing.Size(345, 20)
        Me.Tbgimagelink07.TabIndex = 37
        '
        'Tbgimagelink06
        '
        Me.Tbgimagelink06.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Tbgimagelink06.Location = New System.Drawing.Point(383, 36)
        Me.Tbgimagelink06.Name = "Tbgimagelink06"
        Me.Tbgimagelink06.Size = New System.Drawing.Size(345, 20)
        Me.Tbgimagelink06.TabIndex = 36
        '
        'Tbgimagelink05
        '
        Me.Tbgimagelink05.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Tbgimagelink05.Location = New System.Drawing.Point(383, 5)
        Me.Tbgimagelink05.Name = "Tbgimagelink05"
        Me.Tbgimagelink05.Size = New System.Drawing.Size(345, 20)
        Me.Tbgimagelink05.TabIndex = 35
        '
        'Tbgimagelink04
        '
        Me.Tbgimagelink04.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Tbgimagelink04.Location = New System.Drawing.Point(12, 131)
        Me.Tbgimagelink04.Name = "Tbgimagelink04"
        Me.Tbgimagelink04.Size = New System.Drawing.Size(345, 20)
        Me.Tbgimagelink04.TabIndex = 34
        '
        'Tbgimagelink03
        '
        Me.Tbgimagelink03.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Tbgimagelink03.Location = New System.Drawing.Point(12, 98)
        Me.Tbgimagelink03.Name = "Tbgimagelink03"
        Me.Tbgimagelink03.Size = New System.Drawing.Size(345, 20)
        Me.Tbgimagelink03.TabIndex = 33
        '
        'Tbgimagelink02
        '
        Me.Tbgimagelink02.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Tbgimagelink02.Location = New System.Drawing.Point(12, 67)
        Me.Tbgimagelink02.Name = "Tbgimagelink02"
        Me.Tbgimagelink02.Size = New System.Drawing.Size(345, 20)
        Me.Tbgimagelink02.TabIndex = 32
        '
        'Tbgimagelink01
        '
        Me.Tbgimagelink01.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Tbgimagelink01.Location = New System.Drawing.Point(12, 36)
        Me.Tbgimagelink01.Name = "Tbgimagelink01"
        Me.Tbgimagelink01.Size = New System.Drawing.Size(345, 20)
        Me.Tbgimagelink01.TabIndex = 31
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 98)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(767, 97)
        Me.GroupBox3.TabIndex = 52
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "g:location"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.720373!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0799!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TbPais, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TbLocalidad, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TbCodigoPostal, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TbCalle, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TbProvincia, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.cbLocationIncluir, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(7, 19)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(751, 72)
        Me.TableLayoutPanel2.TabIndex = 51
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 13)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "Calle"
        '
        'TbPais
        '
        Me.TbPais.Enabled = False
        Me.TbPais.Location = New System.Drawing.Point(489, 51)
        Me.TbPais.Name = "TbPais"
        Me.TbPais.Size = New System.Drawing.Size(258, 20)
        Me.TbPais.TabIndex = 29
        '
        'TbLocalidad
        '
        Me.TbLocalidad.Enabled = False
        Me.TbLocalidad.Location = New System.Drawing.Point(76, 51)
        Me.TbLocalidad.Name = "TbLocalidad"
        Me.TbLocalidad.Size = New System.Drawing.Size(256, 20)
        Me.TbLocalidad.TabIndex = 26
        '
        'TbCodigoPostal
        '
        Me.TbCodigoPostal.Enabled = False
        Me.TbCodigoPostal.Location = New System.Drawing.Point(489, 27)
        Me.TbCodigoPostal.Name = "TbCodigoPostal"
        Me.TbCodigoPostal.Size = New System.Drawing.Size(258, 20)
        Me.TbCodigoPostal.TabIndex = 28
        '
        'TbCalle
        '
        Me.TbCalle.Enabled = False
        Me.TbCalle.Location = New System.Drawing.Point(76, 27)
        Me.TbCalle.Name = "TbCalle"
        Me.TbCalle.Size = New System.Drawing.Size(256, 20)
        Me.TbCalle.TabIndex = 25
        '
        'TbProvincia
        '
        Me.TbProvincia.Enabled = False
        Me.TbProvincia.Location = New System.Drawing.Point(489, 3)
        Me.TbProvincia.Name = "TbProvincia"
        Me.TbProvincia.Size = New System.Drawing.Size(258, 20)
        Me.TbProvincia.TabIndex = 27
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Localidad"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(377, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 13)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "Provincia"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(377, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 13)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "Codigo Postal"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(377, 53)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 13)
        Me.Label18.TabIndex = 55
        Me.Label18.Text = "Pais"
        '
        'cbLocationIncluir
        '
        Me.cbLocationIncluir.AutoSize = True
        Me.cbLocationIncluir.Location = New System.Drawing.Point(76, 3)
        Me.cbLocationIncluir.Name = "cbLocationIncluir"
        Me.cbLocationIncluir.Size = New System.Drawing.Size(54, 17)
        Me.cbLocationIncluir.TabIndex = 24
        Me.cbLocationIncluir.Text = "Incluir"
        Me.cbLocationIncluir.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(767, 86)
        Me.GroupBox2.TabIndex = 51
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fecha y hora"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.53359!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.1061!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.46684!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.32096!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.25199!))
        Me.TableLayoutPanel1.Controls.Add(Me.dtpgpublishdateFecha, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RbVoD, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RbLive, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.dtpgstartFecha, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.dtpgendFecha, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.dtpgstartHora, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.dtpgendHora, 4, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(7, 15)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(754, 65)
        Me.TableLayoutPanel1.TabIndex = 51
        '
        'dtpgpublishdateFecha
        '
        Me.dtpgpublishdateFecha.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtpgpublishdateFecha.Enabled = False
        Me.dtpgpublishdateFecha.Location = New System.Drawing.Point(112, 33)
        Me.dtpgpublishdateFecha.Name = "dtpgpublishdateFecha"
        Me.TableLayoutPanel1.SetRowSpan(Me.dtpgpublishdateFecha, 2)
        Me.dtpgpublishdateFecha.Size = New System.Drawing.Size(203, 20)
        Me.dtpgpublishdateFecha.TabIndex = 18
        '
        'RbVoD
        '
        Me.RbVoD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RbVoD.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.RbVoD, 2)
        Me.RbVoD.Location = New System.Drawing.Point(145, 3)
        Me.RbVoD.Name = "RbVoD"
        Me.RbVoD.Size = New System.Drawing.Size(46, 15)
        Me.RbVoD.TabIndex = 17
        Me.RbVoD.TabStop = True
        Me.RbVoD.Text = "VoD"
        Me.RbVoD.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 36)
        Me.Label13.Name = "Label13"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label13, 2)
        Me.Label13.Size = New System.Drawing.Size(76, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "g:publish_date"
        '
        'RbLive
        '
        Me.RbLive.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RbLive.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.RbLive, 3)
        Me.RbLive.Location = New System.Drawing.Point(508, 3)
        Me.RbLive.Name = "RbLive"
        Me.RbLive.Size = New System.Drawing.Size(73, 15)
        Me.RbLive.TabIndex = 19
        Me.RbLive.TabStop = True
        Me.RbLive.Text = "En directo"
        Me.RbLive.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(391, 25)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "g:start"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(393, 47)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 13)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "g:end"
        '
        'dtpgstartFecha
        '
        Me.dtpgstartFecha.Enabled = False
        Me.dtpgstartFecha.Location = New System.Drawing.Point(433, 24)
        Me.dtpgstartFecha.Name = "dtpgstartFecha"
        Me.dtpgstartFecha.Size = New System.Drawing.Size(200, 20)
        Me.dtpgstartFecha.TabIndex = 20
        '
        'dtpgendFecha
        '
        Me.dtpgendFecha.Enabled = False
        Me.dtpgendFecha.Location = New System.Drawing.Point(433, 45)
        Me.dtpgendFecha.Name = "dtpgendFecha"
        Me.dtpgendFecha.Size = New System.Drawing.Size(200, 20)
        Me.dtpgendFecha.TabIndex = 22
        '
        'dtpgstartHora
        '
        Me.dtpgstartHora.Enabled = False
        Me.dtpgstartHora.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpgstartHora.Location = New System.Drawing.Point(639, 24)
        Me.dtpgstartHora.Name = "dtpgstartHora"
        Me.dtpgstartHora.Size = New System.Drawing.Size(112, 20)
        Me.dtpgstartHora.TabIndex = 21
        '
        'dtpgendHora
        '
        Me.dtpgendHora.Enabled = False
        Me.dtpgendHora.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpgendHora.Location = New System.Drawing.Point(639, 45)
        Me.dtpgendHora.Name = "dtpgendHora"
        Me.dtpgendHora.Size = New System.Drawing.Size(112, 20)
        Me.dtpgendHora.TabIndex = 23
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PBmediathumbnail)
        Me.TabPage3.Controls.Add(Me.btCalcularmediathumbnail)
        Me.TabPage3.Controls.Add(Me.btCopiarmediathumbnail)
        Me.TabPage3.Controls.Add(Me.tbmediacredit3rol)
        Me.TabPage3.Controls.Add(Me.tbmediacredit3)
        Me.TabPage3.Controls.Add(Me.tbmediacredit2rol)
        Me.TabPage3.Controls.Add(Me.tbmediacredit2)
        Me.TabPage3.Controls.Add(Me.tbmediacredit1rol)
        Me.TabPage3.Controls.Add(Me.tbmediacopyright)
        Me.TabPage3.Controls.Add(Me.tbmediathumbnailwidth)
        Me.TabPage3.Controls.Add(Me.tbmediathumbnailheight)
        Me.TabPage3.Controls.Add(Me.cbmediaunesco)
        Me.TabPage3.Controls.Add(Me.cbmediadirectriz)
        Me.TabPage3.Controls.Add(Me.btCopiarmediacategory)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.btCopiarmediadescription)
        Me.TabPage3.Controls.Add(Me.tbmediadescription)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.btCopiarmediatitle)
        Me.TabPage3.Controls.Add(Me.tbmediatitle)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.tbmediacredit1)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.tbmediacopyrighturl)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.tbmediathumbnailurl)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.tbmediakeywords)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(779, 554)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Yahoo"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PBmediathumbnail
        '
        Me.PBmediathumbnail.Location = New System.Drawing.Point(695, 239)
        Me.PBmediathumbnail.Name = "PBmediathumbnail"
        Me.PBmediathumbnail.Size = New System.Drawing.Size(75, 98)
        Me.PBmediathumbnail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBmediathumbnail.TabIndex = 35
        Me.PBmediathumbnail.TabStop = False
        '
        'btCalcularmediathumbnail
        '
        Me.btCalcularmediathumbnail.Location = New System.Drawing.Point(561, 213)
        Me.btCalcularmediathumbnail.Name = "btCalcularmediathumbnail"
        Me.btCalcularmediathumbnail.Size = New System.Drawing.Size(65, 20)
        Me.btCalcularmediathumbnail.TabIndex = 34
        Me.btCalcularmediathumbnail.Text = "Calcular"
        Me.btCalcularmediathumbnail.UseVisualStyleBackColor = True
        '
        'btCopiarmediathumbnail
        '
        Me.btCopiarmediathumbnail.Location = New System.Drawing.Point(695, 213)
        Me.btCopiarmediathumbnail.Name = "btCopiarmediathumbnail"
        Me.btCopiarmediathumbnail.Size = New System.Drawing.Size(75, 20)
        Me.btCopiarmediathumbnail.TabIndex = 33
        Me.btCopiarmediathumbnail.Text = "Copiar"
        Me.btCopiarmediathumbnail.UseVisualStyleBackColor = True
        '
        'tbmediacredit3rol
        '
        Me.tbmediacredit3rol.Location = New System.Drawing.Point(144, 317)
        Me.tbmediacredit3rol.Name = "tbmediacredit3rol"
        Me.tbmediacredit3rol.Size = New System.Drawing.Size(130, 20)
        Me.tbmediacredit3rol.TabIndex = 32
        Me.tbmediacredit3rol.Text = "rol"
        '
        'tbmediacredit3
        '
        Me.tbmediacredit3.Location = New System.Drawing.Point(280, 317)
        Me.tbmediacredit3.Name = "tbmediacredit3"
        Me.tbmediacredit3.Size = New System.Drawing.Size(409, 20)
        Me.tbmediacredit3.TabIndex = 31
        '
        'tbmediacredit2rol
        '
        Me.tbmediacredit2rol.Location = New System.Drawing.Point(144, 291)
        Me.tbmediacredit2rol.Name = "tbmediacredit2rol"
        Me.tbmediacredit2rol.Size = New System.Drawing.Size(130, 20)
        Me.tbmediacredit2rol.TabIndex = 30
        Me.tbmediacredit2rol.Text = "rol"
        '
        'tbmediacredit2
        '
        Me.tbmediacredit2.Location = New System.Drawing.Point(280, 291)
        Me.tbmediacredit2.Name = "tbmediacredit2"
        Me.tbmediacredit2.Size = New System.Drawing.Size(409, 20)
        Me.tbmediacredit2.TabIndex = 29
        '
        'tbmediacredit1rol
        '
        Me.tbmediacredit1rol.Location = New System.Drawing.Point(144, 265)
        Me.tbmediacredit1rol.Name = "tbmediacredit1rol"
        Me.tbmediacredit1rol.Size = New System.Drawing.Size(130, 20)
        Me.tbmediacredit1rol.TabIndex = 28
        Me.tbmediacredit1rol.Text = "rol"
        '
        'tbmediacopyright
        '
        Me.tbmediacopyright.Location = New System.Drawing.Point(144, 239)
        Me.tbmediacopyright.Name = "tbmediacopyright"
        Me.tbmediacopyright.Size = New System.Drawing.Size(265, 20)
        Me.tbmediacopyright.TabIndex = 27
        Me.tbmediacopyright.Text = "copyright"
        '
        'tbmediathumbnailwidth
        '
        Me.tbmediathumbnailwidth.Location = New System.Drawing.Point(499, 213)
        Me.tbmediathumbnailwidth.Name = "tbmediathumbnailwidth"
        Me.tbmediathumbnailwidth.Size = New System.Drawing.Size(56, 20)
        Me.tbmediathumbnailwidth.TabIndex = 26
        Me.tbmediathumbnailwidth.Text = "width"
        '
        'tbmediathumbnailheight
        '
        Me.tbmediathumbnailheight.Location = New System.Drawing.Point(633, 213)
        Me.tbmediathumbnailheight.Name = "tbmediathumbnailheight"
        Me.tbmediathumbnailheight.Size = New System.Drawing.Size(56, 20)
        Me.tbmediathumbnailheight.TabIndex = 25
        Me.tbmediathumbnailheight.Text = "height"
        '
        'cbmediaunesco
        '
        Me.cbmediaunesco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmediaunesco.FormattingEnabled = True
        Me.cbmediaunesco.Items.AddRange(New Object() {"Lógica", "Matemáticas", "Astronomía y Astrofísica", "Física", "Química", "Ciencias de la Vida", "Ciencias de la tierra y el espacio", "Ciencias agrarias", "Ciencias médicas", "Ciencias tecnológicas", "Antropología", "Demografía", "Ciencias económicas", "Geografía", "Historia", "Ciencias jurídicas y Derecho", "Lingüistica", "Pedagogía", "Ciencia política", "Psicología", "Ciencias de las artes y las letras", "Sociología", "Ética", "Filosofía"})
        Me.cbmediaunesco.Location = New System.Drawing.Point(415, 161)
        Me.cbmediaunesco.Name = "cbmediaunesco"
        Me.cbmediaunesco.Size = New System.Drawing.Size(274, 21)
        Me.cbmediaunesco.TabIndex = 24
        '
        'cbmediadirectriz
        '
        Me.cbmediadirectriz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmediadirectriz.FormattingEnabled = True
        Me.cbmediadirectriz.Items.AddRange(New Object() {"Ciencias de la Salud", "Ciencias Experimentales", "Ciencias Sociales y Jurídicas", "Enseñanzas Técnicas", "Humanidades"})
        Me.cbmediadirectriz.Location = New System.Drawing.Point(144, 161)
        Me.cbmediadirectriz.Name = "cbmediadirectriz"
        Me.cbmediadirectriz.Size = New System.Drawing.Size(265, 21)
        Me.cbmediadirectriz.TabIndex = 23
        '
        'btCopiarmediacategory
        '
        Me.btCopiarmediacategory.Location = New System.Drawing.Point(695, 161)
        Me.btCopiarmediacategory.Name = "btCopiarmediacategory"
        Me.btCopiarmediacategory.Size = New System.Drawing.Size(75, 19)
        Me.btCopiarmediacategory.TabIndex = 22
        Me.btCopiarmediacategory.Text = "Copiar"
        Me.btCopiarmediacategory.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(3, 164)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(79, 13)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "media:category"
        '
        'btCopiarmediadescription
        '
        Me.btCopiarmediadescription.Location = New System.Drawing.Point(695, 41)
        Me.btCopiarmediadescription.Name = "btCopiarmediadescription"
        Me.btCopiarmediadescription.Size = New System.Drawing.Size(75, 19)
        Me.btCopiarmediadescription.TabIndex = 19
        Me.btCopiarmediadescription.Text = "Copiar"
        Me.btCopiarmediadescription.UseVisualStyleBackColor = True
        '
        'tbmediadescription
        '
        Me.tbmediadescription.Location = New System.Drawing.Point(144, 41)
        Me.tbmediadescription.Multiline = True
        Me.tbmediadescription.Name = "tbmediadescription"
        Me.tbmediadescription.Size = New System.Drawing.Size(545, 114)
        Me.tbmediadescription.TabIndex = 18
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(3, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(89, 13)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "media:description"
        '
        'btCopiarmediatitle
        '
        Me.btCopiarmediatitle.Location = New System.Drawing.Point(695, 15)
        Me.btCopiarmediatitle.Name = "btCopiarmediatitle"
        Me.btCopiarmediatitle.Size = New System.Drawing.Size(75, 19)
        Me.btCopiarmediatitle.TabIndex = 16
        Me.btCopiarmediatitle.Text = "Copiar"
        Me.btCopiarmediatitle.UseVisualStyleBackColor = True
        '
        'tbmediatitle
        '
        Me.tbmediatitle.Location = New System.Drawing.Point(144, 15)
        Me.tbmediatitle.Name = "tbmediatitle"
        Me.tbmediatitle.Size = New System.Drawing.Size(545, 20)
        Me.tbmediatitle.TabIndex = 15
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "media:title"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbmediacontenttype)
        Me.GroupBox1.Controls.Add(Me.btmediacontentProbar)
        Me.GroupBox1.Controls.Add(Me.btObtenerdatosdearchivo)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.cbmediacontentexpression)
        Me.GroupBox1.Controls.Add(Me.cbmediacontentisdefault)
        Me.GroupBox1.Controls.Add(Me.cbmediacontentmedium)
        Me.GroupBox1.Controls.Add(Me.btCopiarmediacontenturl)
        Me.GroupBox1.Controls.Add(Me.tbmediacontentlang)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.tbmediacontentheight)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.tbmediacontentduration)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.tbmediacontentsamplingrate)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.tbmediacontentchannels)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.tbmediacontentframerate)
        Me.GroupBox1.Controls.Add(Me.tbmediacontentbitrate)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.tbmediacontentwidth)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.tbmediacontentfilesize)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.tbmediacontenturl)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 346)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(770, 205)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "media:content"
        '
        'cbmediacontenttype
        '
        Me.cbmediacontenttype.FormattingEnabled = True
        Me.cbmediacontenttype.Location = New System.Drawing.Point(138, 65)
        Me.cbmediacontenttype.Name = "cbmediacontenttype"
        Me.cbmediacontenttype.Size = New System.Drawing.Size(106, 21)
        Me.cbmediacontenttype.TabIndex = 41
        '
        'btmediacontentProbar
        '
        Me.btmediacontentProbar.Location = New System.Drawing.Point(578, 12)
        Me.btmediacontentProbar.Name = "btmediacontentProbar"
        Me.btmediacontentProbar.Size = New System.Drawing.Size(75, 21)
        Me.btmediacontentProbar.TabIndex = 40
        Me.btmediacontentProbar.Text = "Probar"
        Me.btmediacontentProbar.UseVisualStyleBackColor = True
        '
        'btObtenerdatosdearchivo
        '
        Me.btObtenerdatosdearchivo.Enabled = False
        Me.btObtenerdatosdearchivo.Location = New System.Drawing.Point(469, 40)
        Me.btObtenerdatosdearchivo.Name = "btObtenerdatosdearchivo"
        Me.btObtenerdatosdearchivo.Size = New System.Drawing.Size(295, 19)
        Me.btObtenerdatosdearchivo.TabIndex = 39
        Me.btObtenerdatosdearchivo.Text = "Obtener datos de archivo"
        Me.btObtenerdatosdearchivo.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox5.Location = New System.Drawing.Point(469, 65)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(295, 125)
        Me.GroupBox5.TabIndex = 38
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "media:group"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.Controls.Add(Me.btmediagroup4, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.btmediagroup3, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btmediagroup2, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btmediagroup1, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btmediagroup5, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.btmediagroup6, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.cbmediagroupUsar, 1, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(283, 93)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'btmediagroup4
        '
        Me.btmediagroup4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btmediagroup4.Enabled = False
        Me.btmediagroup4.Location = New System.Drawing.Point(9, 68)
        Me.btmediagroup4.Name = "btmediagroup4"
        Me.btmediagroup4.Size = New System.Drawing.Size(75, 19)
        Me.btmediagroup4.TabIndex = 39
        Me.btmediagroup4.Text = "Medio 4"
        Me.btmediagroup4.UseVisualStyleBackColor = True
        '
        'btmediagroup3
        '
        Me.btmediagroup3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btmediagroup3.Enabled = False
        Me.btmediagroup3.Location = New System.Drawing.Point(198, 37)
        Me.btmediagroup3.Name = "btmediagroup3"
        Me.btmediagroup3.Size = New System.Drawing.Size(75, 19)
        Me.btmediagroup3.TabIndex = 38
        Me.btmediagroup3.Text = "Medio 3"
        Me.btmediagroup3.UseVisualStyleBackColor = True
        '
        'btmediagroup2
        '
        Me.btmediagroup2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btmediagroup2.Enabled = False
        Me.btmediagroup2.Location = New System.Drawing.Point(103, 37)
        Me.btmediagroup2.Name = "btmediagroup2"
        Me.btmediagroup2.Size = New System.Drawing.Size(75, 19)
        Me.btmediagroup2.TabIndex = 37
        Me.btmediagroup2.Text = "Medio 2"
        Me.btmediagroup2.UseVisualStyleBackColor = True
        '
        'btmediagroup1
        '
        Me.btmediagroup1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btmediagroup1.Enabled = False
        Me.btmediagroup1.Location = New System.Drawing.Point(9, 37)
        Me.btmediagroup1.Name = "btmediagroup1"
        Me.btmediagroup1.Size = New System.Drawing.Size(75, 19)
        Me.btmediagroup1.TabIndex = 36
        Me.btmediagroup1.Text = "Medio 1"
        Me.btmediagroup1.UseVisualStyleBackColor = True
        '
        'btmediagroup5
        '
        Me.btmediagroup5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btmediagroup5.Enabled = False
        Me.btmediagroup5.Location = New System.Drawing.Point(103, 68)
        Me.btmediagroup5.Name = "btmediagroup5"
        Me.btmediagroup5.Size = New System.Drawing.Size(75, 19)
        Me.btmediagroup5.TabIndex = 34
        Me.btmediagroup5.Text = "Medio 5"
        Me.btmediagroup5.UseVisualStyleBackColor = True
        '
        'btmediagroup6
        '
        Me.btmediagroup6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btmediagroup6.Enabled = False
        Me.btmediagroup6.Location = New System.Drawing.Point(198, 68)
        Me.btmediagroup6.Name = "btmediagroup6"
        Me.btmediagroup6.Size = New System.Drawing.Size(75, 19)
        Me.btmediagroup6.TabIndex = 35
        Me.btmediagroup6.Text = "Medio 6"
        Me.btmediagroup6.UseVisualStyleBackColor = True
        '
        'cbmediagroupUsar
        '
        Me.cbmediagroupUsar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbmediagroupUsar.AutoSize = True
        Me.cbmediagroupUsar.Location = New System.Drawing.Point(99, 7)
        Me.cbmediagroupUsar.Name = "cbmediagroupUsar"
        Me.cbmediagroupUsar.Size = New System.Drawing.Size(83, 17)
        Me.cbmediagroupUsar.TabIndex = 0
        Me.cbmediagroupUsar.Text = "Usar grupos"
        Me.cbmediagroupUsar.UseVisualStyleBackColor = True
        '
        'cbmediacontentexpression
        '
        Me.cbmediacontentexpression.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmediacontentexpression.FormattingEnabled = True
        Me.cbmediacontentexpression.Items.AddRange(New Object() {"sample", "full", "nonstop"})
        Me.cbmediacontentexpression.Location = New System.Drawing.Point(138, 117)
        Me.cbmediacontentexpression.Name = "cbmediacontentexpression"
        Me.cbmediacontentexpression.Size = New System.Drawing.Size(106, 21)
        Me.cbmediacontentexpression.TabIndex = 37
        '
        'cbmediacontentisdefault
        '
        Me.cbmediacontentisdefault.AutoSize = True
        Me.cbmediacontentisdefault.Location = New System.Drawing.Point(689, 15)
        Me.cbmediacontentisdefault.Name = "cbmediacontentisdefault"
        Me.cbmediacontentisdefault.Size = New System.Drawing.Size(67, 17)
        Me.cbmediacontentisdefault.TabIndex = 36
        Me.cbmediacontentisdefault.Text = "isDefault"
        Me.cbmediacontentisdefault.UseVisualStyleBackColor = True
        '
        'cbmediacontentmedium
        '
        Me.cbmediacontentmedium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmediacontentmedium.FormattingEnabled = True
        Me.cbmediacontentmedium.Items.AddRange(New Object() {"image", "audio", "video", "document", "executable"})
        Me.cbmediacontentmedium.Location = New System.Drawing.Point(138, 91)
        Me.cbmediacontentmedium.Name = "cbmediacontentmedium"
        Me.cbmediacontentmedium.Size = New System.Drawing.Size(106, 21)
        Me.cbmediacontentmedium.TabIndex = 35
        '
        'btCopiarmediacontenturl
        '
        Me.btCopiarmediacontenturl.Location = New System.Drawing.Point(469, 12)
        Me.btCopiarmediacontenturl.Name = "btCopiarmediacontenturl"
        Me.btCopiarmediacontenturl.Size = New System.Drawing.Size(75, 21)
        Me.btCopiarmediacontenturl.TabIndex = 34
        Me.btCopiarmediacontenturl.Text = "Copiar"
        Me.btCopiarmediacontenturl.UseVisualStyleBackColor = True
        '
        'tbmediacontentlang
        '
        Me.tbmediacontentlang.Location = New System.Drawing.Point(343, 170)
        Me.tbmediacontentlang.Name = "tbmediacontentlang"
        Me.tbmediacontentlang.Size = New System.Drawing.Size(106, 20)
        Me.tbmediacontentlang.TabIndex = 32
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(271, 173)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(27, 13)
        Me.Label39.TabIndex = 29
        Me.Label39.Text = "lang"
        '
        'tbmediacontentheight
        '
        Me.tbmediacontentheight.Location = New System.Drawing.Point(343, 117)
        Me.tbmediacontentheight.Name = "tbmediacontentheight"
        Me.tbmediacontentheight.Size = New System.Drawing.Size(106, 20)
        Me.tbmediacontentheight.TabIndex = 30
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(271, 146)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 13)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "width"
        '
        'tbmediacontentduration
        '
        Me.tbmediacontentduration.Location = New System.Drawing.Point(343, 91)
        Me.tbmediacontentduration.Name = "tbmediacontentduration"
        Me.tbmediacontentduration.Size = New System.Drawing.Size(106, 20)
        Me.tbmediacontentduration.TabIndex = 27
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(271, 120)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(36, 13)
        Me.Label41.TabIndex = 25
        Me.Label41.Text = "height"
        '
        'tbmediacontentsamplingrate
        '
        Me.tbmediacontentsamplingrate.Location = New System.Drawing.Point(343, 39)
        Me.tbmediacontentsamplingrate.Name = "tbmediacontentsamplingrate"
        Me.tbmediacontentsamplingrate.Size = New System.Drawing.Size(106, 20)
        Me.tbmediacontentsamplingrate.TabIndex = 26
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(271, 94)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(45, 13)
        Me.Label42.TabIndex = 23
        Me.Label42.Text = "duration"
        '
        'tbmediacontentchannels
        '
        Me.tbmediacontentchannels.Location = New System.Drawing.Point(343, 65)
        Me.tbmediacontentchannels.Name = "tbmediacontentchannels"
        Me.tbmediacontentchannels.Size = New System.Drawing.Size(106, 20)
        Me.tbmediacontentchannels.TabIndex = 24
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(271, 68)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 13)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "channels"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(271, 42)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(66, 13)
        Me.Label44.TabIndex = 21
        Me.Label44.Text = "samplingrate"
        '
        'tbmediacontentframerate
        '
        Me.tbmediacontentframerate.Location = New System.Drawing.Point(138, 170)
        Me.tbmediacontentframerate.Name = "tbmediacontentframerate"
        Me.tbmediacontentframerate.Size = New System.Drawing.Size(106, 20)
        Me.tbmediacontentframerate.TabIndex = 20
        '
        'tbmediacontentbitrate
        '
        Me.tbmediacontentbitrate.Location = New System.Drawing.Point(138, 143)
        Me.tbmediacontentbitrate.Name = "tbmediacontentbitrate"
        Me.tbmediacontentbitrate.Size = New System.Drawing.Size(106, 20)
        Me.tbmediacontentbitrate.TabIndex = 19
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 173)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(51, 13)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "framerate"
        '
        'tbmediacontentwidth
        '
        Me.tbmediacontentwidth.Location = New System.Drawing.Point(343, 143)
        Me.tbmediacontentwidth.Name = "tbmediacontentwidth"
        Me.tbmediacontentwidth.Size = New System.Drawing.Size(106, 20)
        Me.tbmediacontentwidth.TabIndex = 18
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 146)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 13)
        Me.Label28.TabIndex = 17
        Me.Label28.Text = "bitrate"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 120)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(57, 13)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "expression"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 94)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(43, 13)
        Me.Label33.TabIndex = 15
        Me.Label33.Text = "medium"
        '
        'tbmediacontentfilesize
        '
        Me.tbmediacontentfilesize.Location = New System.Drawing.Point(138, 39)
        Me.tbmediacontentfilesize.Name = "tbmediacontentfilesize"
        Me.tbmediacontentfilesize.Size = New System.Drawing.Size(106, 20)
        Me.tbmediacontentfilesize.TabIndex = 15
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 68)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(27, 13)
        Me.Label34.TabIndex = 14
        Me.Label34.Text = "type"
        '
        'tbmediacontenturl
        '
        Me.tbmediacontenturl.Location = New System.Drawing.Point(138, 13)
        Me.tbmediacontenturl.Name = "tbmediacontenturl"
        Me.tbmediacontenturl.Size = New System.Drawing.Size(311, 20)
        Me.tbmediacontenturl.TabIndex = 14
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 42)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 13)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "filesize"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 16)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(18, 13)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "url"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(3, 320)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(64, 13)
        Me.Label29.TabIndex = 11
        Me.Label29.Text = "media:credit"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(3, 294)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 13)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "media:credit"
        '
        'tbmediacredit1
        '
        Me.tbmediacredit1.Location = New System.Drawing.Point(280, 265)
        Me.tbmediacredit1.Name = "tbmediacredit1"
        Me.tbmediacredit1.Size = New System.Drawing.Size(409, 20)
        Me.tbmediacredit1.TabIndex = 8
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(3, 268)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 13)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "media:credit"
        '
        'tbmediacopyrighturl
        '
        Me.tbmediacopyrighturl.Location = New System.Drawing.Point(415, 239)
        Me.tbmediacopyrighturl.Name = "tbmediacopyrighturl"
        Me.tbmediacopyrighturl.Size = New System.Drawing.Size(274, 20)
        Me.tbmediacopyrighturl.TabIndex = 5
        Me.tbmediacopyrighturl.Text = "url"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(3, 242)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(81, 13)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "media:copyright"
        '
        'tbmediathumbnailurl
        '
        Me.tbmediathumbnailurl.Location = New System.Drawing.Point(144, 213)
        Me.tbmediathumbnailurl.Name = "tbmediathumbnailurl"
        Me.tbmediathumbnailurl.Size = New System.Drawing.Size(349, 20)
        Me.tbmediathumbnailurl.TabIndex = 3
        Me.tbmediathumbnailurl.Text = "url"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 216)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(83, 13)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "media:thumbnail"
        '
        'tbmediakeywords
        '
        Me.tbmediakeywords.Location = New System.Drawing.Point(144, 187)
        Me.tbmediakeywords.Name = "tbmediakeywords"
        Me.tbmediakeywords.Size = New System.Drawing.Size(545, 20)
        Me.tbmediakeywords.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(3, 190)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(83, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "media:keywords"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(779, 554)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Itunes"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.btitunesduration, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.btitunesauthor, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label45, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.tbitunesduration, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label46, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.tbitunesauthor, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label47, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.tbitunessubtitle, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.tbitunessummary, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.tbituneskeywords, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label48, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label49, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btitunessummary, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.btituneskeyword, 2, 4)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(19, 24)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 5
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.09302!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.02326!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 49.5122!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.43902!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.92683!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(741, 410)
        Me.TableLayoutPanel5.TabIndex = 21
        '
        'btitunesduration
        '
        Me.btitunesduration.Location = New System.Drawing.Point(669, 308)
        Me.btitunesduration.Name = "btitunesduration"
        Me.btitunesduration.Size = New System.Drawing.Size(69, 19)
        Me.btitunesduration.TabIndex = 24
        Me.btitunesduration.Text = "Copiar"
        Me.btitunesduration.UseVisualStyleBackColor = True
        '
        'btitunesauthor
        '
        Me.btitunesauthor.Location = New System.Drawing.Point(669, 3)
        Me.btitunesauthor.Name = "btitunesauthor"
        Me.btitunesauthor.Size = New System.Drawing.Size(69, 19)
        Me.btitunesauthor.TabIndex = 21
        Me.btitunesauthor.Text = "Copiar"
        Me.btitunesauthor.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(3, 356)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(83, 13)
        Me.Label45.TabIndex = 19
        Me.Label45.Text = "itunes:keywords"
        '
        'tbitunesduration
        '
        Me.tbitunesduration.Location = New System.Drawing.Point(188, 308)
        Me.tbitunesduration.Name = "tbitunesduration"
        Me.tbitunesduration.Size = New System.Drawing.Size(106, 20)
        Me.tbitunesduration.TabIndex = 20
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(3, 305)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(76, 13)
        Me.Label46.TabIndex = 17
        Me.Label46.Text = "itunes:duration"
        '
        'tbitunesauthor
        '
        Me.tbitunesauthor.Location = New System.Drawing.Point(188, 3)
        Me.tbitunesauthor.Name = "tbitunesauthor"
        Me.tbitunesauthor.Size = New System.Drawing.Size(451, 20)
        Me.tbitunesauthor.TabIndex = 18
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(3, 102)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(79, 13)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "itunes:summary"
        '
        'tbitunessubtitle
        '
        Me.tbitunessubtitle.Location = New System.Drawing.Point(188, 52)
        Me.tbitunessubtitle.Name = "tbitunessubtitle"
        Me.tbitunessubtitle.Size = New System.Drawing.Size(451, 20)
        Me.tbitunessubtitle.TabIndex = 12
        '
        'tbitunessummary
        '
        Me.tbitunessummary.Location = New System.Drawing.Point(188, 105)
        Me.tbitunessummary.Multiline = True
        Me.tbitunessummary.Name = "tbitunessummary"
        Me.tbitunessummary.Size = New System.Drawing.Size(451, 162)
        Me.tbitunessummary.TabIndex = 14
        '
        'tbituneskeywords
        '
        Me.tbituneskeywords.Location = New System.Drawing.Point(188, 359)
        Me.tbituneskeywords.Name = "tbituneskeywords"
        Me.tbituneskeywords.Size = New System.Drawing.Size(299, 20)
        Me.tbituneskeywords.TabIndex = 16
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(3, 49)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(71, 13)
        Me.Label48.TabIndex = 13
        Me.Label48.Text = "itunes:subtitle"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(3, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(68, 13)
        Me.Label49.TabIndex = 11
        Me.Label49.Text = "itunes:author"
        '
        'btitunessummary
        '
        Me.btitunessummary.Location = New System.Drawing.Point(669, 105)
        Me.btitunessummary.Name = "btitunessummary"
        Me.btitunessummary.Size = New System.Drawing.Size(69, 19)
        Me.btitunessummary.TabIndex = 22
        Me.btitunessummary.Text = "Copiar"
        Me.btitunessummary.UseVisualStyleBackColor = True
        '
        'btituneskeyword
        '
        Me.btituneskeyword.Location = New System.Drawing.Point(669, 359)
        Me.btituneskeyword.Name = "btituneskeyword"
        Me.btituneskeyword.Size = New System.Drawing.Size(69, 19)
        Me.btituneskeyword.TabIndex = 23
        Me.btituneskeyword.Text = "Copiar"
        Me.btituneskeyword.UseVisualStyleBackColor = True
        '
        'btgenerar
        '
        Me.btgenerar.Location = New System.Drawing.Point(210, 608)
        Me.btgenerar.Name = "btgenerar"
        Me.btgenerar.Size = New System.Drawing.Size(177, 27)
        Me.btgenerar.TabIndex = 40
        Me.btgenerar.Text = "Generar XML tabulado"
        Me.btgenerar.UseVisualStyleBackColor = True
        '
        'ofdSource
        '
        Me.ofdSource.FileName = "OpenFileDialog1"
        '
        'btgenerarlinea
        '
        Me.btgenerarlinea.Location = New System.Drawing.Point(425, 608)
        Me.btgenerarlinea.Name = "btgenerarlinea"
        Me.btgenerarlinea.Size = New System.Drawing.Size(177, 27)
        Me.btgenerarlinea.TabIndex = 41
        Me.btgenerarlinea.Text = "Generar XML en una sola línea"
        Me.btgenerarlinea.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.tbgeorsspoint)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(779, 554)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "GeoRSS"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'tbgeorsspoint
        '
        Me.tbgeorsspoint.Location = New System.Drawing.Point(127, 30)
        Me.tbgeorsspoint.Name = "tbgeorsspoint"
        Me.tbgeorsspoint.Size = New System.Drawing.Size(241, 20)
        Me.tbgeorsspoint.TabIndex = 0
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(28, 33)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "georss:point"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(811, 647)
        Me.Controls.Add(Me.btgenerarlinea)
        Me.Controls.Add(Me.btgenerar)
        Me.Controls.Add(Me.TabControl1)
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Creación de elemento <item>"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.PBgimagelink00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBgimagelink09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBgimagelink08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBgimagelink07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBgimagelink06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBgimagelink05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBgimagelink04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBgimagelink03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBgimagelink02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBgimagelink01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PBmediathumbnail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
