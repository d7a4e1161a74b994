Partial Class ayarform
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ayarform))
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.musekrancek = New DevExpress.XtraEditors.CheckEdit()
        Me.musekran = New DevExpress.XtraEditors.CheckEdit()
        Me.mgzno = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.ayar_kasa = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.earfatno = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.earfatturno = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.efatno = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.efatturno = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.fatno = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.fatturno = New DevExpress.XtraEditors.TextEdit()
        Me.fatturnotex = New DevExpress.XtraEditors.LabelControl()
        Me.efatcari = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.gnctime = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ServerPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.ServerUser = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.ServerPort = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Serverip = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.iadecek = New DevExpress.XtraEditors.CheckEdit()
        Me.iadeurunprnt = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.iadebilgifisi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.iadefisraporprnt = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.iadefisrapor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.efatycraporprnt = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.efatycrapor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.earraporprnt = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.earrapor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.efatraporprnt = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.efatrapor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.bilgifisoto = New DevExpress.XtraEditors.CheckEdit()
        Me.bilgifis = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.fatfisraporprnt = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.bilgifisprnt = New DevExpress.XtraEditors.RadioGroup()
        Me.fatfisrapor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.fatsatiradet = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.fatnusha = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.barkodcek = New DevExpress.XtraEditors.CheckEdit()
        Me.satcekmece = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.fislimittutar = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.bankdef = New DevExpress.XtraEditors.RadioGroup()
        Me.rposbanka10 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.ımageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.rposbanka9 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.rposbanka8 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.rposbanka7 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.rposbanka6 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.rposbanka5 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.rposbanka4 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.rposbanka3 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.rposbanka2 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.rposbanka1 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.posbanka10 = New System.Windows.Forms.ComboBox()
        Me.posbanka9 = New System.Windows.Forms.ComboBox()
        Me.posbanka8 = New System.Windows.Forms.ComboBox()
        Me.posbanka7 = New System.Windows.Forms.ComboBox()
        Me.posbanka6 = New System.Windows.Forms.ComboBox()
        Me.posbanka5 = New System.Windows.Forms.ComboBox()
        Me.posbanka4 = New System.Windows.Forms.ComboBox()
        Me.posbanka3 = New System.Windows.Forms.ComboBox()
        Me.posbanka2 = New System.Windows.Forms.ComboBox()
        Me.posbanka1 = New System.Windows.Forms.ComboBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.listBox1 = New System.Windows.Forms.ListBox()
        Me.onflag = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.listBox2 = New System.Windows.Forms.ListBox()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.ftpliste = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.servissifretex = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.musekrancek.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.musekran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mgzno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ayar_kasa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.earfatno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.earfatturno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.efatno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.efatturno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fatno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fatturno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.efatcari.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.gnctime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServerPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServerUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServerPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serverip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.iadecek.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iadeurunprnt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iadebilgifisi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iadefisraporprnt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iadefisrapor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.efatycraporprnt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.efatycrapor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.earraporprnt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.earrapor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.efatraporprnt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.efatrapor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bilgifisoto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bilgifis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fatfisraporprnt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bilgifisprnt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fatfisrapor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fatsatiradet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fatnusha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.barkodcek.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.satcekmece.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fislimittutar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.bankdef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rposbanka10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ımageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rposbanka9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rposbanka8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rposbanka7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rposbanka6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rposbanka5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rposbanka4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rposbanka3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rposbanka2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rposbanka1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        CType(Me.onflag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        CType(Me.ftpliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.servissifretex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton4.Location = New System.Drawing.Point(1088, 488)
        Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(104, 41)
        Me.SimpleButton4.TabIndex = 40
        Me.SimpleButton4.TabStop = False
        Me.SimpleButton4.Text = "Kapat"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton1.Location = New System.Drawing.Point(918, 488)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(164, 41)
        Me.SimpleButton1.TabIndex = 39
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Text = "Kaydet"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.musekrancek)
        Me.GroupControl1.Controls.Add(Me.musekran)
        Me.GroupControl1.Controls.Add(Me.mgzno)
        Me.GroupControl1.Controls.Add(Me.ayar_kasa)
        Me.GroupControl1.Controls.Add(Me.earfatno)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.earfatturno)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.efatno)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.efatturno)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.fatno)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.fatturno)
        Me.GroupControl1.Controls.Add(Me.fatturnotex)
        Me.GroupControl1.Controls.Add(Me.efatcari)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(271, 439)
        Me.GroupControl1.TabIndex = 41
        Me.GroupControl1.Text = "Kasa Parametreleri"
        '
        'musekrancek
        '
        Me.musekrancek.Location = New System.Drawing.Point(8, 386)
        Me.musekrancek.Name = "musekrancek"
        Me.musekrancek.Properties.AllowFocused = False
        Me.musekrancek.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.musekrancek.Properties.Appearance.Options.UseFont = True
        Me.musekrancek.Properties.Appearance.Options.UseTextOptions = True
        Me.musekrancek.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.musekrancek.Properties.AutoHeight = False
        Me.musekrancek.Properties.Caption = "Müşteri Ekranı Kullanılsın"
        Me.musekrancek.Size = New System.Drawing.Size(190, 21)
        Me.musekrancek.TabIndex = 5114
        Me.musekrancek.TabStop = False
        '
        'musekran
        '
        Me.musekran.Location = New System.Drawing.Point(8, 413)
        Me.musekran.Name = "musekran"
        Me.musekran.Properties.AllowFocused = False
        Me.musekran.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.musekran.Properties.Appearance.Options.UseFont = True
        Me.musekran.Properties.Appearance.Options.UseTextOptions = True
        Me.musekran.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.musekran.Properties.AutoHeight = False
        Me.musekran.Properties.Caption = "Müşteri Ekranı Tam Ekran"
        Me.musekran.Size = New System.Drawing.Size(190, 21)
        Me.musekran.TabIndex = 5113
        Me.musekran.TabStop = False
        '
        'mgzno
        '
        Me.mgzno.Location = New System.Drawing.Point(133, 61)
        Me.mgzno.Name = "mgzno"
        Me.mgzno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.mgzno.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Mağaza 1", "1", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Mağaza 2", "2", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Mağaza 3", "3", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Mağaza 4", "4", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Mağaza 5", "5", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Mağaza 6", "6", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Mağaza 7", "7", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Mağaza 8", "8", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Mağaza 9", "9", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Mağaza 10", "10", -1)})
        Me.mgzno.Size = New System.Drawing.Size(124, 22)
        Me.mgzno.TabIndex = 5110
        '
        'ayar_kasa
        '
        Me.ayar_kasa.Location = New System.Drawing.Point(133, 36)
        Me.ayar_kasa.Name = "ayar_kasa"
        Me.ayar_kasa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ayar_kasa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 1", "001", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 2", "002", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 3", "003", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 4", "004", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 5", "005", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 6", "006", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 7", "007", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 8", "008", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 9", "009", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 10", "010", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 11", "011", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 12", "012", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 13", "013", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 14", "014", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 15", "015", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 16", "016", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 17", "017", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 18", "018", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 19", "019", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("KASA 20", "020", -1)})
        Me.ayar_kasa.Size = New System.Drawing.Size(124, 22)
        Me.ayar_kasa.TabIndex = 43
        '
        'earfatno
        '
        Me.earfatno.Location = New System.Drawing.Point(133, 249)
        Me.earfatno.Margin = New System.Windows.Forms.Padding(1)
        Me.earfatno.Name = "earfatno"
        Me.earfatno.Properties.Mask.EditMask = "000000000"
        Me.earfatno.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.earfatno.Properties.MaxLength = 9
        Me.earfatno.Size = New System.Drawing.Size(124, 22)
        Me.earfatno.TabIndex = 5109
        Me.earfatno.TabStop = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(19, 252)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl8.TabIndex = 5108
        Me.LabelControl8.Text = "EArşiv No"
        '
        'earfatturno
        '
        Me.earfatturno.Location = New System.Drawing.Point(133, 225)
        Me.earfatturno.Margin = New System.Windows.Forms.Padding(1)
        Me.earfatturno.Name = "earfatturno"
        Me.earfatturno.Properties.MaxLength = 7
        Me.earfatturno.Size = New System.Drawing.Size(124, 22)
        Me.earfatturno.TabIndex = 5107
        Me.earfatturno.TabStop = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(19, 228)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl7.TabIndex = 5106
        Me.LabelControl7.Text = "Earşiv Tür No"
        '
        'efatno
        '
        Me.efatno.Location = New System.Drawing.Point(133, 201)
        Me.efatno.Margin = New System.Windows.Forms.Padding(1)
        Me.efatno.Name = "efatno"
        Me.efatno.Properties.Mask.EditMask = "000000000"
        Me.efatno.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.efatno.Properties.MaxLength = 9
        Me.efatno.Size = New System.Drawing.Size(124, 22)
        Me.efatno.TabIndex = 5105
        Me.efatno.TabStop = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(19, 204)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl6.TabIndex = 5104
        Me.LabelControl6.Text = "EFatura No"
        '
        'efatturno
        '
        Me.efatturno.Location = New System.Drawing.Point(133, 177)
        Me.efatturno.Margin = New System.Windows.Forms.Padding(1)
        Me.efatturno.Name = "efatturno"
        Me.efatturno.Properties.MaxLength = 7
        Me.efatturno.Size = New System.Drawing.Size(124, 22)
        Me.efatturno.TabIndex = 5103
        Me.efatturno.TabStop = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(19, 180)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl5.TabIndex = 5102
        Me.LabelControl5.Text = "EFatura Tür No"
        '
        'fatno
        '
        Me.fatno.Location = New System.Drawing.Point(133, 153)
        Me.fatno.Margin = New System.Windows.Forms.Padding(1)
        Me.fatno.Name = "fatno"
        Me.fatno.Properties.Mask.EditMask = "000000000"
        Me.fatno.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.fatno.Properties.MaxLength = 9
        Me.fatno.Size = New System.Drawing.Size(124, 22)
        Me.fatno.TabIndex = 5101
        Me.fatno.TabStop = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(19, 156)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl4.TabIndex = 5100
        Me.LabelControl4.Text = "Fatura No"
        '
        'fatturno
        '
        Me.fatturno.Location = New System.Drawing.Point(133, 129)
        Me.fatturno.Margin = New System.Windows.Forms.Padding(1)
        Me.fatturno.Name = "fatturno"
        Me.fatturno.Properties.MaxLength = 7
        Me.fatturno.Size = New System.Drawing.Size(124, 22)
        Me.fatturno.TabIndex = 5099
        Me.fatturno.TabStop = False
        '
        'fatturnotex
        '
        Me.fatturnotex.Location = New System.Drawing.Point(19, 132)
        Me.fatturnotex.Margin = New System.Windows.Forms.Padding(1)
        Me.fatturnotex.Name = "fatturnotex"
        Me.fatturnotex.Size = New System.Drawing.Size(80, 16)
        Me.fatturnotex.TabIndex = 5098
        Me.fatturnotex.Text = "Fatura Tür No"
        '
        'efatcari
        '
        Me.efatcari.Location = New System.Drawing.Point(133, 105)
        Me.efatcari.Margin = New System.Windows.Forms.Padding(1)
        Me.efatcari.Name = "efatcari"
        Me.efatcari.Properties.MaxLength = 200
        Me.efatcari.Size = New System.Drawing.Size(124, 22)
        Me.efatcari.TabIndex = 5097
        Me.efatcari.TabStop = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(19, 108)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl17.TabIndex = 5096
        Me.LabelControl17.Text = "EFatura Cari Kodu"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(19, 64)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Mağaza No"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(19, 39)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(27, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Kasa"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.gnctime)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.SimpleButton2)
        Me.GroupControl2.Controls.Add(Me.ServerPassword)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.ServerUser)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.ServerPort)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.Serverip)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Location = New System.Drawing.Point(280, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(264, 439)
        Me.GroupControl2.TabIndex = 42
        Me.GroupControl2.Text = "Kontrol Server Bağlantı Ayarları"
        '
        'gnctime
        '
        Me.gnctime.Location = New System.Drawing.Point(132, 201)
        Me.gnctime.Name = "gnctime"
        Me.gnctime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gnctime.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("5 Dk", "300", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("10 Dk", "600", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("15 Dk", "900", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("20 Dk", "1200", -1)})
        Me.gnctime.Size = New System.Drawing.Size(121, 22)
        Me.gnctime.TabIndex = 5116
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(15, 204)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl10.TabIndex = 5115
        Me.LabelControl10.Text = "Güncelleme Süresi:"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton2.Location = New System.Drawing.Point(119, 137)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(134, 41)
        Me.SimpleButton2.TabIndex = 5104
        Me.SimpleButton2.TabStop = False
        Me.SimpleButton2.Text = "Server Test"
        '
        'ServerPassword
        '
        Me.ServerPassword.Location = New System.Drawing.Point(129, 108)
        Me.ServerPassword.Margin = New System.Windows.Forms.Padding(1)
        Me.ServerPassword.Name = "ServerPassword"
        Me.ServerPassword.Properties.MaxLength = 200
        Me.ServerPassword.Size = New System.Drawing.Size(124, 22)
        Me.ServerPassword.TabIndex = 5103
        Me.ServerPassword.TabStop = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(15, 111)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl12.TabIndex = 5102
        Me.LabelControl12.Text = "Password"
        '
        'ServerUser
        '
        Me.ServerUser.Location = New System.Drawing.Point(129, 84)
        Me.ServerUser.Margin = New System.Windows.Forms.Padding(1)
        Me.ServerUser.Name = "ServerUser"
        Me.ServerUser.Properties.MaxLength = 200
        Me.ServerUser.Size = New System.Drawing.Size(124, 22)
        Me.ServerUser.TabIndex = 5101
        Me.ServerUser.TabStop = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(15, 87)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl13.TabIndex = 5100
        Me.LabelControl13.Text = "Kullanıcı Adı"
        '
        'ServerPort
        '
        Me.ServerPort.Location = New System.Drawing.Point(129, 60)
        Me.ServerPort.Margin = New System.Windows.Forms.Padding(1)
        Me.ServerPort.Name = "ServerPort"
        Me.ServerPort.Properties.MaxLength = 200
        Me.ServerPort.Size = New System.Drawing.Size(124, 22)
        Me.ServerPort.TabIndex = 5099
        Me.ServerPort.TabStop = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(15, 63)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl14.TabIndex = 5098
        Me.LabelControl14.Text = "Server Port"
        '
        'Serverip
        '
        Me.Serverip.Location = New System.Drawing.Point(129, 36)
        Me.Serverip.Margin = New System.Windows.Forms.Padding(1)
        Me.Serverip.Name = "Serverip"
        Me.Serverip.Properties.MaxLength = 200
        Me.Serverip.Size = New System.Drawing.Size(124, 22)
        Me.Serverip.TabIndex = 5097
        Me.Serverip.TabStop = False
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(15, 39)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl15.TabIndex = 5096
        Me.LabelControl15.Text = "Server İp"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1204, 479)
        Me.XtraTabControl1.TabIndex = 43
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Image = CType(resources.GetObject("XtraTabPage1.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1197, 445)
        Me.XtraTabPage1.Text = "Program Ayarları"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.iadecek)
        Me.GroupControl4.Controls.Add(Me.iadeurunprnt)
        Me.GroupControl4.Controls.Add(Me.LabelControl20)
        Me.GroupControl4.Controls.Add(Me.iadebilgifisi)
        Me.GroupControl4.Controls.Add(Me.iadefisraporprnt)
        Me.GroupControl4.Controls.Add(Me.LabelControl19)
        Me.GroupControl4.Controls.Add(Me.iadefisrapor)
        Me.GroupControl4.Controls.Add(Me.efatycraporprnt)
        Me.GroupControl4.Controls.Add(Me.LabelControl18)
        Me.GroupControl4.Controls.Add(Me.efatycrapor)
        Me.GroupControl4.Controls.Add(Me.earraporprnt)
        Me.GroupControl4.Controls.Add(Me.LabelControl16)
        Me.GroupControl4.Controls.Add(Me.earrapor)
        Me.GroupControl4.Controls.Add(Me.efatraporprnt)
        Me.GroupControl4.Controls.Add(Me.LabelControl11)
        Me.GroupControl4.Controls.Add(Me.efatrapor)
        Me.GroupControl4.Controls.Add(Me.LabelControl32)
        Me.GroupControl4.Controls.Add(Me.bilgifisoto)
        Me.GroupControl4.Controls.Add(Me.bilgifis)
        Me.GroupControl4.Controls.Add(Me.fatfisraporprnt)
        Me.GroupControl4.Controls.Add(Me.LabelControl21)
        Me.GroupControl4.Controls.Add(Me.bilgifisprnt)
        Me.GroupControl4.Controls.Add(Me.fatfisrapor)
        Me.GroupControl4.Controls.Add(Me.LabelControl35)
        Me.GroupControl4.Controls.Add(Me.fatsatiradet)
        Me.GroupControl4.Controls.Add(Me.LabelControl34)
        Me.GroupControl4.Controls.Add(Me.fatnusha)
        Me.GroupControl4.Location = New System.Drawing.Point(550, 3)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(644, 439)
        Me.GroupControl4.TabIndex = 185
        Me.GroupControl4.Text = "Yazdırma ayarları"
        '
        'iadecek
        '
        Me.iadecek.Location = New System.Drawing.Point(232, 334)
        Me.iadecek.Name = "iadecek"
        Me.iadecek.Properties.Caption = "İade Alınsın"
        Me.iadecek.Properties.NullText = "0"
        Me.iadecek.Properties.ValueChecked = "1"
        Me.iadecek.Properties.ValueGrayed = ""
        Me.iadecek.Properties.ValueUnchecked = "0"
        Me.iadecek.Size = New System.Drawing.Size(236, 20)
        Me.iadecek.TabIndex = 204
        '
        'iadeurunprnt
        '
        Me.iadeurunprnt.EditValue = "0"
        Me.iadeurunprnt.Location = New System.Drawing.Point(425, 305)
        Me.iadeurunprnt.Margin = New System.Windows.Forms.Padding(0)
        Me.iadeurunprnt.Name = "iadeurunprnt"
        Me.iadeurunprnt.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.iadeurunprnt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.iadeurunprnt.Properties.Appearance.Options.UseBackColor = True
        Me.iadeurunprnt.Properties.Appearance.Options.UseFont = True
        Me.iadeurunprnt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.iadeurunprnt.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "Ekran"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Yazıcı")})
        Me.iadeurunprnt.Properties.NullText = "0"
        Me.iadeurunprnt.Size = New System.Drawing.Size(131, 26)
        Me.iadeurunprnt.TabIndex = 203
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(17, 309)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(206, 16)
        Me.LabelControl20.TabIndex = 201
        Me.LabelControl20.Text = "İade Ürünler Bilgi Fişi Rapor Dosyası"
        '
        'iadebilgifisi
        '
        Me.iadebilgifisi.Location = New System.Drawing.Point(232, 306)
        Me.iadebilgifisi.Margin = New System.Windows.Forms.Padding(2)
        Me.iadebilgifisi.Name = "iadebilgifisi"
        Me.iadebilgifisi.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.iadebilgifisi.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.iadebilgifisi.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.iadebilgifisi.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.iadebilgifisi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(CType(2, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.iadebilgifisi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.iadebilgifisi.Size = New System.Drawing.Size(191, 22)
        Me.iadebilgifisi.TabIndex = 202
        Me.iadebilgifisi.TabStop = False
        '
        'iadefisraporprnt
        '
        Me.iadefisraporprnt.EditValue = "0"
        Me.iadefisraporprnt.Location = New System.Drawing.Point(425, 278)
        Me.iadefisraporprnt.Margin = New System.Windows.Forms.Padding(0)
        Me.iadefisraporprnt.Name = "iadefisraporprnt"
        Me.iadefisraporprnt.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.iadefisraporprnt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.iadefisraporprnt.Properties.Appearance.Options.UseBackColor = True
        Me.iadefisraporprnt.Properties.Appearance.Options.UseFont = True
        Me.iadefisraporprnt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.iadefisraporprnt.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "Ekran"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Yazıcı")})
        Me.iadefisraporprnt.Properties.NullText = "0"
        Me.iadefisraporprnt.Size = New System.Drawing.Size(131, 26)
        Me.iadefisraporprnt.TabIndex = 200
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(17, 282)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl19.TabIndex = 194
        Me.LabelControl19.Text = "İade Rapor Dosyası"
        '
        'iadefisrapor
        '
        Me.iadefisrapor.Location = New System.Drawing.Point(232, 279)
        Me.iadefisrapor.Margin = New System.Windows.Forms.Padding(2)
        Me.iadefisrapor.Name = "iadefisrapor"
        Me.iadefisrapor.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.iadefisrapor.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.iadefisrapor.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.iadefisrapor.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.iadefisrapor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(CType(2, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.iadefisrapor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.iadefisrapor.Size = New System.Drawing.Size(191, 22)
        Me.iadefisrapor.TabIndex = 195
        Me.iadefisrapor.TabStop = False
        '
        'efatycraporprnt
        '
        Me.efatycraporprnt.EditValue = "0"
        Me.efatycraporprnt.Location = New System.Drawing.Point(425, 234)
        Me.efatycraporprnt.Margin = New System.Windows.Forms.Padding(0)
        Me.efatycraporprnt.Name = "efatycraporprnt"
        Me.efatycraporprnt.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.efatycraporprnt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.efatycraporprnt.Properties.Appearance.Options.UseBackColor = True
        Me.efatycraporprnt.Properties.Appearance.Options.UseFont = True
        Me.efatycraporprnt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.efatycraporprnt.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "Ekran"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Yazıcı")})
        Me.efatycraporprnt.Properties.NullText = "0"
        Me.efatycraporprnt.Size = New System.Drawing.Size(131, 26)
        Me.efatycraporprnt.TabIndex = 193
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(17, 238)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(184, 16)
        Me.LabelControl18.TabIndex = 191
        Me.LabelControl18.Text = "EFatura Yeni Cari Rapor Dosyası"
        '
        'efatycrapor
        '
        Me.efatycrapor.Location = New System.Drawing.Point(232, 235)
        Me.efatycrapor.Margin = New System.Windows.Forms.Padding(2)
        Me.efatycrapor.Name = "efatycrapor"
        Me.efatycrapor.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.efatycrapor.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.efatycrapor.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.efatycrapor.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.efatycrapor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(CType(2, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.efatycrapor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.efatycrapor.Size = New System.Drawing.Size(191, 22)
        Me.efatycrapor.TabIndex = 192
        Me.efatycrapor.TabStop = False
        '
        'earraporprnt
        '
        Me.earraporprnt.EditValue = "0"
        Me.earraporprnt.Location = New System.Drawing.Point(425, 208)
        Me.earraporprnt.Margin = New System.Windows.Forms.Padding(0)
        Me.earraporprnt.Name = "earraporprnt"
        Me.earraporprnt.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.earraporprnt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.earraporprnt.Properties.Appearance.Options.UseBackColor = True
        Me.earraporprnt.Properties.Appearance.Options.UseFont = True
        Me.earraporprnt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.earraporprnt.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "Ekran"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Yazıcı")})
        Me.earraporprnt.Properties.NullText = "0"
        Me.earraporprnt.Size = New System.Drawing.Size(131, 26)
        Me.earraporprnt.TabIndex = 190
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(17, 212)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(120, 16)
        Me.LabelControl16.TabIndex = 188
        Me.LabelControl16.Text = "EArşiv Rapor Dosyası"
        '
        'earrapor
        '
        Me.earrapor.Location = New System.Drawing.Point(232, 209)
        Me.earrapor.Margin = New System.Windows.Forms.Padding(2)
        Me.earrapor.Name = "earrapor"
        Me.earrapor.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.earrapor.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.earrapor.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.earrapor.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.earrapor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(CType(2, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.earrapor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.earrapor.Size = New System.Drawing.Size(191, 22)
        Me.earrapor.TabIndex = 189
        Me.earrapor.TabStop = False
        '
        'efatraporprnt
        '
        Me.efatraporprnt.EditValue = "0"
        Me.efatraporprnt.Location = New System.Drawing.Point(425, 181)
        Me.efatraporprnt.Margin = New System.Windows.Forms.Padding(0)
        Me.efatraporprnt.Name = "efatraporprnt"
        Me.efatraporprnt.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.efatraporprnt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.efatraporprnt.Properties.Appearance.Options.UseBackColor = True
        Me.efatraporprnt.Properties.Appearance.Options.UseFont = True
        Me.efatraporprnt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.efatraporprnt.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "Ekran"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Yazıcı")})
        Me.efatraporprnt.Properties.NullText = "0"
        Me.efatraporprnt.Size = New System.Drawing.Size(131, 26)
        Me.efatraporprnt.TabIndex = 187
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(17, 186)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(129, 16)
        Me.LabelControl11.TabIndex = 185
        Me.LabelControl11.Text = "EFatura Rapor Dosyası"
        '
        'efatrapor
        '
        Me.efatrapor.Location = New System.Drawing.Point(232, 183)
        Me.efatrapor.Margin = New System.Windows.Forms.Padding(2)
        Me.efatrapor.Name = "efatrapor"
        Me.efatrapor.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.efatrapor.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.efatrapor.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.efatrapor.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.efatrapor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(CType(2, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.efatrapor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.efatrapor.Size = New System.Drawing.Size(191, 22)
        Me.efatrapor.TabIndex = 186
        Me.efatrapor.TabStop = False
        '
        'LabelControl32
        '
        Me.LabelControl32.Location = New System.Drawing.Point(17, 39)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(131, 16)
        Me.LabelControl32.TabIndex = 161
        Me.LabelControl32.Text = "Bilgi Fişi Rapor Dosyası"
        '
        'bilgifisoto
        '
        Me.bilgifisoto.Location = New System.Drawing.Point(232, 63)
        Me.bilgifisoto.Name = "bilgifisoto"
        Me.bilgifisoto.Properties.Caption = "Bilgi Fişi Otomatik Olarak Yazdırılsın"
        Me.bilgifisoto.Properties.NullText = "0"
        Me.bilgifisoto.Properties.ValueChecked = "1"
        Me.bilgifisoto.Properties.ValueGrayed = ""
        Me.bilgifisoto.Properties.ValueUnchecked = "0"
        Me.bilgifisoto.Size = New System.Drawing.Size(236, 20)
        Me.bilgifisoto.TabIndex = 184
        '
        'bilgifis
        '
        Me.bilgifis.Location = New System.Drawing.Point(232, 36)
        Me.bilgifis.Margin = New System.Windows.Forms.Padding(2)
        Me.bilgifis.Name = "bilgifis"
        Me.bilgifis.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.bilgifis.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bilgifis.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bilgifis.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bilgifis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(CType(2, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.bilgifis.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.bilgifis.Size = New System.Drawing.Size(191, 22)
        Me.bilgifis.TabIndex = 162
        Me.bilgifis.TabStop = False
        '
        'fatfisraporprnt
        '
        Me.fatfisraporprnt.EditValue = "0"
        Me.fatfisraporprnt.Location = New System.Drawing.Point(425, 87)
        Me.fatfisraporprnt.Margin = New System.Windows.Forms.Padding(0)
        Me.fatfisraporprnt.Name = "fatfisraporprnt"
        Me.fatfisraporprnt.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fatfisraporprnt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fatfisraporprnt.Properties.Appearance.Options.UseBackColor = True
        Me.fatfisraporprnt.Properties.Appearance.Options.UseFont = True
        Me.fatfisraporprnt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.fatfisraporprnt.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "Ekran"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Yazıcı")})
        Me.fatfisraporprnt.Properties.NullText = "0"
        Me.fatfisraporprnt.Size = New System.Drawing.Size(131, 26)
        Me.fatfisraporprnt.TabIndex = 182
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(17, 91)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(122, 16)
        Me.LabelControl21.TabIndex = 163
        Me.LabelControl21.Text = "Fatura Rapor Dosyası"
        '
        'bilgifisprnt
        '
        Me.bilgifisprnt.EditValue = "0"
        Me.bilgifisprnt.Location = New System.Drawing.Point(425, 33)
        Me.bilgifisprnt.Margin = New System.Windows.Forms.Padding(0)
        Me.bilgifisprnt.Name = "bilgifisprnt"
        Me.bilgifisprnt.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.bilgifisprnt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.bilgifisprnt.Properties.Appearance.Options.UseBackColor = True
        Me.bilgifisprnt.Properties.Appearance.Options.UseFont = True
        Me.bilgifisprnt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.bilgifisprnt.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "Ekran"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Yazıcı")})
        Me.bilgifisprnt.Properties.NullText = "0"
        Me.bilgifisprnt.Size = New System.Drawing.Size(131, 25)
        Me.bilgifisprnt.TabIndex = 179
        '
        'fatfisrapor
        '
        Me.fatfisrapor.Location = New System.Drawing.Point(232, 88)
        Me.fatfisrapor.Margin = New System.Windows.Forms.Padding(2)
        Me.fatfisrapor.Name = "fatfisrapor"
        Me.fatfisrapor.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.fatfisrapor.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fatfisrapor.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.fatfisrapor.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.fatfisrapor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(CType(2, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.fatfisrapor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.fatfisrapor.Size = New System.Drawing.Size(191, 22)
        Me.fatfisrapor.TabIndex = 164
        Me.fatfisrapor.TabStop = False
        '
        'LabelControl35
        '
        Me.LabelControl35.Location = New System.Drawing.Point(17, 142)
        Me.LabelControl35.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(169, 16)
        Me.LabelControl35.TabIndex = 168
        Me.LabelControl35.Text = "Fatura Yazdırma Kopya Sayısı"
        '
        'fatsatiradet
        '
        Me.fatsatiradet.EditValue = "15"
        Me.fatsatiradet.Location = New System.Drawing.Point(232, 115)
        Me.fatsatiradet.Margin = New System.Windows.Forms.Padding(2)
        Me.fatsatiradet.Name = "fatsatiradet"
        Me.fatsatiradet.Properties.Mask.EditMask = "d"
        Me.fatsatiradet.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.fatsatiradet.Properties.MaxLength = 3
        Me.fatsatiradet.Size = New System.Drawing.Size(47, 22)
        Me.fatsatiradet.TabIndex = 165
        '
        'LabelControl34
        '
        Me.LabelControl34.Location = New System.Drawing.Point(17, 117)
        Me.LabelControl34.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(161, 16)
        Me.LabelControl34.TabIndex = 167
        Me.LabelControl34.Text = "Fatura Yazdırma Satır Adedi"
        '
        'fatnusha
        '
        Me.fatnusha.EditValue = "0"
        Me.fatnusha.Location = New System.Drawing.Point(232, 140)
        Me.fatnusha.Margin = New System.Windows.Forms.Padding(2)
        Me.fatnusha.Name = "fatnusha"
        Me.fatnusha.Properties.Mask.EditMask = "d"
        Me.fatnusha.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.fatnusha.Properties.MaxLength = 3
        Me.fatnusha.Size = New System.Drawing.Size(47, 22)
        Me.fatnusha.TabIndex = 166
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton6)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton5)
        Me.XtraTabPage2.Controls.Add(Me.barkodcek)
        Me.XtraTabPage2.Controls.Add(Me.satcekmece)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl30)
        Me.XtraTabPage2.Controls.Add(Me.fislimittutar)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox3)
        Me.XtraTabPage2.Controls.Add(Me.groupBox1)
        Me.XtraTabPage2.Controls.Add(Me.onflag)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox8)
        Me.XtraTabPage2.Controls.Add(Me.groupBox2)
        Me.XtraTabPage2.Image = CType(resources.GetObject("XtraTabPage2.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1197, 445)
        Me.XtraTabPage2.Text = "Yazarkasa Ayarları"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.ImageOptions.Image = CType(resources.GetObject("SimpleButton6.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton6.Location = New System.Drawing.Point(176, 44)
        Me.SimpleButton6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(164, 41)
        Me.SimpleButton6.TabIndex = 236
        Me.SimpleButton6.TabStop = False
        Me.SimpleButton6.Text = "Cihaz Eşleştirme"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.ImageOptions.Image = CType(resources.GetObject("SimpleButton5.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton5.Location = New System.Drawing.Point(6, 44)
        Me.SimpleButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(164, 41)
        Me.SimpleButton5.TabIndex = 235
        Me.SimpleButton5.TabStop = False
        Me.SimpleButton5.Text = "Server Connect"
        '
        'barkodcek
        '
        Me.barkodcek.Location = New System.Drawing.Point(230, 305)
        Me.barkodcek.Name = "barkodcek"
        Me.barkodcek.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.barkodcek.Properties.Appearance.Options.UseFont = True
        Me.barkodcek.Properties.Caption = "Ürünlerin Barkodunu Yazdır"
        Me.barkodcek.Properties.NullText = "0"
        Me.barkodcek.Properties.ValueChecked = "1"
        Me.barkodcek.Properties.ValueGrayed = ""
        Me.barkodcek.Properties.ValueUnchecked = "0"
        Me.barkodcek.Size = New System.Drawing.Size(191, 20)
        Me.barkodcek.TabIndex = 234
        '
        'satcekmece
        '
        Me.satcekmece.Location = New System.Drawing.Point(6, 305)
        Me.satcekmece.Name = "satcekmece"
        Me.satcekmece.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.satcekmece.Properties.Appearance.Options.UseFont = True
        Me.satcekmece.Properties.Caption = "Satış Sonunda Çekmece Aç"
        Me.satcekmece.Properties.NullText = "0"
        Me.satcekmece.Properties.ValueChecked = "1"
        Me.satcekmece.Properties.ValueGrayed = ""
        Me.satcekmece.Properties.ValueUnchecked = "0"
        Me.satcekmece.Size = New System.Drawing.Size(190, 20)
        Me.satcekmece.TabIndex = 232
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(8, 278)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl30.TabIndex = 230
        Me.LabelControl30.Text = "Fiş Limiti:"
        '
        'fislimittutar
        '
        Me.fislimittutar.EditValue = "1200"
        Me.fislimittutar.Location = New System.Drawing.Point(68, 275)
        Me.fislimittutar.Margin = New System.Windows.Forms.Padding(2)
        Me.fislimittutar.Name = "fislimittutar"
        Me.fislimittutar.Properties.Mask.EditMask = "f0"
        Me.fislimittutar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.fislimittutar.Properties.MaxLength = 10
        Me.fislimittutar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fislimittutar.Size = New System.Drawing.Size(62, 22)
        Me.fislimittutar.TabIndex = 231
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.bankdef)
        Me.GroupBox3.Controls.Add(Me.rposbanka10)
        Me.GroupBox3.Controls.Add(Me.rposbanka9)
        Me.GroupBox3.Controls.Add(Me.rposbanka8)
        Me.GroupBox3.Controls.Add(Me.rposbanka7)
        Me.GroupBox3.Controls.Add(Me.rposbanka6)
        Me.GroupBox3.Controls.Add(Me.rposbanka5)
        Me.GroupBox3.Controls.Add(Me.rposbanka4)
        Me.GroupBox3.Controls.Add(Me.rposbanka3)
        Me.GroupBox3.Controls.Add(Me.rposbanka2)
        Me.GroupBox3.Controls.Add(Me.rposbanka1)
        Me.GroupBox3.Controls.Add(Me.posbanka10)
        Me.GroupBox3.Controls.Add(Me.posbanka9)
        Me.GroupBox3.Controls.Add(Me.posbanka8)
        Me.GroupBox3.Controls.Add(Me.posbanka7)
        Me.GroupBox3.Controls.Add(Me.posbanka6)
        Me.GroupBox3.Controls.Add(Me.posbanka5)
        Me.GroupBox3.Controls.Add(Me.posbanka4)
        Me.GroupBox3.Controls.Add(Me.posbanka3)
        Me.GroupBox3.Controls.Add(Me.posbanka2)
        Me.GroupBox3.Controls.Add(Me.posbanka1)
        Me.GroupBox3.Controls.Add(Me.LabelControl3)
        Me.GroupBox3.Controls.Add(Me.LabelControl9)
        Me.GroupBox3.Location = New System.Drawing.Point(427, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(763, 329)
        Me.GroupBox3.TabIndex = 229
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Banka Eşleştirmesi"
        '
        'bankdef
        '
        Me.bankdef.EditValue = "1"
        Me.bankdef.Location = New System.Drawing.Point(686, 42)
        Me.bankdef.Name = "bankdef"
        Me.bankdef.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bankdef.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "Default"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Default"), New DevExpress.XtraEditors.Controls.RadioGroupItem("3", "Default"), New DevExpress.XtraEditors.Controls.RadioGroupItem("4", "Default"), New DevExpress.XtraEditors.Controls.RadioGroupItem("5", "Default"), New DevExpress.XtraEditors.Controls.RadioGroupItem("6", "Default"), New DevExpress.XtraEditors.Controls.RadioGroupItem("7", "Default"), New DevExpress.XtraEditors.Controls.RadioGroupItem("8", "Default"), New DevExpress.XtraEditors.Controls.RadioGroupItem("9", "Default"), New DevExpress.XtraEditors.Controls.RadioGroupItem("10", "Default")})
        Me.bankdef.Size = New System.Drawing.Size(71, 297)
        Me.bankdef.TabIndex = 253
        '
        'rposbanka10
        '
        Me.rposbanka10.Location = New System.Drawing.Point(6, 297)
        Me.rposbanka10.Name = "rposbanka10"
        Me.rposbanka10.Properties.AutoComplete = False
        Me.rposbanka10.Properties.AutoHeight = False
        Me.rposbanka10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rposbanka10.Properties.DropDownRows = 10
        Me.rposbanka10.Properties.LargeImages = Me.ımageCollection1
        Me.rposbanka10.Properties.SmallImages = Me.ımageCollection1
        Me.rposbanka10.Size = New System.Drawing.Size(353, 24)
        Me.rposbanka10.TabIndex = 252
        '
        'ımageCollection1
        '
        Me.ımageCollection1.ImageSize = New System.Drawing.Size(129, 50)
        Me.ımageCollection1.ImageStream = CType(resources.GetObject("ımageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ımageCollection1.Images.SetKeyName(0, "1-Akbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(1, "2-Garanti.jpg")
        Me.ımageCollection1.Images.SetKeyName(2, "3-Ziraat.jpg")
        Me.ımageCollection1.Images.SetKeyName(3, "4-isbankasi.jpg")
        Me.ımageCollection1.Images.SetKeyName(4, "5-yapikredi.jpg")
        Me.ımageCollection1.Images.SetKeyName(5, "6-halkbankasi.jpg")
        Me.ımageCollection1.Images.SetKeyName(6, "7-sekerbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(7, "8-vakifbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(8, "9-ptt-bank.jpg")
        Me.ımageCollection1.Images.SetKeyName(9, "10-finansbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(10, "11-teb.jpg")
        Me.ımageCollection1.Images.SetKeyName(11, "12-ingbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(12, "13-hsbc.jpg")
        Me.ımageCollection1.Images.SetKeyName(13, "14-denizbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(14, "15-turkiyefinans.jpg")
        Me.ımageCollection1.Images.SetKeyName(15, "16-odeabank.jpg")
        Me.ımageCollection1.Images.SetKeyName(16, "17-albaraka.jpg")
        Me.ımageCollection1.Images.SetKeyName(17, "18-anadolubank.jpg")
        Me.ımageCollection1.Images.SetKeyName(18, "19-kuveytturk.jpg")
        Me.ımageCollection1.Images.SetKeyName(19, "20-bankasya.jpg")
        Me.ımageCollection1.Images.SetKeyName(20, "21-illerbankasi.jpg")
        Me.ımageCollection1.Images.SetKeyName(21, "22-abank.jpg")
        Me.ımageCollection1.Images.SetKeyName(22, "23-fibabanka.jpg")
        Me.ımageCollection1.Images.SetKeyName(23, "24-aktifbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(24, "25-adabank.jpg")
        Me.ımageCollection1.Images.SetKeyName(25, "26-icbc-bank.jpg")
        Me.ımageCollection1.Images.SetKeyName(26, "27-burganbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(27, "28-arapturkbankasi.jpg")
        Me.ımageCollection1.Images.SetKeyName(28, "29-bankpozitif.jpg")
        Me.ımageCollection1.Images.SetKeyName(29, "30-creditagricole.jpg")
        Me.ımageCollection1.Images.SetKeyName(30, "31-deutschebank.jpg")
        Me.ımageCollection1.Images.SetKeyName(31, "32-dileryatirimbankasi.jpg")
        Me.ımageCollection1.Images.SetKeyName(32, "33-gsdyatirimbankasi.jpg")
        Me.ımageCollection1.Images.SetKeyName(33, "34-habibbanklimited.jpg")
        Me.ımageCollection1.Images.SetKeyName(34, "35-jpmorganchasebank.jpg")
        Me.ımageCollection1.Images.SetKeyName(35, "36-kalkinmabankasi.jpg")
        Me.ımageCollection1.Images.SetKeyName(36, "37-mellatbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(37, "38-merrilllynch.jpg")
        Me.ımageCollection1.Images.SetKeyName(38, "39-nurolbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(39, "40-royalbankofscotland.jpg")
        Me.ımageCollection1.Images.SetKeyName(40, "41-societegenerale.jpg")
        Me.ımageCollection1.Images.SetKeyName(41, "42-taibbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(42, "43-takasbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(43, "44-tskb.jpg")
        Me.ımageCollection1.Images.SetKeyName(44, "45-turkeximbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(45, "46-turkishbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(46, "47-turklandbank.jpg")
        Me.ımageCollection1.Images.SetKeyName(47, "48-westlb.jpg")
        '
        'rposbanka9
        '
        Me.rposbanka9.Location = New System.Drawing.Point(6, 268)
        Me.rposbanka9.Name = "rposbanka9"
        Me.rposbanka9.Properties.AutoComplete = False
        Me.rposbanka9.Properties.AutoHeight = False
        Me.rposbanka9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rposbanka9.Properties.DropDownRows = 10
        Me.rposbanka9.Properties.LargeImages = Me.ımageCollection1
        Me.rposbanka9.Properties.SmallImages = Me.ımageCollection1
        Me.rposbanka9.Size = New System.Drawing.Size(353, 24)
        Me.rposbanka9.TabIndex = 251
        '
        'rposbanka8
        '
        Me.rposbanka8.Location = New System.Drawing.Point(6, 240)
        Me.rposbanka8.Name = "rposbanka8"
        Me.rposbanka8.Properties.AutoComplete = False
        Me.rposbanka8.Properties.AutoHeight = False
        Me.rposbanka8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rposbanka8.Properties.DropDownRows = 10
        Me.rposbanka8.Properties.LargeImages = Me.ımageCollection1
        Me.rposbanka8.Properties.SmallImages = Me.ımageCollection1
        Me.rposbanka8.Size = New System.Drawing.Size(353, 24)
        Me.rposbanka8.TabIndex = 250
        '
        'rposbanka7
        '
        Me.rposbanka7.Location = New System.Drawing.Point(6, 213)
        Me.rposbanka7.Name = "rposbanka7"
        Me.rposbanka7.Properties.AutoComplete = False
        Me.rposbanka7.Properties.AutoHeight = False
        Me.rposbanka7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rposbanka7.Properties.DropDownRows = 10
        Me.rposbanka7.Properties.LargeImages = Me.ımageCollection1
        Me.rposbanka7.Properties.SmallImages = Me.ımageCollection1
        Me.rposbanka7.Size = New System.Drawing.Size(353, 24)
        Me.rposbanka7.TabIndex = 249
        '
        'rposbanka6
        '
        Me.rposbanka6.Location = New System.Drawing.Point(6, 185)
        Me.rposbanka6.Name = "rposbanka6"
        Me.rposbanka6.Properties.AutoComplete = False
        Me.rposbanka6.Properties.AutoHeight = False
        Me.rposbanka6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rposbanka6.Properties.DropDownRows = 10
        Me.rposbanka6.Properties.LargeImages = Me.ımageCollection1
        Me.rposbanka6.Properties.SmallImages = Me.ımageCollection1
        Me.rposbanka6.Size = New System.Drawing.Size(353, 24)
        Me.rposbanka6.TabIndex = 248
        '
        'rposbanka5
        '
        Me.rposbanka5.Location = New System.Drawing.Point(6, 157)
        Me.rposbanka5.Name = "rposbanka5"
        Me.rposbanka5.Properties.AutoComplete = False
        Me.rposbanka5.Properties.AutoHeight = False
        Me.rposbanka5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rposbanka5.Properties.DropDownRows = 10
        Me.rposbanka5.Properties.LargeImages = Me.ımageCollection1
        Me.rposbanka5.Properties.SmallImages = Me.ımageCollection1
        Me.rposbanka5.Size = New System.Drawing.Size(353, 24)
        Me.rposbanka5.TabIndex = 247
        '
        'rposbanka4
        '
        Me.rposbanka4.Location = New System.Drawing.Point(6, 130)
        Me.rposbanka4.Name = "rposbanka4"
        Me.rposbanka4.Properties.AutoComplete = False
        Me.rposbanka4.Properties.AutoHeight = False
        Me.rposbanka4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rposbanka4.Properties.DropDownRows = 10
        Me.rposbanka4.Properties.LargeImages = Me.ımageCollection1
        Me.rposbanka4.Properties.SmallImages = Me.ımageCollection1
        Me.rposbanka4.Size = New System.Drawing.Size(353, 24)
        Me.rposbanka4.TabIndex = 246
        '
        'rposbanka3
        '
        Me.rposbanka3.Location = New System.Drawing.Point(6, 100)
        Me.rposbanka3.Name = "rposbanka3"
        Me.rposbanka3.Properties.AutoComplete = False
        Me.rposbanka3.Properties.AutoHeight = False
        Me.rposbanka3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rposbanka3.Properties.DropDownRows = 10
        Me.rposbanka3.Properties.LargeImages = Me.ımageCollection1
        Me.rposbanka3.Properties.SmallImages = Me.ımageCollection1
        Me.rposbanka3.Size = New System.Drawing.Size(353, 24)
        Me.rposbanka3.TabIndex = 245
        '
        'rposbanka2
        '
        Me.rposbanka2.Location = New System.Drawing.Point(6, 72)
        Me.rposbanka2.Name = "rposbanka2"
        Me.rposbanka2.Properties.AutoComplete = False
        Me.rposbanka2.Properties.AutoHeight = False
        Me.rposbanka2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rposbanka2.Properties.DropDownRows = 10
        Me.rposbanka2.Properties.LargeImages = Me.ımageCollection1
        Me.rposbanka2.Properties.SmallImages = Me.ımageCollection1
        Me.rposbanka2.Size = New System.Drawing.Size(353, 24)
        Me.rposbanka2.TabIndex = 244
        '
        'rposbanka1
        '
        Me.rposbanka1.Location = New System.Drawing.Point(6, 45)
        Me.rposbanka1.Name = "rposbanka1"
        Me.rposbanka1.Properties.AutoComplete = False
        Me.rposbanka1.Properties.AutoHeight = False
        Me.rposbanka1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rposbanka1.Properties.DropDownRows = 10
        Me.rposbanka1.Properties.LargeImages = Me.ımageCollection1
        Me.rposbanka1.Properties.SmallImages = Me.ımageCollection1
        Me.rposbanka1.Size = New System.Drawing.Size(353, 24)
        Me.rposbanka1.TabIndex = 44
        '
        'posbanka10
        '
        Me.posbanka10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka10.FormattingEnabled = True
        Me.posbanka10.Location = New System.Drawing.Point(365, 297)
        Me.posbanka10.Name = "posbanka10"
        Me.posbanka10.Size = New System.Drawing.Size(318, 24)
        Me.posbanka10.TabIndex = 243
        '
        'posbanka9
        '
        Me.posbanka9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka9.FormattingEnabled = True
        Me.posbanka9.Location = New System.Drawing.Point(365, 269)
        Me.posbanka9.Name = "posbanka9"
        Me.posbanka9.Size = New System.Drawing.Size(318, 24)
        Me.posbanka9.TabIndex = 239
        '
        'posbanka8
        '
        Me.posbanka8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka8.FormattingEnabled = True
        Me.posbanka8.Location = New System.Drawing.Point(365, 241)
        Me.posbanka8.Name = "posbanka8"
        Me.posbanka8.Size = New System.Drawing.Size(318, 24)
        Me.posbanka8.TabIndex = 238
        '
        'posbanka7
        '
        Me.posbanka7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka7.FormattingEnabled = True
        Me.posbanka7.Location = New System.Drawing.Point(365, 214)
        Me.posbanka7.Name = "posbanka7"
        Me.posbanka7.Size = New System.Drawing.Size(318, 24)
        Me.posbanka7.TabIndex = 237
        '
        'posbanka6
        '
        Me.posbanka6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka6.FormattingEnabled = True
        Me.posbanka6.Location = New System.Drawing.Point(365, 186)
        Me.posbanka6.Name = "posbanka6"
        Me.posbanka6.Size = New System.Drawing.Size(318, 24)
        Me.posbanka6.TabIndex = 233
        '
        'posbanka5
        '
        Me.posbanka5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka5.FormattingEnabled = True
        Me.posbanka5.Location = New System.Drawing.Point(365, 158)
        Me.posbanka5.Name = "posbanka5"
        Me.posbanka5.Size = New System.Drawing.Size(318, 24)
        Me.posbanka5.TabIndex = 232
        '
        'posbanka4
        '
        Me.posbanka4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka4.FormattingEnabled = True
        Me.posbanka4.Location = New System.Drawing.Point(365, 130)
        Me.posbanka4.Name = "posbanka4"
        Me.posbanka4.Size = New System.Drawing.Size(318, 24)
        Me.posbanka4.TabIndex = 231
        '
        'posbanka3
        '
        Me.posbanka3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka3.FormattingEnabled = True
        Me.posbanka3.Location = New System.Drawing.Point(365, 102)
        Me.posbanka3.Name = "posbanka3"
        Me.posbanka3.Size = New System.Drawing.Size(318, 24)
        Me.posbanka3.TabIndex = 227
        '
        'posbanka2
        '
        Me.posbanka2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka2.FormattingEnabled = True
        Me.posbanka2.Location = New System.Drawing.Point(365, 74)
        Me.posbanka2.Name = "posbanka2"
        Me.posbanka2.Size = New System.Drawing.Size(318, 24)
        Me.posbanka2.TabIndex = 226
        '
        'posbanka1
        '
        Me.posbanka1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka1.FormattingEnabled = True
        Me.posbanka1.Location = New System.Drawing.Point(365, 46)
        Me.posbanka1.Name = "posbanka1"
        Me.posbanka1.Size = New System.Drawing.Size(318, 24)
        Me.posbanka1.TabIndex = 225
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(435, 23)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(178, 16)
        Me.LabelControl3.TabIndex = 222
        Me.LabelControl3.Text = "YazarKasa Pos Banka Hesapları"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(98, 23)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(148, 16)
        Me.LabelControl9.TabIndex = 218
        Me.LabelControl9.Text = "Rpos Kredi Kartı Hesapları"
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.listBox1)
        Me.groupBox1.Location = New System.Drawing.Point(6, 331)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(1184, 115)
        Me.groupBox1.TabIndex = 228
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "System Mesajları"
        '
        'listBox1
        '
        Me.listBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listBox1.FormattingEnabled = True
        Me.listBox1.ItemHeight = 16
        Me.listBox1.Location = New System.Drawing.Point(3, 19)
        Me.listBox1.Name = "listBox1"
        Me.listBox1.Size = New System.Drawing.Size(1178, 93)
        Me.listBox1.TabIndex = 144
        '
        'onflag
        '
        Me.onflag.Location = New System.Drawing.Point(9, 21)
        Me.onflag.Name = "onflag"
        Me.onflag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.onflag.Properties.Appearance.Options.UseFont = True
        Me.onflag.Properties.Caption = "Yazar Kasa İle Ödeme Aktif"
        Me.onflag.Properties.NullText = "0"
        Me.onflag.Properties.ValueChecked = "1"
        Me.onflag.Properties.ValueGrayed = ""
        Me.onflag.Properties.ValueUnchecked = "0"
        Me.onflag.Size = New System.Drawing.Size(236, 20)
        Me.onflag.TabIndex = 226
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox1)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 90)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(269, 55)
        Me.GroupBox8.TabIndex = 225
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Cihaz Listesi"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(7, 23)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(256, 24)
        Me.ComboBox1.TabIndex = 0
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.listBox2)
        Me.groupBox2.Location = New System.Drawing.Point(3, 151)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(269, 122)
        Me.groupBox2.TabIndex = 224
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Kdv Departman Bilgileri"
        '
        'listBox2
        '
        Me.listBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listBox2.Enabled = False
        Me.listBox2.FormattingEnabled = True
        Me.listBox2.ItemHeight = 16
        Me.listBox2.Location = New System.Drawing.Point(3, 19)
        Me.listBox2.Name = "listBox2"
        Me.listBox2.Size = New System.Drawing.Size(263, 100)
        Me.listBox2.TabIndex = 149
        '
        'SimpleButton3
        '
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton3.Location = New System.Drawing.Point(4, 501)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(129, 32)
        Me.SimpleButton3.TabIndex = 44
        Me.SimpleButton3.TabStop = False
        Me.SimpleButton3.Text = "Ayarları Yedekle"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.ImageOptions.Image = CType(resources.GetObject("SimpleButton7.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton7.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton7.Location = New System.Drawing.Point(139, 501)
        Me.SimpleButton7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(101, 32)
        Me.SimpleButton7.TabIndex = 45
        Me.SimpleButton7.TabStop = False
        Me.SimpleButton7.Text = "Geri Yükle"
        '
        'ftpliste
        '
        Me.ftpliste.Cursor = System.Windows.Forms.Cursors.Default
        Me.ftpliste.Dock = System.Windows.Forms.DockStyle.Top
        Me.ftpliste.Location = New System.Drawing.Point(2, 25)
        Me.ftpliste.Name = "ftpliste"
        Me.ftpliste.Size = New System.Drawing.Size(206, 157)
        Me.ftpliste.TabIndex = 47
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.SimpleButton9)
        Me.GroupControl3.Controls.Add(Me.SimpleButton8)
        Me.GroupControl3.Controls.Add(Me.ftpliste)
        Me.GroupControl3.Location = New System.Drawing.Point(246, 312)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(210, 230)
        Me.GroupControl3.TabIndex = 48
        Me.GroupControl3.Text = "Yedekler"
        Me.GroupControl3.Visible = False
        '
        'SimpleButton9
        '
        Me.SimpleButton9.ImageOptions.Image = CType(resources.GetObject("SimpleButton9.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton9.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton9.Location = New System.Drawing.Point(167, 0)
        Me.SimpleButton9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(41, 24)
        Me.SimpleButton9.TabIndex = 49
        Me.SimpleButton9.TabStop = False
        '
        'SimpleButton8
        '
        Me.SimpleButton8.ImageOptions.Image = CType(resources.GetObject("SimpleButton8.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton8.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton8.Location = New System.Drawing.Point(5, 189)
        Me.SimpleButton8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(200, 32)
        Me.SimpleButton8.TabIndex = 48
        Me.SimpleButton8.TabStop = False
        Me.SimpleButton8.Text = "Geri Yükle"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SimpleButton10)
        Me.Panel1.Controls.Add(Me.servissifretex)
        Me.Panel1.Controls.Add(Me.LabelControl22)
        Me.Panel1.Location = New System.Drawing.Point(476, 419)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(335, 123)
        Me.Panel1.TabIndex = 49
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SimpleButton10.ImageOptions.Image = CType(resources.GetObject("SimpleButton10.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton10.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton10.Location = New System.Drawing.Point(92, 62)
        Me.SimpleButton10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(164, 41)
        Me.SimpleButton10.TabIndex = 5112
        Me.SimpleButton10.TabStop = False
        Me.SimpleButton10.Text = "Tamam"
        '
        'servissifretex
        '
        Me.servissifretex.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.servissifretex.Location = New System.Drawing.Point(132, 25)
        Me.servissifretex.Margin = New System.Windows.Forms.Padding(1)
        Me.servissifretex.Name = "servissifretex"
        Me.servissifretex.Size = New System.Drawing.Size(124, 22)
        Me.servissifretex.TabIndex = 5111
        Me.servissifretex.TabStop = False
        '
        'LabelControl22
        '
        Me.LabelControl22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl22.Location = New System.Drawing.Point(45, 28)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl22.TabIndex = 5110
        Me.LabelControl22.Text = "Servis Şifresi"
        '
        'ayarform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1204, 542)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ayarform"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ayarlar"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.musekrancek.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.musekran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mgzno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ayar_kasa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.earfatno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.earfatturno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.efatno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.efatturno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fatno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fatturno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.efatcari.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.gnctime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServerPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServerUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServerPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serverip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.iadecek.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iadeurunprnt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iadebilgifisi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iadefisraporprnt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iadefisrapor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.efatycraporprnt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.efatycrapor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.earraporprnt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.earrapor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.efatraporprnt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.efatrapor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bilgifisoto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bilgifis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fatfisraporprnt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bilgifisprnt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fatfisrapor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fatsatiradet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fatnusha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.barkodcek.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.satcekmece.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fislimittutar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.bankdef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rposbanka10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ımageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rposbanka9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rposbanka8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rposbanka7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rposbanka6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rposbanka5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rposbanka4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rposbanka3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rposbanka2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rposbanka1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        CType(Me.onflag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.groupBox2.ResumeLayout(False)
        CType(Me.ftpliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.servissifretex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
