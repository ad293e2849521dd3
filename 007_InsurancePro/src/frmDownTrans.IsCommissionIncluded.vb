Partial Friend Class frmDownTrans

    ''' <summary>
    ''' Whether a commission counts as the policy's latest one for a downloaded transaction: not
    ''' deleted and not a cancellation (a cancellation is looked for only when none counts).
    ''' </summary>
    Private Function IsCommissionIncluded(ByVal comm As Commission) As Boolean
        Return Not comm.Deleted AndAlso Not comm.Transaction.ToUpper.Contains("CANCEL")
    End Function

End Class
