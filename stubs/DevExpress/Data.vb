' Stand-in for DevExpress Data (not served here): the settings and kinds this program names.
Namespace DevExpress.Data
    Public Enum SummaryItemType
        None
        Sum
        Count
    End Enum

    Public Enum UnboundColumnType
        Bound
        [String]
    End Enum

    Public Partial Class CurrencyDataController
        Public Shared Property DisableThreadingProblemsDetection As Boolean
    End Class
End Namespace
