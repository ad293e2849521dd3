Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices

''' <summary>
''' The save and delete calls the desktop makes on business objects that 008 IPCoreLib builds
''' (its copies of those classes stay out of the build): they go to 008's persistence classes
''' with the agency database the desktop is configured for.
''' </summary>
Public Module DesktopBusinessMembers

    ''' <summary>
    ''' Saves the note (a new one when RecordID is -1) and returns its ID.
    ''' </summary>
    <Extension()> Public Function Save(ByVal note As Note) As Integer
        Return NoteSqlDbPersistence.SaveNote(CurrentIPSystem(), note)
    End Function

    <Extension()> Public Function Save(ByVal fee As Fee) As Integer
        AgencyFeeSqlDbPersistence.Save(CurrentIPSystem(), fee)
        Return fee.RecordID
    End Function

    ''' <summary>
    ''' Removes the saved fee row; False for a fee that was never saved.
    ''' </summary>
    <Extension()> Public Function Delete(ByVal fee As Fee) As Boolean
        If fee.RecordID = PRISATRO.Utilities.PRISATROConstants.InvalidNum Then Return False
        Dim strFeeTable As String = Choose(fee.FeeType, "FeeValuesPolicy", "FeeValues")
        SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                  "DELETE FROM " & strFeeTable & " WHERE feeValueID = @id", New SqlParameter("@id", fee.RecordID))
        Return True
    End Function

    <Extension()> Public Sub Save(ByVal endorsement As Endorsement)
        EndorsementSqlDbPersistence.Save(CurrentIPSystem(), endorsement)
    End Sub

    <Extension()> Public Sub Save(ByVal commissions As Commissions)
        For Each ac As Commission In commissions.AgencyCommissions
            ac.SaveWebservice()
        Next
        For Each ac As Commission In commissions.AgentCommissions
            ac.SaveWebservice()
        Next
    End Sub

    ''' <summary>
    ''' Saves each endorsement for the policy and, unless commission goes by the agency fee, the
    ''' commissions it makes for the policy's agents.
    ''' </summary>
    <Extension()> Public Sub SaveEndorsementsWebService(ByVal endorsements As Endorsements, ByVal ph As PolicyHolder)
        For Each oEndorse As Endorsement In endorsements.Items
            oEndorse.PolicyID = ph.RecordID
            oEndorse.Save()
            If modGlobal.UserOptions.CommissionBasedonAgencyFee = False Then
                oEndorse.CreateCommissions(ph, AgentSqlDbPersistence.Load(CurrentIPSystem(), ph.AgentLinkID), AgentSqlDbPersistence.Load(CurrentIPSystem(), ph.AgentLinkID2))
                oEndorse.Commissions.Save()
            End If
        Next
    End Sub

End Module

