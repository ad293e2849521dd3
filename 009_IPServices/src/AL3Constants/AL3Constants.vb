' Holds enums that pair readable member names with short code strings kept in each member's
' Description attribute. Code that needs the code string must read that attribute, because each
' member's integer value is only its zero-based position in the declaration.
Namespace AL3Constants

    ''' <summary>
    ''' [LV][10] Length Validation
    ''' </summary>
    Friend Enum ATMLV
        ''' <summary>
        ''' Declaration order sets the integer values, so Machinable is 0 while its Description code
        ''' is "3". Reordering members changes the integers but not the codes.
        ''' </summary>
        <System.ComponentModel.Description("3")> Machinable
        <System.ComponentModel.Description("2")> Mixed
        <System.ComponentModel.Description("1")> Printable
    End Enum

    ''' <summary>
    ''' [GR][71][x] Group Designator Value
    ''' </summary>
    Friend Enum GroupDesignatorValue
        <System.ComponentModel.Description("2TRG")> TransHeader
        <System.ComponentModel.Description("2TCG")> TransControl
        <System.ComponentModel.Description("2GCG")> GroupControlGroupHeader
        <System.ComponentModel.Description("1MHG")> MessageHeaderGroupHeader
        <System.ComponentModel.Description("3MTG")> MessageTrailerGroupHeader
    End Enum

    ''' <summary>
    ''' [GR][118][x] Rate Code
    ''' </summary>
    Friend Enum RTGCD
        <System.ComponentModel.Description("P")> PersonalLines
        <System.ComponentModel.Description("C")> CommercialLines
        <System.ComponentModel.Description("B")> NA_Blank
    End Enum

    ''' <summary>
    ''' [GR][57][x] Transaction Group Category
    ''' </summary>
    Friend Enum TRCAT
        ''' <summary>
        ''' The codes are single letters that follow neither alphabetical nor member order, so
        ''' turning a code back into a member has to compare Description text.
        ''' </summary>
        <System.ComponentModel.Description("P")> Policy
        <System.ComponentModel.Description("C")> Claim
        <System.ComponentModel.Description("A")> Accounting
        <System.ComponentModel.Description("U")> TablesAndUtilities
        <System.ComponentModel.Description("Z")> AdHoc
        <System.ComponentModel.Description("M")> Miscellaneous
        <System.ComponentModel.Description("E")> Edits
        <System.ComponentModel.Description("T")> Tables
        <System.ComponentModel.Description("D")> DataDictionary
    End Enum

    ''' <summary>
    ''' [GR][124][x] Transaction Image Currency
    ''' </summary>
    Friend Enum TRIMG
        <System.ComponentModel.Description("I")> VirtualInitialTransaction
        <System.ComponentModel.Description("C")> CorrectedTransaction
    End Enum
End Namespace
