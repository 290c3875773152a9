' Stand-in for BarcodeLib (Barcode, TYPE.UNSPECIFIED): FrmServiços creates them and uses nothing of them.
Namespace Global.BarcodeLib

    Public Class Barcode
    End Class

    Public Enum TYPE
        UNSPECIFIED
    End Enum

End Namespace
