Namespace EntityObjects.InternalBooks
    ' One stored dashboard: a row of the table in dashboards.sql.
    Public Class CLS_DashboardInfo
        Public Property Id As Long
        Public Property Name As String
        Public Property XMLName As String
        Public Property XMLContent As String
    End Class
End Namespace
