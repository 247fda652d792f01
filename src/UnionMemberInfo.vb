''' <summary>
''' One record of the union-member care form. CHONBANG picks what UnionMemberData works on: 1 a
''' visit, 2 a member's circumstance in a year, 3 a member's fund contribution in a year, 4 the
''' fund's totals for the year, 5 the circumstance counts for the year.
''' </summary>
Public Class UnionMemberInfo
    Public Property MANV As String
    Public Property MATTCD As String
    Public Property TENTTCD As String
    Public Property DVTTCD As String
    ''' <summary>The visit's date ('yyyy/MM/dd') for a visit, else the year.</summary>
    Public Property THANG As String
    Public Property TIENKH As Decimal
    Public Property TIENTSL1 As Decimal
    Public Property TIENTSL2 As Decimal
    Public Property TIENBHXH As Decimal
    Public Property TIENST As Decimal
    Public Property TIENNAMVIEN As Decimal
    Public Property TIENPHAUTHUAT As Decimal
    Public Property TIENKHHGD As Decimal
    Public Property TIENDAMTANG As Decimal
    Public Property TIENKHOKHAN As Decimal
    Public Property NGHEO As Boolean
    Public Property CANNGHEO As Boolean
    Public Property GHICHU As String
    Public Property ngayphatqua As String
    Public Property SOTIEN As Decimal
    Public Property CHONBANG As Integer
End Class
