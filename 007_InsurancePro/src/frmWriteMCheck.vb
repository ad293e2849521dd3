' Declares the designer-generated controls of the frmWriteMCheck Windows form and the private
' fields its methods share as state; no behaviour is defined here.
#Region "Imports"

Imports BusinessObjects
Imports BusinessObjects.Classes
Imports BusinessObjects.Classes.ClientData
Imports PRISATRO.Utilities
Imports PRISATRO.Insurance.AU
Imports PRISATRO.IP.Service.BL.Common.RecordRequests
Imports PRISATRO.IP.Service.Common.Enums
Imports PRISATRO.IP.Utilities.Common
Imports Microsoft.Win32
Imports casa.lookupQuery
Imports casa.NumberToText
Imports casa.printManuaCheckFunction
Imports casa.printMultipleCheckFunction
Imports casa.manualPrinting
Imports casa.BankFunctions
Imports casa.ClearCardFuctions
Imports casa.lookupVendor
Imports casa.DispositionFunctions
Imports casa.lookupClaim
Imports casa.lookupPaymentee

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmWriteMCheck
    Inherits Form

#Region "Windows Form Designer generated code "
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As ToolTip
    ''' <summary>
    ''' Declared WithEvents so handlers can attach through Handles clauses, and assigning a new
    ''' control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents txtDate As DateTimePicker
    Friend WithEvents txtTill As DateTimePicker
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents Label1 As Label
#End Region

#Region "Private Members"

    ''' <summary>
    ''' An untyped Hashtable, so keys and values come back as Object and need a cast when read.
    ''' </summary>
    Private htCheckNumbers As Hashtable
    ''' <summary>
    ''' As a Short it holds at most 32767 before an increment overflows.
    ''' </summary>
    Private countChk As Short
    Private ordered As Boolean
    Private loadingForm As Boolean

    Private datCheck As IPDataControls.IPDataSet
    Private datOther As IPDataControls.IPDataSet

    Private _BankAccounts As BankAccounts
#End Region
End Class
