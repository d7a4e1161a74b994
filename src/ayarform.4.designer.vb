Partial Class ayarform
    Inherits DevExpress.XtraEditors.XtraForm

End Class
