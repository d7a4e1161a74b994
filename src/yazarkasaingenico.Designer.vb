<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yazarkasaingenico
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(yazarkasaingenico))
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.listBox2 = New System.Windows.Forms.ListBox()
        Me.onflag = New DevExpress.XtraEditors.CheckEdit()
        Me.button1 = New System.Windows.Forms.Button()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.listBox1 = New System.Windows.Forms.ListBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rposbanka10 = New System.Windows.Forms.Label()
        Me.posbanka10 = New System.Windows.Forms.ComboBox()
        Me.rposbanka9 = New System.Windows.Forms.Label()
        Me.rposbanka8 = New System.Windows.Forms.Label()
        Me.rposbanka7 = New System.Windows.Forms.Label()
        Me.posbanka9 = New System.Windows.Forms.ComboBox()
        Me.posbanka8 = New System.Windows.Forms.ComboBox()
        Me.posbanka7 = New System.Windows.Forms.ComboBox()
        Me.rposbanka6 = New System.Windows.Forms.Label()
        Me.rposbanka5 = New System.Windows.Forms.Label()
        Me.rposbanka4 = New System.Windows.Forms.Label()
        Me.posbanka6 = New System.Windows.Forms.ComboBox()
        Me.posbanka5 = New System.Windows.Forms.ComboBox()
        Me.posbanka4 = New System.Windows.Forms.ComboBox()
        Me.rposbanka3 = New System.Windows.Forms.Label()
        Me.rposbanka2 = New System.Windows.Forms.Label()
        Me.rposbanka1 = New System.Windows.Forms.Label()
        Me.posbanka3 = New System.Windows.Forms.ComboBox()
        Me.posbanka2 = New System.Windows.Forms.ComboBox()
        Me.posbanka1 = New System.Windows.Forms.ComboBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.taksittex = New DevExpress.XtraEditors.TextEdit()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.fislimittutar = New DevExpress.XtraEditors.TextEdit()
        Me.satcekmece = New DevExpress.XtraEditors.CheckEdit()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.barkodcek = New DevExpress.XtraEditors.CheckEdit()
        Me.ımageComboBoxEdit1 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.ımageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox8.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        CType(Me.onflag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.taksittex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fislimittutar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.satcekmece.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barkodcek.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ımageComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ımageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox1)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 90)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(269, 55)
        Me.GroupBox8.TabIndex = 208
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
        Me.groupBox2.Location = New System.Drawing.Point(12, 151)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(269, 122)
        Me.groupBox2.TabIndex = 207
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
        'onflag
        '
        Me.onflag.Location = New System.Drawing.Point(12, 12)
        Me.onflag.Name = "onflag"
        Me.onflag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.onflag.Properties.Appearance.Options.UseFont = True
        Me.onflag.Properties.Caption = "Yazar Kasa İle Ödeme Aktif"
        Me.onflag.Properties.NullText = "0"
        Me.onflag.Properties.ValueChecked = "1"
        Me.onflag.Properties.ValueGrayed = ""
        Me.onflag.Properties.ValueUnchecked = "0"
        Me.onflag.Size = New System.Drawing.Size(236, 20)
        Me.onflag.TabIndex = 209
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(188, 38)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(166, 37)
        Me.button1.TabIndex = 210
        Me.button1.Text = "Cihaz Eşleştirme"
        Me.button1.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.listBox1)
        Me.groupBox1.Location = New System.Drawing.Point(15, 331)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(981, 189)
        Me.groupBox1.TabIndex = 211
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
        Me.listBox1.Size = New System.Drawing.Size(975, 167)
        Me.listBox1.TabIndex = 144
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rposbanka10)
        Me.GroupBox3.Controls.Add(Me.posbanka10)
        Me.GroupBox3.Controls.Add(Me.rposbanka9)
        Me.GroupBox3.Controls.Add(Me.rposbanka8)
        Me.GroupBox3.Controls.Add(Me.rposbanka7)
        Me.GroupBox3.Controls.Add(Me.posbanka9)
        Me.GroupBox3.Controls.Add(Me.posbanka8)
        Me.GroupBox3.Controls.Add(Me.posbanka7)
        Me.GroupBox3.Controls.Add(Me.rposbanka6)
        Me.GroupBox3.Controls.Add(Me.rposbanka5)
        Me.GroupBox3.Controls.Add(Me.rposbanka4)
        Me.GroupBox3.Controls.Add(Me.posbanka6)
        Me.GroupBox3.Controls.Add(Me.posbanka5)
        Me.GroupBox3.Controls.Add(Me.posbanka4)
        Me.GroupBox3.Controls.Add(Me.rposbanka3)
        Me.GroupBox3.Controls.Add(Me.rposbanka2)
        Me.GroupBox3.Controls.Add(Me.rposbanka1)
        Me.GroupBox3.Controls.Add(Me.posbanka3)
        Me.GroupBox3.Controls.Add(Me.posbanka2)
        Me.GroupBox3.Controls.Add(Me.posbanka1)
        Me.GroupBox3.Controls.Add(Me.LabelControl2)
        Me.GroupBox3.Controls.Add(Me.LabelControl1)
        Me.GroupBox3.Location = New System.Drawing.Point(428, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(568, 329)
        Me.GroupBox3.TabIndex = 218
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Banka Eşleştirmesi"
        '
        'rposbanka10
        '
        Me.rposbanka10.BackColor = System.Drawing.Color.White
        Me.rposbanka10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rposbanka10.Location = New System.Drawing.Point(4, 298)
        Me.rposbanka10.Name = "rposbanka10"
        Me.rposbanka10.Size = New System.Drawing.Size(231, 24)
        Me.rposbanka10.TabIndex = 244
        '
        'posbanka10
        '
        Me.posbanka10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka10.FormattingEnabled = True
        Me.posbanka10.Location = New System.Drawing.Point(241, 298)
        Me.posbanka10.Name = "posbanka10"
        Me.posbanka10.Size = New System.Drawing.Size(318, 24)
        Me.posbanka10.TabIndex = 243
        '
        'rposbanka9
        '
        Me.rposbanka9.BackColor = System.Drawing.Color.White
        Me.rposbanka9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rposbanka9.Location = New System.Drawing.Point(4, 268)
        Me.rposbanka9.Name = "rposbanka9"
        Me.rposbanka9.Size = New System.Drawing.Size(231, 24)
        Me.rposbanka9.TabIndex = 242
        '
        'rposbanka8
        '
        Me.rposbanka8.BackColor = System.Drawing.Color.White
        Me.rposbanka8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rposbanka8.Location = New System.Drawing.Point(4, 240)
        Me.rposbanka8.Name = "rposbanka8"
        Me.rposbanka8.Size = New System.Drawing.Size(231, 24)
        Me.rposbanka8.TabIndex = 241
        '
        'rposbanka7
        '
        Me.rposbanka7.BackColor = System.Drawing.Color.White
        Me.rposbanka7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rposbanka7.Location = New System.Drawing.Point(4, 213)
        Me.rposbanka7.Name = "rposbanka7"
        Me.rposbanka7.Size = New System.Drawing.Size(231, 24)
        Me.rposbanka7.TabIndex = 240
        '
        'posbanka9
        '
        Me.posbanka9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka9.FormattingEnabled = True
        Me.posbanka9.Location = New System.Drawing.Point(241, 268)
        Me.posbanka9.Name = "posbanka9"
        Me.posbanka9.Size = New System.Drawing.Size(318, 24)
        Me.posbanka9.TabIndex = 239
        '
        'posbanka8
        '
        Me.posbanka8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka8.FormattingEnabled = True
        Me.posbanka8.Location = New System.Drawing.Point(241, 240)
        Me.posbanka8.Name = "posbanka8"
        Me.posbanka8.Size = New System.Drawing.Size(318, 24)
        Me.posbanka8.TabIndex = 238
        '
        'posbanka7
        '
        Me.posbanka7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka7.FormattingEnabled = True
        Me.posbanka7.Location = New System.Drawing.Point(241, 213)
        Me.posbanka7.Name = "posbanka7"
        Me.posbanka7.Size = New System.Drawing.Size(318, 24)
        Me.posbanka7.TabIndex = 237
        '
        'rposbanka6
        '
        Me.rposbanka6.BackColor = System.Drawing.Color.White
        Me.rposbanka6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rposbanka6.Location = New System.Drawing.Point(4, 185)
        Me.rposbanka6.Name = "rposbanka6"
        Me.rposbanka6.Size = New System.Drawing.Size(231, 24)
        Me.rposbanka6.TabIndex = 236
        '
        'rposbanka5
        '
        Me.rposbanka5.BackColor = System.Drawing.Color.White
        Me.rposbanka5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rposbanka5.Location = New System.Drawing.Point(4, 157)
        Me.rposbanka5.Name = "rposbanka5"
        Me.rposbanka5.Size = New System.Drawing.Size(231, 24)
        Me.rposbanka5.TabIndex = 235
        '
        'rposbanka4
        '
        Me.rposbanka4.BackColor = System.Drawing.Color.White
        Me.rposbanka4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rposbanka4.Location = New System.Drawing.Point(4, 130)
        Me.rposbanka4.Name = "rposbanka4"
        Me.rposbanka4.Size = New System.Drawing.Size(231, 24)
        Me.rposbanka4.TabIndex = 234
        '
        'posbanka6
        '
        Me.posbanka6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka6.FormattingEnabled = True
        Me.posbanka6.Location = New System.Drawing.Point(241, 185)
        Me.posbanka6.Name = "posbanka6"
        Me.posbanka6.Size = New System.Drawing.Size(318, 24)
        Me.posbanka6.TabIndex = 233
        '
        'posbanka5
        '
        Me.posbanka5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka5.FormattingEnabled = True
        Me.posbanka5.Location = New System.Drawing.Point(241, 157)
        Me.posbanka5.Name = "posbanka5"
        Me.posbanka5.Size = New System.Drawing.Size(318, 24)
        Me.posbanka5.TabIndex = 232
        '
        'posbanka4
        '
        Me.posbanka4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka4.FormattingEnabled = True
        Me.posbanka4.Location = New System.Drawing.Point(241, 130)
        Me.posbanka4.Name = "posbanka4"
        Me.posbanka4.Size = New System.Drawing.Size(318, 24)
        Me.posbanka4.TabIndex = 231
        '
        'rposbanka3
        '
        Me.rposbanka3.BackColor = System.Drawing.Color.White
        Me.rposbanka3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rposbanka3.Location = New System.Drawing.Point(4, 100)
        Me.rposbanka3.Name = "rposbanka3"
        Me.rposbanka3.Size = New System.Drawing.Size(231, 24)
        Me.rposbanka3.TabIndex = 230
        '
        'rposbanka2
        '
        Me.rposbanka2.BackColor = System.Drawing.Color.White
        Me.rposbanka2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rposbanka2.Location = New System.Drawing.Point(4, 72)
        Me.rposbanka2.Name = "rposbanka2"
        Me.rposbanka2.Size = New System.Drawing.Size(231, 24)
        Me.rposbanka2.TabIndex = 229
        '
        'rposbanka1
        '
        Me.rposbanka1.BackColor = System.Drawing.Color.White
        Me.rposbanka1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rposbanka1.Location = New System.Drawing.Point(4, 45)
        Me.rposbanka1.Name = "rposbanka1"
        Me.rposbanka1.Size = New System.Drawing.Size(231, 24)
        Me.rposbanka1.TabIndex = 228
        '
        'posbanka3
        '
        Me.posbanka3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka3.FormattingEnabled = True
        Me.posbanka3.Location = New System.Drawing.Point(241, 100)
        Me.posbanka3.Name = "posbanka3"
        Me.posbanka3.Size = New System.Drawing.Size(318, 24)
        Me.posbanka3.TabIndex = 227
        '
        'posbanka2
        '
        Me.posbanka2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka2.FormattingEnabled = True
        Me.posbanka2.Location = New System.Drawing.Point(241, 72)
        Me.posbanka2.Name = "posbanka2"
        Me.posbanka2.Size = New System.Drawing.Size(318, 24)
        Me.posbanka2.TabIndex = 226
        '
        'posbanka1
        '
        Me.posbanka1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posbanka1.FormattingEnabled = True
        Me.posbanka1.Location = New System.Drawing.Point(241, 45)
        Me.posbanka1.Name = "posbanka1"
        Me.posbanka1.Size = New System.Drawing.Size(318, 24)
        Me.posbanka1.TabIndex = 225
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(307, 23)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(178, 16)
        Me.LabelControl2.TabIndex = 222
        Me.LabelControl2.Text = "YazarKasa Pos Banka Hesapları"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(48, 23)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(148, 16)
        Me.LabelControl1.TabIndex = 218
        Me.LabelControl1.Text = "Rpos Kredi Kartı Hesapları"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.taksittex)
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Controls.Add(Me.RadioButton3)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 625)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(266, 52)
        Me.GroupBox4.TabIndex = 221
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Varsayılan Satış Tipi"
        Me.GroupBox4.Visible = False
        '
        'taksittex
        '
        Me.taksittex.EditValue = "4"
        Me.taksittex.Location = New System.Drawing.Point(219, 74)
        Me.taksittex.Margin = New System.Windows.Forms.Padding(2)
        Me.taksittex.Name = "taksittex"
        Me.taksittex.Properties.Mask.EditMask = "f0"
        Me.taksittex.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.taksittex.Properties.MaxLength = 10
        Me.taksittex.Size = New System.Drawing.Size(39, 22)
        Me.taksittex.TabIndex = 221
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 21)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(106, 21)
        Me.RadioButton1.TabIndex = 167
        Me.RadioButton1.Text = "Cihaz Tanımlı"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(129, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 17)
        Me.Label3.TabIndex = 166
        Me.Label3.Text = "Taksit Adedi:"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(6, 102)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(60, 21)
        Me.RadioButton4.TabIndex = 170
        Me.RadioButton4.Text = "Puan"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 48)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(92, 21)
        Me.RadioButton2.TabIndex = 168
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Tek Çekim"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 75)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton3.TabIndex = 169
        Me.RadioButton3.Text = "Taksitli"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(17, 278)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl30.TabIndex = 219
        Me.LabelControl30.Text = "Fiş Limiti:"
        '
        'fislimittutar
        '
        Me.fislimittutar.EditValue = "1200"
        Me.fislimittutar.Location = New System.Drawing.Point(77, 275)
        Me.fislimittutar.Margin = New System.Windows.Forms.Padding(2)
        Me.fislimittutar.Name = "fislimittutar"
        Me.fislimittutar.Properties.Mask.EditMask = "f0"
        Me.fislimittutar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.fislimittutar.Properties.MaxLength = 10
        Me.fislimittutar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fislimittutar.Size = New System.Drawing.Size(62, 22)
        Me.fislimittutar.TabIndex = 220
        '
        'satcekmece
        '
        Me.satcekmece.Location = New System.Drawing.Point(15, 305)
        Me.satcekmece.Name = "satcekmece"
        Me.satcekmece.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.satcekmece.Properties.Appearance.Options.UseFont = True
        Me.satcekmece.Properties.Caption = "Satış Sonunda Çekmece Aç"
        Me.satcekmece.Properties.NullText = "0"
        Me.satcekmece.Properties.ValueChecked = "1"
        Me.satcekmece.Properties.ValueGrayed = ""
        Me.satcekmece.Properties.ValueUnchecked = "0"
        Me.satcekmece.Size = New System.Drawing.Size(190, 20)
        Me.satcekmece.TabIndex = 221
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 38)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(166, 37)
        Me.Button2.TabIndex = 222
        Me.Button2.Text = "Server Connect"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'barkodcek
        '
        Me.barkodcek.Location = New System.Drawing.Point(231, 305)
        Me.barkodcek.Name = "barkodcek"
        Me.barkodcek.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.barkodcek.Properties.Appearance.Options.UseFont = True
        Me.barkodcek.Properties.Caption = "Ürünlerin Barkodunu Yazdır"
        Me.barkodcek.Properties.NullText = "0"
        Me.barkodcek.Properties.ValueChecked = "1"
        Me.barkodcek.Properties.ValueGrayed = ""
        Me.barkodcek.Properties.ValueUnchecked = "0"
        Me.barkodcek.Size = New System.Drawing.Size(191, 20)
        Me.barkodcek.TabIndex = 223
        '
        'ımageComboBoxEdit1
        '
        Me.ımageComboBoxEdit1.Location = New System.Drawing.Point(353, 535)
        Me.ımageComboBoxEdit1.Name = "ımageComboBoxEdit1"
        Me.ımageComboBoxEdit1.Properties.AutoComplete = False
        Me.ımageComboBoxEdit1.Properties.AutoHeight = False
        Me.ımageComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ımageComboBoxEdit1.Properties.DropDownRows = 20
        Me.ımageComboBoxEdit1.Properties.LargeImages = Me.ımageCollection1
        Me.ımageComboBoxEdit1.Properties.SmallImages = Me.ımageCollection1
        Me.ımageComboBoxEdit1.Size = New System.Drawing.Size(207, 27)
        Me.ımageComboBoxEdit1.TabIndex = 224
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
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton4.Location = New System.Drawing.Point(886, 527)
        Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(104, 41)
        Me.SimpleButton4.TabIndex = 136
        Me.SimpleButton4.TabStop = False
        Me.SimpleButton4.Text = "Kapat"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AllowFocus = False
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.Location = New System.Drawing.Point(746, 527)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(134, 41)
        Me.SimpleButton1.TabIndex = 135
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Text = "Tamam"
        '
        'yazarkasaingenico
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1002, 581)
        Me.Controls.Add(Me.ımageComboBoxEdit1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.barkodcek)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.satcekmece)
        Me.Controls.Add(Me.LabelControl30)
        Me.Controls.Add(Me.fislimittutar)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.onflag)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "yazarkasaingenico"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "İngenico Cihaz Ayarları"
        Me.GroupBox8.ResumeLayout(False)
        Me.groupBox2.ResumeLayout(False)
        CType(Me.onflag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.taksittex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fislimittutar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.satcekmece.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barkodcek.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ımageComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ımageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Private WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents listBox2 As System.Windows.Forms.ListBox
    Friend WithEvents onflag As DevExpress.XtraEditors.CheckEdit
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents listBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rposbanka3 As System.Windows.Forms.Label
    Friend WithEvents rposbanka2 As System.Windows.Forms.Label
    Friend WithEvents rposbanka1 As System.Windows.Forms.Label
    Friend WithEvents posbanka3 As System.Windows.Forms.ComboBox
    Friend WithEvents posbanka2 As System.Windows.Forms.ComboBox
    Friend WithEvents posbanka1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fislimittutar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Private WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents taksittex As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents satcekmece As DevExpress.XtraEditors.CheckEdit
    Private WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents barkodcek As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rposbanka10 As Label
    Friend WithEvents posbanka10 As ComboBox
    Friend WithEvents rposbanka9 As Label
    Friend WithEvents rposbanka8 As Label
    Friend WithEvents rposbanka7 As Label
    Friend WithEvents posbanka9 As ComboBox
    Friend WithEvents posbanka8 As ComboBox
    Friend WithEvents posbanka7 As ComboBox
    Friend WithEvents rposbanka6 As Label
    Friend WithEvents rposbanka5 As Label
    Friend WithEvents rposbanka4 As Label
    Friend WithEvents posbanka6 As ComboBox
    Friend WithEvents posbanka5 As ComboBox
    Friend WithEvents posbanka4 As ComboBox
    Friend WithEvents ımageComboBoxEdit1 As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents ımageCollection1 As DevExpress.Utils.ImageCollection
End Class
