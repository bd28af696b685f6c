Option Strict Off
Option Explicit On

Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class REPORTMEMODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.REPORTMEMORowChangingEvent) Is Nothing) Then
                RaiseEvent REPORTMEMORowChanging(Me, New REPORTMEMORowChangeEvent(CType(e.Row,REPORTMEMORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.REPORTMEMORowDeletedEvent) Is Nothing) Then
                RaiseEvent REPORTMEMORowDeleted(Me, New REPORTMEMORowChangeEvent(CType(e.Row,REPORTMEMORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.REPORTMEMORowDeletingEvent) Is Nothing) Then
                RaiseEvent REPORTMEMORowDeleting(Me, New REPORTMEMORowChangeEvent(CType(e.Row,REPORTMEMORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveREPORTMEMORow(ByVal row As REPORTMEMORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_TORTEDEX = New DS_TORTEDEX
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
            attribute2.FixedValue = "REPORTMEMODataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class kartpouDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCOD_CZ As Global.System.Data.DataColumn
        
        Private columnNUMPOU As Global.System.Data.DataColumn
        
        Private columnREGION As Global.System.Data.DataColumn
        
        Private columnCODVDEJAT1 As Global.System.Data.DataColumn
        
        Private columnCODVDEJAT2 As Global.System.Data.DataColumn
        
        Private columnCODVDEJAT3 As Global.System.Data.DataColumn
        
        Private columnCODVPOU As Global.System.Data.DataColumn
        
        Private columnCHISL As Global.System.Data.DataColumn
        
        Private columnCHISL_RAB As Global.System.Data.DataColumn
        
        Private columnNAME_KR As Global.System.Data.DataColumn
        
        Private columnNAME_POL As Global.System.Data.DataColumn
        
        Private columnPOSTIND As Global.System.Data.DataColumn
        
        Private columnADRESPOU As Global.System.Data.DataColumn
        
        Private columnPROOTDKAD As Global.System.Data.DataColumn
        
        Private columnCODVIDOL1 As Global.System.Data.DataColumn
        
        Private columnFAMELY1 As Global.System.Data.DataColumn
        
        Private columnIME1 As Global.System.Data.DataColumn
        
        Private columnOTCHES1 As Global.System.Data.DataColumn
        
        Private columnPHONE1A As Global.System.Data.DataColumn
        
        Private columnPHONE1B As Global.System.Data.DataColumn
        
        Private columnCODVIDOL2 As Global.System.Data.DataColumn
        
        Private columnFAMELY2 As Global.System.Data.DataColumn
        
        Private columnIME2 As Global.System.Data.DataColumn
        
        Private columnOTCHES2 As Global.System.Data.DataColumn
        
        Private columnPHONE2A As Global.System.Data.DataColumn
        
        Private columnPHONE2B As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnE_MAIL As Global.System.Data.DataColumn
        
        Private columnPRIM As Global.System.Data.DataColumn
        
        Private columnDATEIZ As Global.System.Data.DataColumn
        
        Private columnRNN As Global.System.Data.DataColumn
        
        Private columnINFO As Global.System.Data.DataColumn
        
        Private columnPR_AUTO As Global.System.Data.DataColumn
        
        Private columnINET As Global.System.Data.DataColumn
        
        Private columnLOGIN As Global.System.Data.DataColumn
        
        Private columnPW As Global.System.Data.DataColumn
        
        Private columnDATE_START As Global.System.Data.DataColumn
        
        Private columnDATE_END As Global.System.Data.DataColumn
        
        Private columnSYS As Global.System.Data.DataColumn
        
        Private columnurl As Global.System.Data.DataColumn
        
        Private columnDOP_INFO As Global.System.Data.DataColumn
        
        Private columnCODCAT As Global.System.Data.DataColumn
        
        Private columnCODATE As Global.System.Data.DataColumn
        
        Private columnCODUCH As Global.System.Data.DataColumn
        
        Private columnCODCAT_UZ As Global.System.Data.DataColumn
        
        Private columnLINE_VER As Global.System.Data.DataColumn
        
        Private columnCODAB As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "kartpou"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Public Event kartpouRowChanging As kartpouRowChangeEventHandler
        
        Public Event kartpouRowChanged As kartpouRowChangeEventHandler
        
        Public Event kartpouRowDeleting As kartpouRowChangeEventHandler
        
        Public Event kartpouRowDeleted As kartpouRowChangeEventHandler
        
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
                    ByVal CODAB As String) As kartpouRow
            Dim rowkartpouRow As kartpouRow = CType(Me.NewRow,kartpouRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, COD_CZ, NUMPOU, _REGION, CODVDEJAT1, CODVDEJAT2, CODVDEJAT3, CODVPOU, CHISL, CHISL_RAB, NAME_KR, NAME_POL, POSTIND, ADRESPOU, PROOTDKAD, CODVIDOL1, FAMELY1, IME1, OTCHES1, PHONE1A, PHONE1B, CODVIDOL2, FAMELY2, IME2, OTCHES2, PHONE2A, PHONE2B, FAX, E_MAIL, PRIM, DATEIZ, RNN, INFO, PR_AUTO, INET, LOGIN, PW, DATE_START, DATE_END, SYS, url, DOP_INFO, CODCAT, CODATE, CODUCH, CODCAT_UZ, LINE_VER, CODAB}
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
        End Sub
        
    End Class
    
End Class
