Partial Class frmFindClient

    ''' <summary>
    ''' The columns of the search result list (lvFind), in the order each row's text and sub-items
    ''' are filled: when the list is grouped, the column grouped by is hidden.
    ''' </summary>
    Private Enum ListViewSubItem As Short
        EffectiveDate = 0
        ClientName = 2
        PolicyType = 3
        Company = 4
        FileNumber = 8
    End Enum

End Class
