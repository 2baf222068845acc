' Stand-in for the GrapeCity MultiRow grid control, a commercial library that no registry serves:
' a plain control that holds the members the base form sets, with no drawing of its own.

Public Enum ResizeMode
    None
    Horizontal
End Enum

Public Enum EditingActions
    InputNullValue
End Enum

Public Class Cell
    Public Property ResizeMode As ResizeMode = ResizeMode.None
End Class

Public Class ButtonCell
    Inherits Cell
End Class

Public Class Row
    Public ReadOnly Property Cells As New List(Of Cell)
End Class

Public Class ColumnHeaderSection
    Public ReadOnly Property Cells As New List(Of Cell)
End Class

Public Class Template
    Public ReadOnly Property ColumnHeaders As New List(Of ColumnHeaderSection)
    Public Property Row As Row
End Class

''' <summary>The keys that run an editing action.</summary>
Public Class ShortcutKeyManager
    Public ReadOnly Property Actions As New Dictionary(Of Keys, EditingActions)

    Public Sub Register(ByVal action As EditingActions, ByVal key As Keys)
        Actions(key) = action
    End Sub

    Public Sub Unregister(ByVal key As Keys)
        Actions.Remove(key)
    End Sub
End Class

Public Class GcMultiRow
    Inherits Control

    Private _template As Template
    Private _dataSource As Object

    Public Event DataSourceChanged As EventHandler
    Public Event TemplateChanged As EventHandler

    Public Property AllowUserToResize As Boolean
    Public Property ShowResizeTip As ResizeMode
    Public Property AllowClipboard As Boolean = True
    Public Property MultiSelect As Boolean = True
    Public ReadOnly Property ShortcutKeyManager As New ShortcutKeyManager
    Public ReadOnly Property ColumnHeaders As New List(Of ColumnHeaderSection)
    Public ReadOnly Property Rows As New List(Of Row)
    Public Property CurrentCell As Cell

    Public Property Template As Template
        Get
            Return _template
        End Get
        Set(value As Template)
            _template = value
            RaiseEvent TemplateChanged(Me, EventArgs.Empty)
        End Set
    End Property

    Public Property DataSource As Object
        Get
            Return _dataSource
        End Get
        Set(value As Object)
            ' Setting DataSource here only stores it and raises DataSourceChanged; Rows is never
            ' filled from the data, unlike GrapeCity MultiRow, which makes a row for each record
            ' of the bound source.
            _dataSource = value
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
        End Set
    End Property
End Class
