''' <summary>
''' Integer-backed enumeration with two members, VAK as 1 and RES as 2; zero, the default value,
''' names no member.
''' </summary>
Friend Enum enREC_TYPE As Integer
    VAK = 1
    RES = 2
End Enum
