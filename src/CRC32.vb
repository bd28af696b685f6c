' Computes a CRC-32 checksum of a file. The constructor fills a 256-entry lookup table from the
' reflected polynomial. GetCrc32 then reads the file in 1024-byte chunks and folds each byte into
' a running value through that table. Since only New fills the table, each instance is ready to
' use once constructed.
Imports System.IO
Imports Microsoft.VisualBasic

Public Class CRC32
    ' Variable to hold the CRC table
    Dim crc32Table() As Integer

    Const BUFFER_SIZE As Integer = 1024

    Public Function GetCrc32(ByVal sFName As String) As Integer
        Const BUFFER_SIZE As Integer = 1024

        Dim Crc32Result As Integer
        Dim Buffer(BUFFER_SIZE) As Byte
        Dim ReadSize As Integer = BUFFER_SIZE
        Dim Count As Integer

        Dim stream As Stream = New FileStream(sFName, FileMode.Open,
            FileAccess.Read, FileShare.Read, 8192)
        ' The register starts as all ones and is inverted at the end.
        Crc32Result = &HFFFFFFFF

        Count = stream.Read(Buffer, 0, ReadSize)

        Dim TotalBytesRead As Integer = 0
        Do While Count > 0
            Dim i As Integer
            Dim iLookup As Integer
            For i = 0 To Count - 1
                iLookup = (Crc32Result And &HFF) Xor Buffer(i)
                ' Masking before and after the signed divide makes it a logical shift, so
                ' &HFFFFFFFF becomes &H00FFFFFF rather than staying -1.
                Crc32Result = (((Crc32Result And &HFFFFFF00) \ &H100) And &HFFFFFF) ' nasty shr 8 with vb :/

                Crc32Result = Crc32Result Xor crc32Table(iLookup)
            Next i
            Count = stream.Read(Buffer, 0, ReadSize)
        Loop

        GetCrc32 = Not (Crc32Result)
        ' Close the files
        stream.Close()
    End Function
    Public Sub New()
        Dim dwPolynomial As Integer
        Dim dwCrc As Integer
        dwPolynomial = &HEDB88320
        ReDim crc32Table(256)
        Dim i, j As Integer
        For i = 0 To 255
            dwCrc = i
            For j = 8 To 1 Step -1
                If (dwCrc And 1) Then
                    ' This is the same masked-divide trick, giving a logical shift right by one
                    ' bit.
                    dwCrc = ((dwCrc And &HFFFFFFFE) \ 2) And &H7FFFFFFF
                    dwCrc = dwCrc Xor dwPolynomial
                Else
                    dwCrc = ((dwCrc And &HFFFFFFFE) \ &H2) And &H7FFFFFFF
                End If
            Next j
            crc32Table(i) = dwCrc
        Next i
    End Sub
End Class
