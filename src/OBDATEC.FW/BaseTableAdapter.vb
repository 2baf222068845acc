Namespace FW.DataAccess

    ''' <summary>The base of the program's table adapters.</summary>
    Public Class BaseTableAdapter
        Inherits System.ComponentModel.Component
    End Class

End Namespace
