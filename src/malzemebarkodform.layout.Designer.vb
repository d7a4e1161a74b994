Partial Class malzemebarkodform
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ustpanel As System.Windows.Forms.Panel
    Friend WithEvents altpanel As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem11 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.barkodtext = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.DropDownButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.yerlicombo = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gruplist = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ozkod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ozkod2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ozkod3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ozkod4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ozkod5 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ustpanel = New System.Windows.Forms.Panel()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.yazadetex = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.altpanel = New System.Windows.Forms.Panel()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        Me.ustpanel.SuspendLayout()
        Me.altpanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.AllowShowToolbarsPopup = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem2, Me.BarButtonItem5, Me.BarStaticItem11, Me.BarEditItem1})
        Me.BarManager1.MaxItemId = 4
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1})
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Etiket Listesi"
        Me.BarSubItem2.Id = 0
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Fiyatı Bugün Değişen Ürünleri Ekle"
        Me.BarButtonItem5.Id = 1
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Status bar"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem11), New DevExpress.XtraBars.LinkPersistInfo(Me.BarEditItem1, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Status bar"
        '
        'BarStaticItem11
        '
        Me.BarStaticItem11.Caption = "Hazır"
        Me.BarStaticItem11.Id = 2
        Me.BarStaticItem11.Name = "BarStaticItem11"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Edit = Me.RepositoryItemProgressBar1
        Me.BarEditItem1.EditValue = 0
        Me.BarEditItem1.EditWidth = 200
        Me.BarEditItem1.Id = 3
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        Me.RepositoryItemProgressBar1.ShowTitle = True
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1180, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 636)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1180, 24)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 612)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1180, 24)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 612)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TextEdit1)
        Me.GroupBox1.Controls.Add(Me.LabelControl17)
        Me.GroupBox1.Controls.Add(Me.barkodtext)
        Me.GroupBox1.Controls.Add(Me.SimpleButton9)
        Me.GroupBox1.Controls.Add(Me.SimpleButton13)
        Me.GroupBox1.Controls.Add(Me.SimpleButton3)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.yerlicombo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.gruplist)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ozkod)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ozkod2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ozkod3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ozkod4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ozkod5)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1180, 112)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ürün Bul"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Ürün Adı / Kodu"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(110, 20)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(220, 22)
        Me.TextEdit1.TabIndex = 0
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(345, 23)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Text = "Barkod"
        '
        'barkodtext
        '
        Me.barkodtext.Location = New System.Drawing.Point(400, 20)
        Me.barkodtext.Name = "barkodtext"
        Me.barkodtext.Size = New System.Drawing.Size(170, 22)
        Me.barkodtext.TabIndex = 1
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Location = New System.Drawing.Point(585, 18)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(90, 26)
        Me.SimpleButton9.TabIndex = 2
        Me.SimpleButton9.Text = "Filtrele"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Location = New System.Drawing.Point(680, 18)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(90, 26)
        Me.SimpleButton13.TabIndex = 3
        Me.SimpleButton13.Text = "Temizle"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(785, 18)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(180, 26)
        Me.SimpleButton3.TabIndex = 4
        Me.SimpleButton3.Text = "Yeni Etiket Dosyaları"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(980, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Menşei"
        '
        'yerlicombo
        '
        Me.yerlicombo.Location = New System.Drawing.Point(1035, 20)
        Me.yerlicombo.Name = "yerlicombo"
        Me.yerlicombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.yerlicombo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Tümü", "0", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Yerli", "1", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("İthal", "2", -1)})
        Me.yerlicombo.Size = New System.Drawing.Size(130, 22)
        Me.yerlicombo.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Grup"
        '
        'gruplist
        '
        Me.gruplist.Location = New System.Drawing.Point(80, 52)
        Me.gruplist.Name = "gruplist"
        Me.gruplist.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gruplist.Size = New System.Drawing.Size(105, 22)
        Me.gruplist.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(200, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Özel Kod 1"
        '
        'ozkod
        '
        Me.ozkod.Location = New System.Drawing.Point(270, 52)
        Me.ozkod.Name = "ozkod"
        Me.ozkod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ozkod.Size = New System.Drawing.Size(105, 22)
        Me.ozkod.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(390, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Özel Kod 2"
        '
        'ozkod2
        '
        Me.ozkod2.Location = New System.Drawing.Point(460, 52)
        Me.ozkod2.Name = "ozkod2"
        Me.ozkod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ozkod2.Size = New System.Drawing.Size(105, 22)
        Me.ozkod2.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(580, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Özel Kod 3"
        '
        'ozkod3
        '
        Me.ozkod3.Location = New System.Drawing.Point(650, 52)
        Me.ozkod3.Name = "ozkod3"
        Me.ozkod3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ozkod3.Size = New System.Drawing.Size(105, 22)
        Me.ozkod3.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(770, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Reyon"
        '
        'ozkod4
        '
        Me.ozkod4.Location = New System.Drawing.Point(840, 52)
        Me.ozkod4.Name = "ozkod4"
        Me.ozkod4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ozkod4.Size = New System.Drawing.Size(105, 22)
        Me.ozkod4.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(960, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Özel Kod 5"
        '
        'ozkod5
        '
        Me.ozkod5.Location = New System.Drawing.Point(1035, 52)
        Me.ozkod5.Name = "ozkod5"
        Me.ozkod5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ozkod5.Size = New System.Drawing.Size(130, 22)
        Me.ozkod5.TabIndex = 11
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 86)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Listeye almak için ürüne çift tıklayın ya da Enter'a basın (barkod alanında Enter da ekler); listeden çıkarmak için Delete."
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 136)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.ustpanel)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.altpanel)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1180, 500)
        Me.SplitContainerControl1.SplitterPosition = 690
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(690, 500)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn57, Me.GridColumn24, Me.GridColumn2, Me.GridColumn3, Me.GridColumn5, Me.GridColumn49, Me.GridColumn58, Me.GridColumn17, Me.GridColumn10, Me.GridColumn26})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowViewCaption = True
        Me.GridView1.ViewCaption = "Ürünler"
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "Stok Kodu"
        Me.GridColumn57.FieldName = "KOD"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.Visible = True
        Me.GridColumn57.VisibleIndex = 0
        Me.GridColumn57.Width = 70
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Ürün Adı"
        Me.GridColumn24.FieldName = "ACIKLAMA"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 1
        Me.GridColumn24.Width = 160
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Barkod"
        Me.GridColumn2.FieldName = "BARKOD"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 105
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Birim"
        Me.GridColumn3.FieldName = "BIRIM"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 45
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "KDV"
        Me.GridColumn5.FieldName = "KDV"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 40
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Fiyat"
        Me.GridColumn49.FieldName = "FIYAT"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 5
        Me.GridColumn49.Width = 60
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "Grup"
        Me.GridColumn58.FieldName = "GRUP"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 6
        Me.GridColumn58.Width = 55
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Özel Kod 1"
        Me.GridColumn17.FieldName = "OZKOD1"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 7
        Me.GridColumn17.Width = 65
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Menşei"
        Me.GridColumn10.FieldName = "MENSEI"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 8
        Me.GridColumn10.Width = 50
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Fiyat Değişimi"
        Me.GridColumn26.FieldName = "FIYATDEGISTIRMETARIHI"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 9
        Me.GridColumn26.Width = 80
        '
        'ustpanel
        '
        Me.ustpanel.Controls.Add(Me.SimpleButton11)
        Me.ustpanel.Controls.Add(Me.SimpleButton10)
        Me.ustpanel.Controls.Add(Me.Label7)
        Me.ustpanel.Controls.Add(Me.yazadetex)
        Me.ustpanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ustpanel.Name = "ustpanel"
        Me.ustpanel.Size = New System.Drawing.Size(485, 36)
        Me.ustpanel.TabIndex = 0
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Location = New System.Drawing.Point(4, 5)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(90, 26)
        Me.SimpleButton11.TabIndex = 0
        Me.SimpleButton11.Text = "Ekle >"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Location = New System.Drawing.Point(98, 5)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(120, 26)
        Me.SimpleButton10.TabIndex = 1
        Me.SimpleButton10.Text = "Tümünü Ekle >>"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(235, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Yazdırma Adedi"
        '
        'yazadetex
        '
        Me.yazadetex.EditValue = "1"
        Me.yazadetex.Location = New System.Drawing.Point(340, 7)
        Me.yazadetex.Name = "yazadetex"
        Me.yazadetex.Properties.Mask.EditMask = "n0"
        Me.yazadetex.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.yazadetex.Size = New System.Drawing.Size(60, 22)
        Me.yazadetex.TabIndex = 2
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(485, 424)
        Me.GridControl2.TabIndex = 1
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn35, Me.GridColumn50, Me.GridColumn18, Me.GridColumn39, Me.GridColumn14})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowViewCaption = True
        Me.GridView2.ViewCaption = "Yazdırılacak Etiketler"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Stok Kodu"
        Me.GridColumn19.FieldName = "KOD"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 0
        Me.GridColumn19.Width = 65
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Ürün Adı"
        Me.GridColumn35.FieldName = "ACIKLAMA"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 1
        Me.GridColumn35.Width = 140
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Barkod"
        Me.GridColumn50.FieldName = "BARKOD"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 2
        Me.GridColumn50.Width = 100
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Birim"
        Me.GridColumn18.FieldName = "BIRIM"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 3
        Me.GridColumn18.Width = 45
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Fiyat"
        Me.GridColumn39.FieldName = "FIYAT"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 4
        Me.GridColumn39.Width = 55
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Adet"
        Me.GridColumn14.FieldName = "ADET"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 5
        Me.GridColumn14.Width = 40
        '
        'altpanel
        '
        Me.altpanel.Controls.Add(Me.SimpleButton5)
        Me.altpanel.Controls.Add(Me.SimpleButton6)
        Me.altpanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.altpanel.Name = "altpanel"
        Me.altpanel.Size = New System.Drawing.Size(485, 40)
        Me.altpanel.TabIndex = 2
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(4, 6)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(150, 28)
        Me.SimpleButton5.TabIndex = 0
        Me.SimpleButton5.Text = "Etiketleri Yazdır"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Location = New System.Drawing.Point(160, 6)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(130, 28)
        Me.SimpleButton6.TabIndex = 1
        Me.SimpleButton6.Text = "Listeyi Temizle"
        '
        'malzemebarkodform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1180, 660)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "malzemebarkodform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Raf Etiketi"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.ustpanel.ResumeLayout(False)
        Me.ustpanel.PerformLayout()
        Me.altpanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
