' Defines five field mapping kinds with explicit integer values zero through four.
#Region "内嵌项目"
Public Enum MapFieldType
    Client = 0
    Policy = 1
    Agent = 2
    Company = 3
    Auto = 4 '自动标识固定格式
End Enum
#End Region
