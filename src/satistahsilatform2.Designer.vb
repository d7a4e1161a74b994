<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class satistahsilatform2
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(satistahsilatform2))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.netlabel2 = New System.Windows.Forms.Label()
        Me.kredivazgecbuton = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.odenentutar = New System.Windows.Forms.Label()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton17 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton21 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton22 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton19 = New DevExpress.XtraEditors.SimpleButton()
        Me.kkgrup = New DevExpress.XtraEditors.GroupControl()
        Me.kkkalantutar = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.kalantutar = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.paraustulabel = New System.Windows.Forms.Label()
        Me.muspuan = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rposbankalist = New DevExpress.XtraEditors.ImageListBoxControl()
        Me.ımageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        CType(Me.kkgrup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kkgrup.SuspendLayout()
        CType(Me.kkkalantutar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rposbankalist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ımageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'netlabel2
        '
        Me.netlabel2.BackColor = System.Drawing.Color.Transparent
        Me.netlabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.netlabel2.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.netlabel2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.netlabel2.Location = New System.Drawing.Point(874, 295)
        Me.netlabel2.Margin = New System.Windows.Forms.Padding(3)
        Me.netlabel2.Name = "netlabel2"
        Me.netlabel2.Size = New System.Drawing.Size(176, 43)
        Me.netlabel2.TabIndex = 5108
        Me.netlabel2.Text = "0,00"
        Me.netlabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kredivazgecbuton
        '
        Me.kredivazgecbuton.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.kredivazgecbuton.Appearance.Options.UseFont = True
        Me.kredivazgecbuton.ImageOptions.Image = CType(resources.GetObject("kredivazgecbuton.ImageOptions.Image"), System.Drawing.Image)
        Me.kredivazgecbuton.Location = New System.Drawing.Point(783, 491)
        Me.kredivazgecbuton.Name = "kredivazgecbuton"
        Me.kredivazgecbuton.Size = New System.Drawing.Size(267, 56)
        Me.kredivazgecbuton.TabIndex = 5065
        Me.kredivazgecbuton.TabStop = False
        Me.kredivazgecbuton.Text = "Vazgeç (Esc)"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(5, 101)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(394, 56)
        Me.SimpleButton2.TabIndex = 5074
        Me.SimpleButton2.TabStop = False
        Me.SimpleButton2.Tag = "0"
        Me.SimpleButton2.Text = "Nakit (F2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,00"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(1298, 582)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(137, 84)
        Me.ListBox1.TabIndex = 5116
        Me.ListBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(783, 295)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 43)
        Me.Label4.TabIndex = 5113
        Me.Label4.Text = "Fiş Tutarı"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odenentutar
        '
        Me.odenentutar.BackColor = System.Drawing.Color.Transparent
        Me.odenentutar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.odenentutar.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.odenentutar.ForeColor = System.Drawing.Color.RoyalBlue
        Me.odenentutar.Location = New System.Drawing.Point(874, 344)
        Me.odenentutar.Margin = New System.Windows.Forms.Padding(3)
        Me.odenentutar.Name = "odenentutar"
        Me.odenentutar.Size = New System.Drawing.Size(176, 43)
        Me.odenentutar.TabIndex = 5114
        Me.odenentutar.Text = "0,00"
        Me.odenentutar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SimpleButton15
        '
        Me.SimpleButton15.AllowFocus = False
        Me.SimpleButton15.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton15.Appearance.Options.UseFont = True
        Me.SimpleButton15.Location = New System.Drawing.Point(966, 3)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton15.TabIndex = 5102
        Me.SimpleButton15.TabStop = False
        Me.SimpleButton15.Text = "9"
        '
        'SimpleButton17
        '
        Me.SimpleButton17.AllowFocus = False
        Me.SimpleButton17.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton17.Appearance.Options.UseFont = True
        Me.SimpleButton17.Location = New System.Drawing.Point(966, 216)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton17.TabIndex = 5101
        Me.SimpleButton17.TabStop = False
        Me.SimpleButton17.Text = ","
        '
        'SimpleButton16
        '
        Me.SimpleButton16.AllowFocus = False
        Me.SimpleButton16.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton16.Appearance.Options.UseFont = True
        Me.SimpleButton16.Location = New System.Drawing.Point(784, 216)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(176, 65)
        Me.SimpleButton16.TabIndex = 5100
        Me.SimpleButton16.TabStop = False
        Me.SimpleButton16.Text = "0"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.AllowFocus = False
        Me.SimpleButton14.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton14.Appearance.Options.UseFont = True
        Me.SimpleButton14.Location = New System.Drawing.Point(875, 3)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton14.TabIndex = 5099
        Me.SimpleButton14.TabStop = False
        Me.SimpleButton14.Text = "8"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.AllowFocus = False
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Location = New System.Drawing.Point(784, 3)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton13.TabIndex = 5098
        Me.SimpleButton13.TabStop = False
        Me.SimpleButton13.Text = "7"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.AllowFocus = False
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Location = New System.Drawing.Point(966, 74)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton12.TabIndex = 5097
        Me.SimpleButton12.TabStop = False
        Me.SimpleButton12.Text = "6"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.AllowFocus = False
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Location = New System.Drawing.Point(875, 74)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton11.TabIndex = 5096
        Me.SimpleButton11.TabStop = False
        Me.SimpleButton11.Text = "5"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.AllowFocus = False
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Location = New System.Drawing.Point(784, 74)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton10.TabIndex = 5095
        Me.SimpleButton10.TabStop = False
        Me.SimpleButton10.Text = "4"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.AllowFocus = False
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Location = New System.Drawing.Point(966, 145)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton9.TabIndex = 5094
        Me.SimpleButton9.TabStop = False
        Me.SimpleButton9.Text = "3"
        '
        'SimpleButton21
        '
        Me.SimpleButton21.AllowFocus = False
        Me.SimpleButton21.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton21.Appearance.Options.UseFont = True
        Me.SimpleButton21.Location = New System.Drawing.Point(875, 145)
        Me.SimpleButton21.Name = "SimpleButton21"
        Me.SimpleButton21.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton21.TabIndex = 5093
        Me.SimpleButton21.TabStop = False
        Me.SimpleButton21.Text = "2"
        '
        'SimpleButton22
        '
        Me.SimpleButton22.AllowFocus = False
        Me.SimpleButton22.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton22.Appearance.Options.UseFont = True
        Me.SimpleButton22.Location = New System.Drawing.Point(784, 145)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton22.TabIndex = 5092
        Me.SimpleButton22.TabStop = False
        Me.SimpleButton22.Text = "1"
        '
        'SimpleButton19
        '
        Me.SimpleButton19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton19.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton19.Appearance.Options.UseFont = True
        Me.SimpleButton19.ImageOptions.Image = CType(resources.GetObject("SimpleButton19.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton19.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton19.Location = New System.Drawing.Point(1272, 503)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Size = New System.Drawing.Size(161, 77)
        Me.SimpleButton19.TabIndex = 5091
        Me.SimpleButton19.TabStop = False
        Me.SimpleButton19.Text = "Vazgeç (Esc)"
        '
        'kkgrup
        '
        Me.kkgrup.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.kkgrup.AppearanceCaption.ForeColor = System.Drawing.Color.Red
        Me.kkgrup.AppearanceCaption.Options.UseFont = True
        Me.kkgrup.AppearanceCaption.Options.UseForeColor = True
        Me.kkgrup.CaptionImageOptions.Image = CType(resources.GetObject("kkgrup.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.kkgrup.Controls.Add(Me.kkkalantutar)
        Me.kkgrup.Controls.Add(Me.SimpleButton6)
        Me.kkgrup.Controls.Add(Me.SimpleButton2)
        Me.kkgrup.Controls.Add(Me.Label1)
        Me.kkgrup.Location = New System.Drawing.Point(374, 3)
        Me.kkgrup.Name = "kkgrup"
        Me.kkgrup.Size = New System.Drawing.Size(404, 228)
        Me.kkgrup.TabIndex = 5104
        Me.kkgrup.Text = "Ödeme"
        '
        'kkkalantutar
        '
        Me.kkkalantutar.EditValue = "0,00"
        Me.kkkalantutar.Location = New System.Drawing.Point(165, 51)
        Me.kkkalantutar.Name = "kkkalantutar"
        Me.kkkalantutar.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.kkkalantutar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.kkkalantutar.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kkkalantutar.Properties.Appearance.Options.UseFont = True
        Me.kkkalantutar.Properties.Appearance.Options.UseForeColor = True
        Me.kkkalantutar.Properties.Appearance.Options.UseTextOptions = True
        Me.kkkalantutar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.kkkalantutar.Properties.Mask.EditMask = "n2"
        Me.kkkalantutar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.kkkalantutar.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.kkkalantutar.Properties.NullText = "0,00"
        Me.kkkalantutar.Size = New System.Drawing.Size(179, 34)
        Me.kkkalantutar.TabIndex = 5078
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.ImageOptions.Image = CType(resources.GetObject("SimpleButton6.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton6.Location = New System.Drawing.Point(5, 163)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(394, 56)
        Me.SimpleButton6.TabIndex = 5077
        Me.SimpleButton6.TabStop = False
        Me.SimpleButton6.Tag = "0"
        Me.SimpleButton6.Text = "Kredi Kartı (F4)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,00"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(23, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 17)
        Me.Label1.TabIndex = 5058
        Me.Label1.Text = "Ödeme Tutarı (F6):"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Enabled = False
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(1111, 104)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(394, 56)
        Me.SimpleButton1.TabIndex = 5075
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Tag = "0"
        Me.SimpleButton1.Text = "Veresiye (F4)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,00"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(1143, 225)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(181, 56)
        Me.SimpleButton4.TabIndex = 5076
        Me.SimpleButton4.TabStop = False
        Me.SimpleButton4.Tag = "0"
        Me.SimpleButton4.Text = "Puan (F5)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,00"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.AllowFocus = False
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.ImageOptions.Image = CType(resources.GetObject("SimpleButton5.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton5.Location = New System.Drawing.Point(539, 233)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(234, 35)
        Me.SimpleButton5.TabIndex = 5118
        Me.SimpleButton5.TabStop = False
        Me.SimpleButton5.Text = "Ödeme İptal"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(783, 344)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 43)
        Me.Label2.TabIndex = 5119
        Me.Label2.Text = "Ödenen"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridControl1
        '
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(374, 229)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(404, 318)
        Me.GridControl1.TabIndex = 5120
        Me.GridControl1.TabStop = False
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
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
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
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.Appearance.ViewCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView1.Appearance.ViewCaption.Options.UseForeColor = True
        Me.GridView1.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView1.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.Appearance.ViewCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5})
        Me.GridView1.DetailHeight = 50
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 0
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsFind.ClearFindOnClose = False
        Me.GridView1.OptionsFind.HighlightFindResults = False
        Me.GridView1.OptionsFind.ShowClearButton = False
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsFind.ShowFindButton = False
        Me.GridView1.OptionsNavigation.AutoMoveRowFocus = False
        Me.GridView1.OptionsNavigation.UseOfficePageNavigation = False
        Me.GridView1.OptionsNavigation.UseTabKey = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowViewCaption = True
        Me.GridView1.OptionsView.WaitAnimationOptions = DevExpress.XtraEditors.WaitAnimationOptions.Panel
        Me.GridView1.ViewCaption = "Ödemeler"
        Me.GridView1.ViewCaptionHeight = 40
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "No"
        Me.GridColumn1.FieldName = "NO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 37
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "İşlem Türü"
        Me.GridColumn2.FieldName = "TUR"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 112
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "Tutar"
        Me.GridColumn4.FieldName = "TUTAR"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 78
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "Banka"
        Me.GridColumn5.FieldName = "BANKA"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 239
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        Me.RepositoryItemTextEdit1.NullText = "0"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(783, 393)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 43)
        Me.Label3.TabIndex = 5122
        Me.Label3.Text = "Bakiye"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'kalantutar
        '
        Me.kalantutar.BackColor = System.Drawing.Color.Transparent
        Me.kalantutar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.kalantutar.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kalantutar.ForeColor = System.Drawing.Color.RoyalBlue
        Me.kalantutar.Location = New System.Drawing.Point(874, 393)
        Me.kalantutar.Margin = New System.Windows.Forms.Padding(3)
        Me.kalantutar.Name = "kalantutar"
        Me.kalantutar.Size = New System.Drawing.Size(176, 43)
        Me.kalantutar.TabIndex = 5121
        Me.kalantutar.Text = "0,00"
        Me.kalantutar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(783, 442)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 43)
        Me.Label5.TabIndex = 5124
        Me.Label5.Text = "Para Üstü"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'paraustulabel
        '
        Me.paraustulabel.BackColor = System.Drawing.Color.Transparent
        Me.paraustulabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.paraustulabel.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.paraustulabel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.paraustulabel.Location = New System.Drawing.Point(874, 442)
        Me.paraustulabel.Margin = New System.Windows.Forms.Padding(3)
        Me.paraustulabel.Name = "paraustulabel"
        Me.paraustulabel.Size = New System.Drawing.Size(176, 43)
        Me.paraustulabel.TabIndex = 5123
        Me.paraustulabel.Text = "0,00"
        Me.paraustulabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'muspuan
        '
        Me.muspuan.BackColor = System.Drawing.Color.Transparent
        Me.muspuan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.muspuan.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.muspuan.ForeColor = System.Drawing.Color.RoyalBlue
        Me.muspuan.Location = New System.Drawing.Point(1174, 348)
        Me.muspuan.Margin = New System.Windows.Forms.Padding(3)
        Me.muspuan.Name = "muspuan"
        Me.muspuan.Size = New System.Drawing.Size(176, 43)
        Me.muspuan.TabIndex = 5125
        Me.muspuan.Text = "0,00"
        Me.muspuan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(1083, 348)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 43)
        Me.Label7.TabIndex = 5126
        Me.Label7.Text = "Müş. Puanı"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rposbankalist
        '
        Me.rposbankalist.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rposbankalist.Appearance.Options.UseFont = True
        Me.rposbankalist.Cursor = System.Windows.Forms.Cursors.Default
        Me.rposbankalist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rposbankalist.ImageList = Me.ımageCollection1
        Me.rposbankalist.Location = New System.Drawing.Point(2, 25)
        Me.rposbankalist.Name = "rposbankalist"
        Me.rposbankalist.Size = New System.Drawing.Size(361, 517)
        Me.rposbankalist.TabIndex = 5127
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
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.rposbankalist)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(365, 544)
        Me.GroupControl1.TabIndex = 5128
        Me.GroupControl1.Text = "Banka Listesi"
        '
        'satistahsilatform2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1057, 552)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.muspuan)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.paraustulabel)
        Me.Controls.Add(Me.kalantutar)
        Me.Controls.Add(Me.odenentutar)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.netlabel2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.kredivazgecbuton)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SimpleButton15)
        Me.Controls.Add(Me.SimpleButton17)
        Me.Controls.Add(Me.SimpleButton16)
        Me.Controls.Add(Me.SimpleButton14)
        Me.Controls.Add(Me.SimpleButton13)
        Me.Controls.Add(Me.SimpleButton12)
        Me.Controls.Add(Me.SimpleButton11)
        Me.Controls.Add(Me.SimpleButton10)
        Me.Controls.Add(Me.SimpleButton9)
        Me.Controls.Add(Me.SimpleButton21)
        Me.Controls.Add(Me.SimpleButton22)
        Me.Controls.Add(Me.SimpleButton19)
        Me.Controls.Add(Me.kkgrup)
        Me.Controls.Add(Me.GridControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "satistahsilatform2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yazar Kasa Ödemeleri"
        CType(Me.kkgrup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kkgrup.ResumeLayout(False)
        Me.kkgrup.PerformLayout()
        CType(Me.kkkalantutar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rposbankalist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ımageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents netlabel2 As System.Windows.Forms.Label
    Friend WithEvents kredivazgecbuton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents odenentutar As System.Windows.Forms.Label
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton17 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton16 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton21 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton22 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton19 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents kkgrup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents kalantutar As System.Windows.Forms.Label
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents paraustulabel As System.Windows.Forms.Label
    Friend WithEvents muspuan As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rposbankalist As DevExpress.XtraEditors.ImageListBoxControl
    Friend WithEvents ımageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents kkkalantutar As DevExpress.XtraEditors.TextEdit
End Class
