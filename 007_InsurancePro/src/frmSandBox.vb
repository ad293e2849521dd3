' Runs a fixed sequence when built: loads two policy holders through one persistence object,
' copies the second into the first, and opens the policy screen with it. The form then closes as
' soon as it is shown.
#Region " IMPORTS "

Imports PRISATRO.Utilities

#End Region 'IMPORTS  	

Public Class frmSandBox

#Region " PRIVATES "

    Private d As Double = PRISATROConstants.InvalidNum
    Private saver As ObjectSqlDbPersistence
    Private p As PolicyHolder = Nothing

#End Region 'PRIVATES

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        Dim p1 As New PolicyHolder(-1, "Homeowners")
        Dim p2 As New PolicyHolder(50, "Auto")
        Dim s1 As New ObjectSqlDbPersistence(p1, CurrentIPSystem())
        s1.LoadObject()
        ' Retargets the same persistence object, so the next load acts on p2 instead of p1.
        s1.ObjectToPersist = p2
        s1.LoadObject()
        p1.DuplicateFrom(p2)
        OpenPolicyScreen(True, -1, p1)
    End Sub



    Private Sub frmSandBox_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Close()
    End Sub
End Class
