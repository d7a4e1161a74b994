<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class satistahsilatform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(satistahsilatform))
        Me.kredivazgecbuton = New DevExpress.XtraEditors.SimpleButton()
        Me.muspuan = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.paraustulabel = New System.Windows.Forms.Label()
        Me.kalantutar = New System.Windows.Forms.Label()
        Me.odenentutar = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.netlabel2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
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
        Me.kkgrup = New DevExpress.XtraEditors.GroupControl()
        Me.kkkalantutar = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.kkgrup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kkgrup.SuspendLayout()
        CType(Me.kkkalantutar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'kredivazgecbuton
        '
        Me.kredivazgecbuton.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.kredivazgecbuton.Appearance.Options.UseFont = True
        Me.kredivazgecbuton.ImageOptions.Image = CType(resources.GetObject("kredivazgecbuton.ImageOptions.Image"), System.Drawing.Image)
        Me.kredivazgecbuton.Location = New System.Drawing.Point(505, 490)
        Me.kredivazgecbuton.Name = "kredivazgecbuton"
        Me.kredivazgecbuton.Size = New System.Drawing.Size(174, 56)
        Me.kredivazgecbuton.TabIndex = 5066
        Me.kredivazgecbuton.TabStop = False
        Me.kredivazgecbuton.Text = "Vazgeç (Esc)"
        '
        'muspuan
        '
        Me.muspuan.BackColor = System.Drawing.Color.Transparent
        Me.muspuan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.muspuan.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.muspuan.ForeColor = System.Drawing.Color.RoyalBlue
        Me.muspuan.Location = New System.Drawing.Point(109, 602)
        Me.muspuan.Margin = New System.Windows.Forms.Padding(3)
        Me.muspuan.Name = "muspuan"
        Me.muspuan.Size = New System.Drawing.Size(176, 43)
        Me.muspuan.TabIndex = 5146
        Me.muspuan.Text = "0,00"
        Me.muspuan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.muspuan.Visible = False
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(18, 602)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 43)
        Me.Label7.TabIndex = 5147
        Me.Label7.Text = "Müş. Puanı"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Visible = False
        '
        'paraustulabel
        '
        Me.paraustulabel.BackColor = System.Drawing.Color.Transparent
        Me.paraustulabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.paraustulabel.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.paraustulabel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.paraustulabel.Location = New System.Drawing.Point(501, 441)
        Me.paraustulabel.Margin = New System.Windows.Forms.Padding(3)
        Me.paraustulabel.Name = "paraustulabel"
        Me.paraustulabel.Size = New System.Drawing.Size(176, 43)
        Me.paraustulabel.TabIndex = 5144
        Me.paraustulabel.Text = "0,00"
        Me.paraustulabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.paraustulabel.Visible = False
        '
        'kalantutar
        '
        Me.kalantutar.BackColor = System.Drawing.Color.Transparent
        Me.kalantutar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.kalantutar.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kalantutar.ForeColor = System.Drawing.Color.RoyalBlue
        Me.kalantutar.Location = New System.Drawing.Point(502, 392)
        Me.kalantutar.Margin = New System.Windows.Forms.Padding(3)
        Me.kalantutar.Name = "kalantutar"
        Me.kalantutar.Size = New System.Drawing.Size(176, 43)
        Me.kalantutar.TabIndex = 5142
        Me.kalantutar.Text = "0,00"
        Me.kalantutar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'odenentutar
        '
        Me.odenentutar.BackColor = System.Drawing.Color.Transparent
        Me.odenentutar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.odenentutar.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.odenentutar.ForeColor = System.Drawing.Color.RoyalBlue
        Me.odenentutar.Location = New System.Drawing.Point(502, 343)
        Me.odenentutar.Margin = New System.Windows.Forms.Padding(3)
        Me.odenentutar.Name = "odenentutar"
        Me.odenentutar.Size = New System.Drawing.Size(176, 43)
        Me.odenentutar.TabIndex = 5140
        Me.odenentutar.Text = "0,00"
        Me.odenentutar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(410, 441)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 43)
        Me.Label5.TabIndex = 5145
        Me.Label5.Text = "Para Üstü"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Visible = False
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(411, 392)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 43)
        Me.Label3.TabIndex = 5143
        Me.Label3.Text = "Bakiye"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(411, 343)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 43)
        Me.Label2.TabIndex = 5141
        Me.Label2.Text = "Ödenen"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'netlabel2
        '
        Me.netlabel2.BackColor = System.Drawing.Color.Transparent
        Me.netlabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.netlabel2.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.netlabel2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.netlabel2.Location = New System.Drawing.Point(502, 294)
        Me.netlabel2.Margin = New System.Windows.Forms.Padding(3)
        Me.netlabel2.Name = "netlabel2"
        Me.netlabel2.Size = New System.Drawing.Size(176, 43)
        Me.netlabel2.TabIndex = 5138
        Me.netlabel2.Text = "0,00"
        Me.netlabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(411, 294)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 43)
        Me.Label4.TabIndex = 5139
        Me.Label4.Text = "Fiş Tutarı"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SimpleButton15
        '
        Me.SimpleButton15.AllowFocus = False
        Me.SimpleButton15.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton15.Appearance.Options.UseFont = True
        Me.SimpleButton15.Location = New System.Drawing.Point(594, 2)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton15.TabIndex = 5137
        Me.SimpleButton15.TabStop = False
        Me.SimpleButton15.Text = "9"
        '
        'SimpleButton17
        '
        Me.SimpleButton17.AllowFocus = False
        Me.SimpleButton17.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton17.Appearance.Options.UseFont = True
        Me.SimpleButton17.Location = New System.Drawing.Point(594, 215)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton17.TabIndex = 5136
        Me.SimpleButton17.TabStop = False
        Me.SimpleButton17.Text = ","
        '
        'SimpleButton16
        '
        Me.SimpleButton16.AllowFocus = False
        Me.SimpleButton16.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton16.Appearance.Options.UseFont = True
        Me.SimpleButton16.Location = New System.Drawing.Point(412, 215)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(176, 65)
        Me.SimpleButton16.TabIndex = 5135
        Me.SimpleButton16.TabStop = False
        Me.SimpleButton16.Text = "0"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.AllowFocus = False
        Me.SimpleButton14.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton14.Appearance.Options.UseFont = True
        Me.SimpleButton14.Location = New System.Drawing.Point(503, 2)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton14.TabIndex = 5134
        Me.SimpleButton14.TabStop = False
        Me.SimpleButton14.Text = "8"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.AllowFocus = False
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Location = New System.Drawing.Point(412, 2)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton13.TabIndex = 5133
        Me.SimpleButton13.TabStop = False
        Me.SimpleButton13.Text = "7"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.AllowFocus = False
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Location = New System.Drawing.Point(594, 73)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton12.TabIndex = 5132
        Me.SimpleButton12.TabStop = False
        Me.SimpleButton12.Text = "6"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.AllowFocus = False
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Location = New System.Drawing.Point(503, 73)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton11.TabIndex = 5131
        Me.SimpleButton11.TabStop = False
        Me.SimpleButton11.Text = "5"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.AllowFocus = False
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Location = New System.Drawing.Point(412, 73)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton10.TabIndex = 5130
        Me.SimpleButton10.TabStop = False
        Me.SimpleButton10.Text = "4"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.AllowFocus = False
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Location = New System.Drawing.Point(594, 144)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton9.TabIndex = 5129
        Me.SimpleButton9.TabStop = False
        Me.SimpleButton9.Text = "3"
        '
        'SimpleButton21
        '
        Me.SimpleButton21.AllowFocus = False
        Me.SimpleButton21.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton21.Appearance.Options.UseFont = True
        Me.SimpleButton21.Location = New System.Drawing.Point(503, 144)
        Me.SimpleButton21.Name = "SimpleButton21"
        Me.SimpleButton21.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton21.TabIndex = 5128
        Me.SimpleButton21.TabStop = False
        Me.SimpleButton21.Text = "2"
        '
        'SimpleButton22
        '
        Me.SimpleButton22.AllowFocus = False
        Me.SimpleButton22.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton22.Appearance.Options.UseFont = True
        Me.SimpleButton22.Location = New System.Drawing.Point(412, 144)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(85, 65)
        Me.SimpleButton22.TabIndex = 5127
        Me.SimpleButton22.TabStop = False
        Me.SimpleButton22.Text = "1"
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
        Me.kkgrup.Location = New System.Drawing.Point(2, 2)
        Me.kkgrup.Name = "kkgrup"
        Me.kkgrup.Size = New System.Drawing.Size(404, 227)
        Me.kkgrup.TabIndex = 5148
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
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(28, 648)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(394, 56)
        Me.SimpleButton1.TabIndex = 5075
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Tag = "0"
        Me.SimpleButton1.Text = "Veresiye (F4)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,00"
        Me.SimpleButton1.Visible = False
        '
        'satistahsilatform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(689, 555)
        Me.Controls.Add(Me.kkgrup)
        Me.Controls.Add(Me.muspuan)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.paraustulabel)
        Me.Controls.Add(Me.kalantutar)
        Me.Controls.Add(Me.odenentutar)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.netlabel2)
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
        Me.Controls.Add(Me.kredivazgecbuton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "satistahsilatform"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ödeme"
        CType(Me.kkgrup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kkgrup.ResumeLayout(False)
        Me.kkgrup.PerformLayout()
        CType(Me.kkkalantutar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents kredivazgecbuton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents muspuan As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents paraustulabel As System.Windows.Forms.Label
    Friend WithEvents kalantutar As System.Windows.Forms.Label
    Friend WithEvents odenentutar As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents netlabel2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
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
    Friend WithEvents kkgrup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents kkkalantutar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
