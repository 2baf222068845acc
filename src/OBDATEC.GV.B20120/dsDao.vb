Partial Class dsDao

    Partial Public Class 実績DataTable

    End Class

End Class
