<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class raporformlari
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(raporformlari))
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.l1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.l2 = New DevExpress.XtraEditors.ListBoxControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.l3 = New DevExpress.XtraEditors.ListBoxControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.l4 = New DevExpress.XtraEditors.ListBoxControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.l5 = New DevExpress.XtraEditors.ListBoxControl()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.l1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.l2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.l3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.l4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.l5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton1.Location = New System.Drawing.Point(334, 400)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(134, 41)
        Me.SimpleButton1.TabIndex = 36
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Text = "Tamam"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton4.Location = New System.Drawing.Point(475, 400)
        Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(104, 41)
        Me.SimpleButton4.TabIndex = 35
        Me.SimpleButton4.TabStop = False
        Me.SimpleButton4.Text = "Kapat"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(591, 388)
        Me.XtraTabControl1.TabIndex = 39
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5})
        Me.XtraTabControl1.TabStop = False
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.l1)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(584, 354)
        Me.XtraTabPage1.Text = "Etiket"
        '
        'l1
        '
        Me.l1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.l1.Appearance.Options.UseFont = True
        Me.l1.Cursor = System.Windows.Forms.Cursors.Default
        Me.l1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l1.Location = New System.Drawing.Point(0, 0)
        Me.l1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(584, 354)
        Me.l1.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.l2)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(584, 354)
        Me.XtraTabPage2.Text = "Fatura"
        '
        'l2
        '
        Me.l2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.l2.Appearance.Options.UseFont = True
        Me.l2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l2.Location = New System.Drawing.Point(0, 0)
        Me.l2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(584, 354)
        Me.l2.TabIndex = 1
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.l3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(584, 354)
        Me.XtraTabPage3.Text = "Bilgi Fişi"
        '
        'l3
        '
        Me.l3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.l3.Appearance.Options.UseFont = True
        Me.l3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l3.Location = New System.Drawing.Point(0, 0)
        Me.l3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(584, 354)
        Me.l3.TabIndex = 2
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.l4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.PageVisible = False
        Me.XtraTabPage4.Size = New System.Drawing.Size(584, 354)
        Me.XtraTabPage4.Text = "Tahsilat Fişi"
        '
        'l4
        '
        Me.l4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.l4.Appearance.Options.UseFont = True
        Me.l4.Cursor = System.Windows.Forms.Cursors.Default
        Me.l4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l4.Location = New System.Drawing.Point(0, 0)
        Me.l4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(584, 354)
        Me.l4.TabIndex = 3
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.l5)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.PageVisible = False
        Me.XtraTabPage5.Size = New System.Drawing.Size(584, 354)
        Me.XtraTabPage5.Text = "Raporlar"
        '
        'l5
        '
        Me.l5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.l5.Appearance.Options.UseFont = True
        Me.l5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.l5.Location = New System.Drawing.Point(0, 0)
        Me.l5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.l5.Name = "l5"
        Me.l5.Size = New System.Drawing.Size(584, 354)
        Me.l5.TabIndex = 4
        '
        'CheckButton1
        '
        Me.CheckButton1.AllowFocus = False
        Me.CheckButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckButton1.Checked = True
        Me.CheckButton1.ImageOptions.Image = CType(resources.GetObject("CheckButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(152, 401)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton1.Size = New System.Drawing.Size(134, 41)
        Me.CheckButton1.TabIndex = 41
        Me.CheckButton1.Text = "Ekran"
        Me.CheckButton1.Visible = False
        '
        'CheckButton2
        '
        Me.CheckButton2.AllowFocus = False
        Me.CheckButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckButton2.ImageOptions.Image = CType(resources.GetObject("CheckButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton2.Location = New System.Drawing.Point(12, 401)
        Me.CheckButton2.LookAndFeel.SkinName = "VS2010"
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton2.Size = New System.Drawing.Size(134, 41)
        Me.CheckButton2.TabIndex = 42
        Me.CheckButton2.Text = "Yazıcı"
        Me.CheckButton2.Visible = False
        '
        'raporformlari
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(591, 454)
        Me.Controls.Add(Me.CheckButton2)
        Me.Controls.Add(Me.CheckButton1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "raporformlari"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rapor Formları"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.l1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.l2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.l3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.l4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.l5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents l1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents l2 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents l3 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents l4 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents l5 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton2 As DevExpress.XtraEditors.CheckButton
End Class
