Partial Class fislerform
    Inherits DevExpress.XtraEditors.XtraForm

End Class
