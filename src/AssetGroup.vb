''' <summary>
''' A group line of an asset manifest, with the sections that follow it.
''' </summary>
Friend Class AssetGroup
    Public Id As UInteger
    Public Offset As UInteger
    Public Size As UInteger
    Public Name As String
    Public Sections As New List(Of AssetSection)

    ''' <summary>
    ''' Matches on the low 29 bits, the only ones that ReadAssetManifest keeps.
    ''' </summary>
    Public Shared Function FindById(ByVal groups As List(Of AssetGroup), ByVal id As UInteger) As AssetGroup
        Return groups.Find(Function(group) group.Id = (id And &H1FFFFFFFUI))
    End Function
End Class
