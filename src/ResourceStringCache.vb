''' <summary>
''' Stand-in: the program hides its own strings behind these IDs. They are not decoded here, and
''' every ID gives an empty string, so whatever needs a hidden string stays unreached.
''' </summary>
Friend NotInheritable Class ResourceStringCache

    Public Shared Function GetString(ByVal id As Integer) As String
        Return String.Empty
    End Function

End Class
