' Typed DataTable classes nested in the WDS_TORTEDEX DataSet. modresregDataTable defines 44
' columns keyed by an auto-numbered integer NPP. It hands out modresregRow objects and re-raises
' the base DataTable row events as typed events. archiv_vacDataTable declares its column fields
' and names itself archiv_vac. InitClass builds the modresreg columns once and InitVars rebinds
' the column fields by name, which Clone relies on. The positional AddmodresregRow overload
' depends on InitClass adding columns in the same order as its value array. GetTypedTableSchema
' supplies the XML schema type and adds the DataSet schema to the caller's set at most once.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DalreTroService
    
    Partial Public Class WDS_TORTEDEX
        Inherits DataSet
        
        Partial Public Class modresregDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Returns the DataColumn stored by InitClass and rebound by InitVars, so callers reach
            ''' the column without a string lookup; on a cloned table it returns the clone's own
            ''' column, not the original's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property skypeColumn() As DataColumn
                Get
                    Return Me.columnskype
                End Get
            End Property
            
            ''' <summary>
            ''' The LINE_VER column holds Long values, so reads of it through a row must be treated
            ''' as 64-bit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LINE_VERColumn() As DataColumn
                Get
                    Return Me.columnLINE_VER
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property urlColumn() As DataColumn
                Get
                    Return Me.columnurl
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property namepolColumn() As DataColumn
                Get
                    Return Me.columnnamepol
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property namekrColumn() As DataColumn
                Get
                    Return Me.columnnamekr
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other accessors, this only hands back the column object; row values are
            ''' read and written through modresregRow, not here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property uchet_nppColumn() As DataColumn
                Get
                    Return Me.columnuchet_npp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property descriptColumn() As DataColumn
                Get
                    Return Me.columndescript
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property adrwwwColumn() As DataColumn
                Get
                    Return Me.columnadrwww
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property avatarColumn() As DataColumn
                Get
                    Return Me.columnavatar
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property istochnppColumn() As DataColumn
                Get
                    Return Me.columnistochnpp
                End Get
            End Property
            
            ''' <summary>
            ''' Unlike most columns, this one rejects DBNull and defaults to 0, as set at the end of
            ''' InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property fl_show_sex_ageColumn() As DataColumn
                Get
                    Return Me.columnfl_show_sex_age
                End Get
            End Property
            
            ''' <summary>
            ''' FL_SEL shares the fl_show_sex_age rules: Long type, no DBNull, default 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FL_SELColumn() As DataColumn
                Get
                    Return Me.columnFL_SEL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property deKVALColumn() As DataColumn
                Get
                    Return Me.columndeKVAL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property deSPECColumn() As DataColumn
                Get
                    Return Me.columndeSPEC
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in the Rows collection, including rows marked Deleted but not yet
            ''' accepted, since the Rows collection still holds them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast succeeds because NewRowFromBuilder makes every row of this table a
            ''' modresregRow; an index outside 0 to Count minus 1 throws from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As modresregRow
                Get
                    Return CType(Me.Rows(index),modresregRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised by the OnRow overrides after the base
            ''' DataTable events, carrying the row already cast to modresregRow.
            ''' </summary>
            Public Event modresregRowChanging As modresregRowChangeEventHandler
            
            Public Event modresregRowChanged As modresregRowChangeEventHandler
            
            Public Event modresregRowDeleting As modresregRowChangeEventHandler
            
            Public Event modresregRowDeleted As modresregRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow or NewmodresregRow and not already belong
            ''' to a table, or Rows.Add throws; adding it fires the Changing and Changed events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddmodresregRow(ByVal row As modresregRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from 43 values in column order and adds it in one step. Date parameters
            ''' cannot carry DBNull, so rows needing empty dates must use NewmodresregRow and set
            ''' fields one by one instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddmodresregRow(ByVal FAM As String, ByVal IM As String, ByVal OT As String, ByVal POL As String, ByVal DATERG As Date, ByVal _REGION As String, ByVal GOROD As String, ByVal ADDRESS As String, ByVal TEL As String, ByVal MOBIL As String, ByVal EMAIL As String, ByVal FAX As String, ByVal EDUCAT As String, ByVal UCHSTEP As String, ByVal _PRIVATE As String, ByVal HABITSOFW As String, ByVal DOCUMENT As String, ByVal LOGIN As String, ByVal PASSWD As String, ByVal DATEIZ As Date, ByVal DATEBEG As Date, ByVal uid As Integer, ByVal COD_SPEC As String, ByVal COD_KVAL As String, ByVal NAME_KVAL As String, ByVal NAME_SUBSP As String, ByVal FL_VO As Integer, ByVal icq As String, ByVal agent As String, ByVal skype As String, ByVal LINE_VER As Long, ByVal url As String, ByVal namepol As String, ByVal namekr As String, ByVal uchet_npp As Integer, ByVal descript As String, ByVal adrwww As String, ByVal avatar As String, ByVal istochnpp As Integer, ByVal fl_show_sex_age As Long, ByVal FL_SEL As Long, ByVal deKVAL As String, ByVal deSPEC As String) As modresregRow
                Dim rowmodresregRow As modresregRow = CType(Me.NewRow,modresregRow)
                ' Slot 0 is Nothing so NPP keeps the auto-increment value NewRow already gave it;
                ' e.g. the first row added to an empty table gets NPP -1 and the next -2. The
                ' other 43 entries must line up with the column order in InitClass.
                Dim columnValuesArray() As Object = New Object() {Nothing, FAM, IM, OT, POL, DATERG, _REGION, GOROD, ADDRESS, TEL, MOBIL, EMAIL, FAX, EDUCAT, UCHSTEP, _PRIVATE, HABITSOFW, DOCUMENT, LOGIN, PASSWD, DATEIZ, DATEBEG, uid, COD_SPEC, COD_KVAL, NAME_KVAL, NAME_SUBSP, FL_VO, icq, agent, skype, LINE_VER, url, namepol, namekr, uchet_npp, descript, adrwww, avatar, istochnpp, fl_show_sex_age, FL_SEL, deKVAL, deSPEC}
                ' Assigning ItemArray checks each value against its column, so a string longer
                ' than the column's MaxLength or a value of the wrong type throws here, before the
                ' row is added.
                rowmodresregRow.ItemArray = columnValuesArray
                ' The row joins the table only now; if Add throws, for example on a duplicate NPP,
                ' the returned row is never reached and the table is unchanged.
                Me.Rows.Add(rowmodresregRow)
                Return rowmodresregRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its NPP key and returns Nothing when no row has that value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByNPP(ByVal NPP As Integer) As modresregRow
                ' Rows.Find works only because the UniqueConstraint in InitClass marks NPP as the
                ' primary key; the single-element array matches that one-column key.
                Return CType(Me.Rows.Find(New Object() {NPP}),modresregRow)
            End Function
            
            ''' <summary>
            ''' Enumerates the raw Rows collection, so items come back as DataRow and callers cast
            ''' them to modresregRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema without data into a fresh instance obtained from
            ''' CreateInstance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As modresregDataTable = CType(MyBase.Clone,modresregDataTable)
                ' Points the column fields of the copy at the copy's own columns by name; without
                ' this the copy's accessor properties would not return its own columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base DataTable when it needs a new table of the same type, as in
            ''' Clone, so copies stay modresregDataTable rather than plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New modresregDataTable
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by looking up its column name in the existing Columns
            ''' collection. A name not present yields Nothing for that field rather than an error,
            ''' so renaming a column in InitClass without updating it here leaves the accessor
            ''' returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnNPP = MyBase.Columns("NPP")
                Me.columnFAM = MyBase.Columns("FAM")
                Me.columnIM = MyBase.Columns("IM")
                Me.columnOT = MyBase.Columns("OT")
                Me.columnPOL = MyBase.Columns("POL")
                Me.columnDATERG = MyBase.Columns("DATERG")
                Me.columnREGION = MyBase.Columns("REGION")
                Me.columnGOROD = MyBase.Columns("GOROD")
                Me.columnADDRESS = MyBase.Columns("ADDRESS")
                Me.columnTEL = MyBase.Columns("TEL")
                Me.columnMOBIL = MyBase.Columns("MOBIL")
                Me.columnEMAIL = MyBase.Columns("EMAIL")
                Me.columnFAX = MyBase.Columns("FAX")
                Me.columnEDUCAT = MyBase.Columns("EDUCAT")
                Me.columnUCHSTEP = MyBase.Columns("UCHSTEP")
                Me.columnPRIVATE = MyBase.Columns("PRIVATE")
                Me.columnHABITSOFW = MyBase.Columns("HABITSOFW")
                Me.columnDOCUMENT = MyBase.Columns("DOCUMENT")
                Me.columnLOGIN = MyBase.Columns("LOGIN")
                Me.columnPASSWD = MyBase.Columns("PASSWD")
                Me.columnDATEIZ = MyBase.Columns("DATEIZ")
                Me.columnDATEBEG = MyBase.Columns("DATEBEG")
                Me.columnuid = MyBase.Columns("uid")
                Me.columnCOD_SPEC = MyBase.Columns("COD_SPEC")
                Me.columnCOD_KVAL = MyBase.Columns("COD_KVAL")
                Me.columnNAME_KVAL = MyBase.Columns("NAME_KVAL")
                Me.columnNAME_SUBSP = MyBase.Columns("NAME_SUBSP")
                Me.columnFL_VO = MyBase.Columns("FL_VO")
                Me.columnicq = MyBase.Columns("icq")
                Me.columnagent = MyBase.Columns("agent")
                Me.columnskype = MyBase.Columns("skype")
                Me.columnLINE_VER = MyBase.Columns("LINE_VER")
                Me.columnurl = MyBase.Columns("url")
                Me.columnnamepol = MyBase.Columns("namepol")
                Me.columnnamekr = MyBase.Columns("namekr")
                Me.columnuchet_npp = MyBase.Columns("uchet_npp")
                Me.columndescript = MyBase.Columns("descript")
                Me.columnadrwww = MyBase.Columns("adrwww")
                Me.columnavatar = MyBase.Columns("avatar")
                Me.columnistochnpp = MyBase.Columns("istochnpp")
                Me.columnfl_show_sex_age = MyBase.Columns("fl_show_sex_age")
                Me.columnFL_SEL = MyBase.Columns("FL_SEL")
                Me.columndeKVAL = MyBase.Columns("deKVAL")
                Me.columndeSPEC = MyBase.Columns("deSPEC")
            End Sub
            
            ''' <summary>
            ''' Creates the 44 columns and their rules on a new table. The order of the Columns.Add
            ''' calls fixes each column's position, and the positional AddmodresregRow overload
            ''' depends on that order, so any new column must be added at the matching array index.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnNPP = New DataColumn("NPP", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNPP)
                Me.columnFAM = New DataColumn("FAM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAM)
                Me.columnIM = New DataColumn("IM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIM)
                Me.columnOT = New DataColumn("OT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOT)
                Me.columnPOL = New DataColumn("POL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPOL)
                Me.columnDATERG = New DataColumn("DATERG", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATERG)
                Me.columnREGION = New DataColumn("REGION", GetType(String), Nothing, System.Data.MappingType.Element)
                ' REGION and PRIVATE carry extra extended properties recording the property and
                ' field names used for them in this class; the table itself does not read them.
                Me.columnREGION.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "REGIONColumn")
                Me.columnREGION.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnREGION")
                Me.columnREGION.ExtendedProperties.Add("Generator_UserColumnName", "REGION")
                MyBase.Columns.Add(Me.columnREGION)
                Me.columnGOROD = New DataColumn("GOROD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGOROD)
                Me.columnADDRESS = New DataColumn("ADDRESS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnADDRESS)
                Me.columnTEL = New DataColumn("TEL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEL)
                Me.columnMOBIL = New DataColumn("MOBIL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMOBIL)
                Me.columnEMAIL = New DataColumn("EMAIL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEMAIL)
                Me.columnFAX = New DataColumn("FAX", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAX)
                Me.columnEDUCAT = New DataColumn("EDUCAT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEDUCAT)
                Me.columnUCHSTEP = New DataColumn("UCHSTEP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUCHSTEP)
                Me.columnPRIVATE = New DataColumn("PRIVATE", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.columnPRIVATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "PRIVATEColumn")
                Me.columnPRIVATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnPRIVATE")
                Me.columnPRIVATE.ExtendedProperties.Add("Generator_UserColumnName", "PRIVATE")
                MyBase.Columns.Add(Me.columnPRIVATE)
                Me.columnHABITSOFW = New DataColumn("HABITSOFW", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHABITSOFW)
                Me.columnDOCUMENT = New DataColumn("DOCUMENT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOCUMENT)
                Me.columnLOGIN = New DataColumn("LOGIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLOGIN)
                Me.columnPASSWD = New DataColumn("PASSWD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPASSWD)
                Me.columnDATEIZ = New DataColumn("DATEIZ", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATEIZ)
                Me.columnDATEBEG = New DataColumn("DATEBEG", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATEBEG)
                Me.columnuid = New DataColumn("uid", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuid)
                Me.columnCOD_SPEC = New DataColumn("COD_SPEC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOD_SPEC)
                Me.columnCOD_KVAL = New DataColumn("COD_KVAL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOD_KVAL)
                Me.columnNAME_KVAL = New DataColumn("NAME_KVAL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_KVAL)
                Me.columnNAME_SUBSP = New DataColumn("NAME_SUBSP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_SUBSP)
                Me.columnFL_VO = New DataColumn("FL_VO", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFL_VO)
                Me.columnicq = New DataColumn("icq", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnicq)
                Me.columnagent = New DataColumn("agent", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnagent)
                Me.columnskype = New DataColumn("skype", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnskype)
                Me.columnLINE_VER = New DataColumn("LINE_VER", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLINE_VER)
                Me.columnurl = New DataColumn("url", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnurl)
                Me.columnnamepol = New DataColumn("namepol", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnamepol)
                Me.columnnamekr = New DataColumn("namekr", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnamekr)
                Me.columnuchet_npp = New DataColumn("uchet_npp", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuchet_npp)
                Me.columndescript = New DataColumn("descript", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndescript)
                Me.columnadrwww = New DataColumn("adrwww", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnadrwww)
                Me.columnavatar = New DataColumn("avatar", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnavatar)
                Me.columnistochnpp = New DataColumn("istochnpp", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnistochnpp)
                Me.columnfl_show_sex_age = New DataColumn("fl_show_sex_age", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfl_show_sex_age)
                Me.columnFL_SEL = New DataColumn("FL_SEL", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFL_SEL)
                Me.columndeKVAL = New DataColumn("deKVAL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndeKVAL)
                Me.columndeSPEC = New DataColumn("deSPEC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndeSPEC)
                ' The final true makes this constraint the primary key, which sets PrimaryKey to
                ' NPP and lets FindByNPP call Rows.Find.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnNPP}, true))
                Me.columnNPP.AutoIncrement = true
                ' With seed -1 and step -1, rows created here are numbered -1, -2, -3 and so on,
                ' counting down from the first new row.
                Me.columnNPP.AutoIncrementSeed = -1
                Me.columnNPP.AutoIncrementStep = -1
                ' NPP may never be DBNull, and with Unique set a second row with the same NPP is
                ' rejected when added.
                Me.columnNPP.AllowDBNull = false
                Me.columnNPP.Unique = true
                ' MaxLength applies only to String columns; assigning a longer string throws an
                ' ArgumentException rather than truncating.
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
                ' PRIVATE, HABITSOFW, DOCUMENT, url and descript all allow up to 21845 characters,
                ' far more than the short code columns limited to 2, 5 or 10.
                Me.columnPRIVATE.MaxLength = 21845
                Me.columnHABITSOFW.MaxLength = 21845
                Me.columnDOCUMENT.MaxLength = 21845
                Me.columnLOGIN.MaxLength = 100
                Me.columnPASSWD.MaxLength = 30
                Me.columnCOD_SPEC.MaxLength = 10
                Me.columnCOD_KVAL.MaxLength = 10
                Me.columnNAME_KVAL.MaxLength = 255
                Me.columnNAME_SUBSP.MaxLength = 255
                ' FL_VO defaults to 0 on new rows but, unlike the two flag columns below, still
                ' accepts DBNull.
                Me.columnFL_VO.DefaultValue = CType(0,Integer)
                Me.columnicq.MaxLength = 255
                Me.columnagent.MaxLength = 255
                Me.columnskype.MaxLength = 255
                Me.columnurl.MaxLength = 21845
                Me.columnnamepol.MaxLength = 150
                Me.columnnamekr.MaxLength = 70
                Me.columndescript.MaxLength = 21845
                Me.columnadrwww.MaxLength = 200
                Me.columnavatar.MaxLength = 255
                ' fl_show_sex_age and FL_SEL reject DBNull and start at 0, so a new row is valid
                ' for them without being set; assigning DBNull throws.
                Me.columnfl_show_sex_age.AllowDBNull = false
                Me.columnfl_show_sex_age.DefaultValue = CType(0,Long)
                Me.columnFL_SEL.AllowDBNull = false
                Me.columnFL_SEL.DefaultValue = CType(0,Long)
                ' deKVAL and deSPEC have lengths of 522 and 267, different from the 10-character
                ' COD_KVAL and COD_SPEC codes.
                Me.columndeKVAL.MaxLength = 522
                Me.columndeSPEC.MaxLength = 267
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already has its NPP number and column defaults; it joins
            ''' the table only when passed to AddmodresregRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewmodresregRow() As modresregRow
                Return CType(Me.NewRow,modresregRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow routes through here, which is why every row of this table, and each
            ''' cast in this class, is a modresregRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New modresregRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row type to the base DataTable so arrays and collections of rows it
            ''' builds use modresregRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(modresregRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so DataTable.RowChanged subscribers see the change
            ''' before modresregRowChanged subscribers; e.Action is passed through unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent modresregRowChanged(Me, New modresregRowChangeEvent(CType(e.Row,modresregRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent modresregRowChanging(Me, New modresregRowChangeEvent(CType(e.Row,modresregRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent modresregRowDeleted(Me, New modresregRowChangeEvent(CType(e.Row,modresregRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent modresregRowDeleting(Me, New modresregRowChangeEvent(CType(e.Row,modresregRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change at once, so it leaves no pending
            ''' delete for a later update; to keep a pending delete, call Delete on the row instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemovemodresregRow(ByVal row As modresregRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type used when this table is serialized alone. The type
            ''' declares a sequence of any elements from the XML Schema namespace, zero or more,
            ''' followed by at least one element from the diffgram namespace. It also carries fixed
            ''' namespace and tableTypeName attributes. As a side effect it adds the DataSet's full
            ''' schema to xs unless an identical schema is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A throwaway DataSet instance supplies the namespace for the fixed attribute and
                ' the schema text to register.
                Dim ds As WDS_TORTEDEX = New WDS_TORTEDEX
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue serves as the schema's unbounded occurrence count for the
                ' leading any element.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear at least once and, with MaxOccurs left at its
                ' default, at most once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "modresregDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace is there
                ' anything to compare; otherwise the schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and compared against each
                        ' existing schema in turn.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a previous, longer
                            ' schema from leaking into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths rule out a match without reading bytes; equal
                            ' lengths lead to a byte-by-byte comparison from the start of both
                            ' streams.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end of s1. For two
                                ' 500-byte streams that differ at byte 300 it stops with Position
                                ' at 300, short of the length, so no match is reported.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already registered and the type is returned
                                ' without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the loop returns early, finishes or
                        ' throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched byte for byte, including when the
                ' namespace was absent; adding a second differing schema for the same namespace is
                ' left to XmlSchemaSet.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class archiv_vacDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields for archiv_vac, one per column name; they hold the columns this
            ''' table's accessors and rows work with and remain Nothing until assigned.
            ''' </summary>
            Private columnidvacansy As DataColumn
            
            Private columnuid As DataColumn
            
            Private columnNPP As DataColumn
            
            Private columnunid As DataColumn
            
            Private columncodprof As DataColumn
            
            Private columnutprof As DataColumn
            
            Private columnviddejt As DataColumn
            
            Private columngraf As DataColumn
            
            Private columndoljnost As DataColumn
            
            Private columnplacerab As DataColumn
            
            Private columnzan As DataColumn
            
            Private columnoplatafrom As DataColumn
            
            Private columnoplatato As DataColumn
            
            Private columnkolvak As DataColumn
            
            Private columnobraz As DataColumn
            
            Private columnstag As DataColumn
            
            Private columnnac As DataColumn
            
            Private columnpol As DataColumn
            
            Private columnvozrastfrom As DataColumn
            
            Private columnvozrastto As DataColumn
            
            Private columndolg_obyaz As DataColumn
            
            Private columndolg_znat As DataColumn
            
            Private columntreb_kval As DataColumn
            
            ''' <summary>
            ''' date_add and date_end are separate columns from the DATEIZ field further down.
            ''' </summary>
            Private columndate_add As DataColumn
            
            Private columndate_end As DataColumn
            
            Private columnfl_bolashak As DataColumn
            
            Private columnoldspec_gr As DataColumn
            
            Private columnoldspec_pgr As DataColumn
            
            Private columnoldspec_sp As DataColumn
            
            Private columnCOD_SPEC As DataColumn
            
            Private columnCOD_KVAL As DataColumn
            
            Private columnNAME_KVAL As DataColumn
            
            Private columnNAME_SUBSP As DataColumn
            
            Private columnFL_VO As DataColumn
            
            Private columnstagspec As DataColumn
            
            Private columnnotinquiry As DataColumn
            
            Private columnurobr As DataColumn
            
            Private columnLINE_VER As DataColumn
            
            Private columnurl As DataColumn
            
            Private columnDATEIZ As DataColumn
            
            Private columnshow_count As DataColumn
            
            Private columnpou_name As DataColumn
            
            Private columnprof_name As DataColumn
            
            Private columnstag_let As DataColumn
            
            Private columnstag_mes As DataColumn
            
            ''' <summary>
            ''' FL_SEL, deKVAL, deSPEC, LINE_VER, url, COD_SPEC, COD_KVAL, NAME_KVAL, NAME_SUBSP and
            ''' FL_VO reuse column names also found in modresreg, but each table keeps its own
            ''' DataColumn objects.
            ''' </summary>
            Private columnFL_SEL As DataColumn
            
            Private columndeKVAL As DataColumn
            
            Private columndeSPEC As DataColumn
            
            Private columnprod_hran As DataColumn
            
            Private columnpou_gorod As DataColumn
            
            Private columnpou_region As DataColumn
            
            ''' <summary>
            ''' Names the table before building its columns, since the DataSet and XML serialization
            ''' identify the table by this name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "archiv_vac"
                ' BeginInit and EndInit bracket the column setup so the table defers constraint
                ' and expression checks until all columns exist, then applies them together at
                ' EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
