''' <summary>The visit-amounts dialog of the union-member care form.</summary>
Public Class VisitAmountForm
    Inherits AmountDialog

    ''' <summary>
    ''' These stay 0 until Accept copies the dialog's amounts into them.
    ''' </summary>
    Public TienKH, TienTSL1, TienTSL2, TienBHXH, TienST, TienNamVien, TienPhauThuat, TienKHHGD, TienDamTang, TienKhoKhan As Decimal

    Public Sub New()
        MyBase.New("Thăm Hỏi Đoàn Viên", "Tiền KH:", "Tiền TSL 1:", "Tiền TSL 2:", "Tiền BHXH:", "Tiền ST:", "Tiền Nằm Viện:",
                   "Tiền Phẫu Thuật:", "Tiền KHHGĐ:", "Tiền Đám Tang:", "Tiền Khó Khăn:")
    End Sub

    Protected Overrides Sub Accept()
        ' Amount indexes follow the order of the captions given to MyBase.New, so Amount(0) is the
        ' Tiền KH: entry; a new caption needs its index assigned here.
        TienKH = Amount(0) : TienTSL1 = Amount(1) : TienTSL2 = Amount(2) : TienBHXH = Amount(3) : TienST = Amount(4)
        TienNamVien = Amount(5) : TienPhauThuat = Amount(6) : TienKHHGD = Amount(7) : TienDamTang = Amount(8) : TienKhoKhan = Amount(9)
    End Sub

End Class
