''' <summary>
''' The values both forms use unqualified.
''' </summary>
Module Globals
    ''' <summary>
    ''' The text the forms build the current year into.
    ''' </summary>
    Public t As String
    ''' <summary>
    ''' The program's product name.
    ''' </summary>
    Public ig As String = Application.ProductName
    ''' <summary>
    ''' The version of the runtime the program runs on.
    ''' </summary>
    Public R As String = Environment.Version.ToString()
End Module
