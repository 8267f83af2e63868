''' <summary>
''' A section line of an asset manifest, with the entries that follow it.
''' </summary>
Friend Class AssetSection
    Public Offset As UInteger
    Public Name As String
    Public Comment As String
    Public Entries As New List(Of AssetEntry)

    Public Shared Function FindByOffset(ByVal sections As List(Of AssetSection), ByVal offset As UInteger) As AssetSection
        Return sections.Find(Function(section) section.Offset = offset)
    End Function
End Class
