''' <summary>The fund-amount dialog of the union-member care form: one amount for many members.</summary>
Public Class FundAmountForm
    Inherits AmountDialog

    Public TienTVL As Decimal

    Public Sub New()
        MyBase.New("Quỹ Tấm Lòng Vàng", "Số Tiền:")
    End Sub

    Protected Overrides Sub Accept()
        TienTVL = Amount(0)
    End Sub

End Class
