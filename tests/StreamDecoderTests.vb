Imports System.IO
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Text
Imports Xunit

Public Class StreamDecoderTests

    ''' <summary>
    ''' The 8-byte IV and 8-byte key match the DES block and key sizes. When the encrypted flag is
    ''' set, they are written after the header, IV first.
    ''' </summary>
    Private Shared ReadOnly IV As Byte() = {1, 2, 3, 4, 5, 6, 7, 8}
    Private Shared ReadOnly Key As Byte() = {8, 7, 6, 5, 4, 3, 2, 1}

    ''' <summary>
    ''' This produces raw deflate data with no zlib or gzip header. Disposing the DeflateStream
    ''' flushes the final block before ToArray copies the output.
    ''' </summary>
    Private Shared Function Deflate(ByVal data As Byte()) As Byte()
        Dim output As New MemoryStream()
        Using deflater As New DeflateStream(output, CompressionMode.Compress)
            deflater.Write(data, 0, data.Length)
        End Using
        Return output.ToArray()
    End Function

    ''' <summary>
    ''' DESCryptoServiceProvider defaults to CBC with PKCS7 padding, so the ciphertext is a whole
    ''' number of 8-byte blocks.
    ''' </summary>
    Private Shared Function Encrypt(ByVal data As Byte()) As Byte()
        Dim des As New DESCryptoServiceProvider()
        Return des.CreateEncryptor(Key, IV).TransformFinalBlock(data, 0, data.Length)
    End Function

    ' Three ignored bytes, then the flags byte as stored (inverted), then the body.
    Private Shared Function Packed(ByVal storedFlags As Byte, ByVal ParamArray body As Byte()()) As MemoryStream
        Dim stream As New MemoryStream()
        stream.Write(New Byte() {0, 0, 0, storedFlags}, 0, 4)
        For Each part As Byte() In body
            stream.Write(part, 0, part.Length)
        Next
        ' The stream is rewound so the decoder reads the header from the first byte.
        stream.Position = 0
        Return stream
    End Function

    Private Shared Function Text(ByVal data As Byte()) As String
        Return Encoding.ASCII.GetString(data)
    End Function

    Private Shared ReadOnly Payload As Byte() = Encoding.ASCII.GetBytes("a payload of more than eight bytes")

    <Fact>
    Public Sub NeitherFlagReturnsTheBytesAfterTheHeader()
        ' The flags byte is stored inverted. &HFF means no flags, &HF7 means 0x08 (compressed),
        ' &HFD means 0x02 (encrypted) and &HF5 means 0x0A (both).
        Assert.Equal(Payload, StreamDecoder.DecodeLocked(Packed(&HFF, Payload)))
    End Sub

    <Fact>
    Public Sub CompressedFlagInflates()
        Assert.Equal(Payload, StreamDecoder.DecodeLocked(Packed(&HF7, Deflate(Payload))))
    End Sub

    <Fact>
    Public Sub EncryptedFlagDecryptsWithTheIVAndKeyThatFollow()
        Assert.Equal(Payload, StreamDecoder.DecodeLocked(Packed(&HFD, IV, Key, Encrypt(Payload))))
    End Sub

    <Fact>
    Public Sub BothFlagsDecryptThenInflate()
        ' With both flags the body was deflated and then encrypted, so decoding must decrypt first
        ' and then inflate. DecodeWithFallback with 0 must give the same bytes for this input.
        Assert.Equal(Payload, StreamDecoder.DecodeLocked(Packed(&HF5, IV, Key, Encrypt(Deflate(Payload)))))
        Assert.Equal(Payload, StreamDecoder.DecodeWithFallback(0, Packed(&HF5, IV, Key, Encrypt(Deflate(Payload)))))
    End Sub

    <Fact>
    Public Sub AShorterResultAfterALongerOneKeepsNoStaleTail()
        ' The longer payload is decoded first and the shorter one second, on both the inflate path
        ' and the decrypt path. Each second result must hold only its own bytes, with nothing left
        ' over from the first.
        Dim longer As Byte() = Encoding.ASCII.GetBytes("a longer first payload")
        Dim shorter As Byte() = Encoding.ASCII.GetBytes("short")
        Assert.Equal("a longer first payload", Text(StreamDecoder.DecodeLocked(Packed(&HF7, Deflate(longer)))))
        Assert.Equal("short", Text(StreamDecoder.DecodeLocked(Packed(&HF7, Deflate(shorter)))))
        Assert.Equal("a longer first payload", Text(StreamDecoder.DecodeLocked(Packed(&HFD, IV, Key, Encrypt(longer)))))
        Assert.Equal("short", Text(StreamDecoder.DecodeLocked(Packed(&HFD, IV, Key, Encrypt(shorter)))))
    End Sub

    <Fact>
    Public Sub ErrorPaths()
        ' An empty key falls back to the assembly's public key token, which an unsigned one lacks.
        Assert.ThrowsAny(Of ArgumentException)(Function() StreamDecoder.DecodeLocked(Packed(&HFD, IV, New Byte(7) {}, Encrypt(Payload))))
        ' An empty stream has no header to read, and the decoder reports that as
        ' OverflowException.
        Assert.Throws(Of OverflowException)(Function() StreamDecoder.DecodeLocked(New MemoryStream()))
    End Sub
End Class
