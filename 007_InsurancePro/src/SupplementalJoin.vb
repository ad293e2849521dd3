''' <summary>
''' 008's records hold their files (a location's or a company's logo) as IPCoreLib.Supplemental; the
''' desktop's cloud storage manager takes the same stored record as PelvoDor's Supplemental. Both
''' serialize to the same XML, which carries the record across.
''' </summary>
Public Module SupplementalJoin

    Public Function AsBusinessObject(ByVal supp As IPCoreLib.Supplemental) As BusinessObjects.Supplemental
        If supp Is Nothing Then Return Nothing
        Return CType(New BusinessObjects.Supplemental().FromXML(supp.ToXML()), BusinessObjects.Supplemental)
    End Function

End Module
