Imports System.Data.SqlClient

''' <summary>
''' The union-member care form's data on the program's database. The stored procedures that the form
''' calls by name are named SQL in the StoredProcedure table, run with the callers' @-named values.
''' </summary>
Public Class UnionMemberData

    ''' <summary>
    ''' Each UnionMemberData builds its own PayrollConnection, so the first one made creates the
    ''' database file from schema.sql when it is missing; every call below opens and closes its own
    ''' SQLite connection.
    ''' </summary>
    Private ReadOnly _connection As New PayrollConnection

    ''' <summary>
    ''' Values pass on as the ParamArray's array, so plain values bind the ? marks in order and
    ''' IDataParameter entries bind by their @-name; the rows come back as the DataSet's first
    ''' table.
    ''' </summary>
    Private Function Table(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim data As New DataSet
        _connection.Fill(data, sql, values)
        Return data.Tables(0)
    End Function

    ''' <summary>The matching record for CHONBANG 1 to 3, the year's totals row for 4 and 5.</summary>
    Public Function LoadDS(ByVal info As UnionMemberInfo) As DataTable
        ' Any CHONBANG other than 1 to 4, including 0, falls to the circumstance counts.
        Select Case info.CHONBANG
            Case 1
                ' Only here is THANG a date string; the other cases compare it with a year column.
                Return Table("select * from CD_THAMHOI where CD_MANV = ? and CD_NGAY = ?", info.MANV, info.THANG)
            Case 2
                Return Table("select * from CD_HOANCANH where CD_MANV = ? and CD_NAM = ?", info.MANV, info.THANG)
            Case 3
                Return Table("select * from CD_QUYTLV where CD_MANV = ? and CD_NAM = ?", info.MANV, info.THANG)
            Case 4
                ' With no contributions in the year, count gives 0 and sum gives null, which
                ' ifnull turns into 0, so TONGTIEN is never DBNull.
                Return Table("select count(*) as TONGSO, ifnull(sum(CD_SOTIEN), 0) as TONGTIEN from CD_QUYTLV where CD_NAM = ?", info.THANG)
            Case Else
                ' THANG must stay the first value, matching the first ?. A False flag binds as 0
                ' and turns its filter off; True keeps only rows with that flag set. For example,
                ' NGHEO True and CANNGHEO False counts only CD_NGHEO = 1 households. The inner
                ' join drops circumstances whose member has no CD_DOANVIEN row.
                Return Table("select count(*) as TONGSO, ifnull(sum(h.CD_NGHEO), 0) as NGHEO, ifnull(sum(h.CD_CANNGHEO), 0) as CANNGHEO, " &
                             "ifnull(sum(m.CD_KHOME), 0) as KHOME from CD_HOANCANH h join CD_DOANVIEN m on m.NV_Ma = h.CD_MANV " &
                             "where h.CD_NAM = ? and (? = 0 or h.CD_NGHEO = 1) and (? = 0 or h.CD_CANNGHEO = 1)", info.THANG, info.NGHEO, info.CANNGHEO)
        End Select
    End Function

    ''' <summary>
    ''' CHONBANG outside 1 to 3 inserts nothing, and the totals cases 4 and 5 have no table to
    ''' write.
    ''' </summary>
    Public Sub InsertInfo(ByVal info As UnionMemberInfo)
        Select Case info.CHONBANG
            Case 1
                _connection.Execute("insert into CD_THAMHOI (CD_MA_TTCD, CD_TEN_TTCD, CD_DV_TTCD, CD_TIENKH, CD_TIENTSL1, CD_TIENTSL2, CD_TIENBHXH, CD_TIENST, " &
                                    "CD_TIENNAMVIEN, CD_TIENPHAUTHUAT, CD_TIENKHHGD, CD_TIENDAMTANG, CD_TIENKHOKHAN, CD_MANV, CD_NGAY) " &
                                    "values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", VisitValues(info))
            Case 2
                ' Nothing in GHICHU or ngayphatqua is stored as an empty string, since Open binds
                ' Nothing that way.
                _connection.Execute("insert into CD_HOANCANH (CD_NGHEO, CD_CANNGHEO, CD_GHICHU, CD_NGAYPHATQUA, CD_MANV, CD_NAM) values (?, ?, ?, ?, ?, ?)",
                                    info.NGHEO, info.CANNGHEO, info.GHICHU, info.ngayphatqua, info.MANV, info.THANG)
            Case 3
                _connection.Execute("insert into CD_QUYTLV (CD_SOTIEN, CD_GHICHU, CD_MANV, CD_NAM) values (?, ?, ?, ?)", info.SOTIEN, info.GHICHU, info.MANV, info.THANG)
        End Select
    End Sub

    ''' <summary>
    ''' Rows are found by member and THANG. When none matches, the statement changes nothing, and
    ''' the row count is discarded, so the caller gets no sign of it.
    ''' </summary>
    Public Sub UpdateInfo(ByVal info As UnionMemberInfo)
        Select Case info.CHONBANG
            Case 1
                ' The set list follows the insert's first thirteen columns, so VisitValues serves
                ' both statements, with member and date last for the where clause.
                _connection.Execute("update CD_THAMHOI set CD_MA_TTCD = ?, CD_TEN_TTCD = ?, CD_DV_TTCD = ?, CD_TIENKH = ?, CD_TIENTSL1 = ?, CD_TIENTSL2 = ?, CD_TIENBHXH = ?, " &
                                    "CD_TIENST = ?, CD_TIENNAMVIEN = ?, CD_TIENPHAUTHUAT = ?, CD_TIENKHHGD = ?, CD_TIENDAMTANG = ?, CD_TIENKHOKHAN = ? " &
                                    "where CD_MANV = ? and CD_NGAY = ?", VisitValues(info))
            Case 2
                _connection.Execute("update CD_HOANCANH set CD_NGHEO = ?, CD_CANNGHEO = ?, CD_GHICHU = ?, CD_NGAYPHATQUA = ? where CD_MANV = ? and CD_NAM = ?",
                                    info.NGHEO, info.CANNGHEO, info.GHICHU, info.ngayphatqua, info.MANV, info.THANG)
            Case 3
                _connection.Execute("update CD_QUYTLV set CD_SOTIEN = ?, CD_GHICHU = ? where CD_MANV = ? and CD_NAM = ?", info.SOTIEN, info.GHICHU, info.MANV, info.THANG)
        End Select
    End Sub

    ''' <summary>A visit's values in the order of both statements above: the key comes last.</summary>
    Private Function VisitValues(ByVal info As UnionMemberInfo) As Object()
        ' Reordering this array changes which column every amount lands in, for both the insert
        ' and the update.
        Return {info.MATTCD, info.TENTTCD, info.DVTTCD, info.TIENKH, info.TIENTSL1, info.TIENTSL2, info.TIENBHXH, info.TIENST,
                info.TIENNAMVIEN, info.TIENPHAUTHUAT, info.TIENKHHGD, info.TIENDAMTANG, info.TIENKHOKHAN, info.MANV, info.THANG}
    End Function

    Private Function ProcedureBody(ByVal name As String) As String
        ' The body still goes through Translate in Open, so it may use the SQL Server forms that
        ' Translate rewrites.
        Return _connection.Scalar("select Body from StoredProcedure where Name = ?", name)
    End Function

    Public Function getTableProcedure_CoThamSo(ByVal name As String, ByVal parameters() As SqlParameter) As DataTable
        ' Each SqlParameter binds by its ParameterName, so the body must use matching @-names;
        ' only the name and value are carried over.
        Return Table(ProcedureBody(name), parameters)
    End Function

    Public Function getTableProcedure(ByVal name As String) As DataTable
        Return Table(ProcedureBody(name))
    End Function

    ''' <summary>Runs a procedure that changes data; True when it changed any row.</summary>
    Public Function GoiThuTuc(ByVal name As String, ByVal parameters As ArrayList) As Boolean
        ' Entries that are parameters bind by name and any other entry binds the next ? in order.
        ' An update that matches no row gives 0 and so False.
        Return _connection.Execute(ProcedureBody(name), parameters.ToArray()) > 0
    End Function

End Class
