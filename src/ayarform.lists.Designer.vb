Partial Class ayarform
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents listBox1 As System.Windows.Forms.ListBox
    Private WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents listBox2 As System.Windows.Forms.ListBox
End Class
