' Stand-in for DevExpress WinForms (not served here): placeholder.
Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum
End Namespace
