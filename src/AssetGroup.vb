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
    ''' The low 29 bits of an id, the only ones that ReadAssetManifest keeps.
    ''' </summary>
    Public Const IdMask As UInteger = &H1FFFFFFFUI

    ''' <summary>
    ''' Matches on the IdMask bits only.
    ''' </summary>
    Public Shared Function FindById(ByVal groups As List(Of AssetGroup), ByVal id As UInteger) As AssetGroup
        Return groups.Find(Function(group) group.Id = (id And IdMask))
    End Function
End Class
