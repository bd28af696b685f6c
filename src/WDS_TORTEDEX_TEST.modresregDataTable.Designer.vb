Option Strict Off
Option Explicit On

Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class modresregDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEBEGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEBEG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_SPECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_SPEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_KVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_KVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_KVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_KVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_SUBSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_SUBSP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FL_VOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_VO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property icqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property agentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINE_VERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINE_VER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property urlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnurl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property namepolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamepol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property namekrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamekr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uchet_nppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuchet_npp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescript
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fl_show_sex_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfl_show_sex_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property istochnppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistochnpp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FL_SELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_SEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deKVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeKVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deSPECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeSPEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adrwwwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadrwww
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avatarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavatar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As modresregRow
            Get
                Return CType(Me.Rows(index),modresregRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddmodresregRow(ByVal row As modresregRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddmodresregRow( _
                    ByVal FAM As String,  _
                    ByVal IM As String,  _
                    ByVal OT As String,  _
                    ByVal POL As String,  _
                    ByVal DATERG As Date,  _
                    ByVal _REGION As String,  _
                    ByVal GOROD As String,  _
                    ByVal ADDRESS As String,  _
                    ByVal TEL As String,  _
                    ByVal MOBIL As String,  _
                    ByVal EMAIL As String,  _
                    ByVal FAX As String,  _
                    ByVal EDUCAT As String,  _
                    ByVal UCHSTEP As String,  _
                    ByVal _PRIVATE As String,  _
                    ByVal HABITSOFW As String,  _
                    ByVal DOCUMENT As String,  _
                    ByVal LOGIN As String,  _
                    ByVal PASSWD As String,  _
                    ByVal DATEIZ As Date,  _
                    ByVal DATEBEG As Date,  _
                    ByVal uid As Integer,  _
                    ByVal COD_SPEC As String,  _
                    ByVal COD_KVAL As String,  _
                    ByVal NAME_KVAL As String,  _
                    ByVal NAME_SUBSP As String,  _
                    ByVal FL_VO As Integer,  _
                    ByVal icq As String,  _
                    ByVal agent As String,  _
                    ByVal skype As String,  _
                    ByVal LINE_VER As Long,  _
                    ByVal url As String,  _
                    ByVal namepol As String,  _
                    ByVal namekr As String,  _
                    ByVal uchet_npp As Integer,  _
                    ByVal descript As String,  _
                    ByVal fl_show_sex_age As Long,  _
                    ByVal istochnpp As Integer,  _
                    ByVal FL_SEL As Long,  _
                    ByVal deKVAL As String,  _
                    ByVal deSPEC As String,  _
                    ByVal adrwww As String,  _
                    ByVal avatar As String) As modresregRow
            Dim rowmodresregRow As modresregRow = CType(Me.NewRow,modresregRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FAM, IM, OT, POL, DATERG, _REGION, GOROD, ADDRESS, TEL, MOBIL, EMAIL, FAX, EDUCAT, UCHSTEP, _PRIVATE, HABITSOFW, DOCUMENT, LOGIN, PASSWD, DATEIZ, DATEBEG, uid, COD_SPEC, COD_KVAL, NAME_KVAL, NAME_SUBSP, FL_VO, icq, agent, skype, LINE_VER, url, namepol, namekr, uchet_npp, descript, fl_show_sex_age, istochnpp, FL_SEL, deKVAL, deSPEC, adrwww, avatar}
            rowmodresregRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmodresregRow)
            Return rowmodresregRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNPP(ByVal NPP As Integer) As modresregRow
            Return CType(Me.Rows.Find(New Object() {NPP}),modresregRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As modresregDataTable = CType(MyBase.Clone,modresregDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New modresregDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNPP = Me.Columns("NPP")
            Me.columnFAM = Me.Columns("FAM")
            Me.columnIM = Me.Columns("IM")
            Me.columnOT = Me.Columns("OT")
            Me.columnPOL = Me.Columns("POL")
            Me.columnDATERG = Me.Columns("DATERG")
            Me.columnREGION = Me.Columns("REGION")
            Me.columnGOROD = Me.Columns("GOROD")
            Me.columnADDRESS = Me.Columns("ADDRESS")
            Me.columnTEL = Me.Columns("TEL")
            Me.columnMOBIL = Me.Columns("MOBIL")
            Me.columnEMAIL = Me.Columns("EMAIL")
            Me.columnFAX = Me.Columns("FAX")
            Me.columnEDUCAT = Me.Columns("EDUCAT")
            Me.columnUCHSTEP = Me.Columns("UCHSTEP")
            Me.columnPRIVATE = Me.Columns("PRIVATE")
            Me.columnHABITSOFW = Me.Columns("HABITSOFW")
            Me.columnDOCUMENT = Me.Columns("DOCUMENT")
            Me.columnLOGIN = Me.Columns("LOGIN")
            Me.columnPASSWD = Me.Columns("PASSWD")
            Me.columnDATEIZ = Me.Columns("DATEIZ")
            Me.columnDATEBEG = Me.Columns("DATEBEG")
            Me.columnuid = Me.Columns("uid")
            Me.columnCOD_SPEC = Me.Columns("COD_SPEC")
            Me.columnCOD_KVAL = Me.Columns("COD_KVAL")
            Me.columnNAME_KVAL = Me.Columns("NAME_KVAL")
            Me.columnNAME_SUBSP = Me.Columns("NAME_SUBSP")
            Me.columnFL_VO = Me.Columns("FL_VO")
            Me.columnicq = Me.Columns("icq")
            Me.columnagent = Me.Columns("agent")
            Me.columnskype = Me.Columns("skype")
            Me.columnLINE_VER = Me.Columns("LINE_VER")
            Me.columnurl = Me.Columns("url")
            Me.columnnamepol = Me.Columns("namepol")
            Me.columnnamekr = Me.Columns("namekr")
            Me.columnuchet_npp = Me.Columns("uchet_npp")
            Me.columndescript = Me.Columns("descript")
            Me.columnfl_show_sex_age = Me.Columns("fl_show_sex_age")
            Me.columnistochnpp = Me.Columns("istochnpp")
            Me.columnFL_SEL = Me.Columns("FL_SEL")
            Me.columndeKVAL = Me.Columns("deKVAL")
            Me.columndeSPEC = Me.Columns("deSPEC")
            Me.columnadrwww = Me.Columns("adrwww")
            Me.columnavatar = Me.Columns("avatar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNPP = New Global.System.Data.DataColumn("NPP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNPP)
            Me.columnFAM = New Global.System.Data.DataColumn("FAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFAM)
            Me.columnIM = New Global.System.Data.DataColumn("IM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIM)
            Me.columnOT = New Global.System.Data.DataColumn("OT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOT)
            Me.columnPOL = New Global.System.Data.DataColumn("POL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPOL)
            Me.columnDATERG = New Global.System.Data.DataColumn("DATERG", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDATERG)
            Me.columnREGION = New Global.System.Data.DataColumn("REGION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnREGION.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "REGIONColumn")
            Me.columnREGION.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnREGION")
            Me.columnREGION.ExtendedProperties.Add("Generator_UserColumnName", "REGION")
            Me.Columns.Add(Me.columnREGION)
            Me.columnGOROD = New Global.System.Data.DataColumn("GOROD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGOROD)
            Me.columnADDRESS = New Global.System.Data.DataColumn("ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnADDRESS)
            Me.columnTEL = New Global.System.Data.DataColumn("TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTEL)
            Me.columnMOBIL = New Global.System.Data.DataColumn("MOBIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMOBIL)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEMAIL)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFAX)
            Me.columnEDUCAT = New Global.System.Data.DataColumn("EDUCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEDUCAT)
            Me.columnUCHSTEP = New Global.System.Data.DataColumn("UCHSTEP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUCHSTEP)
            Me.columnPRIVATE = New Global.System.Data.DataColumn("PRIVATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnPRIVATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "PRIVATEColumn")
            Me.columnPRIVATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnPRIVATE")
            Me.columnPRIVATE.ExtendedProperties.Add("Generator_UserColumnName", "PRIVATE")
            Me.Columns.Add(Me.columnPRIVATE)
            Me.columnHABITSOFW = New Global.System.Data.DataColumn("HABITSOFW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHABITSOFW)
            Me.columnDOCUMENT = New Global.System.Data.DataColumn("DOCUMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDOCUMENT)
            Me.columnLOGIN = New Global.System.Data.DataColumn("LOGIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLOGIN)
            Me.columnPASSWD = New Global.System.Data.DataColumn("PASSWD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPASSWD)
            Me.columnDATEIZ = New Global.System.Data.DataColumn("DATEIZ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDATEIZ)
            Me.columnDATEBEG = New Global.System.Data.DataColumn("DATEBEG", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDATEBEG)
            Me.columnuid = New Global.System.Data.DataColumn("uid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnuid)
            Me.columnCOD_SPEC = New Global.System.Data.DataColumn("COD_SPEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOD_SPEC)
            Me.columnCOD_KVAL = New Global.System.Data.DataColumn("COD_KVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOD_KVAL)
            Me.columnNAME_KVAL = New Global.System.Data.DataColumn("NAME_KVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNAME_KVAL)
            Me.columnNAME_SUBSP = New Global.System.Data.DataColumn("NAME_SUBSP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNAME_SUBSP)
            Me.columnFL_VO = New Global.System.Data.DataColumn("FL_VO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFL_VO)
            Me.columnicq = New Global.System.Data.DataColumn("icq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnicq)
            Me.columnagent = New Global.System.Data.DataColumn("agent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnagent)
            Me.columnskype = New Global.System.Data.DataColumn("skype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnskype)
            Me.columnLINE_VER = New Global.System.Data.DataColumn("LINE_VER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLINE_VER)
            Me.columnurl = New Global.System.Data.DataColumn("url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnurl)
            Me.columnnamepol = New Global.System.Data.DataColumn("namepol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnamepol)
            Me.columnnamekr = New Global.System.Data.DataColumn("namekr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnamekr)
            Me.columnuchet_npp = New Global.System.Data.DataColumn("uchet_npp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnuchet_npp)
            Me.columndescript = New Global.System.Data.DataColumn("descript", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndescript)
            Me.columnfl_show_sex_age = New Global.System.Data.DataColumn("fl_show_sex_age", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnfl_show_sex_age)
            Me.columnistochnpp = New Global.System.Data.DataColumn("istochnpp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnistochnpp)
            Me.columnFL_SEL = New Global.System.Data.DataColumn("FL_SEL", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFL_SEL)
            Me.columndeKVAL = New Global.System.Data.DataColumn("deKVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndeKVAL)
            Me.columndeSPEC = New Global.System.Data.DataColumn("deSPEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndeSPEC)
            Me.columnadrwww = New Global.System.Data.DataColumn("adrwww", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnadrwww)
            Me.columnavatar = New Global.System.Data.DataColumn("avatar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnavatar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNPP}, true))
            Me.columnNPP.AutoIncrement = true
            Me.columnNPP.AllowDBNull = false
            Me.columnNPP.Unique = true
            Me.columnFAM.MaxLength = 100
            Me.columnIM.MaxLength = 30
            Me.columnOT.MaxLength = 30
            Me.columnPOL.MaxLength = 13
            Me.columnREGION.MaxLength = 5
            Me.columnGOROD.MaxLength = 5
            Me.columnADDRESS.MaxLength = 100
            Me.columnTEL.MaxLength = 60
            Me.columnMOBIL.MaxLength = 60
            Me.columnEMAIL.MaxLength = 60
            Me.columnFAX.MaxLength = 30
            Me.columnEDUCAT.MaxLength = 10
            Me.columnUCHSTEP.MaxLength = 2
            Me.columnPRIVATE.MaxLength = 21845
            Me.columnHABITSOFW.MaxLength = 21845
            Me.columnDOCUMENT.MaxLength = 21845
            Me.columnLOGIN.MaxLength = 100
            Me.columnPASSWD.MaxLength = 30
            Me.columnCOD_SPEC.MaxLength = 10
            Me.columnCOD_KVAL.MaxLength = 10
            Me.columnNAME_KVAL.MaxLength = 255
            Me.columnNAME_SUBSP.MaxLength = 255
            Me.columnicq.MaxLength = 255
            Me.columnagent.MaxLength = 255
            Me.columnskype.MaxLength = 255
            Me.columnurl.MaxLength = 21845
            Me.columnnamepol.MaxLength = 150
            Me.columnnamekr.MaxLength = 70
            Me.columndescript.MaxLength = 21845
            Me.columnfl_show_sex_age.AllowDBNull = false
            Me.columnFL_SEL.AllowDBNull = false
            Me.columndeKVAL.AllowDBNull = false
            Me.columndeKVAL.MaxLength = 522
            Me.columndeSPEC.AllowDBNull = false
            Me.columndeSPEC.MaxLength = 267
            Me.columnadrwww.MaxLength = 200
            Me.columnavatar.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewmodresregRow() As modresregRow
            Return CType(Me.NewRow,modresregRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New modresregRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(modresregRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.modresregRowChangedEvent) Is Nothing) Then
                RaiseEvent modresregRowChanged(Me, New modresregRowChangeEvent(CType(e.Row,modresregRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.modresregRowChangingEvent) Is Nothing) Then
                RaiseEvent modresregRowChanging(Me, New modresregRowChangeEvent(CType(e.Row,modresregRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.modresregRowDeletedEvent) Is Nothing) Then
                RaiseEvent modresregRowDeleted(Me, New modresregRowChangeEvent(CType(e.Row,modresregRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.modresregRowDeletingEvent) Is Nothing) Then
                RaiseEvent modresregRowDeleting(Me, New modresregRowChangeEvent(CType(e.Row,modresregRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovemodresregRow(ByVal row As modresregRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As WDS_TORTEDEX_TEST = New WDS_TORTEDEX_TEST
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "modresregDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If 
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
