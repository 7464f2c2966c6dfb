''' <summary>
''' What both forms share.
''' </summary>
Module Globals
    ''' <summary>
    ''' The text the forms build the current year into.
    ''' </summary>
    Public YearText As String
End Module
