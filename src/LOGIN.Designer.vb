Partial Class LOGIN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LOGIN))
        Me.pnlPos = New System.Windows.Forms.Panel()
        Me.MyTextBox2 = New System.Windows.Forms.TextBox()
        Me.MyTextBox1 = New System.Windows.Forms.TextBox()
        Me.pbKey = New System.Windows.Forms.PictureBox()
        Me.pbUserName = New System.Windows.Forms.PictureBox()
        Me.btCancel = New System.Windows.Forms.Button()
        Me.btKeyBoard = New System.Windows.Forms.Button()
        Me.btOk = New System.Windows.Forms.Button()
        Me.PanelSifreGir = New System.Windows.Forms.Panel()
        Me.PictureBoxHiddenUser = New System.Windows.Forms.PictureBox()
        Me.TextEditPassword = New System.Windows.Forms.TextBox()
        Me.TextEditUser = New System.Windows.Forms.TextBox()
        Me.lblKullanici = New System.Windows.Forms.Label()
        Me.PictureBoxProgress = New System.Windows.Forms.PictureBox()
        Me.lblParola = New System.Windows.Forms.Label()
        Me.PanelSirketVeModulSec = New System.Windows.Forms.Panel()
        Me.PictureBoxSirketFiltrele = New System.Windows.Forms.PictureBox()
        Me.SimpleButtonGiris = New System.Windows.Forms.Button()
        Me.ComboBoxEditYil = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEditSirket = New System.Windows.Forms.ComboBox()
        Me.lblModul = New System.Windows.Forms.Label()
        Me.lblYil = New System.Windows.Forms.Label()
        Me.lblSirket = New System.Windows.Forms.Label()
        Me.ComboBoxEditModul = New System.Windows.Forms.ComboBox()
        Me.PanelDock = New System.Windows.Forms.Panel()
        Me.TextEditSqlPassword = New System.Windows.Forms.TextBox()
        Me.TextEditSqlUser = New System.Windows.Forms.TextBox()
        Me.TextEditSqlServer = New System.Windows.Forms.TextBox()
        Me.chkFormAyarlariniSil = New System.Windows.Forms.CheckBox()
        Me.chkGeciciDosyalariSil = New System.Windows.Forms.CheckBox()
        Me.lblGirisYapilirken = New System.Windows.Forms.Label()
        Me.lblDilTercihi = New System.Windows.Forms.Label()
        Me.lblYerelSqlParola = New System.Windows.Forms.Label()
        Me.lblYerelSqlKullaniciAdi = New System.Windows.Forms.Label()
        Me.lblYerelSqlSunucusu = New System.Windows.Forms.Label()
        Me.lblYerelWebSunucusu = New System.Windows.Forms.Label()
        Me.lblMerkezWebSunucusu = New System.Windows.Forms.Label()
        Me.ComboBoxEditServer2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEditServer1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEditDil = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEditGorunum = New System.Windows.Forms.ComboBox()
        Me.GroupControlSecenekler = New System.Windows.Forms.GroupBox()
        Me.btnSunucu2Ekle = New System.Windows.Forms.Button()
        Me.btnSunucu1Ekle = New System.Windows.Forms.Button()
        Me.chkSistemTanimDosyalariniSil = New System.Windows.Forms.CheckBox()
        Me.lblGorunum = New System.Windows.Forms.Label()
        Me.BackgroundWorkerSifreKontrolEt = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerMesajKontrol = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerResimYukle = New System.ComponentModel.BackgroundWorker()
        Me.LabelControlMesaj = New System.Windows.Forms.Label()
        Me.BackgroundWorkerLoadExe = New System.ComponentModel.BackgroundWorker()
        Me.GroupControlIletisimBilgileri = New System.Windows.Forms.GroupBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ButtonSecenekler = New System.Windows.Forms.Button()
        Me.GroupControlBaglantiTest = New System.Windows.Forms.GroupBox()
        Me.MemoEditTest = New System.Windows.Forms.TextBox()
        Me.BackgroundWorkerTestServer = New System.ComponentModel.BackgroundWorker()
        Me.DxErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTipController1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonBilgi = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.chkTestEnvironment = New System.Windows.Forms.CheckBox()
        Me.pnlPos.SuspendLayout()
        CType(Me.pbKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSifreGir.SuspendLayout()
        CType(Me.PictureBoxHiddenUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSirketVeModulSec.SuspendLayout()
        CType(Me.PictureBoxSirketFiltrele, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDock.SuspendLayout()
        Me.GroupControlSecenekler.SuspendLayout()
        Me.GroupControlIletisimBilgileri.SuspendLayout()
        Me.GroupControlBaglantiTest.SuspendLayout()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlPos
        '
        Me.pnlPos.BackColor = System.Drawing.Color.Gray
        Me.pnlPos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPos.Controls.Add(Me.MyTextBox2)
        Me.pnlPos.Controls.Add(Me.MyTextBox1)
        Me.pnlPos.Controls.Add(Me.pbKey)
        Me.pnlPos.Controls.Add(Me.pbUserName)
        Me.pnlPos.Controls.Add(Me.btCancel)
        Me.pnlPos.Controls.Add(Me.btKeyBoard)
        Me.pnlPos.Controls.Add(Me.btOk)
        Me.pnlPos.Location = New System.Drawing.Point(26, 168)
        Me.pnlPos.Name = "pnlPos"
        Me.pnlPos.Size = New System.Drawing.Size(319, 215)
        Me.pnlPos.TabIndex = 7
        '
        'MyTextBox2
        '
        Me.MyTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.MyTextBox2.Location = New System.Drawing.Point(70, 71)
        Me.MyTextBox2.Name = "MyTextBox2"
        Me.MyTextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MyTextBox2.Size = New System.Drawing.Size(230, 49)
        Me.MyTextBox2.TabIndex = 1
        '
        'MyTextBox1
        '
        Me.MyTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.MyTextBox1.Location = New System.Drawing.Point(70, 16)
        Me.MyTextBox1.Name = "MyTextBox1"
        Me.MyTextBox1.Size = New System.Drawing.Size(230, 49)
        Me.MyTextBox1.TabIndex = 0
        '
        'pbKey
        '
        Me.pbKey.Image = My.Resources.Resources.key
        Me.pbKey.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbKey.Location = New System.Drawing.Point(16, 71)
        Me.pbKey.Name = "pbKey"
        Me.pbKey.Size = New System.Drawing.Size(48, 48)
        Me.pbKey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbKey.TabIndex = 9
        Me.pbKey.TabStop = False
        '
        'pbUserName
        '
        Me.pbUserName.Image = My.Resources.Resources.users
        Me.pbUserName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbUserName.Location = New System.Drawing.Point(16, 16)
        Me.pbUserName.Name = "pbUserName"
        Me.pbUserName.Size = New System.Drawing.Size(48, 48)
        Me.pbUserName.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbUserName.TabIndex = 8
        Me.pbUserName.TabStop = False
        '
        'btCancel
        '
        Me.btCancel.BackColor = System.Drawing.Color.White
        Me.btCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btCancel.Image = CType(resources.GetObject("btCancel.Image"), System.Drawing.Image)
        Me.btCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btCancel.Location = New System.Drawing.Point(69, 125)
        Me.btCancel.Name = "btCancel"
        Me.btCancel.Size = New System.Drawing.Size(75, 75)
        Me.btCancel.TabIndex = 2
        Me.btCancel.TabStop = False
        Me.btCancel.UseVisualStyleBackColor = False
        '
        'btKeyBoard
        '
        Me.btKeyBoard.BackColor = System.Drawing.Color.White
        Me.btKeyBoard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btKeyBoard.Image = CType(resources.GetObject("btKeyBoard.Image"), System.Drawing.Image)
        Me.btKeyBoard.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btKeyBoard.Location = New System.Drawing.Point(147, 125)
        Me.btKeyBoard.Name = "btKeyBoard"
        Me.btKeyBoard.Size = New System.Drawing.Size(75, 75)
        Me.btKeyBoard.TabIndex = 3
        Me.btKeyBoard.TabStop = False
        Me.btKeyBoard.UseVisualStyleBackColor = False
        '
        'btOk
        '
        Me.btOk.BackColor = System.Drawing.Color.White
        Me.btOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btOk.Image = CType(resources.GetObject("btOk.Image"), System.Drawing.Image)
        Me.btOk.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btOk.Location = New System.Drawing.Point(225, 125)
        Me.btOk.Name = "btOk"
        Me.btOk.Size = New System.Drawing.Size(75, 75)
        Me.btOk.TabIndex = 4
        Me.btOk.UseVisualStyleBackColor = False
        '
        'PanelSifreGir
        '
        Me.PanelSifreGir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelSifreGir.BackColor = System.Drawing.Color.Transparent
        Me.PanelSifreGir.Controls.Add(Me.PictureBoxHiddenUser)
        Me.PanelSifreGir.Controls.Add(Me.TextEditPassword)
        Me.PanelSifreGir.Controls.Add(Me.TextEditUser)
        Me.PanelSifreGir.Controls.Add(Me.lblKullanici)
        Me.PanelSifreGir.Controls.Add(Me.PictureBoxProgress)
        Me.PanelSifreGir.Controls.Add(Me.lblParola)
        Me.PanelSifreGir.Location = New System.Drawing.Point(0, 0)
        Me.PanelSifreGir.Name = "PanelSifreGir"
        Me.PanelSifreGir.Size = New System.Drawing.Size(342, 96)
        Me.PanelSifreGir.TabIndex = 0
        '
        'PictureBoxHiddenUser
        '
        Me.PictureBoxHiddenUser.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxHiddenUser.Image = My.Resources.Resources.users_ok
        Me.PictureBoxHiddenUser.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxHiddenUser.Location = New System.Drawing.Point(317, 32)
        Me.PictureBoxHiddenUser.Name = "PictureBoxHiddenUser"
        Me.PictureBoxHiddenUser.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxHiddenUser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHiddenUser.TabIndex = 34
        Me.PictureBoxHiddenUser.TabStop = False
        Me.PictureBoxHiddenUser.Visible = False
        '
        'TextEditPassword
        '
        Me.TextEditPassword.Location = New System.Drawing.Point(172, 53)
        Me.TextEditPassword.Name = "TextEditPassword"
        Me.TextEditPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextEditPassword.Size = New System.Drawing.Size(140, 20)
        Me.TextEditPassword.TabIndex = 3
        '
        'TextEditUser
        '
        Me.TextEditUser.Location = New System.Drawing.Point(172, 32)
        Me.TextEditUser.Name = "TextEditUser"
        Me.TextEditUser.Size = New System.Drawing.Size(140, 20)
        Me.TextEditUser.TabIndex = 1
        '
        'lblKullanici
        '
        Me.lblKullanici.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKullanici.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblKullanici.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblKullanici.Location = New System.Drawing.Point(78, 35)
        Me.lblKullanici.Name = "lblKullanici"
        Me.lblKullanici.Size = New System.Drawing.Size(88, 13)
        Me.lblKullanici.TabIndex = 0
        Me.lblKullanici.Text = "Kullanıcı"
        Me.lblKullanici.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBoxProgress
        '
        Me.PictureBoxProgress.Image = My.Resources.Resources.progressbar
        Me.PictureBoxProgress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxProgress.Location = New System.Drawing.Point(172, 79)
        Me.PictureBoxProgress.Name = "PictureBoxProgress"
        Me.PictureBoxProgress.Size = New System.Drawing.Size(140, 14)
        Me.PictureBoxProgress.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxProgress.TabIndex = 29
        Me.PictureBoxProgress.TabStop = False
        Me.PictureBoxProgress.Visible = False
        '
        'lblParola
        '
        Me.lblParola.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblParola.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblParola.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblParola.Location = New System.Drawing.Point(78, 56)
        Me.lblParola.Name = "lblParola"
        Me.lblParola.Size = New System.Drawing.Size(88, 13)
        Me.lblParola.TabIndex = 2
        Me.lblParola.Text = "Parola"
        Me.lblParola.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelSirketVeModulSec
        '
        Me.PanelSirketVeModulSec.BackColor = System.Drawing.Color.Transparent
        Me.PanelSirketVeModulSec.Controls.Add(Me.PictureBoxSirketFiltrele)
        Me.PanelSirketVeModulSec.Controls.Add(Me.SimpleButtonGiris)
        Me.PanelSirketVeModulSec.Controls.Add(Me.ComboBoxEditYil)
        Me.PanelSirketVeModulSec.Controls.Add(Me.ComboBoxEditSirket)
        Me.PanelSirketVeModulSec.Controls.Add(Me.lblModul)
        Me.PanelSirketVeModulSec.Controls.Add(Me.lblYil)
        Me.PanelSirketVeModulSec.Controls.Add(Me.lblSirket)
        Me.PanelSirketVeModulSec.Controls.Add(Me.ComboBoxEditModul)
        Me.PanelSirketVeModulSec.Location = New System.Drawing.Point(27, 404)
        Me.PanelSirketVeModulSec.Name = "PanelSirketVeModulSec"
        Me.PanelSirketVeModulSec.Size = New System.Drawing.Size(342, 97)
        Me.PanelSirketVeModulSec.TabIndex = 0
        Me.PanelSirketVeModulSec.Visible = False
        '
        'PictureBoxSirketFiltrele
        '
        Me.PictureBoxSirketFiltrele.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxSirketFiltrele.Image = My.Resources.Resources.funnel_delete1
        Me.PictureBoxSirketFiltrele.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxSirketFiltrele.Location = New System.Drawing.Point(308, 29)
        Me.PictureBoxSirketFiltrele.Name = "PictureBoxSirketFiltrele"
        Me.PictureBoxSirketFiltrele.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxSirketFiltrele.TabIndex = 32
        Me.PictureBoxSirketFiltrele.TabStop = False
        '
        'SimpleButtonGiris
        '
        Me.SimpleButtonGiris.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButtonGiris.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButtonGiris.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SimpleButtonGiris.Location = New System.Drawing.Point(67, 71)
        Me.SimpleButtonGiris.Name = "SimpleButtonGiris"
        Me.SimpleButtonGiris.Size = New System.Drawing.Size(92, 24)
        Me.SimpleButtonGiris.TabIndex = 6
        Me.SimpleButtonGiris.Text = ">>"
        '
        'ComboBoxEditYil
        '
        Me.ComboBoxEditYil.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxEditYil.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxEditYil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEditYil.IntegralHeight = False
        Me.ComboBoxEditYil.Location = New System.Drawing.Point(68, 49)
        Me.ComboBoxEditYil.Name = "ComboBoxEditYil"
        Me.ComboBoxEditYil.Size = New System.Drawing.Size(90, 21)
        Me.ComboBoxEditYil.TabIndex = 5
        '
        'ComboBoxEditSirket
        '
        Me.ComboBoxEditSirket.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxEditSirket.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxEditSirket.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEditSirket.IntegralHeight = False
        Me.ComboBoxEditSirket.Location = New System.Drawing.Point(68, 26)
        Me.ComboBoxEditSirket.Name = "ComboBoxEditSirket"
        Me.ComboBoxEditSirket.Size = New System.Drawing.Size(237, 21)
        Me.ComboBoxEditSirket.TabIndex = 3
        '
        'lblModul
        '
        Me.lblModul.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblModul.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblModul.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblModul.Location = New System.Drawing.Point(2, 6)
        Me.lblModul.Name = "lblModul"
        Me.lblModul.Size = New System.Drawing.Size(63, 13)
        Me.lblModul.TabIndex = 0
        Me.lblModul.Text = "Modül"
        Me.lblModul.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYil
        '
        Me.lblYil.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblYil.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblYil.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblYil.Location = New System.Drawing.Point(2, 52)
        Me.lblYil.Name = "lblYil"
        Me.lblYil.Size = New System.Drawing.Size(62, 13)
        Me.lblYil.TabIndex = 4
        Me.lblYil.Text = "Yıl"
        Me.lblYil.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSirket
        '
        Me.lblSirket.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSirket.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblSirket.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSirket.Location = New System.Drawing.Point(2, 29)
        Me.lblSirket.Name = "lblSirket"
        Me.lblSirket.Size = New System.Drawing.Size(63, 13)
        Me.lblSirket.TabIndex = 2
        Me.lblSirket.Text = "Şirket"
        Me.lblSirket.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxEditModul
        '
        Me.ComboBoxEditModul.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxEditModul.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxEditModul.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEditModul.IntegralHeight = False
        Me.ComboBoxEditModul.Location = New System.Drawing.Point(68, 3)
        Me.ComboBoxEditModul.Name = "ComboBoxEditModul"
        Me.ComboBoxEditModul.Size = New System.Drawing.Size(237, 21)
        Me.ComboBoxEditModul.TabIndex = 1
        '
        'PanelDock
        '
        Me.PanelDock.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelDock.BackColor = System.Drawing.Color.Transparent
        Me.PanelDock.Controls.Add(Me.PanelSifreGir)
        Me.PanelDock.Location = New System.Drawing.Point(422, 333)
        Me.PanelDock.Name = "PanelDock"
        Me.PanelDock.Size = New System.Drawing.Size(342, 96)
        Me.PanelDock.TabIndex = 4
        '
        'TextEditSqlPassword
        '
        Me.TextEditSqlPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEditSqlPassword.Location = New System.Drawing.Point(126, 133)
        Me.TextEditSqlPassword.Name = "TextEditSqlPassword"
        Me.TextEditSqlPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextEditSqlPassword.Size = New System.Drawing.Size(92, 20)
        Me.TextEditSqlPassword.TabIndex = 11
        '
        'TextEditSqlUser
        '
        Me.TextEditSqlUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEditSqlUser.Location = New System.Drawing.Point(126, 112)
        Me.TextEditSqlUser.Name = "TextEditSqlUser"
        Me.TextEditSqlUser.Size = New System.Drawing.Size(92, 20)
        Me.TextEditSqlUser.TabIndex = 9
        '
        'TextEditSqlServer
        '
        Me.TextEditSqlServer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEditSqlServer.Location = New System.Drawing.Point(126, 91)
        Me.TextEditSqlServer.Name = "TextEditSqlServer"
        Me.TextEditSqlServer.Size = New System.Drawing.Size(236, 20)
        Me.TextEditSqlServer.TabIndex = 7
        '
        'chkFormAyarlariniSil
        '
        Me.chkFormAyarlariniSil.AutoSize = True
        Me.chkFormAyarlariniSil.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkFormAyarlariniSil.Location = New System.Drawing.Point(126, 199)
        Me.chkFormAyarlariniSil.Name = "chkFormAyarlariniSil"
        Me.chkFormAyarlariniSil.Size = New System.Drawing.Size(124, 17)
        Me.chkFormAyarlariniSil.TabIndex = 16
        Me.chkFormAyarlariniSil.TabStop = False
        Me.chkFormAyarlariniSil.Text = "Delete Form Settings"
        '
        'chkGeciciDosyalariSil
        '
        Me.chkGeciciDosyalariSil.AutoSize = True
        Me.chkGeciciDosyalariSil.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkGeciciDosyalariSil.Location = New System.Drawing.Point(126, 178)
        Me.chkGeciciDosyalariSil.Name = "chkGeciciDosyalariSil"
        Me.chkGeciciDosyalariSil.Size = New System.Drawing.Size(134, 17)
        Me.chkGeciciDosyalariSil.TabIndex = 15
        Me.chkGeciciDosyalariSil.TabStop = False
        Me.chkGeciciDosyalariSil.Text = "Delete Temporary Files"
        '
        'lblGirisYapilirken
        '
        Me.lblGirisYapilirken.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGirisYapilirken.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblGirisYapilirken.Location = New System.Drawing.Point(4, 179)
        Me.lblGirisYapilirken.Name = "lblGirisYapilirken"
        Me.lblGirisYapilirken.Size = New System.Drawing.Size(116, 13)
        Me.lblGirisYapilirken.TabIndex = 14
        Me.lblGirisYapilirken.Text = "Giriş Yapılırken"
        Me.lblGirisYapilirken.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDilTercihi
        '
        Me.lblDilTercihi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDilTercihi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDilTercihi.Location = New System.Drawing.Point(4, 157)
        Me.lblDilTercihi.Name = "lblDilTercihi"
        Me.lblDilTercihi.Size = New System.Drawing.Size(116, 13)
        Me.lblDilTercihi.TabIndex = 12
        Me.lblDilTercihi.Text = "Dil Tercihi"
        Me.lblDilTercihi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYerelSqlParola
        '
        Me.lblYerelSqlParola.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYerelSqlParola.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblYerelSqlParola.Location = New System.Drawing.Point(4, 136)
        Me.lblYerelSqlParola.Name = "lblYerelSqlParola"
        Me.lblYerelSqlParola.Size = New System.Drawing.Size(116, 13)
        Me.lblYerelSqlParola.TabIndex = 10
        Me.lblYerelSqlParola.Text = "Yerel SQL Parola"
        Me.lblYerelSqlParola.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYerelSqlKullaniciAdi
        '
        Me.lblYerelSqlKullaniciAdi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYerelSqlKullaniciAdi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblYerelSqlKullaniciAdi.Location = New System.Drawing.Point(4, 115)
        Me.lblYerelSqlKullaniciAdi.Name = "lblYerelSqlKullaniciAdi"
        Me.lblYerelSqlKullaniciAdi.Size = New System.Drawing.Size(116, 13)
        Me.lblYerelSqlKullaniciAdi.TabIndex = 8
        Me.lblYerelSqlKullaniciAdi.Text = "Yerel SQL Kullanıcı Adı"
        Me.lblYerelSqlKullaniciAdi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYerelSqlSunucusu
        '
        Me.lblYerelSqlSunucusu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYerelSqlSunucusu.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblYerelSqlSunucusu.Location = New System.Drawing.Point(4, 94)
        Me.lblYerelSqlSunucusu.Name = "lblYerelSqlSunucusu"
        Me.lblYerelSqlSunucusu.Size = New System.Drawing.Size(116, 13)
        Me.lblYerelSqlSunucusu.TabIndex = 6
        Me.lblYerelSqlSunucusu.Text = "Yerel SQL Sunucusu"
        Me.lblYerelSqlSunucusu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYerelWebSunucusu
        '
        Me.lblYerelWebSunucusu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYerelWebSunucusu.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblYerelWebSunucusu.Location = New System.Drawing.Point(4, 72)
        Me.lblYerelWebSunucusu.Name = "lblYerelWebSunucusu"
        Me.lblYerelWebSunucusu.Size = New System.Drawing.Size(116, 13)
        Me.lblYerelWebSunucusu.TabIndex = 4
        Me.lblYerelWebSunucusu.Text = "Yerel Web Sunucusu"
        Me.lblYerelWebSunucusu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMerkezWebSunucusu
        '
        Me.lblMerkezWebSunucusu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMerkezWebSunucusu.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMerkezWebSunucusu.Location = New System.Drawing.Point(4, 50)
        Me.lblMerkezWebSunucusu.Name = "lblMerkezWebSunucusu"
        Me.lblMerkezWebSunucusu.Size = New System.Drawing.Size(116, 13)
        Me.lblMerkezWebSunucusu.TabIndex = 2
        Me.lblMerkezWebSunucusu.Text = "Merkez Web Sunucusu"
        Me.lblMerkezWebSunucusu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxEditServer2
        '
        Me.ComboBoxEditServer2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEditServer2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEditServer2.Location = New System.Drawing.Point(126, 69)
        Me.ComboBoxEditServer2.Name = "ComboBoxEditServer2"
        Me.ComboBoxEditServer2.Size = New System.Drawing.Size(215, 21)
        Me.ComboBoxEditServer2.TabIndex = 5
        '
        'ComboBoxEditServer1
        '
        Me.ComboBoxEditServer1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEditServer1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEditServer1.Location = New System.Drawing.Point(126, 47)
        Me.ComboBoxEditServer1.Name = "ComboBoxEditServer1"
        Me.ComboBoxEditServer1.Size = New System.Drawing.Size(215, 21)
        Me.ComboBoxEditServer1.TabIndex = 3
        Me.ToolTipController1.SetToolTip(Me.ComboBoxEditServer1, "Sunucu adresi eklemek için ""+""ya basınız." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seçili sunucu adresini silmek için ""Delete"" tuşunu kullanabilirsiniz.")
        '
        'ComboBoxEditDil
        '
        Me.ComboBoxEditDil.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEditDil.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxEditDil.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxEditDil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEditDil.Items.AddRange(New Object() {"Türkçe", "English", "Français", "Arabic"})
        Me.ComboBoxEditDil.Location = New System.Drawing.Point(126, 154)
        Me.ComboBoxEditDil.Name = "ComboBoxEditDil"
        Me.ComboBoxEditDil.Size = New System.Drawing.Size(92, 21)
        Me.ComboBoxEditDil.TabIndex = 13
        '
        'ComboBoxEditGorunum
        '
        Me.ComboBoxEditGorunum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEditGorunum.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxEditGorunum.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxEditGorunum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEditGorunum.Location = New System.Drawing.Point(126, 25)
        Me.ComboBoxEditGorunum.Name = "ComboBoxEditGorunum"
        Me.ComboBoxEditGorunum.Size = New System.Drawing.Size(236, 21)
        Me.ComboBoxEditGorunum.TabIndex = 1
        '
        'GroupControlSecenekler
        '
        Me.GroupControlSecenekler.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControlSecenekler.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.GroupControlSecenekler.Controls.Add(Me.chkTestEnvironment)
        Me.GroupControlSecenekler.Controls.Add(Me.btnSunucu2Ekle)
        Me.GroupControlSecenekler.Controls.Add(Me.btnSunucu1Ekle)
        Me.GroupControlSecenekler.Controls.Add(Me.chkSistemTanimDosyalariniSil)
        Me.GroupControlSecenekler.Controls.Add(Me.TextEditSqlPassword)
        Me.GroupControlSecenekler.Controls.Add(Me.ComboBoxEditGorunum)
        Me.GroupControlSecenekler.Controls.Add(Me.TextEditSqlUser)
        Me.GroupControlSecenekler.Controls.Add(Me.ComboBoxEditDil)
        Me.GroupControlSecenekler.Controls.Add(Me.TextEditSqlServer)
        Me.GroupControlSecenekler.Controls.Add(Me.ComboBoxEditServer1)
        Me.GroupControlSecenekler.Controls.Add(Me.chkFormAyarlariniSil)
        Me.GroupControlSecenekler.Controls.Add(Me.ComboBoxEditServer2)
        Me.GroupControlSecenekler.Controls.Add(Me.chkGeciciDosyalariSil)
        Me.GroupControlSecenekler.Controls.Add(Me.lblGirisYapilirken)
        Me.GroupControlSecenekler.Controls.Add(Me.lblGorunum)
        Me.GroupControlSecenekler.Controls.Add(Me.lblMerkezWebSunucusu)
        Me.GroupControlSecenekler.Controls.Add(Me.lblDilTercihi)
        Me.GroupControlSecenekler.Controls.Add(Me.lblYerelWebSunucusu)
        Me.GroupControlSecenekler.Controls.Add(Me.lblYerelSqlParola)
        Me.GroupControlSecenekler.Controls.Add(Me.lblYerelSqlSunucusu)
        Me.GroupControlSecenekler.Controls.Add(Me.lblYerelSqlKullaniciAdi)
        Me.GroupControlSecenekler.Location = New System.Drawing.Point(390, 29)
        Me.GroupControlSecenekler.Name = "GroupControlSecenekler"
        Me.GroupControlSecenekler.Size = New System.Drawing.Size(374, 282)
        Me.GroupControlSecenekler.TabIndex = 4
        Me.GroupControlSecenekler.TabStop = False
        Me.GroupControlSecenekler.Text = "Seçenekler"
        Me.GroupControlSecenekler.Visible = False
        '
        'btnSunucu2Ekle
        '
        Me.btnSunucu2Ekle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnSunucu2Ekle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSunucu2Ekle.Location = New System.Drawing.Point(341, 68)
        Me.btnSunucu2Ekle.Name = "btnSunucu2Ekle"
        Me.btnSunucu2Ekle.Size = New System.Drawing.Size(22, 23)
        Me.btnSunucu2Ekle.TabIndex = 19
        Me.btnSunucu2Ekle.Text = "+"
        Me.btnSunucu2Ekle.UseVisualStyleBackColor = True
        '
        'btnSunucu1Ekle
        '
        Me.btnSunucu1Ekle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnSunucu1Ekle.Location = New System.Drawing.Point(341, 46)
        Me.btnSunucu1Ekle.Name = "btnSunucu1Ekle"
        Me.btnSunucu1Ekle.Size = New System.Drawing.Size(22, 23)
        Me.btnSunucu1Ekle.TabIndex = 18
        Me.btnSunucu1Ekle.Text = "+"
        Me.btnSunucu1Ekle.UseVisualStyleBackColor = True
        '
        'chkSistemTanimDosyalariniSil
        '
        Me.chkSistemTanimDosyalariniSil.AutoSize = True
        Me.chkSistemTanimDosyalariniSil.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkSistemTanimDosyalariniSil.Location = New System.Drawing.Point(126, 220)
        Me.chkSistemTanimDosyalariniSil.Name = "chkSistemTanimDosyalariniSil"
        Me.chkSistemTanimDosyalariniSil.Size = New System.Drawing.Size(186, 17)
        Me.chkSistemTanimDosyalariniSil.TabIndex = 17
        Me.chkSistemTanimDosyalariniSil.TabStop = False
        Me.chkSistemTanimDosyalariniSil.Text = "Syncronize System Definition Files"
        '
        'lblGorunum
        '
        Me.lblGorunum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGorunum.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblGorunum.Location = New System.Drawing.Point(4, 28)
        Me.lblGorunum.Name = "lblGorunum"
        Me.lblGorunum.Size = New System.Drawing.Size(116, 13)
        Me.lblGorunum.TabIndex = 2
        Me.lblGorunum.Text = "Görünüm"
        Me.lblGorunum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelControlMesaj
        '
        Me.LabelControlMesaj.BackColor = System.Drawing.Color.Transparent
        Me.LabelControlMesaj.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControlMesaj.ForeColor = System.Drawing.Color.White
        Me.LabelControlMesaj.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelControlMesaj.Location = New System.Drawing.Point(40, 29)
        Me.LabelControlMesaj.Name = "LabelControlMesaj"
        Me.LabelControlMesaj.Size = New System.Drawing.Size(694, 365)
        Me.LabelControlMesaj.TabIndex = 3
        Me.LabelControlMesaj.Text = resources.GetString("LabelControlMesaj.Text")
        Me.LabelControlMesaj.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.LabelControlMesaj.Visible = False
        '
        'BackgroundWorkerLoadExe
        '
        Me.BackgroundWorkerLoadExe.WorkerReportsProgress = True
        Me.BackgroundWorkerLoadExe.WorkerSupportsCancellation = True
        '
        'GroupControlIletisimBilgileri
        '
        Me.GroupControlIletisimBilgileri.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControlIletisimBilgileri.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.GroupControlIletisimBilgileri.Controls.Add(Me.WebBrowser1)
        Me.GroupControlIletisimBilgileri.Location = New System.Drawing.Point(390, 29)
        Me.GroupControlIletisimBilgileri.Name = "GroupControlIletisimBilgileri"
        Me.GroupControlIletisimBilgileri.Size = New System.Drawing.Size(370, 282)
        Me.GroupControlIletisimBilgileri.TabIndex = 5
        Me.GroupControlIletisimBilgileri.TabStop = False
        Me.GroupControlIletisimBilgileri.Text = "İletişim Bilgileri"
        Me.GroupControlIletisimBilgileri.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(17, 34)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(336, 231)
        Me.WebBrowser1.TabIndex = 0
        '
        'ButtonSecenekler
        '
        Me.ButtonSecenekler.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSecenekler.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSecenekler.BackgroundImage = My.Resources.Resources.settings
        Me.ButtonSecenekler.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonSecenekler.FlatAppearance.BorderSize = 0
        Me.ButtonSecenekler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSecenekler.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSecenekler.Location = New System.Drawing.Point(740, 7)
        Me.ButtonSecenekler.Name = "ButtonSecenekler"
        Me.ButtonSecenekler.Size = New System.Drawing.Size(20, 20)
        Me.ButtonSecenekler.TabIndex = 1
        Me.ButtonSecenekler.TabStop = False
        Me.ButtonSecenekler.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonSecenekler.UseVisualStyleBackColor = False
        '
        'GroupControlBaglantiTest
        '
        Me.GroupControlBaglantiTest.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControlBaglantiTest.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.GroupControlBaglantiTest.Controls.Add(Me.MemoEditTest)
        Me.GroupControlBaglantiTest.Location = New System.Drawing.Point(390, 29)
        Me.GroupControlBaglantiTest.Name = "GroupControlBaglantiTest"
        Me.GroupControlBaglantiTest.Size = New System.Drawing.Size(370, 282)
        Me.GroupControlBaglantiTest.TabIndex = 6
        Me.GroupControlBaglantiTest.TabStop = False
        Me.GroupControlBaglantiTest.Text = "Bağlantı Testleri"
        Me.GroupControlBaglantiTest.Visible = False
        '
        'MemoEditTest
        '
        Me.MemoEditTest.Location = New System.Drawing.Point(17, 34)
        Me.MemoEditTest.Multiline = True
        Me.MemoEditTest.Name = "MemoEditTest"
        Me.MemoEditTest.ReadOnly = True
        Me.MemoEditTest.Size = New System.Drawing.Size(336, 231)
        Me.MemoEditTest.TabIndex = 0
        '
        'BackgroundWorkerTestServer
        '
        Me.BackgroundWorkerTestServer.WorkerReportsProgress = True
        Me.BackgroundWorkerTestServer.WorkerSupportsCancellation = True
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'ButtonBilgi
        '
        Me.ButtonBilgi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBilgi.BackColor = System.Drawing.Color.Transparent
        Me.ButtonBilgi.BackgroundImage = My.Resources.Resources.symbol_questionmark1
        Me.ButtonBilgi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonBilgi.FlatAppearance.BorderSize = 0
        Me.ButtonBilgi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBilgi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonBilgi.Location = New System.Drawing.Point(718, 7)
        Me.ButtonBilgi.Name = "ButtonBilgi"
        Me.ButtonBilgi.Size = New System.Drawing.Size(20, 20)
        Me.ButtonBilgi.TabIndex = 1
        Me.ButtonBilgi.TabStop = False
        Me.ButtonBilgi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonBilgi.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(790, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(20, 20)
        Me.Button1.TabIndex = 1
        Me.Button1.TabStop = False
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'chkTestEnvironment
        '
        Me.chkTestEnvironment.AutoSize = True
        Me.chkTestEnvironment.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkTestEnvironment.Location = New System.Drawing.Point(126, 242)
        Me.chkTestEnvironment.Name = "chkTestEnvironemt"
        Me.chkTestEnvironment.Size = New System.Drawing.Size(138, 17)
        Me.chkTestEnvironment.TabIndex = 20
        Me.chkTestEnvironment.TabStop = False
        Me.chkTestEnvironment.Text = "Login Test Environment"
        '
        'LOGIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(768, 432)
        Me.Controls.Add(Me.PanelSirketVeModulSec)
        Me.Controls.Add(Me.pnlPos)
        Me.Controls.Add(Me.PanelDock)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonBilgi)
        Me.Controls.Add(Me.ButtonSecenekler)
        Me.Controls.Add(Me.GroupControlSecenekler)
        Me.Controls.Add(Me.GroupControlIletisimBilgileri)
        Me.Controls.Add(Me.GroupControlBaglantiTest)
        Me.Controls.Add(Me.LabelControlMesaj)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LOGIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Velvoro Giriş"
        Me.pnlPos.ResumeLayout(False)
        Me.pnlPos.PerformLayout()
        CType(Me.pbKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbUserName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSifreGir.ResumeLayout(False)
        Me.PanelSifreGir.PerformLayout()
        CType(Me.PictureBoxHiddenUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxProgress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSirketVeModulSec.ResumeLayout(False)
        CType(Me.PictureBoxSirketFiltrele, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDock.ResumeLayout(False)
        Me.GroupControlSecenekler.ResumeLayout(False)
        Me.GroupControlSecenekler.PerformLayout()
        Me.GroupControlIletisimBilgileri.ResumeLayout(False)
        Me.GroupControlBaglantiTest.ResumeLayout(False)
        Me.GroupControlBaglantiTest.PerformLayout()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
