Namespace UserControll

    ''' <summary>A control that the base form initialises once the form has loaded.</summary>
    Public Interface ILoadInitble
        Sub Init()
    End Interface

    ''' <summary>A date entry box.</summary>
    Public Class Txt_Date
        Inherits MaskedTextBox
    End Class

End Namespace
