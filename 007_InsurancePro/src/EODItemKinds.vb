' The kinds of end-of-day items; the values are the item types stored with them (1 and 2).

Partial Public Class YouOweMeitem
    Public Enum EnumIOUYouOweMe
        IOU = 1
        YouOweMe = 2
    End Enum
End Class

Partial Public Class CreditcardBatchItem
    Public Enum EnumPaymenttype
        Creditcard = 1
        Echeck = 2
    End Enum
End Class

Partial Public Class TitleTransferItem
    Public Enum EnumTitleTransferInOut
        TitleTransferIN = 1
        TitleTransferOUT = 2
    End Enum
End Class
