' Stand-in for the program's string table, which these sources hide from a reader: each string
' the forms ask for is empty here, and none is decoded or written out in plain text.
Namespace Resources
    ''' <summary>
    ''' The tests build their expected label texts from these numbered strings, joined with version
    ''' numbers and the current year.
    ''' </summary>
    Module StringTable
        ''' <summary>
        ''' The tests expect Label1 of the exit prompt to start with this string, followed by
        ''' GetString208.
        ''' </summary>
        Public Function GetString028() As String
            Return String.Empty
        End Function

        Public Function GetString109() As String
            Return String.Empty
        End Function

        Public Function GetString114() As String
            Return String.Empty
        End Function

        Public Function GetString117() As String
            Return String.Empty
        End Function

        Public Function GetString119() As String
            Return String.Empty
        End Function

        Public Function GetString120() As String
            Return String.Empty
        End Function

        Public Function GetString122() As String
            Return String.Empty
        End Function

        Public Function GetString127() As String
            Return String.Empty
        End Function

        Public Function GetString191() As String
            Return String.Empty
        End Function

        Public Function GetString192() As String
            Return String.Empty
        End Function

        Public Function GetString193() As String
            Return String.Empty
        End Function

        Public Function GetString194() As String
            Return String.Empty
        End Function

        Public Function GetString195() As String
            Return String.Empty
        End Function

        Public Function GetString196() As String
            Return String.Empty
        End Function

        ''' <summary>
        ''' The tests expect LabelC on the About screen to start with this string and to contain the
        ''' current year.
        ''' </summary>
        Public Function GetString197() As String
            Return String.Empty
        End Function

        ''' <summary>
        ''' The tests expect this string at the end of LabelC on the About screen. Followed by
        ''' GetString209, it is also expected at the end of the exit prompt's Label1.
        ''' </summary>
        Public Function GetString198() As String
            Return String.Empty
        End Function

        ''' <summary>
        ''' The tests expect Label1 of the About screen to be this string followed by the
        ''' FileVersion of the program's assembly file.
        ''' </summary>
        Public Function GetString199() As String
            Return String.Empty
        End Function

        ''' <summary>
        ''' The tests expect Label3 of the About screen to be this string followed by
        ''' Environment.Version as text.
        ''' </summary>
        Public Function GetString200() As String
            Return String.Empty
        End Function

        Public Function GetString203() As String
            Return String.Empty
        End Function

        Public Function GetString204() As String
            Return String.Empty
        End Function

        Public Function GetString205() As String
            Return String.Empty
        End Function

        Public Function GetString206() As String
            Return String.Empty
        End Function

        Public Function GetString207() As String
            Return String.Empty
        End Function

        ''' <summary>
        ''' This is the second part of the exit prompt label's expected start, after GetString028.
        ''' </summary>
        Public Function GetString208() As String
            Return String.Empty
        End Function

        ''' <summary>
        ''' This is the last part of the exit prompt label's expected end, after GetString198.
        ''' </summary>
        Public Function GetString209() As String
            Return String.Empty
        End Function
    End Module
End Namespace
