''' <summary>
''' Stand-in for the program's own hidden-string reader, which is not part of this library. It
''' decodes nothing: each call returns "S" followed by its offset, a distinct non-empty name that
''' serves as a resource key, a line prefix, an XML element name or an XPath step.
''' </summary>
Friend Module ResourceStringDecoder
    Public Function ReadEncodedString(ByVal offset As Integer) As String
        Return "S" & offset.ToString()
    End Function
End Module
