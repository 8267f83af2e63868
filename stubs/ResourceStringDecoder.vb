''' <summary>
''' Stand-in for the program's own hidden-string reader, which is not part of this library. It
''' decodes nothing: each call returns "S" followed by its offset, a distinct non-empty name that
''' serves as a resource key, a line prefix, an XML element name or an XPath step. The three
''' offsets that PatchXmlResources formats with a node index also carry "_{0}", so that group i is
''' the element S14028_i, section j S14083_j and entry k S14150_k.
''' </summary>
Friend Module ResourceStringDecoder
    Public Function ReadEncodedString(ByVal offset As Integer) As String
        Select Case offset
            Case 14028, 14083, 14150
                Return "S" & offset.ToString() & "_{0}"
        End Select
        Return "S" & offset.ToString()
    End Function
End Module
