Partial Class satisform
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(satisform))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.usercombo = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.sifretex = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton21 = New DevExpress.XtraEditors.SimpleButton()
        Me.iccpanel = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.okctimer = New System.Windows.Forms.Timer(Me.components)
        Me.baryoktimer = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ımageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.resimeklemenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.resimsilmenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.kisayolsil = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton26 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton25 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton24 = New DevExpress.XtraEditors.SimpleButton()
        Me.email = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.unvan = New DevExpress.XtraEditors.MemoEdit()
        Me.adres = New DevExpress.XtraEditors.MemoEdit()
        Me.il = New DevExpress.XtraEditors.TextEdit()
        Me.vd = New DevExpress.XtraEditors.TextEdit()
        Me.vno = New DevExpress.XtraEditors.TextEdit()
        Me.tel = New DevExpress.XtraEditors.TextEdit()
        Me.yetkili = New DevExpress.XtraEditors.TextEdit()
        Me.ckod = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.EfatCek = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.caributton = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.efatpic = New System.Windows.Forms.PictureBox()
        Me.earsivpic = New System.Windows.Forms.PictureBox()
        Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.HmLastText = New DevExpress.XtraEditors.LabelControl()
        Me.HmMainText = New DevExpress.XtraEditors.MemoEdit()
        Me.Hmbuttonarti = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbuttonyuzde = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbuttoneksi = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbuttoncarpi = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbuttonbolu = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbuttonvirgul = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbuttonsil = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbutton0 = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbutton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbuttonesit = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbutton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbutton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbutton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbutton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbutton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbutton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbutton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmbutton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton23 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.Hlist = New System.Windows.Forms.ListView()
        Me.defpic = New System.Windows.Forms.PictureBox()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.topcek = New DevExpress.XtraEditors.CheckEdit()
        Me.sat2 = New DevExpress.XtraEditors.CheckEdit()
        Me.sat1 = New DevExpress.XtraEditors.CheckEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.belno = New DevExpress.XtraEditors.TextEdit()
        Me.fisno = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FatDate = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.hediyeceklabel = New System.Windows.Forms.Label()
        Me.sonfistutartex = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.iadecek = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton38 = New DevExpress.XtraEditors.SimpleButton()
        Me.Hmcontrol = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.kapalicek = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.departmantex = New System.Windows.Forms.Label()
        Me.PopupContainerControl2 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.miktartex = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton17 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton20 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton19 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.netlabel2 = New DevExpress.XtraEditors.LabelControl()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.kdvlabel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.indlabel = New System.Windows.Forms.Label()
        Me.toplabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SimpleButton22 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.barkodtex = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton18 = New DevExpress.XtraEditors.SimpleButton()
        Me.PopupContainerEdit1 = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton32 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.kasaacilistimer = New System.Windows.Forms.Timer(Me.components)
        Me.hediyecektimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.usercombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sifretex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.iccpanel.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.email.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.unvan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.il.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yetkili.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EfatCek.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.efatpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.earsivpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl1.SuspendLayout()
        CType(Me.HmMainText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.defpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.topcek.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sat2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sat1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fisno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FatDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FatDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.iadecek.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hmcontrol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kapalicek.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PopupContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl2.SuspendLayout()
        CType(Me.miktartex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barkodtex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.GroupControl4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1330, 645)
        Me.Panel2.TabIndex = 5170
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(3, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1383, 42)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "|"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label3.Visible = False
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Image = CType(resources.GetObject("GroupControl4.AppearanceCaption.Image"), System.Drawing.Image)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseImage = True
        Me.GroupControl4.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl4.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl4.Controls.Add(Me.usercombo)
        Me.GroupControl4.Controls.Add(Me.LabelControl9)
        Me.GroupControl4.Controls.Add(Me.LabelControl8)
        Me.GroupControl4.Controls.Add(Me.PictureBox1)
        Me.GroupControl4.Controls.Add(Me.sifretex)
        Me.GroupControl4.Controls.Add(Me.SimpleButton21)
        Me.GroupControl4.Location = New System.Drawing.Point(448, 53)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(434, 424)
        Me.GroupControl4.TabIndex = 5
        Me.GroupControl4.Text = "  Giriş"
        '
        'usercombo
        '
        Me.usercombo.Location = New System.Drawing.Point(144, 257)
        Me.usercombo.Name = "usercombo"
        Me.usercombo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.usercombo.Properties.Appearance.Options.UseFont = True
        Me.usercombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.usercombo.Size = New System.Drawing.Size(227, 28)
        Me.usercombo.TabIndex = 5157
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(59, 260)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(79, 21)
        Me.LabelControl9.TabIndex = 5156
        Me.LabelControl9.Text = "Kullanıcı:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(59, 296)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(60, 21)
        Me.LabelControl8.TabIndex = 5155
        Me.LabelControl8.Text = "Parola:"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(59, 44)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(321, 187)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'sifretex
        '
        Me.sifretex.EditValue = ""
        Me.sifretex.Location = New System.Drawing.Point(144, 293)
        Me.sifretex.Margin = New System.Windows.Forms.Padding(0)
        Me.sifretex.Name = "sifretex"
        Me.sifretex.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.sifretex.Properties.Appearance.Options.UseFont = True
        Me.sifretex.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.sifretex.Size = New System.Drawing.Size(227, 28)
        Me.sifretex.TabIndex = 4
        '
        'SimpleButton21
        '
        Me.SimpleButton21.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton21.Appearance.Options.UseFont = True
        Me.SimpleButton21.Appearance.Options.UseForeColor = True
        Me.SimpleButton21.ImageOptions.Image = CType(resources.GetObject("SimpleButton21.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton21.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton21.Location = New System.Drawing.Point(144, 335)
        Me.SimpleButton21.Margin = New System.Windows.Forms.Padding(1)
        Me.SimpleButton21.Name = "SimpleButton21"
        Me.SimpleButton21.Size = New System.Drawing.Size(227, 42)
        Me.SimpleButton21.TabIndex = 5154
        Me.SimpleButton21.TabStop = False
        Me.SimpleButton21.Text = "Giriş"
        '
        'iccpanel
        '
        Me.iccpanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iccpanel.BackColor = System.Drawing.Color.Red
        Me.iccpanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.iccpanel.Controls.Add(Me.Label21)
        Me.iccpanel.Location = New System.Drawing.Point(0, 0)
        Me.iccpanel.Name = "iccpanel"
        Me.iccpanel.Size = New System.Drawing.Size(1330, 0)
        Me.iccpanel.TabIndex = 5171
        Me.iccpanel.Visible = False
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(1328, 50)
        Me.Label21.TabIndex = 0
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'okctimer
        '
        Me.okctimer.Enabled = True
        Me.okctimer.Interval = 1000
        '
        'baryoktimer
        '
        Me.baryoktimer.Interval = 200
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ımageList1
        '
        Me.ımageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ımageList1.ImageSize = New System.Drawing.Size(72, 72)
        Me.ımageList1.TransparentColor = System.Drawing.Color.RoyalBlue
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.resimeklemenu, Me.resimsilmenu, Me.kisayolsil})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(171, 76)
        '
        'resimeklemenu
        '
        Me.resimeklemenu.Name = "resimeklemenu"
        Me.resimeklemenu.Size = New System.Drawing.Size(170, 24)
        Me.resimeklemenu.Text = "Resim Ekle"
        '
        'resimsilmenu
        '
        Me.resimsilmenu.Name = "resimsilmenu"
        Me.resimsilmenu.Size = New System.Drawing.Size(170, 24)
        Me.resimsilmenu.Text = "Resim Sil"
        '
        'kisayolsil
        '
        Me.kisayolsil.Name = "kisayolsil"
        Me.kisayolsil.Size = New System.Drawing.Size(170, 24)
        Me.kisayolsil.Text = "Kısayoldan Sil"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SplitContainerControl1)
        Me.Panel1.Controls.Add(Me.defpic)
        Me.Panel1.Controls.Add(Me.GroupControl3)
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1330, 645)
        Me.Panel1.TabIndex = 5172
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 209)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.Hlist)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1330, 436)
        Me.SplitContainerControl1.SplitterPosition = 115
        Me.SplitContainerControl1.TabIndex = 5163
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.PopupContainerControl1)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.SimpleButton23)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1209, 436)
        Me.SplitContainerControl2.SplitterPosition = 287
        Me.SplitContainerControl2.TabIndex = 5155
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.SimpleButton26)
        Me.GroupControl2.Controls.Add(Me.SimpleButton25)
        Me.GroupControl2.Controls.Add(Me.SimpleButton24)
        Me.GroupControl2.Controls.Add(Me.email)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.unvan)
        Me.GroupControl2.Controls.Add(Me.adres)
        Me.GroupControl2.Controls.Add(Me.il)
        Me.GroupControl2.Controls.Add(Me.vd)
        Me.GroupControl2.Controls.Add(Me.vno)
        Me.GroupControl2.Controls.Add(Me.tel)
        Me.GroupControl2.Controls.Add(Me.yetkili)
        Me.GroupControl2.Controls.Add(Me.ckod)
        Me.GroupControl2.Controls.Add(Me.SimpleButton5)
        Me.GroupControl2.Controls.Add(Me.EfatCek)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.caributton)
        Me.GroupControl2.Controls.Add(Me.LabelControl17)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.efatpic)
        Me.GroupControl2.Controls.Add(Me.earsivpic)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(287, 436)
        Me.GroupControl2.TabIndex = 5155
        Me.GroupControl2.Text = "Cari Bilgileri"
        '
        'SimpleButton26
        '
        Me.SimpleButton26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton26.ImageOptions.Image = CType(resources.GetObject("SimpleButton26.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton26.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton26.Location = New System.Drawing.Point(6, 398)
        Me.SimpleButton26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton26.Name = "SimpleButton26"
        Me.SimpleButton26.Size = New System.Drawing.Size(272, 30)
        Me.SimpleButton26.TabIndex = 5179
        Me.SimpleButton26.TabStop = False
        Me.SimpleButton26.Text = "İade Ürünleri Yazdır"
        '
        'SimpleButton25
        '
        Me.SimpleButton25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton25.Appearance.ForeColor = System.Drawing.Color.Firebrick
        Me.SimpleButton25.Appearance.Options.UseFont = True
        Me.SimpleButton25.Appearance.Options.UseForeColor = True
        Me.SimpleButton25.ImageOptions.Image = CType(resources.GetObject("SimpleButton25.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton25.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton25.Location = New System.Drawing.Point(138, 368)
        Me.SimpleButton25.Margin = New System.Windows.Forms.Padding(1)
        Me.SimpleButton25.Name = "SimpleButton25"
        Me.SimpleButton25.Size = New System.Drawing.Size(140, 28)
        Me.SimpleButton25.TabIndex = 5178
        Me.SimpleButton25.TabStop = False
        Me.SimpleButton25.Text = "Gün Sonu"
        '
        'SimpleButton24
        '
        Me.SimpleButton24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton24.Appearance.ForeColor = System.Drawing.Color.Firebrick
        Me.SimpleButton24.Appearance.Options.UseFont = True
        Me.SimpleButton24.Appearance.Options.UseForeColor = True
        Me.SimpleButton24.ImageOptions.Image = CType(resources.GetObject("SimpleButton24.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton24.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton24.Location = New System.Drawing.Point(6, 368)
        Me.SimpleButton24.Margin = New System.Windows.Forms.Padding(1)
        Me.SimpleButton24.Name = "SimpleButton24"
        Me.SimpleButton24.Size = New System.Drawing.Size(130, 28)
        Me.SimpleButton24.TabIndex = 5177
        Me.SimpleButton24.TabStop = False
        Me.SimpleButton24.Text = "Kasa Giderleri"
        '
        'email
        '
        Me.email.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.email.Location = New System.Drawing.Point(87, 212)
        Me.email.Margin = New System.Windows.Forms.Padding(1)
        Me.email.Name = "email"
        Me.email.Properties.MaxLength = 200
        Me.email.Size = New System.Drawing.Size(189, 22)
        Me.email.TabIndex = 5105
        Me.email.TabStop = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(6, 213)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl7.TabIndex = 5104
        Me.LabelControl7.Text = "EFat.EMail"
        '
        'unvan
        '
        Me.unvan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.unvan.Location = New System.Drawing.Point(87, 56)
        Me.unvan.Name = "unvan"
        Me.unvan.Properties.MaxLength = 80
        Me.unvan.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.unvan.Size = New System.Drawing.Size(189, 52)
        Me.unvan.TabIndex = 5103
        '
        'adres
        '
        Me.adres.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adres.Location = New System.Drawing.Point(87, 265)
        Me.adres.Name = "adres"
        Me.adres.Properties.MaxLength = 80
        Me.adres.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.adres.Size = New System.Drawing.Size(189, 52)
        Me.adres.TabIndex = 5102
        '
        'il
        '
        Me.il.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.il.Location = New System.Drawing.Point(87, 237)
        Me.il.Margin = New System.Windows.Forms.Padding(1)
        Me.il.Name = "il"
        Me.il.Properties.MaxLength = 200
        Me.il.Size = New System.Drawing.Size(189, 22)
        Me.il.TabIndex = 5101
        Me.il.TabStop = False
        '
        'vd
        '
        Me.vd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vd.Location = New System.Drawing.Point(87, 187)
        Me.vd.Margin = New System.Windows.Forms.Padding(1)
        Me.vd.Name = "vd"
        Me.vd.Properties.MaxLength = 200
        Me.vd.Size = New System.Drawing.Size(189, 22)
        Me.vd.TabIndex = 5100
        Me.vd.TabStop = False
        '
        'vno
        '
        Me.vno.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vno.Location = New System.Drawing.Point(87, 162)
        Me.vno.Margin = New System.Windows.Forms.Padding(1)
        Me.vno.Name = "vno"
        Me.vno.Properties.MaxLength = 200
        Me.vno.Size = New System.Drawing.Size(189, 22)
        Me.vno.TabIndex = 5099
        Me.vno.TabStop = False
        '
        'tel
        '
        Me.tel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tel.Location = New System.Drawing.Point(87, 137)
        Me.tel.Margin = New System.Windows.Forms.Padding(1)
        Me.tel.Name = "tel"
        Me.tel.Properties.MaxLength = 200
        Me.tel.Size = New System.Drawing.Size(189, 22)
        Me.tel.TabIndex = 5098
        Me.tel.TabStop = False
        '
        'yetkili
        '
        Me.yetkili.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.yetkili.Location = New System.Drawing.Point(87, 112)
        Me.yetkili.Margin = New System.Windows.Forms.Padding(1)
        Me.yetkili.Name = "yetkili"
        Me.yetkili.Properties.MaxLength = 200
        Me.yetkili.Size = New System.Drawing.Size(189, 22)
        Me.yetkili.TabIndex = 5097
        Me.yetkili.TabStop = False
        '
        'ckod
        '
        Me.ckod.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckod.Location = New System.Drawing.Point(87, 29)
        Me.ckod.Margin = New System.Windows.Forms.Padding(1)
        Me.ckod.Name = "ckod"
        Me.ckod.Properties.MaxLength = 200
        Me.ckod.Size = New System.Drawing.Size(189, 22)
        Me.ckod.TabIndex = 5095
        Me.ckod.TabStop = False
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.ImageOptions.Image = CType(resources.GetObject("SimpleButton5.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton5.Location = New System.Drawing.Point(176, 366)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(102, 38)
        Me.SimpleButton5.TabIndex = 5094
        Me.SimpleButton5.TabStop = False
        Me.SimpleButton5.Text = "Cari İptal"
        '
        'EfatCek
        '
        Me.EfatCek.Location = New System.Drawing.Point(6, 320)
        Me.EfatCek.Name = "EfatCek"
        Me.EfatCek.Properties.Appearance.Options.UseTextOptions = True
        Me.EfatCek.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.EfatCek.Properties.AutoHeight = False
        Me.EfatCek.Properties.Caption = "E-Fatura-EArşiv Yeni Cari"
        Me.EfatCek.Size = New System.Drawing.Size(171, 37)
        Me.EfatCek.TabIndex = 5093
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(6, 263)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl6.TabIndex = 5091
        Me.LabelControl6.Text = "Adres"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(6, 238)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl5.TabIndex = 5089
        Me.LabelControl5.Text = "Şehir"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(6, 188)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl4.TabIndex = 5087
        Me.LabelControl4.Text = "V.Dairesi"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(6, 163)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl3.TabIndex = 5085
        Me.LabelControl3.Text = "Vergi/Tc No"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(6, 138)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl2.TabIndex = 5083
        Me.LabelControl2.Text = "Telefon"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(6, 113)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl1.TabIndex = 5081
        Me.LabelControl1.Text = "Yetkili"
        '
        'caributton
        '
        Me.caributton.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.caributton.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.caributton.Appearance.Options.UseFont = True
        Me.caributton.Appearance.Options.UseForeColor = True
        Me.caributton.ImageOptions.Image = CType(resources.GetObject("caributton.ImageOptions.Image"), System.Drawing.Image)
        Me.caributton.Location = New System.Drawing.Point(5, 366)
        Me.caributton.Name = "caributton"
        Me.caributton.Size = New System.Drawing.Size(165, 38)
        Me.caributton.TabIndex = 86
        Me.caributton.TabStop = False
        Me.caributton.Text = "Cari Kartları (F5)"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(6, 31)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl17.TabIndex = 46
        Me.LabelControl17.Text = "Cari Kodu"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(6, 57)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(38, 16)
        Me.LabelControl16.TabIndex = 47
        Me.LabelControl16.Text = "Ünvanı"
        '
        'efatpic
        '
        Me.efatpic.Enabled = False
        Me.efatpic.Image = CType(resources.GetObject("efatpic.Image"), System.Drawing.Image)
        Me.efatpic.Location = New System.Drawing.Point(182, 322)
        Me.efatpic.Name = "efatpic"
        Me.efatpic.Size = New System.Drawing.Size(94, 38)
        Me.efatpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.efatpic.TabIndex = 48
        Me.efatpic.TabStop = False
        Me.efatpic.Visible = False
        '
        'earsivpic
        '
        Me.earsivpic.Image = CType(resources.GetObject("earsivpic.Image"), System.Drawing.Image)
        Me.earsivpic.Location = New System.Drawing.Point(182, 322)
        Me.earsivpic.Name = "earsivpic"
        Me.earsivpic.Size = New System.Drawing.Size(94, 38)
        Me.earsivpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.earsivpic.TabIndex = 5079
        Me.earsivpic.TabStop = False
        Me.earsivpic.Visible = False
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PopupContainerControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.PopupContainerControl1.Controls.Add(Me.HmLastText)
        Me.PopupContainerControl1.Controls.Add(Me.HmMainText)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbuttonarti)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbuttonyuzde)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbuttoneksi)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbuttoncarpi)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbuttonbolu)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbuttonvirgul)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbuttonsil)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbutton0)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbutton1)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbuttonesit)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbutton2)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbutton9)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbutton3)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbutton8)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbutton4)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbutton7)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbutton5)
        Me.PopupContainerControl1.Controls.Add(Me.Hmbutton6)
        Me.PopupContainerControl1.Location = New System.Drawing.Point(42, 141)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New System.Drawing.Size(370, 470)
        Me.PopupContainerControl1.TabIndex = 5175
        Me.PopupContainerControl1.UseDisabledStatePainter = False
        '
        'HmLastText
        '
        Me.HmLastText.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.HmLastText.Appearance.Options.UseFont = True
        Me.HmLastText.Appearance.Options.UseTextOptions = True
        Me.HmLastText.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.HmLastText.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.HmLastText.Location = New System.Drawing.Point(5, 79)
        Me.HmLastText.Margin = New System.Windows.Forms.Padding(1)
        Me.HmLastText.Name = "HmLastText"
        Me.HmLastText.Size = New System.Drawing.Size(267, 35)
        Me.HmLastText.TabIndex = 5043
        Me.HmLastText.Text = "0"
        '
        'HmMainText
        '
        Me.HmMainText.EditValue = ""
        Me.HmMainText.Location = New System.Drawing.Point(5, 5)
        Me.HmMainText.Name = "HmMainText"
        Me.HmMainText.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.HmMainText.Properties.Appearance.Options.UseFont = True
        Me.HmMainText.Size = New System.Drawing.Size(358, 65)
        Me.HmMainText.TabIndex = 5042
        '
        'Hmbuttonarti
        '
        Me.Hmbuttonarti.AllowFocus = False
        Me.Hmbuttonarti.Appearance.Font = New System.Drawing.Font("Arial", 20.0!)
        Me.Hmbuttonarti.Appearance.Options.UseFont = True
        Me.Hmbuttonarti.Location = New System.Drawing.Point(278, 187)
        Me.Hmbuttonarti.Name = "Hmbuttonarti"
        Me.Hmbuttonarti.Size = New System.Drawing.Size(85, 135)
        Me.Hmbuttonarti.TabIndex = 5041
        Me.Hmbuttonarti.TabStop = False
        Me.Hmbuttonarti.Text = "+"
        '
        'Hmbuttonyuzde
        '
        Me.Hmbuttonyuzde.AllowFocus = False
        Me.Hmbuttonyuzde.Appearance.Font = New System.Drawing.Font("Arial", 20.0!)
        Me.Hmbuttonyuzde.Appearance.Options.UseFont = True
        Me.Hmbuttonyuzde.Location = New System.Drawing.Point(5, 118)
        Me.Hmbuttonyuzde.Name = "Hmbuttonyuzde"
        Me.Hmbuttonyuzde.Size = New System.Drawing.Size(85, 65)
        Me.Hmbuttonyuzde.TabIndex = 5040
        Me.Hmbuttonyuzde.TabStop = False
        Me.Hmbuttonyuzde.Text = "%"
        '
        'Hmbuttoneksi
        '
        Me.Hmbuttoneksi.AllowFocus = False
        Me.Hmbuttoneksi.Appearance.Font = New System.Drawing.Font("Arial", 20.0!)
        Me.Hmbuttoneksi.Appearance.Options.UseFont = True
        Me.Hmbuttoneksi.Location = New System.Drawing.Point(278, 118)
        Me.Hmbuttoneksi.Name = "Hmbuttoneksi"
        Me.Hmbuttoneksi.Size = New System.Drawing.Size(85, 65)
        Me.Hmbuttoneksi.TabIndex = 5039
        Me.Hmbuttoneksi.TabStop = False
        Me.Hmbuttoneksi.Text = "-"
        '
        'Hmbuttoncarpi
        '
        Me.Hmbuttoncarpi.AllowFocus = False
        Me.Hmbuttoncarpi.Appearance.Font = New System.Drawing.Font("Arial", 20.0!)
        Me.Hmbuttoncarpi.Appearance.Options.UseFont = True
        Me.Hmbuttoncarpi.Location = New System.Drawing.Point(187, 118)
        Me.Hmbuttoncarpi.Name = "Hmbuttoncarpi"
        Me.Hmbuttoncarpi.Size = New System.Drawing.Size(85, 65)
        Me.Hmbuttoncarpi.TabIndex = 5038
        Me.Hmbuttoncarpi.TabStop = False
        Me.Hmbuttoncarpi.Text = "x"
        '
        'Hmbuttonbolu
        '
        Me.Hmbuttonbolu.AllowFocus = False
        Me.Hmbuttonbolu.Appearance.Font = New System.Drawing.Font("Arial", 20.0!)
        Me.Hmbuttonbolu.Appearance.Options.UseFont = True
        Me.Hmbuttonbolu.Location = New System.Drawing.Point(96, 118)
        Me.Hmbuttonbolu.Name = "Hmbuttonbolu"
        Me.Hmbuttonbolu.Size = New System.Drawing.Size(85, 65)
        Me.Hmbuttonbolu.TabIndex = 5037
        Me.Hmbuttonbolu.TabStop = False
        Me.Hmbuttonbolu.Text = "÷"
        '
        'Hmbuttonvirgul
        '
        Me.Hmbuttonvirgul.AllowFocus = False
        Me.Hmbuttonvirgul.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Hmbuttonvirgul.Appearance.Options.UseFont = True
        Me.Hmbuttonvirgul.Location = New System.Drawing.Point(187, 400)
        Me.Hmbuttonvirgul.Name = "Hmbuttonvirgul"
        Me.Hmbuttonvirgul.Size = New System.Drawing.Size(85, 65)
        Me.Hmbuttonvirgul.TabIndex = 107
        Me.Hmbuttonvirgul.TabStop = False
        Me.Hmbuttonvirgul.Text = ","
        '
        'Hmbuttonsil
        '
        Me.Hmbuttonsil.AllowFocus = False
        Me.Hmbuttonsil.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Hmbuttonsil.Appearance.Options.UseFont = True
        Me.Hmbuttonsil.ImageOptions.Image = CType(resources.GetObject("Hmbuttonsil.ImageOptions.Image"), System.Drawing.Image)
        Me.Hmbuttonsil.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.Hmbuttonsil.Location = New System.Drawing.Point(278, 76)
        Me.Hmbuttonsil.Name = "Hmbuttonsil"
        Me.Hmbuttonsil.Size = New System.Drawing.Size(85, 39)
        Me.Hmbuttonsil.TabIndex = 121
        Me.Hmbuttonsil.TabStop = False
        '
        'Hmbutton0
        '
        Me.Hmbutton0.AllowFocus = False
        Me.Hmbutton0.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Hmbutton0.Appearance.Options.UseFont = True
        Me.Hmbutton0.Location = New System.Drawing.Point(5, 400)
        Me.Hmbutton0.Name = "Hmbutton0"
        Me.Hmbutton0.Size = New System.Drawing.Size(176, 65)
        Me.Hmbutton0.TabIndex = 106
        Me.Hmbutton0.TabStop = False
        Me.Hmbutton0.Text = "0"
        '
        'Hmbutton1
        '
        Me.Hmbutton1.AllowFocus = False
        Me.Hmbutton1.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Hmbutton1.Appearance.Options.UseFont = True
        Me.Hmbutton1.Location = New System.Drawing.Point(5, 329)
        Me.Hmbutton1.Name = "Hmbutton1"
        Me.Hmbutton1.Size = New System.Drawing.Size(85, 65)
        Me.Hmbutton1.TabIndex = 97
        Me.Hmbutton1.TabStop = False
        Me.Hmbutton1.Text = "1"
        '
        'Hmbuttonesit
        '
        Me.Hmbuttonesit.AllowFocus = False
        Me.Hmbuttonesit.Appearance.Font = New System.Drawing.Font("Arial", 20.0!)
        Me.Hmbuttonesit.Appearance.Options.UseFont = True
        Me.Hmbuttonesit.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Hmbuttonesit.Location = New System.Drawing.Point(278, 329)
        Me.Hmbuttonesit.Name = "Hmbuttonesit"
        Me.Hmbuttonesit.Size = New System.Drawing.Size(85, 136)
        Me.Hmbuttonesit.TabIndex = 110
        Me.Hmbuttonesit.TabStop = False
        Me.Hmbuttonesit.Text = "="
        '
        'Hmbutton2
        '
        Me.Hmbutton2.AllowFocus = False
        Me.Hmbutton2.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Hmbutton2.Appearance.Options.UseFont = True
        Me.Hmbutton2.Location = New System.Drawing.Point(96, 329)
        Me.Hmbutton2.Name = "Hmbutton2"
        Me.Hmbutton2.Size = New System.Drawing.Size(85, 65)
        Me.Hmbutton2.TabIndex = 98
        Me.Hmbutton2.TabStop = False
        Me.Hmbutton2.Text = "2"
        '
        'Hmbutton9
        '
        Me.Hmbutton9.AllowFocus = False
        Me.Hmbutton9.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Hmbutton9.Appearance.Options.UseFont = True
        Me.Hmbutton9.Location = New System.Drawing.Point(187, 187)
        Me.Hmbutton9.Name = "Hmbutton9"
        Me.Hmbutton9.Size = New System.Drawing.Size(85, 65)
        Me.Hmbutton9.TabIndex = 108
        Me.Hmbutton9.TabStop = False
        Me.Hmbutton9.Text = "9"
        '
        'Hmbutton3
        '
        Me.Hmbutton3.AllowFocus = False
        Me.Hmbutton3.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Hmbutton3.Appearance.Options.UseFont = True
        Me.Hmbutton3.Location = New System.Drawing.Point(187, 329)
        Me.Hmbutton3.Name = "Hmbutton3"
        Me.Hmbutton3.Size = New System.Drawing.Size(85, 65)
        Me.Hmbutton3.TabIndex = 99
        Me.Hmbutton3.TabStop = False
        Me.Hmbutton3.Text = "3"
        '
        'Hmbutton8
        '
        Me.Hmbutton8.AllowFocus = False
        Me.Hmbutton8.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Hmbutton8.Appearance.Options.UseFont = True
        Me.Hmbutton8.Location = New System.Drawing.Point(96, 187)
        Me.Hmbutton8.Name = "Hmbutton8"
        Me.Hmbutton8.Size = New System.Drawing.Size(85, 65)
        Me.Hmbutton8.TabIndex = 104
        Me.Hmbutton8.TabStop = False
        Me.Hmbutton8.Text = "8"
        '
        'Hmbutton4
        '
        Me.Hmbutton4.AllowFocus = False
        Me.Hmbutton4.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Hmbutton4.Appearance.Options.UseFont = True
        Me.Hmbutton4.Location = New System.Drawing.Point(5, 258)
        Me.Hmbutton4.Name = "Hmbutton4"
        Me.Hmbutton4.Size = New System.Drawing.Size(85, 65)
        Me.Hmbutton4.TabIndex = 100
        Me.Hmbutton4.TabStop = False
        Me.Hmbutton4.Text = "4"
        '
        'Hmbutton7
        '
        Me.Hmbutton7.AllowFocus = False
        Me.Hmbutton7.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Hmbutton7.Appearance.Options.UseFont = True
        Me.Hmbutton7.Location = New System.Drawing.Point(5, 187)
        Me.Hmbutton7.Name = "Hmbutton7"
        Me.Hmbutton7.Size = New System.Drawing.Size(85, 65)
        Me.Hmbutton7.TabIndex = 103
        Me.Hmbutton7.TabStop = False
        Me.Hmbutton7.Text = "7"
        '
        'Hmbutton5
        '
        Me.Hmbutton5.AllowFocus = False
        Me.Hmbutton5.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Hmbutton5.Appearance.Options.UseFont = True
        Me.Hmbutton5.Location = New System.Drawing.Point(96, 258)
        Me.Hmbutton5.Name = "Hmbutton5"
        Me.Hmbutton5.Size = New System.Drawing.Size(85, 65)
        Me.Hmbutton5.TabIndex = 101
        Me.Hmbutton5.TabStop = False
        Me.Hmbutton5.Text = "5"
        '
        'Hmbutton6
        '
        Me.Hmbutton6.AllowFocus = False
        Me.Hmbutton6.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Hmbutton6.Appearance.Options.UseFont = True
        Me.Hmbutton6.Location = New System.Drawing.Point(187, 258)
        Me.Hmbutton6.Name = "Hmbutton6"
        Me.Hmbutton6.Size = New System.Drawing.Size(85, 65)
        Me.Hmbutton6.TabIndex = 102
        Me.Hmbutton6.TabStop = False
        Me.Hmbutton6.Text = "6"
        '
        'SimpleButton23
        '
        Me.SimpleButton23.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton23.Appearance.ForeColor = System.Drawing.Color.Teal
        Me.SimpleButton23.Appearance.Options.UseFont = True
        Me.SimpleButton23.Appearance.Options.UseForeColor = True
        Me.SimpleButton23.ImageOptions.Image = CType(resources.GetObject("SimpleButton23.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton23.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.SimpleButton23.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton23.Location = New System.Drawing.Point(3, 3)
        Me.SimpleButton23.Name = "SimpleButton23"
        Me.SimpleButton23.Size = New System.Drawing.Size(37, 24)
        Me.SimpleButton23.TabIndex = 5155
        Me.SimpleButton23.TabStop = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemMemoEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(916, 436)
        Me.GridControl1.TabIndex = 5154
        Me.GridControl1.UseDisabledStatePainter = False
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Red
        Me.GridView1.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Options.UseTextOptions = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn10, Me.GridColumn6, Me.GridColumn11, Me.GridColumn7, Me.GridColumn23, Me.GridColumn1, Me.GridColumn8})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowQuickHideColumns = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsFind.HighlightFindResults = False
        Me.GridView1.OptionsFind.ShowClearButton = False
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsFind.ShowFindButton = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowAutoFilterRowItem = False
        Me.GridView1.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsMenu.ShowSplitItem = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowViewCaption = True
        Me.GridView1.ViewCaption = "Satış Listesi"
        Me.GridView1.ViewCaptionHeight = 35
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "Barkod"
        Me.GridColumn20.FieldName = "BARKOD"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        Me.GridColumn20.Width = 74
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "Kodu"
        Me.GridColumn2.FieldName = "MKOD"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 74
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "Cinsi"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn3.FieldName = "MACK"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 192
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        Me.RepositoryItemMemoEdit1.WordWrap = False
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "Miktar"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn4.FieldName = "MIKTAR"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 70
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "Birim"
        Me.GridColumn5.FieldName = "BIRIM"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 50
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "Birim Fiyat"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn10.FieldName = "BRFIYAT"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 5
        Me.GridColumn10.Width = 100
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "KDV"
        Me.GridColumn6.FieldName = "KDV"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 40
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "Tutar"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "TUTAR"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 7
        Me.GridColumn11.Width = 100
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "İndirim"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn7.FieldName = "IND"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 8
        Me.GridColumn7.Width = 100
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.Caption = "Kdv Tutarı"
        Me.GridColumn23.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn23.FieldName = "KDVTUTAR"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.ShowInCustomizationForm = False
        Me.GridColumn23.OptionsColumn.ShowInExpressionEditor = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 9
        Me.GridColumn23.Width = 100
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "Net Tutar"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn1.FieldName = "NETTUTAR"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 10
        Me.GridColumn1.Width = 100
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "ORJIND"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn8.FieldName = "ORJIND"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.ShowInCustomizationForm = False
        Me.GridColumn8.OptionsColumn.ShowInExpressionEditor = False
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'Hlist
        '
        Me.Hlist.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.Hlist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hlist.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Hlist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Hlist.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Hlist.ForeColor = System.Drawing.Color.Red
        Me.Hlist.HideSelection = False
        Me.Hlist.Location = New System.Drawing.Point(0, 0)
        Me.Hlist.MultiSelect = False
        Me.Hlist.Name = "Hlist"
        Me.Hlist.ShowGroups = False
        Me.Hlist.Size = New System.Drawing.Size(115, 436)
        Me.Hlist.TabIndex = 1
        Me.Hlist.UseCompatibleStateImageBehavior = False
        Me.Hlist.View = System.Windows.Forms.View.List
        '
        'defpic
        '
        Me.defpic.BackColor = System.Drawing.Color.Transparent
        Me.defpic.Image = CType(resources.GetObject("defpic.Image"), System.Drawing.Image)
        Me.defpic.Location = New System.Drawing.Point(1296, 443)
        Me.defpic.Name = "defpic"
        Me.defpic.Size = New System.Drawing.Size(70, 68)
        Me.defpic.TabIndex = 5162
        Me.defpic.TabStop = False
        Me.defpic.Visible = False
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.PictureBox2)
        Me.GroupControl3.Controls.Add(Me.topcek)
        Me.GroupControl3.Controls.Add(Me.sat2)
        Me.GroupControl3.Controls.Add(Me.sat1)
        Me.GroupControl3.Controls.Add(Me.Label7)
        Me.GroupControl3.Controls.Add(Me.Label1)
        Me.GroupControl3.Controls.Add(Me.belno)
        Me.GroupControl3.Controls.Add(Me.fisno)
        Me.GroupControl3.Controls.Add(Me.Label4)
        Me.GroupControl3.Controls.Add(Me.Label2)
        Me.GroupControl3.Controls.Add(Me.FatDate)
        Me.GroupControl3.Location = New System.Drawing.Point(4, 3)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(283, 172)
        Me.GroupControl3.TabIndex = 5156
        Me.GroupControl3.Text = "Fiş Bilgileri"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 58)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 36)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 5095
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'topcek
        '
        Me.topcek.Location = New System.Drawing.Point(87, 69)
        Me.topcek.Name = "topcek"
        Me.topcek.Properties.AllowFocused = False
        Me.topcek.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.topcek.Properties.Appearance.Options.UseFont = True
        Me.topcek.Properties.Appearance.Options.UseTextOptions = True
        Me.topcek.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.topcek.Properties.AutoHeight = False
        Me.topcek.Properties.Caption = "Toptan Fatura (F4)"
        Me.topcek.Size = New System.Drawing.Size(149, 16)
        Me.topcek.TabIndex = 5094
        Me.topcek.TabStop = False
        '
        'sat2
        '
        Me.sat2.Location = New System.Drawing.Point(182, 28)
        Me.sat2.Name = "sat2"
        Me.sat2.Properties.AllowFocused = False
        Me.sat2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sat2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.sat2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sat2.Properties.Appearance.Options.UseBackColor = True
        Me.sat2.Properties.Appearance.Options.UseFont = True
        Me.sat2.Properties.Appearance.Options.UseForeColor = True
        Me.sat2.Properties.Caption = "Satış2"
        Me.sat2.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sat2.Properties.HotTrackWhenReadOnly = False
        Me.sat2.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.sat2.Properties.PictureChecked = CType(resources.GetObject("sat2.Properties.PictureChecked"), System.Drawing.Image)
        Me.sat2.Properties.PictureUnchecked = CType(resources.GetObject("sat2.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sat2.Size = New System.Drawing.Size(80, 36)
        Me.sat2.TabIndex = 5068
        '
        'sat1
        '
        Me.sat1.EditValue = True
        Me.sat1.Location = New System.Drawing.Point(87, 28)
        Me.sat1.Name = "sat1"
        Me.sat1.Properties.AllowFocused = False
        Me.sat1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sat1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.sat1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sat1.Properties.Appearance.Options.UseBackColor = True
        Me.sat1.Properties.Appearance.Options.UseFont = True
        Me.sat1.Properties.Appearance.Options.UseForeColor = True
        Me.sat1.Properties.Caption = "Satış1"
        Me.sat1.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sat1.Properties.HotTrackWhenReadOnly = False
        Me.sat1.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.sat1.Properties.PictureChecked = CType(resources.GetObject("sat1.Properties.PictureChecked"), System.Drawing.Image)
        Me.sat1.Properties.PictureUnchecked = CType(resources.GetObject("sat1.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sat1.Size = New System.Drawing.Size(80, 36)
        Me.sat1.TabIndex = 5067
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(7, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 17)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "Satış (F1):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(7, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Fiş No:"
        '
        'belno
        '
        Me.belno.Location = New System.Drawing.Point(87, 143)
        Me.belno.Margin = New System.Windows.Forms.Padding(1)
        Me.belno.Name = "belno"
        Me.belno.Properties.MaxLength = 20
        Me.belno.Size = New System.Drawing.Size(189, 22)
        Me.belno.TabIndex = 41
        Me.belno.TabStop = False
        '
        'fisno
        '
        Me.fisno.EditValue = ""
        Me.fisno.Location = New System.Drawing.Point(87, 95)
        Me.fisno.Margin = New System.Windows.Forms.Padding(1)
        Me.fisno.Name = "fisno"
        Me.fisno.Properties.MaxLength = 16
        Me.fisno.Properties.ReadOnly = True
        Me.fisno.Size = New System.Drawing.Size(189, 22)
        Me.fisno.TabIndex = 1
        Me.fisno.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 17)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Belge No:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(7, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Tarih:"
        '
        'FatDate
        '
        Me.FatDate.EditValue = Nothing
        Me.FatDate.Enabled = False
        Me.FatDate.Location = New System.Drawing.Point(87, 119)
        Me.FatDate.Margin = New System.Windows.Forms.Padding(1)
        Me.FatDate.Name = "FatDate"
        Me.FatDate.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.FatDate.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.FatDate.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FatDate.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.FatDate.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.FatDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FatDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FatDate.Properties.CalendarTimeProperties.EditFormat.FormatString = "d"
        Me.FatDate.Properties.CalendarTimeProperties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.FatDate.Properties.CalendarTimeProperties.Mask.UseMaskAsDisplayFormat = True
        Me.FatDate.Properties.CalendarTimeProperties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.FatDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.FatDate.Properties.ShowWeekNumbers = True
        Me.FatDate.Properties.SuppressMouseEventOnOuterMouseClick = True
        Me.FatDate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.FatDate.Size = New System.Drawing.Size(140, 22)
        Me.FatDate.TabIndex = 5
        Me.FatDate.TabStop = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.hediyeceklabel)
        Me.PanelControl1.Controls.Add(Me.sonfistutartex)
        Me.PanelControl1.Controls.Add(Me.Label10)
        Me.PanelControl1.Controls.Add(Me.iadecek)
        Me.PanelControl1.Controls.Add(Me.SimpleButton38)
        Me.PanelControl1.Controls.Add(Me.Hmcontrol)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.kapalicek)
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton22)
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.barkodtex)
        Me.PanelControl1.Controls.Add(Me.SimpleButton18)
        Me.PanelControl1.Controls.Add(Me.PopupContainerEdit1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton6)
        Me.PanelControl1.Controls.Add(Me.SimpleButton32)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Location = New System.Drawing.Point(292, 3)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1038, 201)
        Me.PanelControl1.TabIndex = 5150
        '
        'hediyeceklabel
        '
        Me.hediyeceklabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hediyeceklabel.BackColor = System.Drawing.Color.Red
        Me.hediyeceklabel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.hediyeceklabel.ForeColor = System.Drawing.Color.White
        Me.hediyeceklabel.Location = New System.Drawing.Point(640, 171)
        Me.hediyeceklabel.Name = "hediyeceklabel"
        Me.hediyeceklabel.Size = New System.Drawing.Size(393, 27)
        Me.hediyeceklabel.TabIndex = 5176
        Me.hediyeceklabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.hediyeceklabel.Visible = False
        '
        'sonfistutartex
        '
        Me.sonfistutartex.BackColor = System.Drawing.Color.Transparent
        Me.sonfistutartex.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sonfistutartex.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.sonfistutartex.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sonfistutartex.Location = New System.Drawing.Point(427, 84)
        Me.sonfistutartex.Margin = New System.Windows.Forms.Padding(3)
        Me.sonfistutartex.Name = "sonfistutartex"
        Me.sonfistutartex.Size = New System.Drawing.Size(101, 23)
        Me.sonfistutartex.TabIndex = 5179
        Me.sonfistutartex.Text = "0,00"
        Me.sonfistutartex.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(345, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 16)
        Me.Label10.TabIndex = 5178
        Me.Label10.Text = "Son Fiş Tutarı:"
        '
        'iadecek
        '
        Me.iadecek.Location = New System.Drawing.Point(136, 82)
        Me.iadecek.Name = "iadecek"
        Me.iadecek.Properties.AllowFocused = False
        Me.iadecek.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.iadecek.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.iadecek.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.iadecek.Properties.Appearance.Options.UseBackColor = True
        Me.iadecek.Properties.Appearance.Options.UseFont = True
        Me.iadecek.Properties.Appearance.Options.UseForeColor = True
        Me.iadecek.Properties.Caption = "Ürün İade"
        Me.iadecek.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.iadecek.Properties.HotTrackWhenReadOnly = False
        Me.iadecek.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.iadecek.Properties.PictureChecked = CType(resources.GetObject("iadecek.Properties.PictureChecked"), System.Drawing.Image)
        Me.iadecek.Properties.PictureUnchecked = CType(resources.GetObject("iadecek.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.iadecek.Size = New System.Drawing.Size(159, 36)
        Me.iadecek.TabIndex = 5177
        '
        'SimpleButton38
        '
        Me.SimpleButton38.Appearance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton38.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.SimpleButton38.Appearance.Options.UseFont = True
        Me.SimpleButton38.Appearance.Options.UseForeColor = True
        Me.SimpleButton38.ImageOptions.Image = CType(resources.GetObject("SimpleButton38.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton38.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton38.Location = New System.Drawing.Point(549, 81)
        Me.SimpleButton38.Name = "SimpleButton38"
        Me.SimpleButton38.Size = New System.Drawing.Size(89, 75)
        Me.SimpleButton38.TabIndex = 5175
        Me.SimpleButton38.TabStop = False
        Me.SimpleButton38.Text = "Hesap Mak. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F11)"
        '
        'Hmcontrol
        '
        Me.Hmcontrol.Location = New System.Drawing.Point(549, 134)
        Me.Hmcontrol.Name = "Hmcontrol"
        Me.Hmcontrol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Hmcontrol.Properties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F2 Or System.Windows.Forms.Keys.Shift)
        Me.Hmcontrol.Properties.PopupControl = Me.PopupContainerControl1
        Me.Hmcontrol.Properties.PopupSizeable = False
        Me.Hmcontrol.Properties.ShowPopupCloseButton = False
        Me.Hmcontrol.Properties.ShowPopupShadow = False
        Me.Hmcontrol.Properties.SuppressMouseEventOnOuterMouseClick = True
        Me.Hmcontrol.Size = New System.Drawing.Size(40, 22)
        Me.Hmcontrol.TabIndex = 5176
        Me.Hmcontrol.TabStop = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.Location = New System.Drawing.Point(276, 3)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(1)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(89, 75)
        Me.SimpleButton1.TabIndex = 5174
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Text = "Tümü İptal"
        '
        'kapalicek
        '
        Me.kapalicek.Location = New System.Drawing.Point(5, 82)
        Me.kapalicek.Name = "kapalicek"
        Me.kapalicek.Properties.AllowFocused = False
        Me.kapalicek.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.kapalicek.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.kapalicek.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kapalicek.Properties.Appearance.Options.UseBackColor = True
        Me.kapalicek.Properties.Appearance.Options.UseFont = True
        Me.kapalicek.Properties.Appearance.Options.UseForeColor = True
        Me.kapalicek.Properties.Caption = "Kasa Kapalı"
        Me.kapalicek.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.kapalicek.Properties.HotTrackWhenReadOnly = False
        Me.kapalicek.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.kapalicek.Properties.PictureChecked = CType(resources.GetObject("kapalicek.Properties.PictureChecked"), System.Drawing.Image)
        Me.kapalicek.Properties.PictureUnchecked = CType(resources.GetObject("kapalicek.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.kapalicek.Size = New System.Drawing.Size(125, 36)
        Me.kapalicek.TabIndex = 5173
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.departmantex)
        Me.GroupBox1.Controls.Add(Me.PopupContainerControl2)
        Me.GroupBox1.Controls.Add(Me.netlabel2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.kdvlabel)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.indlabel)
        Me.GroupBox1.Controls.Add(Me.toplabel)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(640, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(395, 165)
        Me.GroupBox1.TabIndex = 5163
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Toplamlar"
        '
        'departmantex
        '
        Me.departmantex.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.departmantex.Location = New System.Drawing.Point(6, 19)
        Me.departmantex.Name = "departmantex"
        Me.departmantex.Size = New System.Drawing.Size(168, 138)
        Me.departmantex.TabIndex = 5163
        '
        'PopupContainerControl2
        '
        Me.PopupContainerControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.PopupContainerControl2.Controls.Add(Me.miktartex)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton17)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton20)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton16)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton7)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton19)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton8)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton15)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton9)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton14)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton10)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton13)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton11)
        Me.PopupContainerControl2.Controls.Add(Me.SimpleButton12)
        Me.PopupContainerControl2.Location = New System.Drawing.Point(50, 98)
        Me.PopupContainerControl2.Name = "PopupContainerControl2"
        Me.PopupContainerControl2.Size = New System.Drawing.Size(370, 335)
        Me.PopupContainerControl2.TabIndex = 5161
        Me.PopupContainerControl2.UseDisabledStatePainter = False
        '
        'miktartex
        '
        Me.miktartex.Location = New System.Drawing.Point(5, 5)
        Me.miktartex.Name = "miktartex"
        Me.miktartex.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.miktartex.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.miktartex.Properties.Appearance.Options.UseFont = True
        Me.miktartex.Properties.Mask.EditMask = "###,##0.00###"
        Me.miktartex.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.miktartex.Properties.MaxLength = 10
        Me.miktartex.Properties.NullText = "0"
        Me.miktartex.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.miktartex.Size = New System.Drawing.Size(267, 40)
        Me.miktartex.TabIndex = 5036
        '
        'SimpleButton17
        '
        Me.SimpleButton17.AllowFocus = False
        Me.SimpleButton17.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton17.Appearance.Options.UseFont = True
        Me.SimpleButton17.Location = New System.Drawing.Point(187, 266)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton17.TabIndex = 107
        Me.SimpleButton17.TabStop = False
        Me.SimpleButton17.Text = ","
        '
        'SimpleButton20
        '
        Me.SimpleButton20.AllowFocus = False
        Me.SimpleButton20.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton20.Appearance.Options.UseFont = True
        Me.SimpleButton20.ImageOptions.Image = CType(resources.GetObject("SimpleButton20.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton20.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SimpleButton20.Location = New System.Drawing.Point(278, 5)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Size = New System.Drawing.Size(85, 113)
        Me.SimpleButton20.TabIndex = 121
        Me.SimpleButton20.TabStop = False
        '
        'SimpleButton16
        '
        Me.SimpleButton16.AllowFocus = False
        Me.SimpleButton16.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton16.Appearance.Options.UseFont = True
        Me.SimpleButton16.Location = New System.Drawing.Point(5, 266)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(176, 65)
        Me.SimpleButton16.TabIndex = 106
        Me.SimpleButton16.TabStop = False
        Me.SimpleButton16.Text = "0"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.AllowFocus = False
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Location = New System.Drawing.Point(5, 195)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton7.TabIndex = 97
        Me.SimpleButton7.TabStop = False
        Me.SimpleButton7.Text = "1"
        '
        'SimpleButton19
        '
        Me.SimpleButton19.AllowFocus = False
        Me.SimpleButton19.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton19.Appearance.Options.UseFont = True
        Me.SimpleButton19.ImageOptions.Image = CType(resources.GetObject("SimpleButton19.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton19.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton19.Location = New System.Drawing.Point(278, 124)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Size = New System.Drawing.Size(85, 207)
        Me.SimpleButton19.TabIndex = 110
        Me.SimpleButton19.TabStop = False
        Me.SimpleButton19.Text = "Enter"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.AllowFocus = False
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Location = New System.Drawing.Point(96, 195)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton8.TabIndex = 98
        Me.SimpleButton8.TabStop = False
        Me.SimpleButton8.Text = "2"
        '
        'SimpleButton15
        '
        Me.SimpleButton15.AllowFocus = False
        Me.SimpleButton15.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton15.Appearance.Options.UseFont = True
        Me.SimpleButton15.Location = New System.Drawing.Point(187, 53)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton15.TabIndex = 108
        Me.SimpleButton15.TabStop = False
        Me.SimpleButton15.Text = "9"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.AllowFocus = False
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Location = New System.Drawing.Point(187, 195)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton9.TabIndex = 99
        Me.SimpleButton9.TabStop = False
        Me.SimpleButton9.Text = "3"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.AllowFocus = False
        Me.SimpleButton14.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton14.Appearance.Options.UseFont = True
        Me.SimpleButton14.Location = New System.Drawing.Point(96, 53)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton14.TabIndex = 104
        Me.SimpleButton14.TabStop = False
        Me.SimpleButton14.Text = "8"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.AllowFocus = False
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Location = New System.Drawing.Point(5, 124)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton10.TabIndex = 100
        Me.SimpleButton10.TabStop = False
        Me.SimpleButton10.Text = "4"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.AllowFocus = False
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Location = New System.Drawing.Point(5, 53)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton13.TabIndex = 103
        Me.SimpleButton13.TabStop = False
        Me.SimpleButton13.Text = "7"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.AllowFocus = False
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Location = New System.Drawing.Point(96, 124)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton11.TabIndex = 101
        Me.SimpleButton11.TabStop = False
        Me.SimpleButton11.Text = "5"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.AllowFocus = False
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Location = New System.Drawing.Point(187, 124)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton12.TabIndex = 102
        Me.SimpleButton12.TabStop = False
        Me.SimpleButton12.Text = "6"
        '
        'netlabel2
        '
        Me.netlabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.netlabel2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.netlabel2.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.netlabel2.Appearance.Options.UseFont = True
        Me.netlabel2.Appearance.Options.UseForeColor = True
        Me.netlabel2.Appearance.Options.UseImageAlign = True
        Me.netlabel2.Appearance.Options.UseTextOptions = True
        Me.netlabel2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.netlabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.netlabel2.Location = New System.Drawing.Point(180, 95)
        Me.netlabel2.LookAndFeel.SkinName = "Office 2013 Dark Gray"
        Me.netlabel2.Name = "netlabel2"
        Me.netlabel2.Size = New System.Drawing.Size(204, 65)
        Me.netlabel2.TabIndex = 5162
        Me.netlabel2.Text = "0,00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label6.Location = New System.Drawing.Point(192, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Toplam:"
        '
        'kdvlabel
        '
        Me.kdvlabel.BackColor = System.Drawing.Color.Transparent
        Me.kdvlabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.kdvlabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kdvlabel.Location = New System.Drawing.Point(274, 69)
        Me.kdvlabel.Margin = New System.Windows.Forms.Padding(3)
        Me.kdvlabel.Name = "kdvlabel"
        Me.kdvlabel.Size = New System.Drawing.Size(101, 23)
        Me.kdvlabel.TabIndex = 7
        Me.kdvlabel.Text = "0,00"
        Me.kdvlabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label11.Location = New System.Drawing.Point(192, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 16)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Toplam KDV:"
        '
        'indlabel
        '
        Me.indlabel.BackColor = System.Drawing.Color.Transparent
        Me.indlabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.indlabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.indlabel.Location = New System.Drawing.Point(274, 40)
        Me.indlabel.Margin = New System.Windows.Forms.Padding(3)
        Me.indlabel.Name = "indlabel"
        Me.indlabel.Size = New System.Drawing.Size(101, 23)
        Me.indlabel.TabIndex = 5
        Me.indlabel.Text = "0,00"
        Me.indlabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'toplabel
        '
        Me.toplabel.BackColor = System.Drawing.Color.Transparent
        Me.toplabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.toplabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.toplabel.Location = New System.Drawing.Point(274, 11)
        Me.toplabel.Margin = New System.Windows.Forms.Padding(3)
        Me.toplabel.Name = "toplabel"
        Me.toplabel.Size = New System.Drawing.Size(101, 23)
        Me.toplabel.TabIndex = 3
        Me.toplabel.Text = "0,00"
        Me.toplabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label9.Location = New System.Drawing.Point(192, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 16)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Toplam İndirim:"
        '
        'SimpleButton22
        '
        Me.SimpleButton22.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton22.Appearance.Options.UseFont = True
        Me.SimpleButton22.Appearance.Options.UseForeColor = True
        Me.SimpleButton22.ImageOptions.Image = CType(resources.GetObject("SimpleButton22.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton22.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton22.Location = New System.Drawing.Point(458, 3)
        Me.SimpleButton22.Margin = New System.Windows.Forms.Padding(1)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(89, 75)
        Me.SimpleButton22.TabIndex = 5156
        Me.SimpleButton22.TabStop = False
        Me.SimpleButton22.Text = "Bilgi Fişi Yazdır" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ctrl+T)"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton4.Location = New System.Drawing.Point(549, 3)
        Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(1)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(89, 75)
        Me.SimpleButton4.TabIndex = 5155
        Me.SimpleButton4.TabStop = False
        Me.SimpleButton4.Text = "Kullanıcı " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Çıkış"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label5.Location = New System.Drawing.Point(5, 137)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 17)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "Barkod / Stok Kodu"
        '
        'barkodtex
        '
        Me.barkodtex.Location = New System.Drawing.Point(139, 132)
        Me.barkodtex.Name = "barkodtex"
        Me.barkodtex.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.barkodtex.Properties.Appearance.Options.UseFont = True
        Me.barkodtex.Size = New System.Drawing.Size(260, 28)
        Me.barkodtex.TabIndex = 5094
        '
        'SimpleButton18
        '
        Me.SimpleButton18.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton18.Appearance.ForeColor = System.Drawing.Color.Teal
        Me.SimpleButton18.Appearance.Options.UseFont = True
        Me.SimpleButton18.Appearance.Options.UseForeColor = True
        Me.SimpleButton18.ImageOptions.Image = CType(resources.GetObject("SimpleButton18.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton18.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton18.Location = New System.Drawing.Point(405, 116)
        Me.SimpleButton18.Name = "SimpleButton18"
        Me.SimpleButton18.Size = New System.Drawing.Size(132, 44)
        Me.SimpleButton18.TabIndex = 5117
        Me.SimpleButton18.TabStop = False
        Me.SimpleButton18.Text = "Miktar (F12)"
        '
        'PopupContainerEdit1
        '
        Me.PopupContainerEdit1.Location = New System.Drawing.Point(405, 134)
        Me.PopupContainerEdit1.Name = "PopupContainerEdit1"
        Me.PopupContainerEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PopupContainerEdit1.Properties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F2 Or System.Windows.Forms.Keys.Shift)
        Me.PopupContainerEdit1.Properties.PopupControl = Me.PopupContainerControl2
        Me.PopupContainerEdit1.Properties.PopupSizeable = False
        Me.PopupContainerEdit1.Properties.ShowPopupCloseButton = False
        Me.PopupContainerEdit1.Properties.ShowPopupShadow = False
        Me.PopupContainerEdit1.Properties.SuppressMouseEventOnOuterMouseClick = True
        Me.PopupContainerEdit1.Size = New System.Drawing.Size(77, 22)
        Me.PopupContainerEdit1.TabIndex = 5133
        Me.PopupContainerEdit1.TabStop = False
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.ImageOptions.Image = CType(resources.GetObject("SimpleButton6.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton6.Location = New System.Drawing.Point(3, 3)
        Me.SimpleButton6.Margin = New System.Windows.Forms.Padding(1)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(89, 75)
        Me.SimpleButton6.TabIndex = 5148
        Me.SimpleButton6.TabStop = False
        Me.SimpleButton6.Text = "Kaydet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (F2)"
        '
        'SimpleButton32
        '
        Me.SimpleButton32.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton32.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton32.Appearance.Options.UseFont = True
        Me.SimpleButton32.Appearance.Options.UseForeColor = True
        Me.SimpleButton32.ImageOptions.Image = CType(resources.GetObject("SimpleButton32.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton32.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton32.Location = New System.Drawing.Point(367, 3)
        Me.SimpleButton32.Margin = New System.Windows.Forms.Padding(1)
        Me.SimpleButton32.Name = "SimpleButton32"
        Me.SimpleButton32.Size = New System.Drawing.Size(89, 75)
        Me.SimpleButton32.TabIndex = 5149
        Me.SimpleButton32.TabStop = False
        Me.SimpleButton32.Text = "Kesilen Fişler"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton3.Location = New System.Drawing.Point(185, 3)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(1)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(89, 75)
        Me.SimpleButton3.TabIndex = 5147
        Me.SimpleButton3.TabStop = False
        Me.SimpleButton3.Text = "Ürün İptal " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Delete)"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton2.Location = New System.Drawing.Point(94, 3)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(1)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(89, 75)
        Me.SimpleButton2.TabIndex = 5146
        Me.SimpleButton2.TabStop = False
        Me.SimpleButton2.Text = "Stok Kartları" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (F6)"
        '
        'kasaacilistimer
        '
        Me.kasaacilistimer.Interval = 1000
        '
        'hediyecektimer
        '
        Me.hediyecektimer.Interval = 300
        '
        'satisform
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1330, 645)
        Me.Controls.Add(Me.iccpanel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1348, 692)
        Me.Name = "satisform"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.usercombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sifretex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.iccpanel.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.email.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.unvan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.il.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yetkili.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EfatCek.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.efatpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.earsivpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        CType(Me.HmMainText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.defpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.topcek.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sat2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sat1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fisno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FatDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FatDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.iadecek.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hmcontrol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kapalicek.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PopupContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl2.ResumeLayout(False)
        CType(Me.miktartex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barkodtex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
