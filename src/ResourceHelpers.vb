' Reads a colon-separated text manifest, stored as a byte-array resource, into a tree of groups,
' sections and entries. It then uses that tree to write entry names into an XML file whose groups,
' sections and entries are matched by hex id, offset and ordinal. Both hex helpers share one
' prefix string from ResourceStringDecoder, so an id formatted by FormatHexId parses back through
' ParseHexUInt. The module also loads a font from raw bytes into a private collection and writes
' bytes to a file.
Imports System.Drawing.Text
Imports System.IO
Imports System.Xml

Friend Module ResourceHelpers

    ''' <summary>
    ''' Trimming comes first, then every occurrence of the decoded prefix is removed (not only a
    ''' leading one), and the rest is parsed as base 16; text that is not hex throws FormatException
    ''' and values above 32 bits throw OverflowException.
    ''' </summary>
    Public Function ParseHexUInt(ByVal value As String) As UInteger
        Return Convert.ToUInt32(value.Trim().Replace(ResourceStringDecoder.ReadEncodedString(13925), ""), 16)
    End Function
    Public Function FormatHexId(ByVal value As UInteger, ByVal width As Integer) As String

        ' Widening to Long keeps the whole unsigned range positive, and the digits come out in
        ' lowercase hex. PadLeft only widens, so value 255 with width 4 gives the prefix followed
        ' by "00ff", while a width below the digit count leaves the digits untruncated.
        Return (ResourceStringDecoder.ReadEncodedString(13925) & Convert.ToString(CLng(value), 16).PadLeft(width, "0"c))
    End Function

    Public Function ReadAssetManifest(ByVal resourceName As String) As List(Of AssetGroup)

        Dim groups As New List(Of AssetGroup)
        Dim group As AssetGroup = Nothing
        Dim line As String

        Dim stream As MemoryStream
        Dim reader As StreamReader


        Dim parts As String()
        Dim section As AssetSection = Nothing

        Dim entry As AssetEntry = Nothing

        ' Resource keys are looked up on the upper-cased name, so callers may pass any case.
        resourceName = resourceName.ToUpper()

        If resourceName.Length > 0 Then
            ' A matching first character is replaced by the decoded prefix, and the digit check
            ' below then tests the new first character.
            If (resourceName(0).ToString = ResourceStringDecoder.ReadEncodedString(13928)) Then
                resourceName = ResourceStringDecoder.ReadEncodedString(13931) & resourceName.Substring(1, resourceName.Length - 1)
            End If

            ' Names beginning with a digit get the prefix placed in front, keeping the digit.
            If (IsNumeric(resourceName(0))) Then
                resourceName = (ResourceStringDecoder.ReadEncodedString(13931) & resourceName)
            End If
        End If

        Dim resource As Object = BinaryResources.ResourceManager.GetObject(resourceName)
        If resource Is Nothing Then
            ' On a miss, a name ending with the decoded suffix is retried once with its last
            ' character dropped; if both lookups fail, an empty list is returned rather than an
            ' error.
            If (resourceName.ToUpper.EndsWith(ResourceStringDecoder.ReadEncodedString(13934))) Then

                resourceName = resourceName.Substring(0, resourceName.Length - 1)

                resource = BinaryResources.ResourceManager.GetObject(resourceName)
            End If
            If (resource Is Nothing) Then
                Return groups
            End If
        End If

        Dim data As Byte()


        ' The resource must be a byte array; any other type makes DirectCast throw
        ' InvalidCastException.
        data = DirectCast(resource, Byte())
        stream = New MemoryStream(data)
        reader = New StreamReader(stream)

        line = reader.ReadLine()

        Do While (line IsNot Nothing)
            line = line.Trim()

            If (line.StartsWith(ResourceStringDecoder.ReadEncodedString(13937))) Then

                ' Group lines are marker:id:offset:size[:name] with hex numbers; the id keeps only
                ' the bits in AssetGroup.IdMask. A missing fifth field leaves the name empty, and
                ' a name containing a colon keeps only its text before the colon.
                parts = line.Split(":"c)

                group = New AssetGroup

                group.Id = Convert.ToUInt32(parts(1), 16) And AssetGroup.IdMask
                group.Offset = Convert.ToUInt32(parts(2), 16)
                group.Size = Convert.ToUInt32(parts(3), 16)

                If (parts.Length >= 5) Then
                    group.Name = parts(4)
                Else
                    group.Name = ""
                End If

                groups.Add(group)

            ElseIf (line.StartsWith(ResourceStringDecoder.ReadEncodedString(13950))) Then

                ' Section lines are marker:offset:name:comment and attach to the most recent
                ' group, so a group line must come before its sections; fewer than four fields
                ' throws IndexOutOfRangeException.
                parts = line.Split(":"c)

                section = New AssetSection

                section.Offset = Convert.ToUInt32(parts(1), 16) 'Offset
                section.Name = parts(2)
                section.Comment = parts(3)

                group.Sections.Add(section)


            ElseIf (line.StartsWith(ResourceStringDecoder.ReadEncodedString(13969))) Then

                ' Entry lines are marker:ordinal:name:comment and attach to the most recent
                ' section in the same way; lines matching none of the three markers are skipped.
                parts = line.Split(":"c)

                entry = New AssetEntry

                entry.Ordinal = Convert.ToUInt32(parts(1), 16) 'Ordinal as Hex
                entry.Name = parts(2)
                entry.Comment = parts(3)

                section.Entries.Add(entry)

            End If

            line = reader.ReadLine()
        Loop

        reader.Close()
        stream.Close()

        Return groups
    End Function

    ''' <summary>
    ''' Rewrites xmlPath in place. Each indexed group, section and entry node that has a counterpart
    ''' in the manifest gets its entry name element set to the manifest name, and nodes with no
    ''' counterpart are left untouched.
    ''' </summary>
    Public Sub PatchXmlResources(ByVal resourceName As String, ByVal xmlPath As String)

        Dim groups As List(Of AssetGroup)

        Dim groupCount As Integer
        Dim section As AssetSection
        Dim entry As AssetEntry
        Dim group As AssetGroup

        Dim doc As XmlDocument


        groups = ReadAssetManifest(resourceName)


        group = Nothing
        section = Nothing
        entry = Nothing
        doc = New XmlDocument()
        ' With no resolver, Load does not fetch external DTDs or entities referenced by the file.
        doc.XmlResolver = Nothing


        doc.Load(xmlPath)

        Dim root As XmlNode = doc.SelectSingleNode(ResourceStringDecoder.ReadEncodedString(13984))
        ' The group count stored under the root drives the loop, and each group node is addressed
        ' by formatting its index into an XPath string rather than by walking child nodes.
        groupCount = Integer.Parse(root.SelectSingleNode(ResourceStringDecoder.ReadEncodedString(14017)).InnerText)

        Dim i As Integer
        For i = 0 To groupCount - 1

            Dim groupNode As XmlNode

            groupNode = root.SelectSingleNode(String.Format(ResourceStringDecoder.ReadEncodedString(14028), i))
            Dim groupId As UInteger = ParseHexUInt(groupNode.SelectSingleNode(ResourceStringDecoder.ReadEncodedString(14049)).InnerText)
            Dim sectionCount As Integer = Integer.Parse(groupNode.SelectSingleNode(ResourceStringDecoder.ReadEncodedString(14060)).InnerText)

            ' Find the manifest group with this id.
            group = AssetGroup.FindById(groups, groupId)
            ' Groups whose id is absent from the manifest are skipped whole.
            If (group Is Nothing) Then
                Continue For
            End If

            Dim sectionIndex As Integer


            For sectionIndex = 0 To sectionCount - 1
                Dim sectionNode As XmlNode

                sectionNode = groupNode.SelectSingleNode(String.Format(ResourceStringDecoder.ReadEncodedString(14083), sectionIndex))
                Dim sectionOffset As UInteger = ParseHexUInt(sectionNode.SelectSingleNode(ResourceStringDecoder.ReadEncodedString(14112)).InnerText)
                Dim entryCount As Integer = Integer.Parse(sectionNode.SelectSingleNode(ResourceStringDecoder.ReadEncodedString(14123)).InnerText)


                section = AssetSection.FindByOffset(group.Sections, sectionOffset)
                If (section Is Nothing) Then
                    Continue For
                End If

                Dim entryIndex As Integer


                For entryIndex = 0 To entryCount - 1

                    Dim entryNode As XmlNode = sectionNode.SelectSingleNode(String.Format(ResourceStringDecoder.ReadEncodedString(14150), entryIndex))
                    Dim nameNode As XmlNode

                    Dim ordinal As UInteger = 0

                    ' Besides bad hex, the Try also absorbs a missing entry or ordinal node
                    ' (NullReferenceException), so any unreadable entry is simply skipped.
                    Try
                        ordinal = ParseHexUInt(entryNode.SelectSingleNode(ResourceStringDecoder.ReadEncodedString(14187)).InnerText)
                    Catch ex As Exception
                        Continue For
                    End Try

                    entry = AssetEntry.FindByOrdinal(section.Entries, ordinal)
                    If (entry Is Nothing) Then
                        Continue For
                    End If

                    nameNode = entryNode.SelectSingleNode(ResourceStringDecoder.ReadEncodedString(14200))

                    ' A missing name element is created and appended, so after saving every
                    ' matched entry node carries the manifest name.
                    If nameNode Is Nothing Then
                        Dim element As XmlElement

                        element = doc.CreateElement(ResourceStringDecoder.ReadEncodedString(14200))
                        element.InnerText = entry.Name

                        entryNode.AppendChild(element)
                    Else
                        nameNode.InnerText = entry.Name
                    End If
                Next
            Next

        Next

        ' Save overwrites the same file that was loaded.
        doc.Save(xmlPath)

    End Sub
    ''' <summary>
    ''' The bytes are copied into unmanaged memory for AddMemoryFont, and that memory is freed in
    ''' Finally whether adding succeeds or not. Every exception is swallowed, so the caller gets a
    ''' possibly empty collection instead of an error, or Nothing if the constructor itself failed.
    ''' </summary>
    Public Function LoadPrivateFont(ByVal data As Byte()) As PrivateFontCollection

        Dim fonts As PrivateFontCollection = Nothing

        Try

            fonts = New PrivateFontCollection

            Dim buffer As IntPtr = Runtime.InteropServices.Marshal.AllocCoTaskMem(data.Length)
            Try
                Runtime.InteropServices.Marshal.Copy(data, 0, buffer, data.Length)
                fonts.AddMemoryFont(buffer, data.Length)
            Finally
                Runtime.InteropServices.Marshal.FreeCoTaskMem(buffer)
            End Try

        Catch ex As Exception

        End Try

        Return fonts

    End Function

    Public Sub WriteBytesToFile(ByVal data As Byte(), ByVal path As String)
        ' FileMode.Create truncates an existing file, so afterwards it holds exactly data.
        Using file As New System.IO.FileStream(path, IO.FileMode.Create, IO.FileAccess.Write)
            file.Write(data, 0, data.Length)
        End Using
    End Sub
End Module
