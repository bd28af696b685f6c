Partial Public Class DS_RPT
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kartpouDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_CZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_CZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMPOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMPOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODVDEJAT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODVDEJAT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODVDEJAT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODVDEJAT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODVDEJAT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODVDEJAT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODVPOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODVPOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHISLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHISL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHISL_RABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHISL_RAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_KRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_KR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_POLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_POL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSTINDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSTIND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESPOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESPOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROOTDKADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROOTDKAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODVIDOL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODVIDOL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAMELY1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAMELY1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIME1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTCHES1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTCHES1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PHONE1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PHONE1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODVIDOL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODVIDOL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAMELY2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAMELY2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTCHES2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTCHES2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PHONE2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PHONE2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE2B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRIMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEIZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RNNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRNN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INFOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINFO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PR_AUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR_AUTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOGINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_ENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_END
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property urlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnurl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOP_INFOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOP_INFO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODCAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODUCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODUCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODCAT_UZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODCAT_UZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINE_VERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINE_VER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FL_SELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_SEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property name_okedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_oked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As kartpouRow
            Get
                Return CType(Me.Rows(index),kartpouRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddkartpouRow(ByVal row As kartpouRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddkartpouRow( _
                    ByVal COD_CZ As String,  _
                    ByVal NUMPOU As Integer,  _
                    ByVal _REGION As String,  _
                    ByVal CODVDEJAT1 As String,  _
                    ByVal CODVDEJAT2 As String,  _
                    ByVal CODVDEJAT3 As String,  _
                    ByVal CODVPOU As String,  _
                    ByVal CHISL As Integer,  _
                    ByVal CHISL_RAB As Integer,  _
                    ByVal NAME_KR As String,  _
                    ByVal NAME_POL As String,  _
                    ByVal POSTIND As String,  _
                    ByVal ADRESPOU As String,  _
                    ByVal PROOTDKAD As String,  _
                    ByVal CODVIDOL1 As String,  _
                    ByVal FAMELY1 As String,  _
                    ByVal IME1 As String,  _
                    ByVal OTCHES1 As String,  _
                    ByVal PHONE1A As String,  _
                    ByVal PHONE1B As String,  _
                    ByVal CODVIDOL2 As String,  _
                    ByVal FAMELY2 As String,  _
                    ByVal IME2 As String,  _
                    ByVal OTCHES2 As String,  _
                    ByVal PHONE2A As String,  _
                    ByVal PHONE2B As String,  _
                    ByVal FAX As String,  _
                    ByVal E_MAIL As String,  _
                    ByVal PRIM As String,  _
                    ByVal DATEIZ As Date,  _
                    ByVal RNN As String,  _
                    ByVal INFO As SByte,  _
                    ByVal PR_AUTO As SByte,  _
                    ByVal INET As SByte,  _
                    ByVal LOGIN As String,  _
                    ByVal PW As String,  _
                    ByVal DATE_START As Date,  _
                    ByVal DATE_END As Date,  _
                    ByVal SYS As String,  _
                    ByVal url As String,  _
                    ByVal DOP_INFO As String,  _
                    ByVal CODCAT As String,  _
                    ByVal CODATE As String,  _
                    ByVal CODUCH As String,  _
                    ByVal CODCAT_UZ As String,  _
                    ByVal LINE_VER As ULong,  _
                    ByVal CODAB As String,  _
                    ByVal FL_SEL As Boolean,  _
                    ByVal name_oked As String) As kartpouRow
            Dim rowkartpouRow As kartpouRow = CType(Me.NewRow,kartpouRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, COD_CZ, NUMPOU, _REGION, CODVDEJAT1, CODVDEJAT2, CODVDEJAT3, CODVPOU, CHISL, CHISL_RAB, NAME_KR, NAME_POL, POSTIND, ADRESPOU, PROOTDKAD, CODVIDOL1, FAMELY1, IME1, OTCHES1, PHONE1A, PHONE1B, CODVIDOL2, FAMELY2, IME2, OTCHES2, PHONE2A, PHONE2B, FAX, E_MAIL, PRIM, DATEIZ, RNN, INFO, PR_AUTO, INET, LOGIN, PW, DATE_START, DATE_END, SYS, url, DOP_INFO, CODCAT, CODATE, CODUCH, CODCAT_UZ, LINE_VER, CODAB, FL_SEL, name_oked}
            rowkartpouRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowkartpouRow)
            Return rowkartpouRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As kartpouRow
            Return CType(Me.Rows.Find(New Object() {ID}),kartpouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As kartpouDataTable = CType(MyBase.Clone,kartpouDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New kartpouDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCOD_CZ = MyBase.Columns("COD_CZ")
            Me.columnNUMPOU = MyBase.Columns("NUMPOU")
            Me.columnREGION = MyBase.Columns("REGION")
            Me.columnCODVDEJAT1 = MyBase.Columns("CODVDEJAT1")
            Me.columnCODVDEJAT2 = MyBase.Columns("CODVDEJAT2")
            Me.columnCODVDEJAT3 = MyBase.Columns("CODVDEJAT3")
            Me.columnCODVPOU = MyBase.Columns("CODVPOU")
            Me.columnCHISL = MyBase.Columns("CHISL")
            Me.columnCHISL_RAB = MyBase.Columns("CHISL_RAB")
            Me.columnNAME_KR = MyBase.Columns("NAME_KR")
            Me.columnNAME_POL = MyBase.Columns("NAME_POL")
            Me.columnPOSTIND = MyBase.Columns("POSTIND")
            Me.columnADRESPOU = MyBase.Columns("ADRESPOU")
            Me.columnPROOTDKAD = MyBase.Columns("PROOTDKAD")
            Me.columnCODVIDOL1 = MyBase.Columns("CODVIDOL1")
            Me.columnFAMELY1 = MyBase.Columns("FAMELY1")
            Me.columnIME1 = MyBase.Columns("IME1")
            Me.columnOTCHES1 = MyBase.Columns("OTCHES1")
            Me.columnPHONE1A = MyBase.Columns("PHONE1A")
            Me.columnPHONE1B = MyBase.Columns("PHONE1B")
            Me.columnCODVIDOL2 = MyBase.Columns("CODVIDOL2")
            Me.columnFAMELY2 = MyBase.Columns("FAMELY2")
            Me.columnIME2 = MyBase.Columns("IME2")
            Me.columnOTCHES2 = MyBase.Columns("OTCHES2")
            Me.columnPHONE2A = MyBase.Columns("PHONE2A")
            Me.columnPHONE2B = MyBase.Columns("PHONE2B")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnE_MAIL = MyBase.Columns("E_MAIL")
            Me.columnPRIM = MyBase.Columns("PRIM")
            Me.columnDATEIZ = MyBase.Columns("DATEIZ")
            Me.columnRNN = MyBase.Columns("RNN")
            Me.columnINFO = MyBase.Columns("INFO")
            Me.columnPR_AUTO = MyBase.Columns("PR_AUTO")
            Me.columnINET = MyBase.Columns("INET")
            Me.columnLOGIN = MyBase.Columns("LOGIN")
            Me.columnPW = MyBase.Columns("PW")
            Me.columnDATE_START = MyBase.Columns("DATE_START")
            Me.columnDATE_END = MyBase.Columns("DATE_END")
            Me.columnSYS = MyBase.Columns("SYS")
            Me.columnurl = MyBase.Columns("url")
            Me.columnDOP_INFO = MyBase.Columns("DOP_INFO")
            Me.columnCODCAT = MyBase.Columns("CODCAT")
            Me.columnCODATE = MyBase.Columns("CODATE")
            Me.columnCODUCH = MyBase.Columns("CODUCH")
            Me.columnCODCAT_UZ = MyBase.Columns("CODCAT_UZ")
            Me.columnLINE_VER = MyBase.Columns("LINE_VER")
            Me.columnCODAB = MyBase.Columns("CODAB")
            Me.columnFL_SEL = MyBase.Columns("FL_SEL")
            Me.columnname_oked = MyBase.Columns("name_oked")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCOD_CZ = New Global.System.Data.DataColumn("COD_CZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_CZ)
            Me.columnNUMPOU = New Global.System.Data.DataColumn("NUMPOU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMPOU)
            Me.columnREGION = New Global.System.Data.DataColumn("REGION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnREGION.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "REGIONColumn")
            Me.columnREGION.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnREGION")
            Me.columnREGION.ExtendedProperties.Add("Generator_UserColumnName", "REGION")
            MyBase.Columns.Add(Me.columnREGION)
            Me.columnCODVDEJAT1 = New Global.System.Data.DataColumn("CODVDEJAT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODVDEJAT1)
            Me.columnCODVDEJAT2 = New Global.System.Data.DataColumn("CODVDEJAT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODVDEJAT2)
            Me.columnCODVDEJAT3 = New Global.System.Data.DataColumn("CODVDEJAT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODVDEJAT3)
            Me.columnCODVPOU = New Global.System.Data.DataColumn("CODVPOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODVPOU)
            Me.columnCHISL = New Global.System.Data.DataColumn("CHISL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHISL)
            Me.columnCHISL_RAB = New Global.System.Data.DataColumn("CHISL_RAB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHISL_RAB)
            Me.columnNAME_KR = New Global.System.Data.DataColumn("NAME_KR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_KR)
            Me.columnNAME_POL = New Global.System.Data.DataColumn("NAME_POL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_POL)
            Me.columnPOSTIND = New Global.System.Data.DataColumn("POSTIND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSTIND)
            Me.columnADRESPOU = New Global.System.Data.DataColumn("ADRESPOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESPOU)
            Me.columnPROOTDKAD = New Global.System.Data.DataColumn("PROOTDKAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROOTDKAD)
            Me.columnCODVIDOL1 = New Global.System.Data.DataColumn("CODVIDOL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODVIDOL1)
            Me.columnFAMELY1 = New Global.System.Data.DataColumn("FAMELY1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAMELY1)
            Me.columnIME1 = New Global.System.Data.DataColumn("IME1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIME1)
            Me.columnOTCHES1 = New Global.System.Data.DataColumn("OTCHES1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTCHES1)
            Me.columnPHONE1A = New Global.System.Data.DataColumn("PHONE1A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE1A)
            Me.columnPHONE1B = New Global.System.Data.DataColumn("PHONE1B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE1B)
            Me.columnCODVIDOL2 = New Global.System.Data.DataColumn("CODVIDOL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODVIDOL2)
            Me.columnFAMELY2 = New Global.System.Data.DataColumn("FAMELY2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAMELY2)
            Me.columnIME2 = New Global.System.Data.DataColumn("IME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIME2)
            Me.columnOTCHES2 = New Global.System.Data.DataColumn("OTCHES2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTCHES2)
            Me.columnPHONE2A = New Global.System.Data.DataColumn("PHONE2A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE2A)
            Me.columnPHONE2B = New Global.System.Data.DataColumn("PHONE2B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE2B)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnE_MAIL = New Global.System.Data.DataColumn("E_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_MAIL)
            Me.columnPRIM = New Global.System.Data.DataColumn("PRIM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIM)
            Me.columnDATEIZ = New Global.System.Data.DataColumn("DATEIZ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEIZ)
            Me.columnRNN = New Global.System.Data.DataColumn("RNN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRNN)
            Me.columnINFO = New Global.System.Data.DataColumn("INFO", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINFO)
            Me.columnPR_AUTO = New Global.System.Data.DataColumn("PR_AUTO", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR_AUTO)
            Me.columnINET = New Global.System.Data.DataColumn("INET", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINET)
            Me.columnLOGIN = New Global.System.Data.DataColumn("LOGIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN)
            Me.columnPW = New Global.System.Data.DataColumn("PW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPW)
            Me.columnDATE_START = New Global.System.Data.DataColumn("DATE_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_START)
            Me.columnDATE_END = New Global.System.Data.DataColumn("DATE_END", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_END)
            Me.columnSYS = New Global.System.Data.DataColumn("SYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYS)
            Me.columnurl = New Global.System.Data.DataColumn("url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnurl)
            Me.columnDOP_INFO = New Global.System.Data.DataColumn("DOP_INFO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOP_INFO)
            Me.columnCODCAT = New Global.System.Data.DataColumn("CODCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODCAT)
            Me.columnCODATE = New Global.System.Data.DataColumn("CODATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODATE)
            Me.columnCODUCH = New Global.System.Data.DataColumn("CODUCH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODUCH)
            Me.columnCODCAT_UZ = New Global.System.Data.DataColumn("CODCAT_UZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODCAT_UZ)
            Me.columnLINE_VER = New Global.System.Data.DataColumn("LINE_VER", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINE_VER)
            Me.columnCODAB = New Global.System.Data.DataColumn("CODAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODAB)
            Me.columnFL_SEL = New Global.System.Data.DataColumn("FL_SEL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL_SEL)
            Me.columnname_oked = New Global.System.Data.DataColumn("name_oked", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_oked)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCOD_CZ.AllowDBNull = false
            Me.columnCOD_CZ.MaxLength = 5
            Me.columnNUMPOU.AllowDBNull = false
            Me.columnREGION.MaxLength = 2
            Me.columnCODVDEJAT1.AllowDBNull = false
            Me.columnCODVDEJAT1.MaxLength = 7
            Me.columnCODVDEJAT2.MaxLength = 3
            Me.columnCODVDEJAT3.MaxLength = 3
            Me.columnCODVPOU.MaxLength = 13
            Me.columnCHISL.AllowDBNull = false
            Me.columnNAME_KR.AllowDBNull = false
            Me.columnNAME_KR.MaxLength = 70
            Me.columnNAME_POL.AllowDBNull = false
            Me.columnNAME_POL.MaxLength = 21845
            Me.columnPOSTIND.MaxLength = 6
            Me.columnADRESPOU.MaxLength = 50
            Me.columnPROOTDKAD.MaxLength = 60
            Me.columnCODVIDOL1.MaxLength = 5
            Me.columnFAMELY1.MaxLength = 30
            Me.columnIME1.AllowDBNull = false
            Me.columnIME1.MaxLength = 30
            Me.columnOTCHES1.MaxLength = 30
            Me.columnPHONE1A.MaxLength = 30
            Me.columnPHONE1B.MaxLength = 30
            Me.columnCODVIDOL2.MaxLength = 5
            Me.columnFAMELY2.MaxLength = 20
            Me.columnIME2.MaxLength = 15
            Me.columnOTCHES2.MaxLength = 15
            Me.columnPHONE2A.MaxLength = 12
            Me.columnPHONE2B.MaxLength = 12
            Me.columnFAX.MaxLength = 12
            Me.columnE_MAIL.MaxLength = 50
            Me.columnPRIM.MaxLength = 21845
            Me.columnRNN.MaxLength = 12
            Me.columnLOGIN.MaxLength = 30
            Me.columnPW.MaxLength = 30
            Me.columnDATE_START.AllowDBNull = false
            Me.columnSYS.AllowDBNull = false
            Me.columnSYS.MaxLength = 1
            Me.columnurl.MaxLength = 255
            Me.columnDOP_INFO.MaxLength = 21845
            Me.columnCODCAT.MaxLength = 13
            Me.columnCODATE.AllowDBNull = false
            Me.columnCODATE.MaxLength = 13
            Me.columnCODUCH.MaxLength = 13
            Me.columnCODCAT_UZ.MaxLength = 13
            Me.columnLINE_VER.AllowDBNull = false
            Me.columnCODAB.MaxLength = 15
            Me.columnFL_SEL.AllowDBNull = false
            Me.columnname_oked.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewkartpouRow() As kartpouRow
            Return CType(Me.NewRow,kartpouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kartpouRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kartpouRow)
        End Function
        
    End Class
    
End Class
