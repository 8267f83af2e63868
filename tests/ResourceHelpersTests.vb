Imports System.IO
Imports System.Text
Imports System.Xml
Imports Xunit

Public Class ResourceHelpersTests

    <Fact>
    Public Sub PropertiesReturnTheBytesUnderTheirKeyOrNothing()
        ' Blob16LF1719 has bytes under its key. Blob16LF1764 has none, so reading it gives Nothing
        ' instead of throwing.
        Assert.Equal("blob bytes", Encoding.ASCII.GetString(BinaryResources.Blob16LF1719))
        Assert.Null(BinaryResources.Blob16LF1764)
    End Sub

    <Fact>
    Public Sub ReadAssetManifestBuildsGroupsSectionsAndEntries()
        Dim groups As List(Of AssetGroup) = ReadAssetManifest("16lf1719")

        Assert.Equal(2, groups.Count)
        Dim first As AssetGroup = groups(0)
        ' Id, Offset and Size come out of the manifest as the numbers &H10, &H100 and &H20.
        Assert.Equal(New UInteger() {&H10UI, &H100UI, &H20UI}, New UInteger() {first.Id, first.Offset, first.Size})
        Assert.Equal("First", first.Name)
        Assert.Equal("", groups(1).Name)
        Assert.Equal(1, first.Sections.Count)
        Assert.Equal(New String() {"Alpha", "Beta"}, first.Sections(0).Entries.ConvertAll(Function(e) e.Name).ToArray())
        Dim second As AssetSection = groups(1).Sections(0)
        Assert.Equal(New Object() {&H80UI, "SecB", "second"}, New Object() {second.Offset, second.Name, second.Comment})
        Assert.Equal(New Object() {3UI, "Gamma", "three"}, New Object() {second.Entries(0).Ordinal, second.Entries(0).Name, second.Entries(0).Comment})
    End Sub

    <Fact>
    Public Sub ReadAssetManifestNameRules()
        ' Upper-cased, and the second lookup drops the final character.
        Assert.Equal(2, ReadAssetManifest("ms13934").Count)
        Assert.Empty(ReadAssetManifest("NONES13934"))
        ' A name with no manifest yields an empty list, not Nothing.
        Assert.Empty(ReadAssetManifest("NONE"))
    End Sub

    ''' <summary>
    ''' PatchXmlResources edits a file in place, so this helper writes the XML to a temp file,
    ''' patches it and returns the text that was saved.
    ''' </summary>
    Private Shared Function PatchFile(ByVal xml As String) As String
        Dim path As String = System.IO.Path.GetTempFileName()
        File.WriteAllText(path, xml)
        PatchXmlResources("16lf1719", path)
        PatchFile = File.ReadAllText(path)
        File.Delete(path)
    End Function

    ''' <summary>
    ''' This builds one group holding one section holding one entry. S14017, S14060 and S14123 give
    ''' the child counts, each 1 here, matching the elements that follow. The group id goes in
    ''' S14049 and the section offset in S14112.
    ''' </summary>
    Private Shared Function Patch(ByVal groupId As String, ByVal sectionOffset As String, ByVal entry As String) As String
        Return PatchFile("<S13984><S14017>1</S14017><S14028_0><S14049>" & groupId & "</S14049><S14060>1</S14060>" &
            "<S14083_0><S14112>" & sectionOffset & "</S14112><S14123>1</S14123><S14150_0>" & entry & "</S14150_0></S14083_0></S14028_0></S13984>")
    End Function

    ''' <summary>
    ''' Only the first entry's child XML is returned, so assertions compare just its ordinal and
    ''' name elements.
    ''' </summary>
    Private Shared Function EntryXml(ByVal xml As String) As String
        Dim doc As New XmlDocument()
        doc.LoadXml(xml)
        Return doc.SelectSingleNode("//S14150_0").InnerXml
    End Function

    <Fact>
    Public Sub PatchXmlResourcesNamesMatchedEntriesInEveryNode()
        ' The first group and the first section of the second group are unmatched.
        Dim doc As New XmlDocument()
        ' The second group's id " S13925E0000010 " is trimmed and read as hex 0xE0000010. Masked
        ' to its low 29 bits it becomes &H10, which matches the manifest's first group. In that
        ' group, offset 44 matches no section, but offset 40 does. There, entry "S139252" is
        ' ordinal 2 and entry "1" is ordinal 1.
        doc.LoadXml(PatchFile("<S13984><S14017>2</S14017>" &
            "<S14028_0><S14049>30</S14049><S14060>1</S14060><S14083_0><S14112>40</S14112><S14123>1</S14123>" &
            "<S14150_0><S14187>1</S14187></S14150_0></S14083_0></S14028_0>" &
            "<S14028_1><S14049> S13925E0000010 </S14049><S14060>2</S14060><S14083_0><S14112>44</S14112><S14123>1</S14123>" &
            "<S14150_0><S14187>1</S14187></S14150_0></S14083_0><S14083_1><S14112>40</S14112><S14123>2</S14123>" &
            "<S14150_0><S14187>S139252</S14187></S14150_0><S14150_1><S14187>1</S14187><S14200>old</S14200></S14150_1>" &
            "</S14083_1></S14028_1></S13984>"))
        Dim entries As New List(Of String)
        For Each node As XmlNode In doc.SelectNodes("//*[S14187]")
            entries.Add(node.InnerXml)
        Next
        ' A matched entry gains an S14200 element holding its name after the ordinal. An existing
        ' S14200 has its text replaced, as "old" becomes "Alpha".
        Assert.Equal(New String() {"<S14187>1</S14187>", "<S14187>1</S14187>", "<S14187>S139252</S14187><S14200>Beta</S14200>",
            "<S14187>1</S14187><S14200>Alpha</S14200>"}, entries.ToArray())
    End Sub

    <Fact>
    Public Sub PatchXmlResourcesLeavesUnmatchedNodes()
        ' The four cases are an unmatched group, an unmatched section in a matched group, an
        ' ordinal with no entry, and a non-hex ordinal. The non-hex ordinal is left as is, unlike
        ' a non-hex group id, which throws.
        Assert.Equal("<S14187>1</S14187>", EntryXml(Patch("30", "40", "<S14187>1</S14187>")))
        Assert.Equal("<S14187>1</S14187>", EntryXml(Patch("10", "44", "<S14187>1</S14187>")))
        Assert.Equal("<S14187>9</S14187>", EntryXml(Patch("10", "40", "<S14187>9</S14187>")))
        Assert.Equal("<S14187>zz</S14187>", EntryXml(Patch("10", "40", "<S14187>zz</S14187>")))
    End Sub

    <Fact>
    Public Sub PatchXmlResourcesTwiceGivesTheSameFile()
        ' A second run over already-named output must change nothing.
        Dim once As String = Patch("10", "40", "<S14187>2</S14187>")
        Assert.Equal(once, PatchFile(once))
    End Sub

    <Fact>
    Public Sub PatchXmlResourcesBadGroupIdAbortsBeforeSaving()
        Dim path As String = System.IO.Path.GetTempFileName()
        ' "zz" is not hex, so parsing the group id throws FormatException. The unchanged file
        ' shows that nothing was saved before the failure.
        Dim xml As String = "<S13984><S14017>1</S14017><S14028_0><S14049>zz</S14049><S14060>0</S14060></S14028_0></S13984>"
        File.WriteAllText(path, xml)
        Assert.Throws(Of FormatException)(Sub() PatchXmlResources("16lf1719", path))
        Assert.Equal(xml, File.ReadAllText(path))
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub LoadPrivateFontGivesTheFamilyOrAnEmptyCollection()
        ' The first check needs the DejaVu Sans file at this path on the test machine. The second
        ' shows that bytes which are not a font give an empty collection instead of an exception.
        Dim fonts = LoadPrivateFont(File.ReadAllBytes("/usr/share/fonts/truetype/dejavu/DejaVuSans.ttf"))
        Assert.Equal(New String() {"DejaVu Sans"}, Array.ConvertAll(fonts.Families, Function(f) f.Name))
        Assert.Empty(LoadPrivateFont(Encoding.ASCII.GetBytes("not a font")).Families)
    End Sub

    <Fact>
    Public Sub WriteBytesToFileTruncatesALongerFile()
        Dim path As String = System.IO.Path.GetTempFileName()
        File.WriteAllText(path, "a much longer old content")
        ' Three bytes written over a 25-character file must leave only "new". That holds only if
        ' the old tail is truncated, not just overwritten.
        WriteBytesToFile(Encoding.ASCII.GetBytes("new"), path)
        Assert.Equal("new", File.ReadAllText(path))
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub HexIdsFormatAndParse()
        ' FormatHexId puts "S13925" before lowercase hex padded to the given width, so 255 at
        ' width 4 gives "00ff". The width is only a minimum, so &H12345 at width 2 keeps all five
        ' digits. ParseHexUInt trims spaces. It throws FormatException on non-hex text and
        ' OverflowException on nine hex digits, which exceed UInteger.
        Assert.Equal("S1392500ff", FormatHexId(255, 4))
        Assert.Equal(255UI, ParseHexUInt(" " & FormatHexId(255, 4) & " "))
        Assert.Equal("S1392512345", FormatHexId(&H12345UI, 2))
        Assert.Throws(Of FormatException)(Function() ParseHexUInt("xyz"))
        Assert.Throws(Of OverflowException)(Function() ParseHexUInt("100000000"))
    End Sub
End Class
