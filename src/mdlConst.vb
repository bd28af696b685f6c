''' <summary>
''' The date bounds are day.month.year strings, so parse them with a matching format rather than the
''' current culture.
''' </summary>
Module mdlConst

    '##ModelId=3B12D1B40386
    Public Const INFO_ARRAY_UBOUND As Short = 5

    '##ModelId=3B49AA170196
    Public Const DESTINATION_REPUBLIC As String = "REPUBLIC"

    '##ModelId=3B49AA1D0279
    Public Const DESTINATION_OBLAST As String = "OBLAST"

    '##ModelId=3B337BC701F6
    Public Const S_MIN_DATE As String = "01.01.1753"

    '##ModelId=3B337BD500FA
    Public Const S_MAX_DATE As String = "31.12.9999"

    '##ModelId=3B337DFF0158
    Public Const F_ARCHIVE As String = "Архив."

    '##ModelId=3B337E02018B
    Public Const F_NEWDATA As String = "Новые данные !"

    '##ModelId=3B337E1E01EC
    Public Const S_SEP_EXT As String = "."

    '##ModelId=3B337E6501E1
    Public Const S_SEP_DIR As String = "\"

    '##ModelId=3B337EDD0331
    Public Const S_SEP_DIRALT As String = "/"

    '##ModelId=3B386ACB02DD
    Public Const SYSTEM_SUFFIX As String = "OSVOEN"

    '##ModelId=3B38F19D02B0
    Public Enum ARR_ELEM As Integer
        ''' <summary>
        ''' Values run from 0 to 3, all below INFO_ARRAY_UBOUND (5).
        ''' </summary>
        TABLE_NAME = 0
        TABLE_CODCOLUMN = 1
        TABLE_IS_CODUOZ = 2
        TABLE_IS_IDENTITY = 3
    End Enum

    '##ModelId=3B339B4E0213
    Public Const sEmpty As String = vbNullString

    '##ModelId=3B3D599E02D7
    Public Enum enTAB_NASTR As Integer
        PAR_NUM_CZ = 0
        PAR_BD_VERSION = 1

    End Enum

    '##ModelId=3B4BF6B702CE
    Public Const FILES_COUNT As Integer = 1

    '##ModelId=3B50FBEE01A0
    Public Const FULL_ACCESS_UID As String = "1_40"

    '##ModelId=3B4C4362019C
    Public Const PAR_TYPE_TEXT As String = "T"

    ''' <summary>
    ''' Type codes are single letters; boolean is "L", not "B".
    ''' </summary>
    Public Const PAR_TYPE_NUMBER As String = "N"

    Public Const PAR_TYPE_DATE As String = "D"

    Public Const PAR_TYPE_BOOL As String = "L"

    Public Const PAR_TYPE_PATH As String = "P"

    ''' <summary>
    ''' Each value is its constant's own name, so changing the text changes the key it stands for.
    ''' </summary>
    Public Const S_DIR_XML_DATA As String = "S_DIR_XML_DATA"

    Public Const S_DIR_EXCEL_VAO_DATA As String = "S_DIR_EXCEL_VAO_DATA"

    Public Const S_DIR_EXCEL_TAO_DATA As String = "S_DIR_EXCEL_TAO_DATA"

    Public Const S_DIR_EXCEL_OK_DATA As String = "S_DIR_EXCEL_OK_DATA"

    '##ModelId=3F30A0E6023D
    Public Enum VB6_ShiftConstants
        ''' <summary>
        ''' Matches the Shift value that frmWhatOpen computes for Alt as KeyData \ &amp;H10000.
        ''' </summary>
        AltMask = 4
    End Enum
    '##ModelId=3F47B1910280
    Public Const S_SPACE As String = " "



End Module
