''' <summary>
''' An entry line of an asset manifest.
''' </summary>
Friend Class AssetEntry
    Public Ordinal As UInteger
    Public Name As String
    Public Comment As String

    Public Shared Function FindByOrdinal(ByVal entries As List(Of AssetEntry), ByVal ordinal As UInteger) As AssetEntry
        Return entries.Find(Function(entry) entry.Ordinal = ordinal)
    End Function
End Class
