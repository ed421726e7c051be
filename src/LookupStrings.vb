''' <summary>
''' Two shared strings, both empty at start, readable and settable assembly-wide.
''' </summary>
Friend NotInheritable Class LookupStrings

    Public Shared PrimaryLookup As String = ""
    Public Shared SecondaryLookup As String = ""

End Class
