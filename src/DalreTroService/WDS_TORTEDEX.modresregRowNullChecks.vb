Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DalreTroService
    
    Partial Public Class WDS_TORTEDEX
        Inherits DataSet
        
        Partial Public Class modresregRow
            Inherits DataRow
            
            ''' <summary>
            ''' Reading this property throws when the cell holds DBNull, because CType cannot turn
            ''' DBNull into a String. Call IsnamepolNull first whenever the column may be empty.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property namepol() As String
                Get
                    ' The Try covers only the conversion. An exception raised by the indexer
                    ' itself, such as DeletedRowInaccessibleException, is not an
                    ' InvalidCastException, so it passes through unchanged. Worked case: a cell
                    ' holding "abc" returns "abc". A cell holding DBNull makes the String
                    ' conversion throw InvalidCastException, which the Catch turns into
                    ' StrongTypingException.
                    Try 
                        ' Indexing by DataColumn reads the current version of the value. For a
                        ' Deleted row the DataRow indexer throws DeletedRowInaccessibleException
                        ' instead of returning anything.
                        Return CType(Me(Me.tablemodresreg.namepolColumn),String)
                    Catch e As InvalidCastException
                        ' The cast failure is rethrown as StrongTypingException with the original
                        ' as its inner exception. Callers that catch only InvalidCastException
                        ' will therefore not catch it here.
                        Throw New StrongTypingException("The value for column 'namepol' in table 'modresreg' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. An Unchanged row also moves to RowState Modified, so
                    ' this write takes part in the next update.
                    Me(Me.tablemodresreg.namepolColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' namekr follows the namepol pattern. It reads through the cached table's column
            ''' object, converts the value to String and reports an empty cell as
            ''' StrongTypingException. IsnamekrNull is the check to call before reading when the
            ''' cell may be empty.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property namekr() As String
                Get
                    Try 
                        ' Under Option Strict Off this CType from Object runs through the Visual
                        ' Basic runtime conversion. That conversion returns a stored String as a
                        ' String, but it cannot convert DBNull and raises InvalidCastException.
                        Return CType(Me(Me.tablemodresreg.namekrColumn),String)
                    Catch e As InvalidCastException
                        ' StrongTypingException derives from DataException, so a handler written
                        ' for DataException also catches this; the original cast failure stays
                        ' available as InnerException.
                        Throw New StrongTypingException("The value for column 'namekr' in table 'modresreg' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Inside a BeginEdit block the assignment goes to the Proposed version, where
                    ' CancelEdit discards it and EndEdit commits it as the current value.
                    Me(Me.tablemodresreg.namekrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This is an Integer column, and an empty cell cannot be returned as a number. DBNull
            ''' surfaces as StrongTypingException rather than as 0, so use Isuchet_nppNull to
            ''' recognise "no value".
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property uchet_npp() As Integer
                Get
                    ' Worked case: a cell holding 15 returns 15; after Setuchet_nppNull the same
                    ' read throws StrongTypingException until a number is written again.
                    Try 
                        ' The Visual Basic runtime performs this narrowing from Object to Integer.
                        ' An OverflowException from a value outside Integer range would not match
                        ' the Catch and would reach the caller unwrapped.
                        Return CType(Me(Me.tablemodresreg.uchet_nppColumn),Integer)
                    Catch e As InvalidCastException
                        ' The new message names this column and table, while the inner
                        ' InvalidCastException describes only the failed conversion.
                        Throw New StrongTypingException("The value for column 'uchet_npp' in table 'modresreg' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' An Integer value can never store DBNull, so this setter cannot clear the
                    ' cell; use Setuchet_nppNull for that.
                    Me(Me.tablemodresreg.uchet_nppColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' descript, adrwww and avatar share the namepol pattern. Each pairs with an Is...Null
            ''' and a Set...Null method further down that check or clear the same column object.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property descript() As String
                Get
                    ' A row from NewRow that has not been added yet can be read too. Any cell not
                    ' yet assigned holds the column's DefaultValue, which is DBNull unless the
                    ' table sets another, so this read would throw.
                    Try 
                        Return CType(Me(Me.tablemodresreg.descriptColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'descript' in table 'modresreg' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the column's DataType cannot hold the String, the DataRow indexer throws
                    ' ArgumentException.
                    Me(Me.tablemodresreg.descriptColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' adrwww is read and written exactly like descript; IsadrwwwNull is the guard to call
            ''' before reading it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property adrwww() As String
                Get
                    Try 
                        ' Reading a present value leaves RowState untouched; in this class, state
                        ' changes come from the setters and the Set...Null methods.
                        Return CType(Me(Me.tablemodresreg.adrwwwColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'adrwww' in table 'modresreg' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A ColumnChanging handler on the table can replace e.ProposedValue, and the
                    ' value it leaves there is what gets stored, so handlers can rewrite what this
                    ' setter passes.
                    Me(Me.tablemodresreg.adrwwwColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' avatar uses the same guarded read; together with IsavatarNull, callers can treat an
            ''' empty cell as absent without catching exceptions.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property avatar() As String
                Get
                    Try 
                        Return CType(Me(Me.tablemodresreg.avatarColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'avatar' in table 'modresreg' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' For a row that is still Detached, the write changes only the row's own data,
                    ' and RowState stays Detached until the row is added to the table.
                    Me(Me.tablemodresreg.avatarColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same rule as uchet_npp: an empty istochnpp cell throws StrongTypingException and is
            ''' never read as 0.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property istochnpp() As Integer
                Get
                    ' Worked case: istochnpp holding 3 returns 3; DBNull goes through the Catch
                    ' and surfaces as StrongTypingException naming istochnpp.
                    Try 
                        Return CType(Me(Me.tablemodresreg.istochnppColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'istochnpp' in table 'modresreg' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Integer is boxed on assignment and stored under the column's DataType;
                    ' if that type cannot take the number, the indexer raises ArgumentException.
                    Me(Me.tablemodresreg.istochnppColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the guarded getters, this one has no Try, so DBNull escapes as a plain
            ''' InvalidCastException. This class also has no IsNull/SetNull pair for this column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property fl_show_sex_age() As Long
                Get
                    ' Worked case: a cell holding 1 returns 1L. A DBNull cell makes this CType
                    ' throw InvalidCastException straight to the caller, so Me.IsNull on
                    ' fl_show_sex_ageColumn is the check to make first.
                    Return CType(Me(Me.tablemodresreg.fl_show_sex_ageColumn),Long)
                End Get
                Set
                    ' A Long assigned here can be cleared only by writing System.Convert.DBNull
                    ' through the row indexer, as the Set...Null methods below do for their
                    ' columns.
                    Me(Me.tablemodresreg.fl_show_sex_ageColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This is the same unguarded read as fl_show_sex_age: an empty FL_SEL cell throws
            ''' InvalidCastException directly, without being wrapped.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property FL_SEL() As Long
                Get
                    ' Callers can guard with Me.IsNull on FL_SELColumn, which returns True for the
                    ' same DBNull that makes this cast throw.
                    Return CType(Me(Me.tablemodresreg.FL_SELColumn),Long)
                End Get
                Set
                    ' Writing a Long raises ColumnChanging and ColumnChanged for FL_SEL, like
                    ' every other setter in this class.
                    Me(Me.tablemodresreg.FL_SELColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' deKVAL and deSPEC follow the guarded String pattern and pair with IsdeKVALNull and
            ''' IsdeSPECNull at the end of the class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property deKVAL() As String
                Get
                    Try 
                        Return CType(Me(Me.tablemodresreg.deKVALColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'deKVAL' in table 'modresreg' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' After AcceptChanges the value written here also becomes the Original
                    ' version, so a later RejectChanges can no longer restore the previous one.
                    Me(Me.tablemodresreg.deKVALColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property deSPEC() As String
                Get
                    Try 
                        Return CType(Me(Me.tablemodresreg.deSPECColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'deSPEC' in table 'modresreg' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A row that was Added stays Added after this write; an Unchanged row moves to
                    ' Modified.
                    Me(Me.tablemodresreg.deSPECColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IsNull tests the current value against DBNull. It is the check to run before any
            ''' typed getter that would otherwise throw on an empty cell.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsFAMNull() As Boolean
                ' Worked case: a cell holding an empty string has a value, so the result is False.
                ' It becomes True after SetFAMNull or when DBNull was loaded into the cell.
                Return Me.IsNull(Me.tablemodresreg.FAMColumn)
            End Function
            
            ''' <summary>
            ''' If the column's AllowDBNull is False, this store throws NoNullAllowedException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFAMNull()
                ' Convert.DBNull is the same object as DBNull.Value. Storing it raises the same
                ' change events and the same RowState change as any other write.
                Me(Me.tablemodresreg.FAMColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsIMNull() As Boolean
                ' Inside BeginEdit the check reads the Proposed value, so it already reports True
                ' after SetIMNull in the same edit.
                Return Me.IsNull(Me.tablemodresreg.IMColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIMNull()
                ' A ColumnChanging handler sees DBNull.Value as e.ProposedValue for this call, so
                ' validation code can recognise a clearing write.
                Me(Me.tablemodresreg.IMColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsOTNull() As Boolean
                ' The check reads one column only; clearing OT leaves the other cells of the row
                ' as they were.
                Return Me.IsNull(Me.tablemodresreg.OTColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOTNull()
                ' On a Deleted row this write throws DeletedRowInaccessibleException, since the
                ' row has no current version to change.
                Me(Me.tablemodresreg.OTColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPOLNull() As Boolean
                ' Testing here first, and reading only when the result is False, handles the empty
                ' case without exceptions.
                Return Me.IsNull(Me.tablemodresreg.POLColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPOLNull()
                ' Worked case: on an Unchanged row, SetPOLNull makes RowState Modified and
                ' IsPOLNull True; RejectChanges then restores the stored value and the Unchanged
                ' state.
                Me(Me.tablemodresreg.POLColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATERGNull() As Boolean
                ' Values such as 0 or an empty string count as filled here and give False.
                Return Me.IsNull(Me.tablemodresreg.DATERGColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATERGNull()
                ' After AcceptChanges the DBNull also becomes the Original value, so a later
                ' RejectChanges keeps the cell empty.
                Me(Me.tablemodresreg.DATERGColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function Is_REGIONNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.REGIONColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub Set_REGIONNull()
                Me(Me.tablemodresreg.REGIONColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsGORODNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.GORODColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetGORODNull()
                Me(Me.tablemodresreg.GORODColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsADDRESSNull() As Boolean
                ' Because the check uses the column object rather than a column name, no name
                ' lookup happens on each call.
                Return Me.IsNull(Me.tablemodresreg.ADDRESSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetADDRESSNull()
                Me(Me.tablemodresreg.ADDRESSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsTELNull() As Boolean
                ' For a row created by NewRow and not yet assigned, the result follows the
                ' column's DefaultValue, which is DBNull unless the table sets another.
                Return Me.IsNull(Me.tablemodresreg.TELColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetTELNull()
                ' The cleared state is part of the row's changes, so GetChanges on the table or
                ' DataSet includes this row afterwards.
                Me(Me.tablemodresreg.TELColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsMOBILNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.MOBILColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMOBILNull()
                ' Within a BeginEdit block the clear can be undone with CancelEdit before EndEdit
                ' commits it.
                Me(Me.tablemodresreg.MOBILColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsEMAILNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.EMAILColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetEMAILNull()
                ' Writing through the DataColumn object targets the column directly; the same
                ' store by column name would first resolve the name against the table's Columns
                ' collection.
                Me(Me.tablemodresreg.EMAILColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsFAXNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.FAXColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFAXNull()
                Me(Me.tablemodresreg.FAXColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsEDUCATNull() As Boolean
                ' Use this as the guard before any read of EDUCAT that converts the cell, since
                ' converting DBNull fails.
                Return Me.IsNull(Me.tablemodresreg.EDUCATColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetEDUCATNull()
                Me(Me.tablemodresreg.EDUCATColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsUCHSTEPNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.UCHSTEPColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetUCHSTEPNull()
                Me(Me.tablemodresreg.UCHSTEPColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function Is_PRIVATENull() As Boolean
                ' Is_PRIVATENull and Set_PRIVATENull work on PRIVATEColumn just as the other pairs
                ' work on theirs; only the method names carry the leading underscore.
                Return Me.IsNull(Me.tablemodresreg.PRIVATEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub Set_PRIVATENull()
                Me(Me.tablemodresreg.PRIVATEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsHABITSOFWNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.HABITSOFWColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHABITSOFWNull()
                Me(Me.tablemodresreg.HABITSOFWColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsDOCUMENTNull() As Boolean
                ' Like each Is...Null method here, this takes no version argument and so checks
                ' the row's default version: Proposed during an edit, Current otherwise.
                Return Me.IsNull(Me.tablemodresreg.DOCUMENTColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDOCUMENTNull()
                Me(Me.tablemodresreg.DOCUMENTColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsLOGINNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.LOGINColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLOGINNull()
                Me(Me.tablemodresreg.LOGINColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPASSWDNull() As Boolean
                ' Worked case: a row loaded with a value in this column gives False; after
                ' SetPASSWDNull, and before any RejectChanges, it gives True.
                Return Me.IsNull(Me.tablemodresreg.PASSWDColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPASSWDNull()
                Me(Me.tablemodresreg.PASSWDColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATEIZNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.DATEIZColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATEIZNull()
                Me(Me.tablemodresreg.DATEIZColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATEBEGNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.DATEBEGColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATEBEGNull()
                Me(Me.tablemodresreg.DATEBEGColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsuidNull() As Boolean
                ' uid here is a column of modresreg; archiv_vacRow has its own uid column, reached
                ' through a different table object.
                Return Me.IsNull(Me.tablemodresreg.uidColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetuidNull()
                Me(Me.tablemodresreg.uidColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsCOD_SPECNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.COD_SPECColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCOD_SPECNull()
                Me(Me.tablemodresreg.COD_SPECColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsCOD_KVALNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.COD_KVALColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCOD_KVALNull()
                ' A cleared cell is left out of the row's element when the DataSet is written with
                ' WriteXml, rather than written as an empty element.
                Me(Me.tablemodresreg.COD_KVALColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsNAME_KVALNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.NAME_KVALColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNAME_KVALNull()
                Me(Me.tablemodresreg.NAME_KVALColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsNAME_SUBSPNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.NAME_SUBSPColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNAME_SUBSPNull()
                Me(Me.tablemodresreg.NAME_SUBSPColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsFL_VONull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.FL_VOColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFL_VONull()
                ' Outside an edit this write runs as its own small edit on the row, so RowChanging
                ' and RowChanged with action Change follow the column events.
                Me(Me.tablemodresreg.FL_VOColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsicqNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.icqColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SeticqNull()
                Me(Me.tablemodresreg.icqColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsagentNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.agentColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetagentNull()
                Me(Me.tablemodresreg.agentColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsskypeNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.skypeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetskypeNull()
                Me(Me.tablemodresreg.skypeColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsLINE_VERNull() As Boolean
                ' Unlike the typed getters, this check does not raise for an empty cell; it simply
                ' reports it.
                Return Me.IsNull(Me.tablemodresreg.LINE_VERColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLINE_VERNull()
                Me(Me.tablemodresreg.LINE_VERColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsurlNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.urlColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SeturlNull()
                ' SeturlNull clears only urlColumn; the other columns of the same row keep their
                ' values.
                Me(Me.tablemodresreg.urlColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This pairs with the namepol getter: when it returns True, reading namepol throws
            ''' StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsnamepolNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.namepolColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetnamepolNull()
                ' Worked case: namepol holding "x" reads as "x"; after this call IsnamepolNull
                ' returns True and reading namepol throws StrongTypingException.
                Me(Me.tablemodresreg.namepolColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsnamekrNull() As Boolean
                ' Returns True for the DBNull cell that makes the namekr getter throw.
                Return Me.IsNull(Me.tablemodresreg.namekrColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetnamekrNull()
                ' Storing DBNull in namekr means the namekr getter throws StrongTypingException on
                ' each read until a String is assigned.
                Me(Me.tablemodresreg.namekrColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For Integer columns this is the only way to tell an empty cell from a stored 0,
            ''' since the getter never falls back to a default.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Function Isuchet_nppNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.uchet_nppColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub Setuchet_nppNull()
                Me(Me.tablemodresreg.uchet_nppColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsdescriptNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.descriptColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetdescriptNull()
                ' Worked case: descript is set to "abc", then SetdescriptNull is called.
                ' IsdescriptNull turns True, and reading descript throws until a new String is
                ' assigned.
                Me(Me.tablemodresreg.descriptColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsadrwwwNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.adrwwwColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetadrwwwNull()
                Me(Me.tablemodresreg.adrwwwColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsavatarNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.avatarColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetavatarNull()
                Me(Me.tablemodresreg.avatarColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsistochnppNull() As Boolean
                ' A stored 0 gives False here, so a caller can tell a zero istochnpp from an empty
                ' one before reading it.
                Return Me.IsNull(Me.tablemodresreg.istochnppColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetistochnppNull()
                ' After this call istochnpp cannot be read as a number; reading it throws
                ' StrongTypingException until an Integer is assigned again.
                Me(Me.tablemodresreg.istochnppColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsdeKVALNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.deKVALColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetdeKVALNull()
                Me(Me.tablemodresreg.deKVALColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsdeSPECNull() As Boolean
                Return Me.IsNull(Me.tablemodresreg.deSPECColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetdeSPECNull()
                ' On an Added row the clear keeps RowState Added; on an Unchanged row it becomes
                ' Modified, as with any other write.
                Me(Me.tablemodresreg.deSPECColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Partial Public Class archiv_vacRow
            Inherits DataRow
            
            ''' <summary>
            ''' The constructor is Friend, so rows are created through the table, which supplies the
            ''' DataRowBuilder; code outside the assembly cannot construct one directly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor takes the row's table and storage from the builder, so
                ' Me.Table is usable only after this call.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder's table is not an
                ' archiv_vacDataTable. A row of this type therefore always belongs to that table
                ' type.
                Me.tablearchiv_vac = CType(Me.Table,archiv_vacDataTable)
            End Sub
            
            ''' <summary>
            ''' There is no Try here, so an empty idvacansy cell throws a plain
            ''' InvalidCastException. This class has no null helper for this column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property idvacansy() As Integer
                Get
                    ' Callers can guard with Me.IsNull on tablearchiv_vac.idvacansyColumn, which
                    ' is True for the same DBNull that makes this conversion fail.
                    Return CType(Me(Me.tablearchiv_vac.idvacansyColumn),Integer)
                End Get
                Set
                    ' The setter can store any Integer, 0 included, but cannot store DBNull,
                    ' because an Integer parameter has no empty state.
                    Me(Me.tablearchiv_vac.idvacansyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like the other guarded Integer columns, an empty uid cell raises
            ''' StrongTypingException and is never read as 0.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property uid() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablearchiv_vac.uidColumn),Integer)
                    Catch e As InvalidCastException
                        ' The message names both table and column, so a failure while processing
                        ' many archived vacancies points directly at the field concerned.
                        Throw New StrongTypingException("The value for column 'uid' in table 'archiv_vac' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing uid marks an Unchanged archiv_vac row as Modified, the same change
                    ' tracking as in modresregRow.
                    Me(Me.tablearchiv_vac.uidColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NPP uses the guarded Integer pattern of uid: DBNull raises StrongTypingException
            ''' naming NPP and archiv_vac, and a stored number is returned as is.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property NPP() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablearchiv_vac.NPPColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NPP' in table 'archiv_vac' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablearchiv_vac.NPPColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String columns follow the same rule: an empty cell is not returned as Nothing or as
            ''' an empty string, but throws StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property unid() As String
                Get
                    Try 
                        ' A stored empty string is returned as an empty string; the Catch is
                        ' reached for DBNull, not for empty text.
                        Return CType(Me(Me.tablearchiv_vac.unidColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'unid' in table 'archiv_vac' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablearchiv_vac.unidColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' codprof, utprof, viddejt, graf, doljnost, placerab and zan all repeat the unid
            ''' pattern. They differ only in the column object and in the column name inside the
            ''' message.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Property codprof() As String
                Get
                    Try 
                        Return CType(Me(Me.tablearchiv_vac.codprofColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'codprof' in table 'archiv_vac' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A write here goes through the same indexer as every other setter, so any
                    ' ColumnChanging handler attached to the archiv_vac table sees it too.
                    Me(Me.tablearchiv_vac.codprofColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property utprof() As String
                Get
                    Try 
                        Return CType(Me(Me.tablearchiv_vac.utprofColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'utprof' in table 'archiv_vac' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablearchiv_vac.utprofColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property viddejt() As String
                Get
                    Try 
                        Return CType(Me(Me.tablearchiv_vac.viddejtColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'viddejt' in table 'archiv_vac' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablearchiv_vac.viddejtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property graf() As String
                Get
                    Try 
                        ' graf reads like unid: a String comes back unchanged, and DBNull raises
                        ' StrongTypingException naming graf.
                        Return CType(Me(Me.tablearchiv_vac.grafColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'graf' in table 'archiv_vac' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablearchiv_vac.grafColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property doljnost() As String
                Get
                    Try 
                        Return CType(Me(Me.tablearchiv_vac.doljnostColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'doljnost' in table 'archiv_vac' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablearchiv_vac.doljnostColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property placerab() As String
                Get
                    Try 
                        Return CType(Me(Me.tablearchiv_vac.placerabColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'placerab' in table 'archiv_vac' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablearchiv_vac.placerabColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property zan() As String
                Get
                    Try 
                        ' Because the Catch names zan and archiv_vac in the message, a failure on
                        ' this column can be told apart from one on the row's other String
                        ' columns.
                        Return CType(Me(Me.tablearchiv_vac.zanColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'zan' in table 'archiv_vac' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablearchiv_vac.zanColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
