' Computes the standard reflected CRC-32 of a stream or byte array from a 256-entry lookup table,
' which the constructor fills before either GetCrc32 overload can run; both overloads apply the
' same per-byte update.
Option Strict Off
Option Explicit On 


Imports serviceuse.PririVik
Namespace Global.serviceuse
Public Class CRC
    Private crc32Table() As Integer
    Private Const BUFFER_SIZE As Integer = 1024
    Dim tdeskey() As Byte
    Dim tdesIV() As Byte

    Public Function GetCrc32(ByRef stream As System.IO.Stream) As Integer
        ' The register starts as all ones, so empty input returns Not -1, which is 0.
        Dim crc32Result As Integer = &HFFFFFFFF
        Dim buffer(BUFFER_SIZE) As Byte
        Dim readSize As Integer = BUFFER_SIZE


        ' Reads until Read returns 0 and leaves the stream at its end; the stream is neither
        ' rewound nor closed.
        Dim count As Integer = stream.Read(buffer, 0, readSize)
        Dim i As Integer
        Dim iLen As Integer = count
        Do While (count > 0)


            For i = 0 To count - 1
                ' The index is the low byte Xor one data byte, so it always falls in 0 to 255 and
                ' only filled table entries are read.
                Dim nIndex As Integer = ((crc32Result And &HFF) Xor buffer(i))
                ' This is a logical shift right by 8: for -256 (&HFFFFFF00), \ &H100 gives -1 and
                ' the mask gives &HFFFFFF.
                crc32Result = ((crc32Result And &HFFFFFF00) \ &H100) And &HFFFFFF   ' nasty shr 8 with vb :/
                crc32Result = crc32Result Xor crc32Table(nIndex)
            Next i
            count = stream.Read(buffer, 0, readSize)
        Loop
        ' The final inversion pairs with the all-ones starting value.
        Return Not (crc32Result)
    End Function
    Public Function GetCrc32(ByRef BufferX() As Byte) As Integer
        Dim crc32Result As Integer = &HFFFFFFFF


        Dim i As Integer
        Dim iLen As Integer = BufferX.Length


        For i = 0 To iLen - 1
            Dim nIndex As Integer = ((crc32Result And &HFF) Xor BufferX(i))
            crc32Result = ((crc32Result And &HFFFFFF00) \ &H100) And &HFFFFFF   ' nasty shr 8 with vb :/
            crc32Result = crc32Result Xor crc32Table(nIndex)
        Next i

        Return Not (crc32Result)
    End Function
    Public Sub New()
        tdeskey = System.Text.ASCIIEncoding.ASCII.GetBytes("KEY_PLACEHOLDER_24BYTES!")
        tdesIV = System.Text.ASCIIEncoding.ASCII.GetBytes("IV_PLACE")

        Dim i, j As Integer
        Dim nCrc As Integer
        Const poly As Integer = &HEDB88320

        ReDim crc32Table(&H100)

        For i = 0 To &HFF
            nCrc = i
            For j = 8 To 1 Step -1
                If (nCrc And 1) Then
                    ' Clearing bit 0 makes the division exact and the mask clears the sign bit,
                    ' which gives a logical shift by 1; for i = 1 the first step yields poly.
                    nCrc = ((nCrc And &HFFFFFFFE) \ 2) And &H7FFFFFFF
                    nCrc = nCrc Xor poly
                Else
                    nCrc = ((nCrc And &HFFFFFFFE) \ 2) And &H7FFFFFFF
                End If
            Next j
            crc32Table(i) = nCrc
        Next i

    End Sub
End Class
End Namespace
