''' <summary>
''' Unpacks a resource stream whose fourth byte, once inverted, flags DES encryption and raw deflate
''' compression, and returns the payload as a byte array. Decryption and inflation write into two
''' shared MemoryStreams that each decode resets, so DecodeLocked holds a monitor on syncRoot around
''' DecodeStream. DecodeWithFallback tries that locked path and, on HostProtectionException, calls
''' DecodeStream without the lock. An encrypted stream carrying an all-zero key is decrypted with
''' the executing assembly's public key token instead.
''' </summary>
Class StreamDecoder
    Private Shared ReadOnly syncRoot As Object
    Private Shared ReadOnly decryptCapacity As Integer
    Private Shared ReadOnly inflateCapacity As Integer

    Private Shared ReadOnly decryptBuffer As System.IO.MemoryStream = Nothing
    Private Shared ReadOnly inflateBuffer As System.IO.MemoryStream = Nothing

    Private Shared ReadOnly DefaultSeed As Byte


    Const EncryptedFlag As Byte = 2
    Const CompressedFlag As Byte = 8

    Shared Sub New()

        ' The two capacities are set to the sentinel values that DecodeStream compares against
        ' when sizing a buffer.
        decryptCapacity = Integer.MaxValue
        inflateCapacity = Integer.MinValue

        ' Both buffers are created once here and reused by every decode, so their contents hold
        ' only until the next call.
        decryptBuffer = New System.IO.MemoryStream(0)
        inflateBuffer = New System.IO.MemoryStream(0)

        syncRoot = New Object()

    End Sub

    Private Shared Function GetAssemblyName(ByVal assembly As System.Reflection.Assembly) As String

        Dim fullName As String = assembly.FullName
        ' Returns the simple name, meaning the text before the first comma of the display name, or
        ' the whole string when there is no comma.
        Dim index As Integer = fullName.IndexOf(","c)
        If (index >= 0) Then
            fullName = fullName.Substring(0, index)
        End If
        Return fullName
    End Function

    ''' <summary>
    ''' Reads the public key token from the display name as 8 bytes in written order, or returns
    ''' Nothing when there is no token, the token is "null", or parsing fails.
    ''' </summary>
    Private Shared Function GetPublicKeyToken(ByVal assembly As System.Reflection.Assembly) As Byte()
        Try

            Dim fullName As String = assembly.FullName

            Dim index As Integer = fullName.IndexOf("PublicKeyToken=")
            If (index < 0) Then
                index = fullName.IndexOf("publickeytoken=")
            End If

            If (index < 0) Then
                Return Nothing
            End If

            ' Adding 15 skips the characters of "PublicKeyToken=" to land on the first token
            ' character.
            index += 15

            If (fullName(index) = "n"c OrElse fullName(index) = "N"c) Then
                Return Nothing
            End If

            Dim tokenText As String = fullName.Substring(index, 16)

            Dim tokenValue As Long = Long.Parse(tokenText, System.Globalization.NumberStyles.HexNumber)
            ' BitConverter yields little-endian bytes on common platforms, and reversing them
            ' restores text order, so "0123456789abcdef" becomes 01 23 45 67 89 AB CD EF.
            Dim tokenBytes As Byte() = BitConverter.GetBytes(tokenValue)

            ' reverse the bytes to big-endian order:
            Array.Reverse(tokenBytes)

            Return tokenBytes
        Catch

        End Try

        Return Nothing
    End Function
    Friend Shared Function DecodeLocked(ByVal input As System.IO.Stream) As Byte()

        Dim result As Byte()

        System.Threading.Monitor.Enter(syncRoot)
        Try
            ' Under this lock, concurrent callers cannot clear each other's data in the shared
            ' buffers mid-decode.
            result = DecodeStream(&H61L, input)
        Finally
            System.Threading.Monitor.Exit(syncRoot)
        End Try

        Return result
    End Function


    Friend Shared Function DecodeWithFallback(ByVal seed As Long, ByVal input As System.IO.Stream) As Byte()
        Try
            Return DecodeLocked(input)
        Catch ex As System.Security.HostProtectionException
            Return DecodeStream(&H61L, input)
        End Try
    End Function
    Friend Shared Function DecodeStream(ByVal seed As Long, ByVal input As System.IO.Stream) As Byte()

        Dim source As System.IO.Stream = input

        Dim output As System.IO.MemoryStream = Nothing
        Dim i As Integer
        ' The first three header bytes are skipped unread, and the fourth holds the flags.
        For i = 1 To 3
            input.ReadByte()
        Next i
        Dim flags As UShort = CUShort(input.ReadByte())
        ' Flags are stored inverted, so a header byte of &HF5 becomes &H0A in its low byte and
        ' sets both EncryptedFlag (2) and CompressedFlag (8). A stream shorter than four bytes
        ' makes ReadByte return -1, and CUShort then throws OverflowException.
        flags = Not flags

        'Decrypt the file
        If ((flags And EncryptedFlag) <> 0) Then
            Dim des As New System.Security.Cryptography.DESCryptoServiceProvider()
            Dim iv As Byte() = New Byte(7) {}
            ' An 8-byte IV and then an 8-byte key follow the flag byte, so the ciphertext starts
            ' at offset 20.
            input.Read(iv, 0, 8)
            des.IV = iv
            Dim key As Byte() = New Byte(7) {}
            input.Read(key, 0, 8)

            'Use default key if none is provided
            Dim keyEmpty As Boolean = True
            For Each b As Byte In key
                If (b <> 0) Then
                    keyEmpty = False
                    Exit For
                End If
            Next
            ' If the executing assembly has no token, the Nothing result makes the Key assignment
            ' below throw.
            If keyEmpty Then
                key = GetPublicKeyToken(System.Reflection.Assembly.GetExecutingAssembly())
            End If

            des.Key = key

            If (decryptBuffer Is Nothing) Then
                If (decryptCapacity = Integer.MaxValue) Then
                    decryptBuffer.Capacity = CInt(input.Length)
                Else
                    decryptBuffer.Capacity = decryptCapacity
                End If
            End If
            ' Setting the length to zero empties the shared buffer while keeping its allocated
            ' storage.
            decryptBuffer.SetLength(0)

            Dim decryptor As System.Security.Cryptography.ICryptoTransform = des.CreateDecryptor()
            Dim blockSize As Integer = decryptor.InputBlockSize
            Dim outputBlock As Byte() = New Byte(decryptor.OutputBlockSize - 1) {}
            Dim inputBlock As Byte() = New Byte(blockSize - 1) {}
            Dim position As Integer = CInt(input.Position)
            Dim nBytes As Integer
            ' Whole blocks are decrypted while a full block still remains after them, leaving the
            ' last 1 to blockSize bytes for TransformFinalBlock, which strips padding. For a
            ' 44-byte stream, the loop decrypts the blocks at 20 and 28, and bytes 36 to 44 form
            ' the final block.
            Do While (position + blockSize < input.Length)
                input.Read(inputBlock, 0, blockSize)
                nBytes = decryptor.TransformBlock(inputBlock, 0, blockSize, outputBlock, 0)
                decryptBuffer.Write(outputBlock, 0, nBytes)
                position += blockSize
            Loop
            input.Read(inputBlock, 0, CInt(input.Length - position))
            ' use the InputCount parameter instead of the InputBuffer.Length:
            Dim finalBlock As Byte() = decryptor.TransformFinalBlock(inputBlock, 0, CInt(input.Length - position))
            decryptBuffer.Write(finalBlock, 0, finalBlock.Length)

            source = decryptBuffer
            ' Rewinding lets the decompression step read the plaintext from its start.
            source.Position = 0
            output = decryptBuffer
        End If


        'Decompress the file
        If ((flags And CompressedFlag) <> 0) Then
            If (inflateBuffer Is Nothing) Then
                If (inflateCapacity = Integer.MinValue) Then
                    inflateBuffer.Capacity = CInt(source.Length) * 2
                Else
                    inflateBuffer.Capacity = inflateCapacity
                End If
            End If
            inflateBuffer.SetLength(0)

            ' Without encryption, source is still the input positioned just past the flag byte, so
            ' the deflate data must begin there; it is raw deflate, without gzip or zlib framing.
            Dim inflater As New System.IO.Compression.DeflateStream(source, System.IO.Compression.CompressionMode.Decompress)
            'Read the file in chunks
            Dim chunkSize As Integer = 1000
            Dim bytesInflated As Integer
            Dim chunk As Byte() = New Byte(chunkSize - 1) {}
            ' Reads up to 1000 bytes at a time until Read returns 0, appending each chunk to the
            ' shared inflate buffer.
            Do
                bytesInflated = inflater.Read(chunk, 0, chunkSize)
                If (bytesInflated > 0) Then
                    inflateBuffer.Write(chunk, 0, bytesInflated)
                End If
            Loop While (bytesInflated > 0)
            output = inflateBuffer
        End If

        If (output IsNot Nothing) Then
            ' ToArray copies the buffer contents, so the returned array stays intact when a later
            ' call resets the shared buffer.
            Return output.ToArray()
        End If

        ' With neither flag set, everything after the flag byte is returned unchanged.
        Dim remaining As Byte() = New Byte(CInt(input.Length - input.Position) - 1) {}
        input.Read(remaining, 0, remaining.Length)
        Return remaining
    End Function

End Class
