Partial Public Class dsDao
End Class

Namespace dsDaoTableAdapters
    
    
End Namespace
