Option Strict Off
Option Explicit On

Namespace DS_TORTEDEXTableAdapters
    
    Partial Public Class kartpouTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "kartpou"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("COD_CZ", "COD_CZ")
            tableMapping.ColumnMappings.Add("NUMPOU", "NUMPOU")
            tableMapping.ColumnMappings.Add("REGION", "REGION")
            tableMapping.ColumnMappings.Add("CODVDEJAT1", "CODVDEJAT1")
            tableMapping.ColumnMappings.Add("CODVDEJAT2", "CODVDEJAT2")
            tableMapping.ColumnMappings.Add("CODVDEJAT3", "CODVDEJAT3")
            tableMapping.ColumnMappings.Add("CODVPOU", "CODVPOU")
            tableMapping.ColumnMappings.Add("CHISL", "CHISL")
            tableMapping.ColumnMappings.Add("CHISL_RAB", "CHISL_RAB")
            tableMapping.ColumnMappings.Add("NAME_KR", "NAME_KR")
            tableMapping.ColumnMappings.Add("NAME_POL", "NAME_POL")
            tableMapping.ColumnMappings.Add("POSTIND", "POSTIND")
            tableMapping.ColumnMappings.Add("ADRESPOU", "ADRESPOU")
            tableMapping.ColumnMappings.Add("PROOTDKAD", "PROOTDKAD")
            tableMapping.ColumnMappings.Add("CODVIDOL1", "CODVIDOL1")
            tableMapping.ColumnMappings.Add("FAMELY1", "FAMELY1")
            tableMapping.ColumnMappings.Add("IME1", "IME1")
            tableMapping.ColumnMappings.Add("OTCHES1", "OTCHES1")
            tableMapping.ColumnMappings.Add("PHONE1A", "PHONE1A")
            tableMapping.ColumnMappings.Add("PHONE1B", "PHONE1B")
            tableMapping.ColumnMappings.Add("CODVIDOL2", "CODVIDOL2")
            tableMapping.ColumnMappings.Add("FAMELY2", "FAMELY2")
            tableMapping.ColumnMappings.Add("IME2", "IME2")
            tableMapping.ColumnMappings.Add("OTCHES2", "OTCHES2")
            tableMapping.ColumnMappings.Add("PHONE2A", "PHONE2A")
            tableMapping.ColumnMappings.Add("PHONE2B", "PHONE2B")
            tableMapping.ColumnMappings.Add("FAX", "FAX")
            tableMapping.ColumnMappings.Add("E_MAIL", "E_MAIL")
            tableMapping.ColumnMappings.Add("PRIM", "PRIM")
            tableMapping.ColumnMappings.Add("DATEIZ", "DATEIZ")
            tableMapping.ColumnMappings.Add("RNN", "RNN")
            tableMapping.ColumnMappings.Add("INFO", "INFO")
            tableMapping.ColumnMappings.Add("PR_AUTO", "PR_AUTO")
            tableMapping.ColumnMappings.Add("INET", "INET")
            tableMapping.ColumnMappings.Add("LOGIN", "LOGIN")
            tableMapping.ColumnMappings.Add("PW", "PW")
            tableMapping.ColumnMappings.Add("DATE_START", "DATE_START")
            tableMapping.ColumnMappings.Add("DATE_END", "DATE_END")
            tableMapping.ColumnMappings.Add("SYS", "SYS")
            tableMapping.ColumnMappings.Add("url", "url")
            tableMapping.ColumnMappings.Add("DOP_INFO", "DOP_INFO")
            tableMapping.ColumnMappings.Add("CODCAT", "CODCAT")
            tableMapping.ColumnMappings.Add("CODATE", "CODATE")
            tableMapping.ColumnMappings.Add("CODUCH", "CODUCH")
            tableMapping.ColumnMappings.Add("CODCAT_UZ", "CODCAT_UZ")
            tableMapping.ColumnMappings.Add("LINE_VER", "LINE_VER")
            tableMapping.ColumnMappings.Add("CODAB", "CODAB")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `kartpou` WHERE ((`ID` = @Original_ID) AND (`COD_CZ` = @Original_COD_" & _
                "CZ) AND (`NUMPOU` = @Original_NUMPOU) AND ((@IsNull_REGION = 1 AND `REGION` IS" & _
                " NULL) OR (`REGION` = @Original_REGION)) AND (`CODVDEJAT1` = @Original_CODVDEJAT" & _
                "1) AND ((@IsNull_CODVDEJAT2 = 1 AND `CODVDEJAT2` IS NULL) OR (`CODVDEJAT2` = @Or" & _
                "iginal_CODVDEJAT2)) AND ((@IsNull_CODVDEJAT3 = 1 AND `CODVDEJAT3` IS NULL) OR (`" & _
                "CODVDEJAT3` = @Original_CODVDEJAT3)) AND ((@IsNull_CODVPOU = 1 AND `CODVPOU` IS" & _
                " NULL) OR (`CODVPOU` = @Original_CODVPOU)) AND (`CHISL` = @Original_CHISL) AND (" & _
                "(@IsNull_CHISL_RAB = 1 AND `CHISL_RAB` IS NULL) OR (`CHISL_RAB` = @Original_CHIS" & _
                "L_RAB)) AND (`NAME_KR` = @Original_NAME_KR) AND ((@IsNull_POSTIND = 1 AND `POSTI" & _
                "ND` IS NULL) OR (`POSTIND` = @Original_POSTIND)) AND ((@IsNull_ADRESPOU = 1 AND " & _
                "`ADRESPOU` IS NULL) OR (`ADRESPOU` = @Original_ADRESPOU)) AND ((@IsNull_PROOTDKA" & _
                "D = 1 AND `PROOTDKAD` IS NULL) OR (`PROOTDKAD` = @Original_PROOTDKAD)) AND ((@Is" & _
                "Null_CODVIDOL1 = 1 AND `CODVIDOL1` IS NULL) OR (`CODVIDOL1` = @Original_CODVIDOL" & _
                "1)) AND ((@IsNull_FAMELY1 = 1 AND `FAMELY1` IS NULL) OR (`FAMELY1` = @Original_F" & _
                "AMELY1)) AND (`IME1` = @Original_IME1) AND ((@IsNull_OTCHES1 = 1 AND `OTCHES1` I" & _
                "S NULL) OR (`OTCHES1` = @Original_OTCHES1)) AND ((@IsNull_PHONE1A = 1 AND `PHONE" & _
                "1A` IS NULL) OR (`PHONE1A` = @Original_PHONE1A)) AND ((@IsNull_PHONE1B = 1 AND `" & _
                "PHONE1B` IS NULL) OR (`PHONE1B` = @Original_PHONE1B)) AND ((@IsNull_CODVIDOL2 = " & _
                "1 AND `CODVIDOL2` IS NULL) OR (`CODVIDOL2` = @Original_CODVIDOL2)) AND ((@IsNull" & _
                "_FAMELY2 = 1 AND `FAMELY2` IS NULL) OR (`FAMELY2` = @Original_FAMELY2)) AND ((@I" & _
                "sNull_IME2 = 1 AND `IME2` IS NULL) OR (`IME2` = @Original_IME2)) AND ((@IsNull_O" & _
                "TCHES2 = 1 AND `OTCHES2` IS NULL) OR (`OTCHES2` = @Original_OTCHES2)) AND ((@IsN" & _
                "ull_PHONE2A = 1 AND `PHONE2A` IS NULL) OR (`PHONE2A` = @Original_PHONE2A)) AND (" & _
                "(@IsNull_PHONE2B = 1 AND `PHONE2B` IS NULL) OR (`PHONE2B` = @Original_PHONE2B))" & _
                " AND ((@IsNull_FAX = 1 AND `FAX` IS NULL) OR (`FAX` = @Original_FAX)) AND ((@IsN" & _
                "ull_E_MAIL = 1 AND `E_MAIL` IS NULL) OR (`E_MAIL` = @Original_E_MAIL)) AND ((@Is" & _
                "Null_DATEIZ = 1 AND `DATEIZ` IS NULL) OR (`DATEIZ` = @Original_DATEIZ)) AND ((@I" & _
                "sNull_RNN = 1 AND `RNN` IS NULL) OR (`RNN` = @Original_RNN)) AND ((@IsNull_INFO " & _
                "= 1 AND `INFO` IS NULL) OR (`INFO` = @Original_INFO)) AND ((@IsNull_PR_AUTO = 1 " & _
                "AND `PR_AUTO` IS NULL) OR (`PR_AUTO` = @Original_PR_AUTO)) AND ((@IsNull_INET = " & _
                "1 AND `INET` IS NULL) OR (`INET` = @Original_INET)) AND ((@IsNull_LOGIN = 1 AND " & _
                "`LOGIN` IS NULL) OR (`LOGIN` = @Original_LOGIN)) AND ((@IsNull_PW = 1 AND `PW` I" & _
                "S NULL) OR (`PW` = @Original_PW)) AND (`DATE_START` = @Original_DATE_START) AND " & _
                "((@IsNull_DATE_END = 1 AND `DATE_END` IS NULL) OR (`DATE_END` = @Original_DATE_E" & _
                "ND)) AND (`SYS` = @Original_SYS) AND ((@IsNull_url = 1 AND `url` IS NULL) OR (`ur" & _
                "l` = @Original_url)) AND ((@IsNull_CODCAT = 1 AND `CODCAT` IS NULL) OR (`CODCAT`" & _
                " = @Original_CODCAT)) AND (`CODATE` = @Original_CODATE) AND ((@IsNull_CODUCH = 1" & _
                " AND `CODUCH` IS NULL) OR (`CODUCH` = @Original_CODUCH)) AND ((@IsNull_CODCAT_UZ" & _
                " = 1 AND `CODCAT_UZ` IS NULL) OR (`CODCAT_UZ` = @Original_CODCAT_UZ)) AND (`LINE" & _
                "_VER` = @Original_LINE_VER) AND ((@IsNull_CODAB = 1 AND `CODAB` IS NULL) OR (`CO" & _
                "DAB` = @Original_CODAB)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As MySql.Data.MySqlClient.MySqlParameter = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ID"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_COD_CZ"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "COD_CZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_NUMPOU"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "NUMPOU"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_REGION"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "REGION"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_REGION"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "REGION"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODVDEJAT1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODVDEJAT2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODVDEJAT2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODVDEJAT3"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODVDEJAT3"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODVPOU"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODVPOU"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODVPOU"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVPOU"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CHISL"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CHISL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CHISL_RAB"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CHISL_RAB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CHISL_RAB"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CHISL_RAB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_NAME_KR"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "NAME_KR"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_POSTIND"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "POSTIND"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_POSTIND"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "POSTIND"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ADRESPOU"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ADRESPOU"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ADRESPOU"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ADRESPOU"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PROOTDKAD"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PROOTDKAD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PROOTDKAD"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PROOTDKAD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODVIDOL1"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODVIDOL1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODVIDOL1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVIDOL1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_FAMELY1"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "FAMELY1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_FAMELY1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FAMELY1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_IME1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "IME1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_OTCHES1"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "OTCHES1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_OTCHES1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OTCHES1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PHONE1A"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PHONE1A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PHONE1A"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE1A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PHONE1B"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PHONE1B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PHONE1B"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE1B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODVIDOL2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODVIDOL2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODVIDOL2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVIDOL2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_FAMELY2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "FAMELY2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_FAMELY2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FAMELY2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_IME2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "IME2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_IME2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "IME2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_OTCHES2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "OTCHES2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_OTCHES2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OTCHES2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PHONE2A"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PHONE2A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PHONE2A"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE2A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PHONE2B"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PHONE2B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PHONE2B"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE2B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_FAX"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "FAX"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_FAX"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FAX"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_E_MAIL"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "E_MAIL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_E_MAIL"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "E_MAIL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_DATEIZ"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "DATEIZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_DATEIZ"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Datetime
            param.IsNullable = true
            param.SourceColumn = "DATEIZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_RNN"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "RNN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_RNN"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "RNN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_INFO"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "INFO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_INFO"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "INFO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PR_AUTO"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PR_AUTO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PR_AUTO"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "PR_AUTO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_INET"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "INET"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_INET"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "INET"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_LOGIN"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "LOGIN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_LOGIN"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LOGIN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PW"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PW"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PW"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PW"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_DATE_START"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "DATE_START"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_DATE_END"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "DATE_END"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_DATE_END"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "DATE_END"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_SYS"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "SYS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_url"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "url"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_url"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "url"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODCAT"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODCAT"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODCAT"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODCAT"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODATE"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODATE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODUCH"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODUCH"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODUCH"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODUCH"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODCAT_UZ"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODCAT_UZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODCAT_UZ"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODCAT_UZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_LINE_VER"
            param.DbType = Global.System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt64
            param.IsNullable = true
            param.SourceColumn = "LINE_VER"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODAB"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODAB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODAB"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODAB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `kartpou` (`COD_CZ`, `NUMPOU`, `REGION`, `CODVDEJAT1`, `CODVDEJAT2`, " & _
                         "`CODVDEJAT3`, `CODVPOU`, `CHISL`, `CHISL_RAB`, `NAME_KR`, `NAME_POL`, `POSTIND`" & _
                         ", `ADRESPOU`, `PROOTDKAD`, `CODVIDOL1`, `FAMELY1`, `IME1`, `OTCHES1`, `PHONE1A`" & _
                         ", `PHONE1B`, `CODVIDOL2`, `FAMELY2`, `IME2`, `OTCHES2`, `PHONE2A`, `PHONE2B`, `" & _
                         "FAX`, `E_MAIL`, `PRIM`, `DATEIZ`, `RNN`, `INFO`, `PR_AUTO`, `INET`, `LOGIN`, `P" & _
                         "W`, `DATE_START`, `DATE_END`, `SYS`, `url`, `DOP_INFO`, `CODCAT`, `CODATE`, `CO" & _
                         "DUCH`, `CODCAT_UZ`, `LINE_VER`, `CODAB`) VALUES (@COD_CZ, @NUMPOU, @REGION, @CO" & _
                         "DVDEJAT1, @CODVDEJAT2, @CODVDEJAT3, @CODVPOU, @CHISL, @CHISL_RAB, @NAME_KR, @NA" & _
                         "ME_POL, @POSTIND, @ADRESPOU, @PROOTDKAD, @CODVIDOL1, @FAMELY1, @IME1, @OTCHES1" & _
                         ", @PHONE1A, @PHONE1B, @CODVIDOL2, @FAMELY2, @IME2, @OTCHES2, @PHONE2A, @PHONE2B" & _
                         ", @FAX, @E_MAIL, @PRIM, @DATEIZ, @RNN, @INFO, @PR_AUTO, @INET, @LOGIN, @PW, @DA" & _
                         "TE_START, @DATE_END, @SYS, @url, @DOP_INFO, @CODCAT, @CODATE, @CODUCH, @CODCAT_" & _
                         "UZ, @LINE_VER, @CODAB)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COD_CZ"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "COD_CZ"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NUMPOU"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "NUMPOU"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@REGION"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "REGION"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODVDEJAT1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODVDEJAT2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODVDEJAT3"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODVPOU"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVPOU"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CHISL"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CHISL"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CHISL_RAB"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CHISL_RAB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NAME_KR"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "NAME_KR"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NAME_POL"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "NAME_POL"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@POSTIND"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "POSTIND"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ADRESPOU"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ADRESPOU"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PROOTDKAD"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PROOTDKAD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODVIDOL1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVIDOL1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@FAMELY1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FAMELY1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IME1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "IME1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OTCHES1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OTCHES1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PHONE1A"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE1A"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PHONE1B"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE1B"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODVIDOL2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVIDOL2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@FAMELY2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FAMELY2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IME2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "IME2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OTCHES2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OTCHES2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PHONE2A"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE2A"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PHONE2B"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE2B"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@FAX"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FAX"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@E_MAIL"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "E_MAIL"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PRIM"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "PRIM"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@DATEIZ"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Datetime
            param.IsNullable = true
            param.SourceColumn = "DATEIZ"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@RNN"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "RNN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@INFO"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "INFO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PR_AUTO"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "PR_AUTO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@INET"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "INET"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LOGIN"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LOGIN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PW"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PW"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@DATE_START"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "DATE_START"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@DATE_END"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "DATE_END"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SYS"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "SYS"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@url"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "url"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@DOP_INFO"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "DOP_INFO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODCAT"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODCAT"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODATE"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODATE"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODUCH"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODUCH"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODCAT_UZ"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODCAT_UZ"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LINE_VER"
            param.DbType = Global.System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt64
            param.IsNullable = true
            param.SourceColumn = "LINE_VER"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODAB"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODAB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `kartpou` SET `COD_CZ` = @COD_CZ, `NUMPOU` = @NUMPOU, `REGION` = @REGION, " & _
                         "`CODVDEJAT1` = @CODVDEJAT1, `CODVDEJAT2` = @CODVDEJAT2, `CODVDEJAT3` = @CODVDEJ" & _
                         "AT3, `CODVPOU` = @CODVPOU, `CHISL` = @CHISL, `CHISL_RAB` = @CHISL_RAB, `NAME_KR" & _
                         "` = @NAME_KR, `NAME_POL` = @NAME_POL, `POSTIND` = @POSTIND, `ADRESPOU` = @ADRES" & _
                         "POU, `PROOTDKAD` = @PROOTDKAD, `CODVIDOL1` = @CODVIDOL1, `FAMELY1` = @FAMELY1, " & _
                         "`IME1` = @IME1, `OTCHES1` = @OTCHES1, `PHONE1A` = @PHONE1A, `PHONE1B` = @PHONE1" & _
                         "B, `CODVIDOL2` = @CODVIDOL2, `FAMELY2` = @FAMELY2, `IME2` = @IME2, `OTCHES2` = " & _
                         "@OTCHES2, `PHONE2A` = @PHONE2A, `PHONE2B` = @PHONE2B, `FAX` = @FAX, `E_MAIL` = " & _
                         "@E_MAIL, `PRIM` = @PRIM, `DATEIZ` = @DATEIZ, `RNN` = @RNN, `INFO` = @INFO, `PR_" & _
                         "AUTO` = @PR_AUTO, `INET` = @INET, `LOGIN` = @LOGIN, `PW` = @PW, `DATE_START` = " & _
                         "@DATE_START, `DATE_END` = @DATE_END, `SYS` = @SYS, `url` = @url, `DOP_INFO` = @" & _
                         "DOP_INFO, `CODCAT` = @CODCAT, `CODATE` = @CODATE, `CODUCH` = @CODUCH, `CODCAT_U" & _
                         "Z` = @CODCAT_UZ, `LINE_VER` = @LINE_VER, `CODAB` = @CODAB WHERE ((`ID` = @Origi" & _
                         "nal_ID) AND (`COD_CZ` = @Original_COD_CZ) AND (`NUMPOU` = @Original_NUMPOU) AND" & _
                         " ((@IsNull_REGION = 1 AND `REGION` IS NULL) OR (`REGION` = @Original_REGION)) A" & _
                         "ND (`CODVDEJAT1` = @Original_CODVDEJAT1) AND ((@IsNull_CODVDEJAT2 = 1 AND `CODV" & _
                         "DEJAT2` IS NULL) OR (`CODVDEJAT2` = @Original_CODVDEJAT2)) AND ((@IsNull_CODVDE" & _
                         "JAT3 = 1 AND `CODVDEJAT3` IS NULL) OR (`CODVDEJAT3` = @Original_CODVDEJAT3)) AN" & _
                         "D ((@IsNull_CODVPOU = 1 AND `CODVPOU` IS NULL) OR (`CODVPOU` = @Original_CODVPO" & _
                         "U)) AND (`CHISL` = @Original_CHISL) AND ((@IsNull_CHISL_RAB = 1 AND `CHISL_RAB`" & _
                         " IS NULL) OR (`CHISL_RAB` = @Original_CHISL_RAB)) AND (`NAME_KR` = @Original_NA" & _
                         "ME_KR) AND ((@IsNull_POSTIND = 1 AND `POSTIND` IS NULL) OR (`POSTIND` = @Origin" & _
                         "al_POSTIND)) AND ((@IsNull_ADRESPOU = 1 AND `ADRESPOU` IS NULL) OR (`ADRESPOU` " & _
                         "= @Original_ADRESPOU)) AND ((@IsNull_PROOTDKAD = 1 AND `PROOTDKAD` IS NULL) OR " & _
                         "(`PROOTDKAD` = @Original_PROOTDKAD)) AND ((@IsNull_CODVIDOL1 = 1 AND `CODVIDOL1" & _
                         "` IS NULL) OR (`CODVIDOL1` = @Original_CODVIDOL1)) AND ((@IsNull_FAMELY1 = 1 AN" & _
                         "D `FAMELY1` IS NULL) OR (`FAMELY1` = @Original_FAMELY1)) AND (`IME1` = @Origina" & _
                         "l_IME1) AND ((@IsNull_OTCHES1 = 1 AND `OTCHES1` IS NULL) OR (`OTCHES1` = @Origi" & _
                         "nal_OTCHES1)) AND ((@IsNull_PHONE1A = 1 AND `PHONE1A` IS NULL) OR (`PHONE1A` = " & _
                         "@Original_PHONE1A)) AND ((@IsNull_PHONE1B = 1 AND `PHONE1B` IS NULL) OR (`PHONE" & _
                         "1B` = @Original_PHONE1B)) AND ((@IsNull_CODVIDOL2 = 1 AND `CODVIDOL2` IS NULL) " & _
                         "OR (`CODVIDOL2` = @Original_CODVIDOL2)) AND ((@IsNull_FAMELY2 = 1 AND `FAMELY2`" & _
                         " IS NULL) OR (`FAMELY2` = @Original_FAMELY2)) AND ((@IsNull_IME2 = 1 AND `IME2`" & _
                         " IS NULL) OR (`IME2` = @Original_IME2)) AND ((@IsNull_OTCHES2 = 1 AND `OTCHES2`" & _
                         " IS NULL) OR (`OTCHES2` = @Original_OTCHES2)) AND ((@IsNull_PHONE2A = 1 AND `PH" & _
                         "ONE2A` IS NULL) OR (`PHONE2A` = @Original_PHONE2A)) AND ((@IsNull_PHONE2B = 1 A" & _
                         "ND `PHONE2B` IS NULL) OR (`PHONE2B` = @Original_PHONE2B)) AND ((@IsNull_FAX = 1" & _
                         " AND `FAX` IS NULL) OR (`FAX` = @Original_FAX)) AND ((@IsNull_E_MAIL = 1 AND `E" & _
                         "_MAIL` IS NULL) OR (`E_MAIL` = @Original_E_MAIL)) AND ((@IsNull_DATEIZ = 1 AND " & _
                         "`DATEIZ` IS NULL) OR (`DATEIZ` = @Original_DATEIZ)) AND ((@IsNull_RNN = 1 AND `" & _
                         "RNN` IS NULL) OR (`RNN` = @Original_RNN)) AND ((@IsNull_INFO = 1 AND `INFO` IS " & _
                         "NULL) OR (`INFO` = @Original_INFO)) AND ((@IsNull_PR_AUTO = 1 AND `PR_AUTO` IS " & _
                         "NULL) OR (`PR_AUTO` = @Original_PR_AUTO)) AND ((@IsNull_INET = 1 AND `INET` IS " & _
                         "NULL) OR (`INET` = @Original_INET)) AND ((@IsNull_LOGIN = 1 AND `LOGIN` IS NULL" & _
                         ") OR (`LOGIN` = @Original_LOGIN)) AND ((@IsNull_PW = 1 AND `PW` IS NULL) OR (`P" & _
                         "W` = @Original_PW)) AND (`DATE_START` = @Original_DATE_START) AND ((@IsNull_DAT" & _
                         "E_END = 1 AND `DATE_END` IS NULL) OR (`DATE_END` = @Original_DATE_END)) AND (`S" & _
                         "YS` = @Original_SYS) AND ((@IsNull_url = 1 AND `url` IS NULL) OR (`url` = @Orig" & _
                         "inal_url)) AND ((@IsNull_CODCAT = 1 AND `CODCAT` IS NULL) OR (`CODCAT` = @Origi" & _
                         "nal_CODCAT)) AND (`CODATE` = @Original_CODATE) AND ((@IsNull_CODUCH = 1 AND `CO" & _
                         "DUCH` IS NULL) OR (`CODUCH` = @Original_CODUCH)) AND ((@IsNull_CODCAT_UZ = 1 AN" & _
                         "D `CODCAT_UZ` IS NULL) OR (`CODCAT_UZ` = @Original_CODCAT_UZ)) AND (`LINE_VER` " & _
                         "= @Original_LINE_VER) AND ((@IsNull_CODAB = 1 AND `CODAB` IS NULL) OR (`CODAB` " & _
                         "= @Original_CODAB)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@COD_CZ"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "COD_CZ"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NUMPOU"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "NUMPOU"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@REGION"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "REGION"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODVDEJAT1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODVDEJAT2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODVDEJAT3"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODVPOU"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVPOU"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CHISL"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CHISL"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CHISL_RAB"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CHISL_RAB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NAME_KR"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "NAME_KR"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NAME_POL"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "NAME_POL"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@POSTIND"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "POSTIND"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ADRESPOU"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ADRESPOU"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PROOTDKAD"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PROOTDKAD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODVIDOL1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVIDOL1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@FAMELY1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FAMELY1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IME1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "IME1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OTCHES1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OTCHES1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PHONE1A"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE1A"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PHONE1B"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE1B"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODVIDOL2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVIDOL2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@FAMELY2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FAMELY2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IME2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "IME2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OTCHES2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OTCHES2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PHONE2A"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE2A"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PHONE2B"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE2B"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@FAX"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FAX"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@E_MAIL"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "E_MAIL"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PRIM"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "PRIM"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@DATEIZ"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Datetime
            param.IsNullable = true
            param.SourceColumn = "DATEIZ"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@RNN"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "RNN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@INFO"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "INFO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PR_AUTO"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "PR_AUTO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@INET"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "INET"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LOGIN"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LOGIN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PW"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PW"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@DATE_START"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "DATE_START"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@DATE_END"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "DATE_END"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SYS"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "SYS"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@url"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "url"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@DOP_INFO"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "DOP_INFO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODCAT"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODCAT"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODATE"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODATE"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODUCH"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODUCH"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODCAT_UZ"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODCAT_UZ"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LINE_VER"
            param.DbType = Global.System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt64
            param.IsNullable = true
            param.SourceColumn = "LINE_VER"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CODAB"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODAB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ID"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_COD_CZ"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "COD_CZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_NUMPOU"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "NUMPOU"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_REGION"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "REGION"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_REGION"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "REGION"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODVDEJAT1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODVDEJAT2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODVDEJAT2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODVDEJAT3"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODVDEJAT3"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVDEJAT3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODVPOU"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODVPOU"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODVPOU"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVPOU"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CHISL"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CHISL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CHISL_RAB"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CHISL_RAB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CHISL_RAB"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CHISL_RAB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_NAME_KR"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "NAME_KR"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_POSTIND"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "POSTIND"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_POSTIND"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "POSTIND"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ADRESPOU"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ADRESPOU"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ADRESPOU"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ADRESPOU"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PROOTDKAD"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PROOTDKAD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PROOTDKAD"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PROOTDKAD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODVIDOL1"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODVIDOL1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODVIDOL1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVIDOL1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_FAMELY1"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "FAMELY1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_FAMELY1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FAMELY1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_IME1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "IME1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_OTCHES1"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "OTCHES1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_OTCHES1"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OTCHES1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PHONE1A"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PHONE1A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PHONE1A"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE1A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PHONE1B"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PHONE1B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PHONE1B"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE1B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODVIDOL2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODVIDOL2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODVIDOL2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODVIDOL2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_FAMELY2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "FAMELY2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_FAMELY2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FAMELY2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_IME2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "IME2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_IME2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "IME2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_OTCHES2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "OTCHES2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_OTCHES2"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OTCHES2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PHONE2A"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PHONE2A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PHONE2A"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE2A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PHONE2B"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PHONE2B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PHONE2B"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PHONE2B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_FAX"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "FAX"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_FAX"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FAX"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_E_MAIL"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "E_MAIL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_E_MAIL"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "E_MAIL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_DATEIZ"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "DATEIZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_DATEIZ"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Datetime
            param.IsNullable = true
            param.SourceColumn = "DATEIZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_RNN"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "RNN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_RNN"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "RNN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_INFO"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "INFO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_INFO"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "INFO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PR_AUTO"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PR_AUTO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PR_AUTO"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "PR_AUTO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_INET"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "INET"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_INET"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = true
            param.SourceColumn = "INET"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_LOGIN"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "LOGIN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_LOGIN"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LOGIN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PW"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PW"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PW"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PW"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_DATE_START"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "DATE_START"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_DATE_END"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "DATE_END"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_DATE_END"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "DATE_END"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_SYS"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "SYS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_url"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "url"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_url"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "url"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODCAT"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODCAT"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODCAT"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODCAT"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODATE"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODATE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODUCH"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODUCH"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODUCH"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODUCH"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODCAT_UZ"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODCAT_UZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODCAT_UZ"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODCAT_UZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_LINE_VER"
            param.DbType = Global.System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt64
            param.IsNullable = true
            param.SourceColumn = "LINE_VER"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CODAB"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CODAB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CODAB"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CODAB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
    End Class
    
End Namespace
