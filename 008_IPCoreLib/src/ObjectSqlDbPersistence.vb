Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports PRISATRO.Utilities.Database
Imports PRISATRO.Utilities
Imports System.Reflection
Imports System.Threading
Imports System.Text

#Region " ObjectSqlDbPersistence "
''' <summary>
''' Represents a class that can save objects based on attributes
''' </summary>
''' <remarks></remarks>
<Serializable(), DebuggerDisplay("Persisting:{ObjectToPersist}")> _
Public Class ObjectSqlDbPersistence
    ''' <summary>
    ''' Target table for the next SaveData call. InitializeReflectionData sets it from the class
    ''' attribute, and every loader and Save_ method overwrites it before building SQL, so its value
    ''' only reflects the latest step taken on this instance.
    ''' </summary>
    Private tableName As String = String.Empty
    ''' <summary>
    ''' Column names, kept index-aligned with fieldValues: entry i of one pairs with entry i of the
    ''' other, and SaveData names parameter i as "@" plus fieldNames(i). Each FillLists_ method
    ''' clears both lists before adding pairs, so their contents only describe the most recent fill.
    ''' </summary>
    Private fieldNames As New ArrayList
    ''' <summary>
    ''' Comma-separated column list for an INSERT, e.g. columns a and b give "a,b"; built by
    ''' InitializeReflectionData or GenerateFieldValueStrings.
    ''' </summary>
    Private fieldNamesString As String = String.Empty
    ''' <summary>
    ''' Values aligned with fieldNames; DBNull.Value marks a NULL column, and Date or String entries
    ''' get extra conversion in SaveData before binding.
    ''' </summary>
    Private fieldValues As New ArrayList
    Private fieldValuesString As String = String.Empty
    Private fieldEqualsValuesString As String = String.Empty
    Private sqlStatement As String
    Private classAttributes() As Object
    Private allPropertyInfos() As PropertyInfo
    Private objectType As Type
    Private m_newFieldsWarning As String = String.Empty
    ''' <summary>
    ''' Set from ClassStorageAttribute.IsListHolder. List holders may lack a RecordID property and a
    ''' matching link property, and a child whose parent is a list holder may link to the
    ''' grandparent object instead.
    ''' </summary>
    Private isListHolder As Boolean
    ''' <summary>
    ''' Owning persister, used in error messages, in link-property matching and as the source of the
    ''' policy key for custom fields in FillLists_CustomField.
    ''' </summary>
    Private m_parent As ObjectSqlDbPersistence
    Private listHolderIndex As Integer
    Private parentPropertyName As String = String.Empty
    Private hasSubObjects As Boolean

    Private bIsNewRecord As Boolean = False
    Private bInsertRecord As Boolean = False

    Private PreLoadedListItemsDataSet As DataSet

    ''' <summary>
    ''' Typed Object, so member access such as RecordID, Policy or Insured on it is resolved at run
    ''' time through late binding; an object lacking the member raises MissingMemberException only
    ''' when that line runs.
    ''' </summary>
    Private m_objectToPersist As Object
    ''' <summary>
    ''' Supplies DatabaseServer for every connection string and DatabaseName for the USE prefix of
    ''' every statement, so it must be set before any load or save; each constructor assigns it
    ''' first.
    ''' </summary>
    Public Property SystemConfig As IPSystem

    Private autoLoadProperties As Boolean = True
    Private m_checkNeedToRestructureOnSave As Boolean = True

    ''' <summary>
    ''' Used by Save_CustomFieldsList, which passes itself as parentSaver so FillLists_CustomField
    ''' can reach the policy's RecordID through Parent. No database work and no reflection scan
    ''' happen here.
    ''' </summary>
    Public Sub New(ByVal aObjectToPersist As Object, ByVal parentSaver As ObjectSqlDbPersistence, ByVal parentPropertyName As String, ByVal sysconfig As IPSystem)
        SystemConfig = sysconfig
        Me.ObjectToPersist = aObjectToPersist
        Me.Parent = parentSaver
        Me.parentPropertyName = parentPropertyName
    End Sub
    ''' <summary>
    ''' Same as the four-argument form but leaves parentPropertyName empty.
    ''' </summary>
    Public Sub New(ByVal aObjectToPersist As Object, ByVal parentSaver As ObjectSqlDbPersistence, ByVal sysconfig As IPSystem)
        SystemConfig = sysconfig
        Me.ObjectToPersist = aObjectToPersist
        Me.Parent = parentSaver
    End Sub

    ''' <summary>
    ''' Creates a root persister with no Parent, as Load_CustomFieldsList does for each field.
    ''' Loading works this way, but saving a CustomField needs one of the Parent-taking forms
    ''' because FillLists_CustomField reads the key through Parent.
    ''' </summary>
    Public Sub New(ByVal aObjectToPersist As Object, ByVal sysconfig As IPSystem)
        SystemConfig = sysconfig
        Me.ObjectToPersist = aObjectToPersist
    End Sub

    ''' <summary>
    ''' Overridable so derived persisters can replace the getter or setter. Save_CustomFieldsList
    ''' swaps the value between fields to reuse one instance; changing it clears neither the cached
    ''' link property nor the field lists.
    ''' </summary>
    Public Overridable Property ObjectToPersist() As Object
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_objectToPersist
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal value As Object)
            m_objectToPersist = value
        End Set
    End Property


    Public Property NewFieldsWarning() As String
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_newFieldsWarning
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal value As String)
            m_newFieldsWarning = value
        End Set
    End Property

    Public Property Parent() As ObjectSqlDbPersistence
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_parent
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal value As ObjectSqlDbPersistence)
            m_parent = value
        End Set
    End Property

    Public Property CheckNeedToRestructureOnSave() As Boolean
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_checkNeedToRestructureOnSave
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal value As Boolean)
            m_checkNeedToRestructureOnSave = value
        End Set
    End Property

    ''' <summary>
    ''' Rebuilds the column lists from PropertyStorageAttribute metadata on ObjectToPersist, and
    ''' throws PRISATRODatabaseException when no table name results. The lists are cleared first,
    ''' so it can run again after ObjectToPersist changes.
    ''' </summary>
    Protected Sub InitializeReflectionData()
        fieldNames.Clear()
        fieldValues.Clear()
        persistablePropertyInfos.Clear()
        persistablePropertyStorageAttributes.Clear()
        ' tableName is not reset here, so for a type without ClassStorageAttribute the check at
        ' the end sees whatever name an earlier run, load or save left behind, and may not throw.
        objectType = ObjectToPersist.GetType
        fieldNamesString = String.Empty
        fieldValuesString = String.Empty

        ' Inherited attributes count too, because the second argument is True. With several
        ' ClassStorageAttribute instances the loop keeps the last one's TableName and
        ' IsListHolder.
        classAttributes = objectType.GetCustomAttributes(GetType(ClassStorageAttribute), True)
        If classAttributes.Length > 0 Then
            For Each classStorageAtt As ClassStorageAttribute In classAttributes
                tableName = classStorageAtt.TableName
                isListHolder = classStorageAtt.IsListHolder
            Next
            ' Includes non-public and Shared properties, so an attributed Private or Shared
            ' property is persisted as well; GetValue ignores the target object for Shared ones.
            allPropertyInfos = objectType.GetProperties(BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static Or BindingFlags.Instance)
            For Each prop As PropertyInfo In allPropertyInfos

                ' OverrideTableName is reset for every property, so only the property literally
                ' named OverrideTableName, in any letter case, can change tableName, and only when
                ' it returns a non-empty value. The class attribute was read first, so the
                ' override wins over it.
                Dim OverrideTableName As String = String.Empty
                If prop.Name.ToUpper() = "OVERRIDETABLENAME" Then
                    If prop.GetValue(ObjectToPersist, Nothing) <> Nothing Then
                        OverrideTableName = prop.GetValue(ObjectToPersist, Nothing).ToString()
                    End If
                End If
                If Not String.IsNullOrEmpty(OverrideTableName) Then
                    tableName = OverrideTableName
                End If

                Dim attrs() As Object
                ' Properties without PropertyStorageAttribute produce an empty array and add
                ' nothing to any list.
                attrs = prop.GetCustomAttributes(GetType(PropertyStorageAttribute), True)
                For Each propertyStoreAtt As PropertyStorageAttribute In attrs
                    ' A saveable Variant column marks a sub-object; it sets hasSubObjects but
                    ' never becomes a column of this table.
                    If propertyStoreAtt.IsSaveable AndAlso propertyStoreAtt.DBDataType = SqlDbType.Variant Then
                        hasSubObjects = True
                    End If
                    ' Every attributed property goes into the persistable lists, saveable or not,
                    ' because GetRecordIDPropertyInfo and GetRecordLinkPropertyInfo search them
                    ' for RecordID and foreign-key links. A property carrying two attributes
                    ' appears twice.
                    persistablePropertyInfos.Add(prop)
                    persistablePropertyStorageAttributes.Add(propertyStoreAtt)
                    ' Only saveable, non-Variant, non-list properties become columns, and the
                    ' property name itself is used as the column name.
                    If propertyStoreAtt.IsSaveable AndAlso propertyStoreAtt.DBDataType <> SqlDbType.Variant AndAlso Not propertyStoreAtt.IsArrayList Then

                        fieldNames.Add(prop.Name)
                        Dim val As Object = prop.GetValue(ObjectToPersist, Nothing)

                        ' For BaseStoredRecord objects an unset OriginalSaveDate, equal to either
                        ' invalid-date constant, is replaced by the current local time, so a first
                        ' save stamps the moment of creation.
                        If TypeOf (ObjectToPersist) Is BaseStoredRecord Then
                            If prop.Name.ToUpper() = "ORIGINALSAVEDATE" Then
                                If DirectCast(val, Date) = PRISATROConstants.InvalidDate OrElse DirectCast(val, Date) = PRISATROConstants.InvalidWindowsDate Then
                                    val = IPTime.LocalTime
                                End If
                            End If
                        End If

                        ' Dates pass through DataConvert.SQLFixDate here; SaveData later formats
                        ' Date values again as M/d/yyyy text.
                        If TypeOf (val) Is Date Then
                            val = DataConvert.SQLFixDate(val)
                        End If
                        ' Enumerations are stored as text. With a constant holder type and a field
                        ' name, that Shared array is indexed by the enum's value, so value 2 picks
                        ' constValues(2); otherwise Enum.GetName stores the member's name.
                        If propertyStoreAtt.EnumerationType IsNot Nothing Then
                            If Not String.IsNullOrEmpty(propertyStoreAtt.EnumerationValues) AndAlso propertyStoreAtt.EnumerationConstHolderType IsNot Nothing Then
                                Dim constHolderType As Type = propertyStoreAtt.EnumerationConstHolderType
                                Dim constValuesField As FieldInfo = constHolderType.GetField(propertyStoreAtt.EnumerationValues)
                                Dim constValues() As Object = constValuesField.GetValue(Nothing)
                                val = constValues(val)
                            Else
                                val = System.Enum.GetName(propertyStoreAtt.EnumerationType, val)
                            End If
                        End If
                        'If truncation is enabled and the string length is bigger than the max value
                        'crop it.
                        If TypeOf (val) Is String AndAlso Not propertyStoreAtt.DBDataType = SqlDbType.Text AndAlso Not propertyStoreAtt.DBDataType = SqlDbType.UniqueIdentifier Then
                            ' Example: with Size 10, a 12-character value keeps its first 10
                            ' characters. Text and UniqueIdentifier columns are exempt, so their
                            ' Size never applies.
                            If val.ToString.Length > propertyStoreAtt.Size Then
                                val = CType(val, String).Substring(0, propertyStoreAtt.Size)
                            End If
                        End If
                        ' A blank or whitespace-only string for a UniqueIdentifier column becomes
                        ' DBNull rather than unparseable GUID text; any other value that compares
                        ' equal to Nothing is also sent as DBNull.
                        If TypeOf (val) Is String AndAlso propertyStoreAtt.DBDataType = SqlDbType.UniqueIdentifier AndAlso String.IsNullOrEmpty(val.ToString().Trim) Then
                            fieldValues.Add(DBNull.Value)
                        ElseIf val = Nothing Then
                            fieldValues.Add(DBNull.Value)
                        Else
                            fieldValues.Add(val)
                        End If

                    End If
                Next 'Loop for PropertyStorageAttribute
            Next 'Loop for PropertyInfo
            ' Joins fieldNames into fieldNamesString with commas between entries, e.g. names A, B,
            ' C give "A,B,C"; with no columns the string stays empty.
            Dim i As Integer
            i = 0
            While i < fieldNames.Count
                fieldNamesString += fieldNames(i)
                If i < fieldNames.Count - 1 Then
                    fieldNamesString &= ","
                End If
                ' Advances i by one; the Math.Max result is discarded.
                Math.Max(System.Threading.Interlocked.Increment(i), i - 1)
            End While
            ' Second pass builds the matching parameter list, e.g. "@A,@B,@C", in the same order
            ' as fieldNamesString so INSERT columns and values line up.
            i = 0
            While i < fieldNames.Count
                fieldValuesString += "@" + fieldNames(i)
                If i < fieldNames.Count - 1 Then
                    fieldValuesString &= ","
                End If
                Math.Max(System.Threading.Interlocked.Increment(i), i - 1)
            End While
        End If
        ' Reached for any type that leaves no table name; the message adds the parent's type name
        ' when a parent object exists.
        If String.IsNullOrEmpty(tableName.Trim()) Then
            Dim msg As String = "Class " & ObjectToPersist.GetType.Name & " cannot be persisted; it does not have an associated table name."
            If Parent IsNot Nothing Then
                If Parent.ObjectToPersist IsNot Nothing Then
                    msg &= " Parent class: " & Parent.ObjectToPersist.GetType.Name
                End If
            End If
            Throw New PRISATRODatabaseException(msg)
        End If
    End Sub

    Private m_recordID As Integer = -2
    Private OriginalRecordID As Integer = -1
    Private m_recordLinkPropertyInfo As PropertyInfo
    Private newFields As New ArrayList
    Private newFieldAttributes As New ArrayList
    Private persistablePropertyInfos As New ArrayList
    Private persistablePropertyStorageAttributes As New ArrayList

    ''' <summary>
    ''' Gets the PropertyInfo of the RecordID property
    ''' </summary>
    ''' <returns>PropertyInfo</returns>
    ''' <exception cref="PRISATRODatabaseException">Thrown if the object is not a list holder and has no RecordID property.</exception>
    Public Overridable Function GetRecordIDPropertyInfo() As PropertyInfo
        Dim p As PropertyInfo
        ' Searches persistablePropertyInfos, so it finds only a RecordID that carries
        ' PropertyStorageAttribute, and only after InitializeReflectionData has filled the list;
        ' with an empty list a non-list-holder throws.
        For Each p In persistablePropertyInfos
            If p.Name.ToUpper = "RECORDID" Then
                Return p
            End If
        Next
        ' List holders are allowed no RecordID and get Nothing back, so callers must check for
        ' Nothing.
        If Not isListHolder Then
            Throw New PRISATRODatabaseException("A class marked with the ClassStorageAttribute must have a RecordID int field marked with the PropertyStorageAttribute. '" & ObjectToPersist.GetType.ToString & "'")
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Unlike GetRecordIDPropertyInfo, any property named RecordID counts here, with or without
    ''' the attribute. No such property, or an unconvertible value, gives
    ''' PRISATROConstants.InvalidNum.
    ''' </summary>
    Protected Shared Function GetRecordIDForObject(ByVal target As Object) As Integer
        Dim targetProperties() As System.Reflection.PropertyInfo
        targetProperties = target.GetType.GetProperties(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Static)

        For Each p As System.Reflection.PropertyInfo In targetProperties
            If p.Name.ToUpper = "RECORDID" Then
                ' Matching ignores letter case, and the first property named RecordID wins.
                Return DataConvert.ToInt32(p.GetValue(target, Nothing), PRISATROConstants.InvalidNum)
            End If
        Next
        Return PRISATROConstants.InvalidNum
    End Function

    ''' <summary>
    ''' Reads the link property's value through DirectCast, which requires the boxed value to be
    ''' exactly an Integer.
    ''' </summary>
    Public Overridable Function GetRecordLinkID() As Integer
        Dim pInfo As PropertyInfo = GetRecordLinkPropertyInfo()
        Return DirectCast(pInfo.GetValue(Me.ObjectToPersist, Nothing), Integer)
    End Function

    ''' <summary>
    ''' Finds the attributed property whose ForeignKeyClassType matches the parent object and caches
    ''' it in m_recordLinkPropertyInfo. When the parent is a list holder, a match against either the
    ''' parent or the grandparent object is accepted; otherwise only the parent counts. Attributes
    ''' are read again from each property rather than from the stored attribute list, and the cache
    ''' stays set for the life of the instance.
    ''' </summary>
    Public Overridable Function GetRecordLinkPropertyInfo() As PropertyInfo
        If m_recordLinkPropertyInfo Is Nothing Then
            Dim p As PropertyInfo
            For Each p In persistablePropertyInfos
                Dim attrs() As Object = p.GetCustomAttributes(GetType(PropertyStorageAttribute), True)
                For Each propertyStoreAtt As PropertyStorageAttribute In attrs
                    If Not propertyStoreAtt.ForeignKeyClassType Is Nothing Then
                        If Not Parent Is Nothing Then
                            If Parent.isListHolder AndAlso (propertyStoreAtt.ForeignKeyClassType.IsInstanceOfType(Parent.Parent.ObjectToPersist) OrElse propertyStoreAtt.ForeignKeyClassType.IsInstanceOfType(Parent.ObjectToPersist)) Then
                                m_recordLinkPropertyInfo = p
                                Return p
                            ElseIf propertyStoreAtt.ForeignKeyClassType.IsInstanceOfType(Parent.ObjectToPersist) Then
                                m_recordLinkPropertyInfo = p
                                Return p
                            End If
                        End If
                    End If
                Next
            Next
            ' With no match a non-list-holder throws, naming its own type and the parent type when
            ' known; list holders return Nothing, and that miss is not cached, so the search
            ' repeats on each call.
            If Not isListHolder Then
                Dim msg As String = "Cannot load a sub-object that doesn't have a link property that matches up to the parent class. " & ObjectToPersist.GetType.Name & "."
                If Not Parent Is Nothing Then
                    If Parent.ObjectToPersist IsNot Nothing Then
                        msg &= " Parent class: " & Parent.ObjectToPersist.GetType.Name
                    End If
                End If
                Throw New PRISATRODatabaseException(msg)
            End If
            Return Nothing
        Else
            Return m_recordLinkPropertyInfo
        End If
    End Function
#Region " Delete "
    Public Sub DeleteObject()
    End Sub
#End Region

#Region " Load "
    ''' <summary>
    ''' A policy counts as bridged when its Policy.isBridged flag is set; the loaders and the pre-
    ''' and post-save commission steps key on this test.
    ''' </summary>
    Private Function IsBridge(ByVal ph As PolicyHolder) As Boolean
        Return ph.Policy.isBridged
    End Function
    ''' <summary>
    ''' Bridged policies live in bridgeInfo and the rest in clientInfo.
    ''' </summary>
    Private Function GetPolicyTableNameIfBridge(ByVal ph As PolicyHolder) As String
        If IsBridge(ph) Then Return "bridgeInfo" Else Return "clientInfo"
    End Function
    ''' <summary>
    ''' Both tables are keyed by a column named clientID, so the policy argument does not change the
    ''' result.
    ''' </summary>
    Private Function GetPolicyTableIdColumnIfBridge(ByVal ph As PolicyHolder) As String
        Return "clientID"
    End Function
#Region " Load Objects "
    ''' <summary>
    ''' Dispatches on the runtime type name of ObjectToPersist. For a PolicyHolder it first loads
    ''' the shared client or bridge row, then the type-specific data chosen by PolicyType with
    ''' spaces removed and upper-cased, e.g. "Personal Auto" becomes PERSONALAUTO. Motorcycle and
    ''' auto read the same auto columns; AU and HO return their extended loader's result, and
    ''' unrecognised policy types return True after the base load. Objects of other types fall out
    ''' of the Select and return False, the default for a Boolean function.
    ''' </summary>
    Public Function LoadObject() As Boolean
        Select Case ObjectToPersist.GetType().Name
            Case GetType(PolicyHolder).Name
                ' A False from the base load, such as an unsaved policy with RecordID equal to
                ' InvalidNum or no matching row, stops before any type-specific query.
                If Not Load_InsPolicy() Then Return False

                Select Case CType(ObjectToPersist, PolicyHolder).PolicyType.ToUpper.Replace(" ", "")
                    Case "MOTORCYCLE"
                        Return Load_ExtendedAUPolicy()
                    Case "AU", "AUTO", "PAUTO", "PERSONALAUTO"
                        Return Load_ExtendedAUPolicy()
                    Case "HO", "HOME", "HOMEOWNER", "HOMEOWNERS"
                        Return Load_ExtendedHOPolicy()
                    Case "CO", "COMM", "CAUTO", "COM AUTO", "COMMERCIAL", "COMMERCIALAUTO"
                        Load_ExtendedCOPolicy()
                    Case "GL", "CGL", "GENLIAB", "COMMGENLIAB", "GENERALLIABILITY", "COMMERCIALGENERALLIABILITY"
                        Load_ExtendedCGLPolicy()
                    Case "MH", "MHOME", "MOBILE", "MOBILEHOME"
                        Load_ExtendedMHPolicy()
                    Case "LIFE"
                        Load_ExtendedLIFEPolicy()
                    Case "HEALTH"
                        Load_ExtendedHEALTHPolicy()
                    Case Else
                        Return True
                End Select

            ' Custom fields load one at a time, either directly or from Load_CustomFieldsList for
            ' each field of a policy.
            Case GetType(CustomField).Name
                Return Load_CustomField()
        End Select
    End Function

    ''' <summary>
    ''' Reads the single client or bridge row and copies its columns into the PolicyHolder, its
    ''' Insured person and its InsPolicy. Custom fields load first, before the RecordID check, so a
    ''' new policy still gets the empty field set for its policy type. Bridged rows carry fewer
    ''' columns: only aaClientID is read in place of the client-only block, and commissions and
    ''' endorsements are skipped. An exception while reading is caught, the reader closed, and the
    ''' method returns True.
    ''' </summary>
    Private Function Load_InsPolicy() As Boolean
        Dim db As PRISATRODatabase
        Dim dr As SqlDataReader
        Dim tableIdColumn As String
        Dim recordID As Integer
        Dim whereClause As String
        Dim SQL As String


        Dim ph As PolicyHolder = CType(ObjectToPersist, PolicyHolder)
        tableName = GetPolicyTableNameIfBridge(ph)
        tableIdColumn = GetPolicyTableIdColumnIfBridge(ph)
        ' RecordID is read through late binding on the Object-typed ObjectToPersist.
        recordID = ObjectToPersist.RecordID
        whereClause = String.Empty

        Load_CustomFieldsList()

        If ObjectToPersist.RecordID = PRISATROConstants.InvalidNum Then
            Return False
        End If

        ' Example: database Main and non-bridged policy 42 give "USE Main;SELECT * FROM clientInfo
        ' WITH (nolock) WHERE clientID = 42 ", the empty whereClause leaving a trailing space.
        ' NOLOCK reads without waiting on other transactions' locks, so uncommitted changes can be
        ' seen.
        SQL = String.Format("USE {0};SELECT * FROM {1} WITH (nolock) WHERE {2} = {3} {4}", SystemConfig.DatabaseName, tableName, tableIdColumn, recordID, whereClause)


        ' Each loader opens its own connection from DatabaseServer with an empty second argument
        ' and closes it in Finally, so no connection is kept on the instance between calls.
        db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        dr = Nothing
        Try
            dr = db.ExecSqlStatement(SQL)

            ' Only the first row is read; an empty result closes the reader and returns False with
            ' the object unchanged.
            If dr.HasRows Then
                dr.Read()
                Dim p As PolicyHolder = CType(ObjectToPersist, PolicyHolder)

                If Not IsBridge(ph) Then
                    ' Missing or DBNull numeric columns fall back to InvalidNum and booleans to
                    ' False through the DataConvert overloads, so the model never receives DBNull.
                    p.AgencyLinkID = DataConvert.ToInt32(dr.Item("agencyID"), PRISATROConstants.InvalidNum)
                    p.AgentCommission2 = DataConvert.ToDouble(dr.Item("agentCommission2"), PRISATROConstants.InvalidNum)
                    p.AgentLinkID2 = DataConvert.ToInt32(dr.Item("agentID2"), PRISATROConstants.InvalidNum)
                    p.AgentPaid2 = DataConvert.ToBoolean(dr.Item("agentPaid2"), False)
                    p.CarrierName1 = dr.Item("Carrier1").ToString()
                    p.CarrierName2 = dr.Item("Carrier2").ToString()
                    ' Date columns convert with an InvalidDate fallback and then pass through
                    ' SQLFixDate, the same helper the save path uses.
                    p.DateAccessed = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("dateAccessed"), PRISATROConstants.InvalidDate))
                    p.DateCreated = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("dateCreated"), PRISATROConstants.InvalidDate))
                    p.DateModified = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("dateModified"), PRISATROConstants.InvalidDate))
                    p.DirectDebit = DataConvert.ToBoolean(dr.Item("directDebit"), False)
                    p.FinanceCompanyName = dr.Item("finCo").ToString()
                    p.PolicyNumber2 = dr.Item("policyNum2").ToString()
                    p.PaymentDueDay = DataConvert.ToInt32(dr.Item("pmtDueDay"), PRISATROConstants.InvalidNum)
                    p.PaymentOption = CType(DataConvert.ToInt32(dr.Item("pmtType"), PRISATROConstants.InvalidNum), PaymentOptions)
                    p.UnearnedAgentCommission1 = DataConvert.ToDouble(dr.Item("ueCommAg1"), PRISATROConstants.InvalidNum)
                    p.UnearnedAgentCommission2 = DataConvert.ToDouble(dr.Item("ueCommAg2"), PRISATROConstants.InvalidNum)
                    p.UnearnedPremium = DataConvert.ToDouble(dr.Item("ueprem"), PRISATROConstants.InvalidNum)
                Else
                    p.BridgedOriginalID = DataConvert.ToInt32(dr.Item("aaClientID"), PRISATROConstants.InvalidNum)
                End If

                p.AgencyCommission = DataConvert.ToDouble(dr.Item("agencyCommission"), PRISATROConstants.InvalidNum)
                p.AgencyFee = DataConvert.ToDouble(dr.Item("agencyFee"), PRISATROConstants.InvalidNum)
                p.AgentCommission = DataConvert.ToDouble(dr.Item("agentCommission"), PRISATROConstants.InvalidNum)
                p.AgentLinkID = DataConvert.ToInt32(dr.Item("agentID"), PRISATROConstants.InvalidNum)
                p.AgentPaid = DataConvert.ToBoolean(dr.Item("agentPaid"), False)
                p.ApplicantName = dr.Item("applicantName").ToString()
                p.CompanyFee = DataConvert.ToDouble(dr.Item("companyFee"), PRISATROConstants.InvalidNum)
                p.CompanyLinkID = DataConvert.ToInt32(dr.Item("companyID"), PRISATROConstants.InvalidNum)
                p.Coverage = dr.Item("Coverage").ToString()
                p.DateSold = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("sellDate"), PRISATROConstants.InvalidDate))
                p.DownPayment = DataConvert.ToDouble(dr.Item("downPayment"), PRISATROConstants.InvalidNum)
                p.FileNumber = dr.Item("fileNum").ToString()
                p.MonthlyPayment = DataConvert.ToDouble(dr.Item("monthlyPayment"), PRISATROConstants.InvalidNum)
                p.OwnsHome = DataConvert.ToBoolean(dr.Item("ownHome"), False)
                p.PolicyNumber = dr.Item("policyNum").ToString()
                p.PreviousInsuranceLapse = dr.Item("priorLapse").ToString()
                p.PreviousInsuranceMarket = dr.Item("priorMarket").ToString()
                p.PreviouslyInsured = DataConvert.ToBoolean(dr.Item("priorInsurance"), False)
                ' ReferralSource is kept in the DnPayType column, and FillLists_InsPolicy writes
                ' it back to that same column.
                p.ReferralSource = dr.Item("DnPayType").ToString()
                p.RenewalDate = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("policyRenDate"), PRISATROConstants.InvalidDate))
                p.UnearnedCommission = DataConvert.ToDouble(dr.Item("uec"), PRISATROConstants.InvalidNum)
                p = Nothing

                ' Insured is cast to Person. Its personal columns carry suffix 1, while the
                ' address, phone and email columns have no suffix because the driver and person
                ' loaders reuse them for everyone.
                Dim i As Person = CType(ObjectToPersist.Insured, Person)
                i.Address1 = dr.Item("addressStreet").ToString()
                i.BusinessName = dr.Item("businessName").ToString()
                i.CellPhone = dr.Item("cellPhone").ToString()
                i.City = dr.Item("addressCity").ToString()
                i.DOB = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("dob1"), PRISATROConstants.InvalidDate))
                i.DrvLicenseNumber = dr.Item("dl1").ToString()
                i.EmailAddress = dr.Item("clientEmail").ToString()
                i.FaxNumber = dr.Item("otherPhone").ToString()
                ' FirstName comes from lname1 and LastName from fname1, and FillLists_InsPolicy
                ' writes them back the same way, so the round trip keeps each name in its place;
                ' change both sides together.
                i.FirstName = dr.Item("lname1").ToString()
                i.LastName = dr.Item("fname1").ToString()
                i.MailingAddress1 = dr.Item("MAddLine1").ToString()
                i.MailingCity = dr.Item("MAddCity").ToString()
                i.MailingState = dr.Item("MAddSt").ToString()
                i.MailingZipCode = dr.Item("MAddZip").ToString()
                i.Phone = dr.Item("homePhone").ToString()
                i.Sex = dr.Item("gender1").ToString()
                i.SSN = dr.Item("ssn1").ToString()
                i.State = dr.Item("addressState").ToString()
                i.WorkPhone = dr.Item("workPhone").ToString()
                i.ZipCode = dr.Item("addressZip").ToString()
                i = Nothing

                ' Policy-level fields go to the InsPolicy object. AgencyCommissionRate and Deleted
                ' are read only from the client table, so bridged rows leave them as they were.
                Dim pcy As InsPolicy = CType(ObjectToPersist.Policy, InsPolicy)
                If Not IsBridge(ph) Then
                    pcy.AgencyCommissionRate = DataConvert.ToDouble(dr.Item("AgencyCommissionRate"), 0D)
                    pcy.Deleted = DataConvert.ToBoolean(dr.Item("Deleted"), False)
                End If
                pcy.InsuredLinkID = DataConvert.ToInt32(dr.Item("Assoc"), PRISATROConstants.InvalidNum)
                pcy.Remarks = dr.Item("clientNote").ToString()
                pcy.InitialPremium = DataConvert.ToDouble(dr.Item("premium"), PRISATROConstants.InvalidNum)
                pcy.QuoteStatus = dr.Item("quoteStatus").ToString()
                pcy.DateCancelled = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("polCanDate"), PRISATROConstants.InvalidDate))
                pcy.EffectiveDate = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("policyEffDate"), PRISATROConstants.InvalidDate))
                pcy.ExpirationDate = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("policyExpDate"), PRISATROConstants.InvalidDate))
                pcy.PolicyTerm = dr.Item("policyTerm").ToString()
                ' ClientID on the policy is taken from the row's own key column.
                pcy.ClientID = DataConvert.ToInt32(dr.Item("clientID"), PRISATROConstants.InvalidNum)
                pcy = Nothing

                ' Commissions and endorsements load only for non-bridged policies, after the
                ' scalar fields, keyed on the PolicyHolder's RecordID.
                If Not IsBridge(ph) Then
                    Load_Commissions()
                    Load_Endorsements()
                End If
            Else
                dr.Close()
                Return False
            End If
            dr.Close()
        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
        Finally
            db.CloseConnection()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Replaces any existing endorsement list with a fresh one filled from
    ''' EndorsementSqlDbPersistence.LoadForPolicy, so repeated loads do not accumulate items.
    ''' </summary>
    Private Sub Load_Endorsements()
        Dim ph As PolicyHolder = DirectCast(ObjectToPersist, PolicyHolder)
        ph.Policy.Endorsements = New Endorsements()
        ph.Policy.Endorsements.Items.AddRange(EndorsementSqlDbPersistence.LoadForPolicy(SystemConfig, ph.RecordID))
    End Sub
    ''' <summary>
    ''' Wraps the commissions for this policy's RecordID in a new Commissions object, dropping
    ''' whatever the policy held before.
    ''' </summary>
    Private Sub Load_Commissions()
        Dim ph As PolicyHolder = DirectCast(ObjectToPersist, PolicyHolder)
        ph.Policy.Commissions = New Commissions(CommissionSqlDbPersistence.LoadForPolicy(SystemConfig, ph.RecordID))
    End Sub

    ''' <summary>
    ''' Reads the auto columns from the same client or bridge row as Load_InsPolicy: limits, up to
    ''' six drivers with their SR22 details and violations, and up to six vehicles. Column names
    ''' carry the slot number 1 to 6, e.g. driver 3 uses dob3, dl3 and drExclude3. Drivers and cars
    ''' are appended to the policy's existing lists without clearing them.
    ''' </summary>
    Private Function Load_ExtendedAUPolicy() As Boolean
        Dim db As PRISATRODatabase
        Dim dr As SqlDataReader
        Dim tableIdColumn As String
        Dim recordID As Integer
        Dim whereClause As String
        Dim SQL As String

        Dim ph As PolicyHolder = CType(ObjectToPersist, PolicyHolder)
        tableName = GetPolicyTableNameIfBridge(ph)
        tableIdColumn = GetPolicyTableIdColumnIfBridge(ph)
        recordID = ObjectToPersist.RecordID
        whereClause = String.Empty

        If ObjectToPersist.RecordID = PRISATROConstants.InvalidNum Then
            Return False
        Else
            ' Same query shape as Load_InsPolicy, so the row is read a second time rather than
            ' shared between the two loaders.
            SQL = String.Format("USE {0};SELECT * FROM {1} WITH (nolock) WHERE {2} = {3} {4}", SystemConfig.DatabaseName, tableName, tableIdColumn, recordID, whereClause)
        End If

        db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        dr = Nothing
        Try
            dr = db.ExecSqlStatement(SQL)

            If dr.HasRows Then
                dr.Read()
                Dim pcy As AUPolicy = CType(ObjectToPersist.Policy, AUPolicy)
                ' NonOwner is kept in the priorMarketIndex column; FillLists_ExtendedAUPolicy
                ' writes it there as well.
                pcy.NonOwner = DataConvert.ToBoolean(dr.Item("priorMarketIndex"), False)
                pcy.LiabBILimits = dr.Item("bodily").ToString()
                pcy.LiabPDLimits = dr.Item("property").ToString()
                pcy.MedPayLimit = dr.Item("medical").ToString()
                pcy.PIPLimit = dr.Item("pip").ToString()
                pcy.UninsBILimits = dr.Item("unbi").ToString()
                pcy.UninsPDLimits = dr.Item("unpd").ToString()
                pcy.UnderinsBILimits = dr.Item("uimbi").ToString()
                pcy.UnderinsPDLimits = dr.Item("uimpd").ToString()

                Dim numOfDrv As Integer
                Dim numOfVeh As Integer

                ' numDrivers may exceed six but only six slots exist: a stored 8 loads drivers 1
                ' to 6, while 0, DBNull or text gives 0 and loads none.
                numOfDrv = DataConvert.ToInt32(dr.Item("numDrivers"), 0)
                For i As Integer = 1 To Math.Min(numOfDrv, 6) 'The table holds at most 6 drivers
                    Dim drv As New AUDriver
                    With drv
                        ' Address, phones, email and zip come from the row's shared columns, so
                        ' every driver gets the insured's contact details.
                        .Address1 = dr.Item("addressStreet").ToString()
                        .CellPhone = dr.Item("cellPhone").ToString()
                        .City = dr.Item("addressCity").ToString()
                        .DOB = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("dob" & i), PRISATROConstants.InvalidDate))
                        .DrvLicenseNumber = dr.Item("dl" & i).ToString()
                        .EmailAddress = dr.Item("clientEmail").ToString()
                        .Excluded = DataConvert.ToBoolean(dr.Item("drExclude" & i), False)
                        .FaxNumber = dr.Item("otherPhone").ToString()
                        .FirstName = dr.Item("lname" & i).ToString()
                        .LastName = dr.Item("fname" & i).ToString()
                        .LicensePeriod = dr.Item("dlyear" & i).ToString()
                        .Marital = dr.Item("married" & i).ToString()
                        .Phone = dr.Item("homePhone").ToString()
                        .Relation = dr.Item("relation" & i).ToString()
                        .Sex = dr.Item("gender" & i).ToString()
                        .SR22 = DataConvert.ToBoolean(dr.Item("drSR22_" & i), False)
                        .SSN = dr.Item("ssn" & i).ToString()
                        .State = dr.Item("addressState").ToString()
                        .StateLicensed = dr.Item("dlstate" & i).ToString()
                        .WorkPhone = dr.Item("workPhone").ToString()
                        .ZipCode = dr.Item("addressZip").ToString()

                        ' Each SR22 driver triggers its own query on a separate connection, closed
                        ' in Finally, matched by clientID or bridgeID together with drvNum equal
                        ' to the slot number i. Only the first matching row is used, and a missing
                        ' row leaves the SR22 detail fields as they were.
                        If .SR22 Then
                            Dim dbSR As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
                            Dim drSR As SqlDataReader = Nothing
                            Try
                                If Not IsBridge(ph) Then
                                    drSR = dbSR.ExecSqlStatement(String.Format("USE {0};SELECT srDate, srState, srCase, srReason FROM SR22 WITH (nolock) WHERE clientID = {1} AND drvNum = {2}", SystemConfig.DatabaseName, ObjectToPersist.RecordID, i))
                                Else
                                    drSR = dbSR.ExecSqlStatement(String.Format("USE {0};SELECT srDate, srState, srCase, srReason FROM SR22 WITH (nolock) WHERE bridgeID = {1} AND drvNum = {2}", SystemConfig.DatabaseName, ObjectToPersist.RecordID, i))
                                End If
                                If drSR.HasRows Then
                                    drSR.Read()
                                    .SR22Date = DataConvert.ToDateTime(drSR.Item("srDate"), PRISATROConstants.InvalidDate)
                                    .SR22CaseNumber = drSR.Item("srCase").ToString()
                                    .SR22Reason = drSR.Item("srReason").ToString()
                                    .SR22State = drSR.Item("srState").ToString()
                                End If
                                drSR.Close()
                            Catch ex As Exception
                                If Not drSR Is Nothing Then drSR.Close()
                            Finally
                                dbSR.CloseConnection()
                            End Try
                        End If
                    End With
                    ' The driver is added to the policy before its violations load, and the slot
                    ' number i serves as the driver number for that lookup.
                    pcy.Drivers.Add(drv)
                    ' Calls the two-argument overload, which replaces drv.Violations with the list
                    ' ViolationSqlDbPersistence.LoadForDriver returns.
                    Load_ViolationList(i, drv)
                Next

                ' vehicles
                numOfVeh = DataConvert.ToInt32(dr.Item("numVeh"), 0)
                ' Vehicles use the same slot scheme capped at six. CustomEquipValue comes from
                ' style plus number plus Index, e.g. style2Index for car 2, and a missing year
                ' falls back to InvalidNum.
                For i As Integer = 1 To Math.Min(numOfVeh, 6) 'The table holds at most 6 vehicles
                    Dim car As New AUCar
                    With car
                        .BodyType = dr.Item("style" & i).ToString() '(cab, van, suv, etc.)
                        .CollDed = dr.Item("coll" & i).ToString()
                        .CompDed = dr.Item("comp" & i).ToString()
                        .CustomEquipValue = DataConvert.ToDouble(dr.Item("style" & i & "Index"), 0D)
                        .Make = dr.Item("make" & i).ToString()
                        .Model = dr.Item("model" & i).ToString()
                        .RentalLimit = dr.Item("rent" & i).ToString()
                        .TowingLimit = dr.Item("tow" & i).ToString()
                        .VIN = dr.Item("vin" & i).ToString()
                        .Year = DataConvert.ToInt32(dr.Item("year" & i), PRISATROConstants.InvalidNum)
                    End With
                    pcy.Cars.Add(car)
                Next
                pcy = Nothing
            Else
                dr.Close()
                Return False
            End If
            dr.Close()
        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
        Finally
            db.CloseConnection()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Loads the homeowner extras in two queries on one connection: the second insured from the
    ''' client or bridge row, then the coverage row from homeCoverage, both matched on the ClientID
    ''' column. For bridged policies each query takes TOP 1 with a descending order, so among
    ''' several matching rows the highest ClientID or HomeID wins. The homeID read here becomes the
    ''' policy's RecordID, which Save_HOPolicy later uses to update that same coverage row.
    ''' </summary>
    Private Function Load_ExtendedHOPolicy() As Boolean
        ' Replaced immediately by the bridge-aware name two lines below.
        tableName = "clientInfo"
        Dim ph As PolicyHolder = CType(ObjectToPersist, PolicyHolder)
        tableName = GetPolicyTableNameIfBridge(ph)

        Dim db As PRISATRODatabase
        Dim dr As SqlDataReader
        Dim orderByColumn As String = "ClientID"
        Dim recordID As Integer = ObjectToPersist.RecordID
        Dim Orderby As String = String.Empty
        If ObjectToPersist.RecordID = PRISATROConstants.InvalidNum Then
            Return False
        End If
        Dim SQL As String = String.Empty
        If CType(ObjectToPersist, PolicyHolder).Policy.isBridged Then
            Orderby = "ORDER BY " & orderByColumn & " DESC"
            SQL = String.Format("USE {0};SELECT TOP 1 * FROM {1} WITH (nolock) WHERE {2} = {3} {4}", SystemConfig.DatabaseName, tableName, orderByColumn, recordID, Orderby)
        Else
            SQL = String.Format("USE {0};SELECT * FROM {1} WITH (nolock) WHERE {2} = {3} {4}", SystemConfig.DatabaseName, tableName, orderByColumn, recordID, Orderby)
        End If

        db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        dr = Nothing
        Try
            dr = db.ExecSqlStatement(SQL)

            If dr.HasRows Then
                dr.Read()
                Dim drvr As Person = CType(ObjectToPersist.Policy.OtherInsured, Person)
                With drvr
                    ' An unreadable dob2 falls back to thirty years before today's date, not to
                    ' InvalidDate as the first insured's date does.
                    .DOB = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("dob2"), IPTime.LocalTime.Date.AddYears(-30)))
                    .DrvLicenseNumber = dr.Item("dl2").ToString()
                    .FirstName = dr.Item("fname2").ToString()
                    .LastName = dr.Item("lname2").ToString()
                    .Sex = dr.Item("gender2").ToString()
                    .SSN = dr.Item("ssn2").ToString()
                End With
            Else
                dr.Close()
                Return False
            End If
            ' The first reader is closed before the second statement runs on the same connection.
            dr.Close()

            tableName = "homeCoverage"
            If CType(ObjectToPersist, PolicyHolder).Policy.isBridged Then
                Orderby = "ORDER BY HomeID DESC"
                SQL = String.Format("USE {0};SELECT TOP 1 * FROM {1} WITH (nolock) WHERE {2} = {3} {4}", SystemConfig.DatabaseName, tableName, orderByColumn, recordID, Orderby)
            Else
                SQL = String.Format("USE {0};SELECT * FROM {1} WITH (nolock) WHERE {2} = {3} {4}", SystemConfig.DatabaseName, tableName, orderByColumn, recordID, Orderby)
            End If

            dr = db.ExecSqlStatement(SQL)
            If dr.HasRows Then
                dr.Read()

                Dim pcy As HOPolicy = CType(ObjectToPersist.Policy, HOPolicy)
                pcy.RecordID = DataConvert.ToInt32(dr.Item("homeID"), PRISATROConstants.InvalidNum)
                pcy.AddlStructureAmount = DataConvert.ToDouble(dr.Item("otherstruc"), 0D)
                ' roof may hold free text, so FixAgeOfRoof extracts a leading number; its examples
                ' show which forms parse.
                pcy.AgeOfRoof = FixAgeOfRoof(dr.Item("roof").ToString())
                pcy.Area = DataConvert.ToInt32(dr.Item("sqft"), 0)
                pcy.Construction = dr.Item("const").ToString()
                pcy.ContentsAmount = DataConvert.ToDouble(dr.Item("prop"), 0D)
                pcy.Deductible = DataConvert.ToDouble(dr.Item("ded"), 0D)
                pcy.DwellingAmount = DataConvert.ToDouble(dr.Item("dwelling"), 0D)
                pcy.Form = dr.Item("HoForm").ToString()
                pcy.HasAlarm = DataConvert.ToBoolean(dr.Item("alarm"), False)
                pcy.HasFireStationNearby = DataConvert.ToBoolean(dr.Item("fire"), False)
                pcy.HasReplaceCostCoverage = DataConvert.ToBoolean(dr.Item("replace"), False)
                pcy.HasSwimmingPool = DataConvert.ToBoolean(dr.Item("swim"), False)
                pcy.LiabLimit = DataConvert.ToDouble(dr.Item("liab"), 0D)
                pcy.LossOfUseAmount = DataConvert.ToDouble(dr.Item("AddLiv"), 0D)
                pcy.MedPayLimit = DataConvert.ToDouble(dr.Item("med"), 0D)
                pcy.RoomLayout = dr.Item("room").ToString()
                pcy.Usage = CType(DataConvert.ToInt32(dr.Item("usage"), 0), HOPolicy.UsageType)
                ' A missing or non-numeric yrbuilt defaults to eight years before the current
                ' year.
                pcy.YearOfConstruction = DataConvert.ToInt32(dr.Item("yrbuilt"), IPTime.LocalTime.Date.Year - 8)
                pcy = Nothing
            Else
                dr.Close()
                Return False
            End If
            dr.Close()
        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
        Finally
            db.CloseConnection()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Mobile-home counterpart of the homeowner loader: the second insured from clientInfo, then
    ''' the MobileCoverage row, both matched on ClientID. It always reads clientInfo and never uses
    ''' TOP 1, so the first row returned is used. mobileID becomes the policy's RecordID, which
    ''' Save_MHPolicy passes as the key for its mobileID-based update.
    ''' </summary>
    Private Function Load_ExtendedMHPolicy() As Boolean
        tableName = "clientInfo"
        Dim db As PRISATRODatabase
        Dim dr As SqlDataReader
        Dim orderByColumn As String = "ClientID"
        Dim recordID As Integer = ObjectToPersist.RecordID
        Dim Orderby As String = String.Empty

        If ObjectToPersist.RecordID = PRISATROConstants.InvalidNum Then
            Return False
        End If
        Dim SQL As String
        SQL = String.Format("USE {0};SELECT * FROM {1} WITH (nolock) WHERE {2} = {3} {4}", SystemConfig.DatabaseName, tableName, orderByColumn, recordID, Orderby)

        db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        dr = Nothing
        Try
            dr = db.ExecSqlStatement(SQL)
            If dr.HasRows Then
                dr.Read()
                Dim drvr As Person = CType(ObjectToPersist.Policy.OtherInsured, Person)
                With drvr
                    .DOB = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("dob2"), IPTime.LocalTime.Date.AddYears(-30)))
                    .DrvLicenseNumber = dr.Item("dl2").ToString()
                    .FirstName = dr.Item("fname2").ToString()
                    .LastName = dr.Item("lname2").ToString()
                    .Sex = dr.Item("gender2").ToString()
                    .SSN = dr.Item("ssn2").ToString()
                End With
            Else
                dr.Close()
                Return False
            End If
            dr.Close()

            tableName = "MobileCoverage"

            SQL = String.Format("USE {0};SELECT * FROM {1} WITH (nolock) WHERE {2} = {3} {4}", SystemConfig.DatabaseName, tableName, orderByColumn, recordID, Orderby)

            dr = db.ExecSqlStatement(SQL)
            If dr.HasRows Then
                dr.Read()

                Dim pcy As MHPolicy = CType(ObjectToPersist.Policy, MHPolicy)
                pcy.RecordID = DataConvert.ToInt32(dr.Item("mobileID"), PRISATROConstants.InvalidNum)
                pcy.AdjacentStructureAmount = DataConvert.ToDouble(dr.Item("Struct"), 0D)
                pcy.ContentsAmount = DataConvert.ToDouble(dr.Item("Contents"), 0D)
                pcy.Deductible = DataConvert.ToDouble(dr.Item("Ded"), 0D)
                pcy.FirePlace = dr.Item("FirePlace").ToString()
                pcy.FloodLimit = DataConvert.ToDouble(dr.Item("Flood"), 0D)
                pcy.InsideCityLimits = DataConvert.ToBoolean(dr.Item("insideCity"), False)
                pcy.LengthWidth = dr.Item("Length").ToString()
                pcy.LiabLimit = DataConvert.ToDouble(dr.Item("Liability"), 0D)
                pcy.Make = dr.Item("Make").ToString()
                pcy.Model = dr.Item("Model").ToString()
                pcy.ParkName = dr.Item("Park").ToString()
                pcy.ReplacementCostAmount = DataConvert.ToDouble(dr.Item("Replace"), 0D)
                pcy.Skirted = dr.Item("Skirted").ToString()
                pcy.TheftAmount = DataConvert.ToDouble(dr.Item("Theft"), 0D)
                pcy.TiedDown = dr.Item("Tied").ToString()
                pcy.TypeOfSiding = dr.Item("Siding").ToString()
                pcy.Value = DataConvert.ToDouble(dr.Item("Value"), 0D)
                pcy.YearBuilt = DataConvert.ToInt32(dr.Item("Year"), IPTime.LocalTime.Date.Year - 8)
                pcy = Nothing
            Else
                dr.Close()
                Return False
            End If
            dr.Close()

        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
        Finally
            db.CloseConnection()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Reads general-liability limits from commercialCoverage by ClientID with no second-insured
    ''' query. commID becomes the policy's RecordID, so Save_CGLPolicy updates that row rather than
    ''' inserting another.
    ''' </summary>
    Private Function Load_ExtendedCGLPolicy() As Boolean
        tableName = "commercialCoverage"
        Dim db As PRISATRODatabase
        Dim dr As SqlDataReader
        Dim orderByColumn As String = "ClientID"
        Dim recordID As Integer = ObjectToPersist.RecordID
        Dim Orderby As String = String.Empty

        If ObjectToPersist.RecordID = PRISATROConstants.InvalidNum Then
            Return False
        End If
        Dim SQL As String

        SQL = String.Format("USE {0};SELECT * FROM {1} WITH (nolock) WHERE {2} = {3} {4}", SystemConfig.DatabaseName, tableName, orderByColumn, recordID, Orderby)

        db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        dr = Nothing
        Try
            dr = db.ExecSqlStatement(SQL)
            If dr.HasRows Then
                dr.Read()

                Dim pcy As CGLPolicy = CType(ObjectToPersist.Policy, CGLPolicy)
                pcy.RecordID = DataConvert.ToInt32(dr.Item("commID"), PRISATROConstants.InvalidNum)
                pcy.AnnualReceipts = DataConvert.ToDouble(dr.Item("annRec"), 0D)
                pcy.BusinessType = dr.Item("business").ToString()
                pcy.EachOccurrenceAmount = DataConvert.ToDouble(dr.Item("eachocc"), 0D)
                pcy.FireDamageLimit = DataConvert.ToDouble(dr.Item("fire"), 0D)
                pcy.GenAggregateAmount = DataConvert.ToDouble(dr.Item("genagg"), 0D)
                pcy.MedPayLimit = DataConvert.ToDouble(dr.Item("med"), 0D)
                pcy.PersonalAdvertisingInjuryLimit = DataConvert.ToDouble(dr.Item("personal"), 0D)
                pcy.ProductsAggregateAmount = DataConvert.ToDouble(dr.Item("proagg"), 0D)
                pcy = Nothing
            Else
                dr.Close()
                Return False
            End If
            dr.Close()

        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
        Finally
            db.CloseConnection()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Same table and key as the general-liability loader, but fills the wider COPolicy set of
    ''' building, property, payroll and liability fields from one commercialCoverage row.
    ''' </summary>
    Private Function Load_ExtendedCOPolicy() As Boolean
        tableName = "commercialCoverage"
        Dim db As PRISATRODatabase
        Dim dr As SqlDataReader
        Dim orderByColumn As String = "ClientID"
        Dim recordID As Integer = ObjectToPersist.RecordID
        Dim Orderby As String = String.Empty

        If ObjectToPersist.RecordID = PRISATROConstants.InvalidNum Then
            Return False
        End If
        Dim SQL As String

        SQL = String.Format("USE {0};SELECT * FROM {1} WITH (nolock) WHERE {2} = {3} {4}", SystemConfig.DatabaseName, tableName, orderByColumn, recordID, Orderby)

        db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        dr = Nothing
        Try
            dr = db.ExecSqlStatement(SQL)
            If dr.HasRows Then
                dr.Read()

                Dim pcy As COPolicy = CType(ObjectToPersist.Policy, COPolicy)

                pcy.RecordID = DataConvert.ToInt32(dr.Item("commID"), PRISATROConstants.InvalidNum)
                ' roof is read here as a plain integer with a 0 fallback, without the text parsing
                ' the homeowner loader applies.
                pcy.AgeOfRoof = DataConvert.ToInt32(dr.Item("roof"), 0)
                pcy.AnnualReceipts = DataConvert.ToDouble(dr.Item("annRec"), 0D)
                pcy.Area = DataConvert.ToInt32(dr.Item("sqft"), 0)
                pcy.BuildingAmount = DataConvert.ToDouble(dr.Item("building"), 0D)
                pcy.BusinessType = dr.Item("business").ToString()
                pcy.ContentsAmount = DataConvert.ToDouble(dr.Item("bpp"), 0D)
                pcy.CurrentInsurance = dr.Item("curIns").ToString()
                pcy.EachOccurrenceAmount = DataConvert.ToDouble(dr.Item("eachocc"), 0D)
                pcy.FireDamageLimit = DataConvert.ToDouble(dr.Item("fire"), 0D)
                pcy.GenAggregateAmount = DataConvert.ToDouble(dr.Item("genagg"), 0D)
                pcy.GlassAmount = DataConvert.ToDouble(dr.Item("glass"), 0D)
                pcy.HasAlarm = DataConvert.ToBoolean(dr.Item("alarm"), False)
                pcy.HasGenLiab = DataConvert.ToBoolean(dr.Item("gl"), False)
                pcy.HasProperty = DataConvert.ToBoolean(dr.Item("prop"), False)
                pcy.LossOfEarningsAmount = DataConvert.ToDouble(dr.Item("loe"), 0D)
                pcy.MedPayLimit = DataConvert.ToDouble(dr.Item("med"), 0D)
                pcy.NumberOfEmployees = DataConvert.ToInt32(dr.Item("numEmp"), 0)
                pcy.OwnedLeased = dr.Item("ownLease").ToString()
                pcy.PayrollAmount = DataConvert.ToDouble(dr.Item("payroll"), 0D)
                pcy.PersonalAdvertisingInjuryLimit = DataConvert.ToDouble(dr.Item("personal"), 0D)
                pcy.ProductsAggregateAmount = DataConvert.ToDouble(dr.Item("proagg"), 0D)
                pcy.PumpCanopyAmount = DataConvert.ToDouble(dr.Item("pump"), 0D)
                pcy.SignAmount = DataConvert.ToDouble(dr.Item("sign"), 0D)
                pcy.SpecialLicense = dr.Item("spclic").ToString()
                pcy.YearsInBusiness = DataConvert.ToInt32(dr.Item("yrsBuss"), 0)
                pcy.YearOfConstruction = DataConvert.ToInt32(dr.Item("yrbuilt"), IPTime.LocalTime.Date.Year - 8)
                pcy = Nothing
            Else
                dr.Close()
                Return False
            End If
            dr.Close()

        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
        Finally
            db.CloseConnection()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Rebuilds the covered people of a life policy from the numbered person columns of the
    ''' clientInfo row, reusing the driver slots: numDrivers holds the person count, and dob1 to
    ''' dob6, dl1 to dl6 and the like hold each person. At most six persons load, all sharing the
    ''' row's contact columns, and they are appended to the existing Persons list.
    ''' </summary>
    Private Function Load_ExtendedLIFEPolicy() As Boolean
        tableName = "clientInfo"
        Dim db As PRISATRODatabase
        Dim dr As SqlDataReader
        Dim orderByColumn As String = "ClientID"
        Dim recordID As Integer = ObjectToPersist.RecordID
        Dim Orderby As String = String.Empty

        If ObjectToPersist.RecordID = PRISATROConstants.InvalidNum Then
            Return False
        End If
        Dim SQL As String

        SQL = String.Format("USE {0};SELECT * FROM {1} WITH (nolock) WHERE {2} = {3} {4}", SystemConfig.DatabaseName, tableName, orderByColumn, recordID, Orderby)

        db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        dr = Nothing
        Try
            dr = db.ExecSqlStatement(SQL)
            If dr.HasRows Then
                dr.Read()

                Dim pcy As LIFEPolicy = CType(ObjectToPersist.Policy, LIFEPolicy)
                ' numDrivers is converted by an implicit cast rather than DataConvert; an
                ' exception from it lands in the Catch below and the method returns True with no
                ' persons added.
                Dim numOfPeople As Integer = dr.Item("numDrivers")
                For i As Integer = 1 To Math.Min(numOfPeople, 6)
                    Dim newPerson As New Person
                    With newPerson
                        .Address1 = dr.Item("addressStreet").ToString()
                        .CellPhone = dr.Item("cellPhone").ToString()
                        .City = dr.Item("addressCity").ToString()
                        .DOB = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("dob" & i), PRISATROConstants.InvalidDate))
                        .DrvLicenseNumber = dr.Item("dl" & i).ToString()
                        .EmailAddress = dr.Item("clientEmail").ToString()
                        .FaxNumber = dr.Item("otherPhone").ToString()
                        .FirstName = dr.Item("lname" & i).ToString()
                        .LastName = dr.Item("fname" & i).ToString()
                        .Phone = dr.Item("homePhone").ToString()
                        .Sex = dr.Item("gender" & i).ToString()
                        .SSN = dr.Item("ssn" & i).ToString()
                        .State = dr.Item("addressState").ToString()
                        .WorkPhone = dr.Item("workPhone").ToString()
                        .ZipCode = dr.Item("addressZip").ToString()
                    End With
                    pcy.Persons.Add(newPerson)
                Next

                pcy = Nothing
            Else
                dr.Close()
                Return False
            End If
            dr.Close()

        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
        Finally
            db.CloseConnection()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Same layout and rules as the life loader, filling HEALTHPolicy.Persons from the numbered
    ''' person columns.
    ''' </summary>
    Private Function Load_ExtendedHEALTHPolicy() As Boolean
        tableName = "clientInfo"
        Dim db As PRISATRODatabase
        Dim dr As SqlDataReader
        Dim orderByColumn As String = "ClientID"
        Dim recordID As Integer = ObjectToPersist.RecordID
        Dim Orderby As String = String.Empty

        If ObjectToPersist.RecordID = PRISATROConstants.InvalidNum Then
            Return False
        End If
        Dim SQL As String

        SQL = String.Format("USE {0};SELECT * FROM {1} WITH (nolock) WHERE {2} = {3} {4}", SystemConfig.DatabaseName, tableName, orderByColumn, recordID, Orderby)

        db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        dr = Nothing
        Try
            dr = db.ExecSqlStatement(SQL)
            If dr.HasRows Then
                dr.Read()

                Dim pcy As HEALTHPolicy = CType(ObjectToPersist.Policy, HEALTHPolicy)
                Dim numOfPeople As Integer = dr.Item("numDrivers")
                For i As Integer = 1 To Math.Min(numOfPeople, 6)
                    Dim newPerson As New Person
                    With newPerson
                        .Address1 = dr.Item("addressStreet").ToString()
                        .CellPhone = dr.Item("cellPhone").ToString()
                        .City = dr.Item("addressCity").ToString()
                        .DOB = DataConvert.SQLFixDate(DataConvert.ToDateTime(dr.Item("dob" & i), PRISATROConstants.InvalidDate))
                        .DrvLicenseNumber = dr.Item("dl" & i).ToString()
                        .EmailAddress = dr.Item("clientEmail").ToString()
                        .FaxNumber = dr.Item("otherPhone").ToString()
                        .FirstName = dr.Item("lname" & i).ToString()
                        .LastName = dr.Item("fname" & i).ToString()
                        .Phone = dr.Item("homePhone").ToString()
                        .Sex = dr.Item("gender" & i).ToString()
                        .SSN = dr.Item("ssn" & i).ToString()
                        .State = dr.Item("addressState").ToString()
                        .WorkPhone = dr.Item("workPhone").ToString()
                        .ZipCode = dr.Item("addressZip").ToString()
                    End With
                    pcy.Persons.Add(newPerson)
                Next

                pcy = Nothing
            Else
                dr.Close()
                Return False
            End If
            dr.Close()

        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
        Finally
            db.CloseConnection()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Loads one custom field in one of two modes. With no RecordID it treats the object as a
    ''' template and reads only the name and ID from the policyFields definition selected by
    ''' FieldLinkID, returning False when that is also unset. With a RecordID it reads the stored
    ''' value row from policyCov by covID, including its FieldID link and owning clientID.
    ''' </summary>
    Private Function Load_CustomField() As Boolean
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        Dim dr As SqlDataReader = Nothing
        Dim SQL As String = String.Empty

        Dim tableIdColumn As String = String.Empty
        Dim recordID As Integer = ObjectToPersist.RecordID

        Try
            ' The template branch runs when the field has no stored value row yet; both branches
            ' overwrite tableName for this instance.
            If ObjectToPersist.RecordID = PRISATROConstants.InvalidNum Then
                If CType(ObjectToPersist, CustomField).FieldLinkID = PRISATROConstants.InvalidNum Then
                    Return False
                End If
                tableName = "policyFields"
                tableIdColumn = "fieldID"
                recordID = CType(ObjectToPersist, CustomField).FieldLinkID
                SQL = String.Format("USE {0};SELECT fieldID, policyField FROM {1} WITH (nolock) WHERE {2} = {3}", SystemConfig.DatabaseName, tableName, tableIdColumn, recordID)
                dr = db.ExecSqlStatement(SQL)

                If dr.HasRows Then
                    dr.Read()

                    CType(ObjectToPersist, CustomField).FieldName = dr.Item("policyField").ToString()
                    ' FieldLinkID is reassigned from the row; it equals the value used in the
                    ' WHERE clause unless the column is DBNull, which gives InvalidNum.
                    CType(ObjectToPersist, CustomField).FieldLinkID = DataConvert.ToInt32(dr.Item("fieldID"), PRISATROConstants.InvalidNum)
                Else
                    dr.Close()
                    Return False
                End If
                dr.Close()
            Else
                ' Each policyCov row holds one value, linked to its definition by FieldID and to
                ' the policy by clientID.
                tableName = "policyCov"
                tableIdColumn = "covID"
                recordID = ObjectToPersist.RecordID
                SQL = String.Format("USE {0};SELECT * FROM {1} WITH (nolock) WHERE {2} = {3}", SystemConfig.DatabaseName, tableName, tableIdColumn, recordID)
                dr = db.ExecSqlStatement(SQL)

                If dr.HasRows Then
                    dr.Read()

                    With CType(ObjectToPersist, CustomField)
                        .FieldName = dr.Item("Coverage").ToString()
                        .FieldValue = dr.Item("Value").ToString()
                        .FieldLinkID = DataConvert.ToInt32(dr.Item("FieldID"), PRISATROConstants.InvalidNum)
                        .PolicyLinkID = DataConvert.ToInt32(dr.Item("clientID"), PRISATROConstants.InvalidNum)
                    End With
                Else
                    dr.Close()
                    Return False
                End If
                dr.Close()
            End If
        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
        Finally
            db.CloseConnection()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Fills PolicyHolder.CustomFields and then loads each field. A saved policy takes one field
    ''' per policyCov row for its clientID; a new policy looks up its type in policyTypes and adds
    ''' one field per policyFields entry for that type, built with the policy's RecordID. Fields are
    ''' appended, and the final loop loads every entry in CustomFields, including ones present
    ''' before the call.
    ''' </summary>
    Private Sub Load_CustomFieldsList()
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        Dim dr As SqlDataReader = Nothing
        Dim SQL As String

        Try
            If CType(ObjectToPersist, PolicyHolder).RecordID <> PRISATROConstants.InvalidNum Then
                ' Only covID is read here; the remaining columns come from Load_CustomField, one
                ' query per field.
                SQL = String.Format("USE {0};SELECT covID FROM policyCov WITH (nolock) WHERE clientID = {1}", SystemConfig.DatabaseName, CType(ObjectToPersist, PolicyHolder).RecordID)
                dr = db.ExecSqlStatement(SQL)

                If dr.HasRows Then
                    While dr.Read
                        CType(ObjectToPersist, PolicyHolder).CustomFields.Add(New CustomField(DataConvert.ToInt32(dr.Item("covID"), PRISATROConstants.InvalidNum)))
                    End While
                End If
                dr.Close()
            Else
                Dim typeIDForPolicyType As Integer = PRISATROConstants.InvalidNum
                ' PolicyType is bound as a parameter to LIKE, so % or _ inside it act as
                ' wildcards; a Nothing PolicyType becomes an empty string. Only the first matching
                ' typeID is used.
                SQL = String.Format("USE {0};SELECT typeID FROM policyTypes WITH (nolock) WHERE policyType LIKE @policyType", SystemConfig.DatabaseName)
                Dim typeCmd As New SqlCommand(SQL, db.Connection)
                typeCmd.Parameters.AddWithValue("@policyType", If(CType(ObjectToPersist, PolicyHolder).PolicyType, String.Empty))
                If db.Connection.State = ConnectionState.Closed Then
                    db.Connection.Open()
                End If
                ' CommandBehavior.CloseConnection ties the connection to this reader, so closing
                ' dr also closes db.Connection before the next query.
                dr = typeCmd.ExecuteReader(CommandBehavior.CloseConnection)

                If dr.HasRows Then
                    dr.Read()
                    typeIDForPolicyType = DataConvert.ToInt32(dr.Item("typeID"), PRISATROConstants.InvalidNum)
                Else
                    dr.Close()
                    ' An unknown policy type, or a type with no fields, returns early; Finally
                    ' still closes the connection, but the per-field loading loop below is
                    ' skipped.
                    Return
                End If
                dr.Close()

                SQL = String.Format("USE {0};SELECT fieldID FROM policyFields WITH (nolock) WHERE typeID = {1}", SystemConfig.DatabaseName, typeIDForPolicyType)
                dr = db.ExecSqlStatement(SQL)

                If dr.HasRows Then
                    While dr.Read
                        CType(ObjectToPersist, PolicyHolder).CustomFields.Add(New CustomField(DataConvert.ToInt32(dr.Item("fieldID"), PRISATROConstants.InvalidNum), CType(ObjectToPersist, PolicyHolder).RecordID))
                    End While
                Else
                    dr.Close()
                    Return
                End If
                dr.Close()
            End If
        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
        Finally
            db.CloseConnection()
        End Try

        ' Each field gets its own root persister with no Parent; PolicyLinkID is then set to the
        ' policy's RecordID, overwriting any clientID LoadObject read from the row.
        For Each field As CustomField In CType(ObjectToPersist, PolicyHolder).CustomFields
            Dim sqlPersister As New ObjectSqlDbPersistence(field, SystemConfig)
            sqlPersister.LoadObject()
            field.PolicyLinkID = CType(ObjectToPersist, PolicyHolder).RecordID
        Next
    End Sub
    Private Function Load_Violation() As Boolean
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        Dim dr As SqlDataReader = Nothing
        Dim SQL As String = String.Empty

        Dim tableIdColumn As String = String.Empty
        Dim recordID As Integer = ObjectToPersist.RecordID

        Try
            If ObjectToPersist.RecordID <> PRISATROConstants.InvalidNum Then
                tableName = "accidentInfo"
                tableIdColumn = "accID"
                recordID = ObjectToPersist.RecordID
                SQL = String.Format("USE {0};SELECT driverNum, accDate, violation, attr1, attr2, accNotes, clientID FROM {1} WITH (nolock) WHERE {2} = {3}", SystemConfig.DatabaseName, tableName, tableIdColumn, recordID)
                dr = db.ExecSqlStatement(SQL)

                If dr.HasRows Then
                    dr.Read()

                    With CType(ObjectToPersist, Violation)
                        .Attribute1 = dr.Item("attr1").ToString()
                        .Attribute2 = dr.Item("attr2").ToString()
                        .DriverLinkID = DataConvert.ToInt32(dr.Item("driverNum"), PRISATROConstants.InvalidNum)
                        .Name = dr.Item("violation").ToString()
                        .Notes = dr.Item("accNotes").ToString()
                        .PolicyLinkID = DataConvert.ToInt32(dr.Item("clientID"), PRISATROConstants.InvalidNum)
                        .ViolationDate = DataConvert.ToDateTime(dr.Item("accDate"), PRISATROConstants.InvalidDate)
                    End With
                Else
                    dr.Close()
                    Return False
                End If
                dr.Close()
            End If
        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
        Finally
            db.CloseConnection()
        End Try
        Return True
    End Function
    Private Sub Load_ViolationList(ByVal iDriver As Integer)
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        Dim dr As SqlDataReader = Nothing
        Dim SQL As String
        Try
            If CType(ObjectToPersist, PolicyHolder).RecordID <> PRISATROConstants.InvalidNum Then
                SQL = String.Format("USE {0};SELECT accID FROM accidentInfo WITH (nolock) WHERE clientID = {1} AND driverNum = {2}", SystemConfig.DatabaseName, CType(ObjectToPersist, PolicyHolder).RecordID, iDriver)
                dr = db.ExecSqlStatement(SQL)

                If dr.HasRows Then
                    While dr.Read
                        CType(ObjectToPersist.Policy.Drivers(iDriver - 1), AUDriver).Violations.Add(New Violation(DataConvert.ToInt32(dr.Item("accID"), PRISATROConstants.InvalidNum)))
                    End While
                End If
                dr.Close()
            End If

            For Each acc As Violation In CType(ObjectToPersist.Policy.Drivers(iDriver - 1), AUDriver).Violations
                acc = ViolationSqlDbPersistence.Load(SystemConfig, acc.RecordID)
                acc.PolicyLinkID = CType(ObjectToPersist, PolicyHolder).RecordID
            Next
        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
        Finally
            db.CloseConnection()
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the driver's Violations with the list ViolationSqlDbPersistence.LoadForDriver
    ''' returns for the policy's RecordID and the 1-based slot number.
    ''' </summary>
    Private Sub Load_ViolationList(ByVal iDriver As Integer, ByVal drvr As AUDriver)
        drvr.Violations = ViolationSqlDbPersistence.LoadForDriver(SystemConfig, CType(ObjectToPersist, PolicyHolder).RecordID, iDriver).ToList()
    End Sub
#End Region
#End Region
    ''' <summary>
    ''' Dispatches on the runtime type name. A PolicyHolder goes to the Save_ method for its
    ''' normalised PolicyType, with unrecognised types saving only the base client columns.
    ''' CustomField, Violation and Fee have their own paths; a BridgedNote is only queued in
    ''' Globals.lstBridgedNotes, created on first use, with no database write here. Any other type
    ''' is ignored.
    ''' </summary>
    Public Sub SaveObject()
        Select Case ObjectToPersist.GetType.Name
            Case GetType(PolicyHolder).Name
                ' PolicyType is read and converted through late binding, so a Nothing PolicyType
                ' throws before any connection or transaction opens.
                Select Case ObjectToPersist.PolicyType.ToString.ToUpper.Replace(" ", "")
                    Case "MOTORCYCLE"
                        Save_AUPolicy()
                    Case "AU", "AUTO", "PAUTO", "PERSONALAUTO"
                        Save_AUPolicy()
                    Case "HO", "HOME", "HOMEOWNER", "HOMEOWNERS"
                        Save_HOPolicy()
                    Case "CO", "COMM", "CAUTO", "COMMERCIAL", "COMMERCIALAUTO"
                        Save_COPolicy()
                    Case "GL", "CGL", "GENLIAB", "COMMGENLIAB", "GENERALLIABILITY", "COMMERCIALGENERALLIABILITY"
                        Save_CGLPolicy()
                    Case "MH", "MHOME", "MOBILE", "MOBILEHOME"
                        Save_MHPolicy()
                    Case "LIFE"
                        Save_LIFEPolicy()
                    Case "HEALTH"
                        Save_HEALTHPolicy()
                    Case Else
                        Save_InsPolicy()
                End Select
                ' Custom fields are saved after the policy save so FillLists_CustomField, reading
                ' the key through Parent, sees the RecordID the policy insert wrote back.
                Save_CustomFieldsList()

            Case GetType(CustomField).Name
                Save_CustomField()

            Case GetType(Violation).Name
                Dim s As Violation = CType(ObjectToPersist, Violation)
                s = ViolationSqlDbPersistence.Load(SystemConfig, s.RecordID)
                s.RecordID = ViolationSqlDbPersistence.Save(SystemConfig, s).RecordID

            Case GetType(Fee).Name
                Save_Fee()

            Case GetType(BridgedNote).Name
                Dim Note As BridgedNote = CType(ObjectToPersist, BridgedNote)
                If Globals.lstBridgedNotes Is Nothing Then
                    Globals.lstBridgedNotes = New List(Of BridgedNote)
                End If
                Globals.lstBridgedNotes.Add(Note)

        End Select
    End Sub

    Private Sub SaveData(ByRef recordID As Integer, ByRef db As PRISATRODatabase, ByRef tran As SqlTransaction, Optional ByVal idFieldName As String = "clientID")
        Dim cmd As SqlCommand
        ' Example: recordID 0 inserts; recordID 57 with idFieldName homeID gives an UPDATE of
        ' homeCoverage SET a=@a,... WHERE homeID = 57.
        If recordID < 1 Then
            ' @@IDENTITY returns the last identity value created on this connection in any scope;
            ' the reader loop below parses it.
            sqlStatement = String.Format("USE {0};INSERT INTO {1} ({2}) VALUES ({3});SELECT @@IDENTITY", SystemConfig.DatabaseName, tableName, fieldNamesString, fieldValuesString)
        Else
            sqlStatement = String.Format("USE {0}; UPDATE {1} SET {2} WHERE {3} = {4}", SystemConfig.DatabaseName, tableName, fieldEqualsValuesString, idFieldName, recordID)
        End If
        ' The command uses the caller's connection; the state check below opens it only if it is
        ' still closed.
        cmd = New SqlClient.SqlCommand(sqlStatement, db.Connection)
        Dim i As Integer
        For i = 0 To fieldValues.Count - 1
            Dim p As New SqlParameter
            ' Parameter i is named after fieldNames(i), so the two lists must stay index-aligned
            ' and every name must appear in the generated SQL.
            p.ParameterName = "@" & fieldNames(i)
            If fieldValues(i) Is Nothing Then
                p.Value = DBNull.Value
            Else
                ' Date values are sent as M/d/yyyy text and lose the time of day, so a value at
                ' 14:30 reaches the server as that day only. Dates a FillLists_ method already
                ' turned into strings take the String branch instead and keep their ToString form.
                If fieldValues(i).GetType Is GetType(Date) Then
                    p.Value = DataConvert.SQLFixDate(fieldValues(i)).ToString("M/d/yyyy")
                ElseIf fieldValues(i).GetType Is GetType(String) Then
                    ' Strings pass through DataConvert.SQLFixString before binding.
                    p.Value = DataConvert.SQLFixString(fieldValues(i))
                Else
                    p.Value = fieldValues(i)
                End If
            End If
            cmd.Parameters.Add(p)
        Next
        If db.Connection.State = ConnectionState.Closed Then
            db.Connection.Open()
        End If
        ' The command joins the caller's transaction, so the caller commits or rolls back all its
        ' rounds together.
        cmd.Transaction = tran
        Dim dr As SqlDataReader
        If recordID < 1 Then
            dr = Nothing
            Try
                Try
                    dr = cmd.ExecuteReader()
                Catch ex As Exception
                    ' A retryable error opens a new connection, repoints the command and runs it
                    ' once more; db is ByRef, so the caller's variable then refers to that new
                    ' connection, which the caller's Finally closes. Other errors are rethrown.
                    If ErrorHandling.ExceptionIsRetryable(ex) Then
                        db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
                        db.Connection.Open()
                        cmd.Connection = db.Connection
                        dr = cmd.ExecuteReader()
                    Else
                        Throw ex
                    End If
                End Try

                ' The loop keeps the last value read; with a single identity row that is the new
                ' key, parsed through its string form.
                While dr.Read
                    recordID = Integer.Parse(dr.GetValue(0).ToString)
                End While
                dr.Close()
            Catch ex2 As Exception
                If Not dr Is Nothing Then dr.Close()
                Throw ex2
            End Try
        Else
            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                If ErrorHandling.ExceptionIsRetryable(ex) Then
                    db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
                    db.Connection.Open()
                    cmd.Connection = db.Connection
                    cmd.ExecuteNonQuery()
                Else
                    Throw ex
                End If
            End Try
        End If
    End Sub

    Public Sub GenerateFieldValueStrings()
        Dim sFieldNames As New StringBuilder(fieldNames.Count * 15)
        Dim sFieldsEqualValues As New StringBuilder(fieldNames.Count * 15)
        Dim sFieldValues As New StringBuilder(fieldValues.Count * 25)
        Dim maxIndex As Integer = fieldNames.Count - 1

        For x As Integer = 0 To maxIndex
            If x > 0 Then
                sFieldNames.Append(",")
                sFieldsEqualValues.Append(",")
                sFieldValues.Append(",")
            End If
            sFieldNames.Append(fieldNames(x))
            sFieldsEqualValues.Append(fieldNames(x))
            sFieldsEqualValues.Append("=@")
            sFieldsEqualValues.Append(fieldNames(x))
            sFieldValues.Append("@")
            sFieldValues.Append(fieldNames(x))
        Next

        fieldNamesString = sFieldNames.ToString
        fieldValuesString = sFieldValues.ToString
        fieldEqualsValuesString = sFieldsEqualValues.ToString
    End Sub

#Region " Save Objects "
    ''' <summary>
    ''' Stamps each endorsement with the policy's RecordID before saving it, so a newly inserted
    ''' policy passes its fresh key; an unset Endorsements collection saves nothing.
    ''' </summary>
    Private Sub Save_Endorsements(ByVal ph As PolicyHolder)
        If ph.Policy.Endorsements IsNot Nothing Then
            For Each end1 As Endorsement In ph.Policy.Endorsements
                end1.PolicyID = ph.RecordID
                EndorsementSqlDbPersistence.Save(SystemConfig, end1)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Prepares the initial agency and agent commissions from the policy's company and agents
    ''' before the policy row is saved. Policies whose QuoteStatus is REINSTATE, QUOTE, PROSPECT,
    ''' EXPIRED or CANCELLED, in any letter case, are left untouched. An empty commission set is
    ''' filled only when a real company is selected; otherwise existing entries take their rates
    ''' from the policy's current AgencyCommission, AgentCommission and AgentCommission2.
    ''' </summary>
    Private Sub GenerateInitialCommissions(ByVal ph As PolicyHolder)
        If Not (ph.Policy.QuoteStatus.ToUpper = "REINSTATE" OrElse ph.Policy.QuoteStatus.ToUpper = "QUOTE" OrElse ph.Policy.QuoteStatus.ToUpper = "PROSPECT" OrElse ph.Policy.QuoteStatus.ToUpper = "EXPIRED" OrElse ph.Policy.QuoteStatus.ToUpper = "CANCELLED") Then

            Dim Company1 As Company = CompanySqlDbPersistence.Load(SystemConfig, ph.CompanyLinkID)
            Dim Agent1 As Agent = AgentSqlDbPersistence.Load(SystemConfig, ph.AgentLinkID)
            Dim Agent2 As Agent = AgentSqlDbPersistence.Load(SystemConfig, ph.AgentLinkID2)
            Dim mainAgentFound As Boolean = False
            Dim secondaryAgentFound As Boolean = False
            ' Commissions receives this persister's SystemConfig before any of its Add methods
            ' run.
            ph.Policy.Commissions.SystemConfig = SystemConfig
            If ph.Policy.Commissions.IsEmpty Then
                If Company1 IsNot Nothing AndAlso Not Company1.IsNoCompanySelected Then
                    ph.Policy.Commissions.AddNewInitialAgencyCommission(ph, Company1)
                    ph.Policy.Commissions.AddNewInitialAgentsCommission(ph, Agent1, Agent2)
                End If
            Else
                ' Reset the agency commissions:
                If ph.Policy.Commissions.InitialAgencyCommission Is Nothing Then
                    ph.Policy.Commissions.AddNewInitialAgencyCommission(ph, Company1)
                Else
                    ph.Policy.Commissions.InitialAgencyCommission.Commission = ph.AgencyCommission
                End If

                ' Do the agents commissions:
                If ph.Policy.Commissions.IsAgentsEmpty Then
                    ph.Policy.Commissions.AddNewInitialAgentsCommission(ph, Agent1, Agent2)
                Else
                    ' Each existing agent commission whose AgentID matches the primary or
                    ' secondary agent gets that agent's current rate. When AgentLinkID equals
                    ' AgentLinkID2, every match lands in the first Case, so secondaryAgentFound
                    ' stays False.
                    For Each iac As Commission In ph.Policy.Commissions.InitialAgentCommission
                        Select Case iac.AgentID
                            Case ph.AgentLinkID
                                mainAgentFound = True
                                iac.Commission = ph.AgentCommission
                            Case ph.AgentLinkID2
                                secondaryAgentFound = True
                                iac.Commission = ph.AgentCommission2
                        End Select
                    Next
                    ' Unless both agents were matched, AddNewInitialAgentsCommission runs for the
                    ' pair, as happens after the secondary agent is changed on the policy.
                    If Not (mainAgentFound AndAlso secondaryAgentFound) Then
                        ph.Policy.Commissions.AddNewInitialAgentsCommission(ph, Agent1, Agent2)
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs after the policy row is written so PolicyID can take the RecordID that SaveData wrote
    ''' back for a new policy.
    ''' </summary>
    Private Sub Save_InitialCommissions(ByVal ph As PolicyHolder)
        If ph.Policy.Commissions.InitialAgencyCommission IsNot Nothing Then
            ph.Policy.Commissions.InitialAgencyCommission.PolicyID = ph.RecordID
            CommissionSqlDbPersistence.Save(SystemConfig, ph.Policy.Commissions.InitialAgencyCommission)
        End If
        If ph.Policy.Commissions.InitialAgentCommission.Count > 0 Then
            For Each ic As Commission In ph.Policy.Commissions.InitialAgentCommission
                ic.PolicyID = ph.RecordID
                CommissionSqlDbPersistence.Save(SystemConfig, ic)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Bridged policies get no commission work before or after saving; for others, commissions are
    ''' computed before the save and stored, with endorsements, after it.
    ''' </summary>
    Private Sub PrePolicySaveActions(ByVal ph As PolicyHolder)
        If Not IsBridge(ph) Then
            GenerateInitialCommissions(ph)
        End If
    End Sub
    Private Sub PostPolicySaveActions(ByVal ph As PolicyHolder)
        If Not IsBridge(ph) Then
            Save_InitialCommissions(ph)
            Save_Endorsements(ph)
        End If
    End Sub
    ''' <summary>
    ''' Base save for policy types without an extended layout. One connection and transaction wrap
    ''' the pre-save commission step, the client row write and the post-save commission and
    ''' endorsement writes; any exception rolls back and rethrows. tableName is clientInfo here even
    ''' for bridged policies.
    ''' </summary>
    Private Sub Save_InsPolicy()
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        If db.Connection.State = ConnectionState.Closed Then
            db.Connection.Open()
        End If
        Dim tran As SqlTransaction = db.Connection.BeginTransaction
        Dim p As PolicyHolder = Nothing
        Try
            p = CType(ObjectToPersist, PolicyHolder)
            PrePolicySaveActions(p)
            tableName = "clientInfo"
            FillLists_InsPolicy()
            GenerateFieldValueStrings()
            ' p.RecordID is passed ByRef, so after an insert the PolicyHolder already holds its
            ' new key when PostPolicySaveActions runs.
            SaveData(p.RecordID, db, tran)
            PostPolicySaveActions(p)
            tran.Commit()
        Catch ex As Exception
            tran.Rollback()
            Throw
        Finally
            db.CloseConnection()
        End Try
    End Sub


    ''' <summary>
    ''' Auto save in two rounds on the same row: the base client or bridge columns first, which for
    ''' a new policy inserts a row and writes its key back into RecordID, then the auto columns as
    ''' an UPDATE of that row. The SR22 and violation writes inside FillLists_ExtendedAUPolicy open
    ''' their own connections and do not receive tran.
    ''' </summary>
    Private Sub Save_AUPolicy()
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        If db.Connection.State = ConnectionState.Closed Then
            db.Connection.Open()
        End If
        Dim tran As SqlTransaction = db.Connection.BeginTransaction
        Dim bridged As Boolean = CType(ObjectToPersist, PolicyHolder).Policy.isBridged
        Try
            If bridged Then
                tableName = "bridgeInfo"
            Else
                tableName = "clientInfo"
            End If
            PrePolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            FillLists_InsPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, PolicyHolder).RecordID, db, tran)

            If bridged Then
                tableName = "bridgeInfo"
            Else
                tableName = "clientInfo"
            End If
            ' FillLists_ExtendedAUPolicy runs after the first SaveData so the SR22 and violation
            ' rows it writes carry the real RecordID.
            FillLists_ExtendedAUPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, PolicyHolder).RecordID, db, tran)
            PostPolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            tran.Commit()
        Catch ex As Exception
            tran.Rollback()
            Throw
        Finally
            db.CloseConnection()
        End Try
    End Sub
    ''' <summary>
    ''' Homeowner save in three rounds inside one transaction: base columns, then the second insured
    ''' into the same client or bridge row as an UPDATE, then the coverage row in homeCoverage keyed
    ''' by homeID. A HOPolicy.RecordID below 1 inserts a coverage row, and its identity is written
    ''' back into HOPolicy.RecordID.
    ''' </summary>
    Private Sub Save_HOPolicy()
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        If db.Connection.State = ConnectionState.Closed Then
            db.Connection.Open()
        End If
        Dim tran As SqlTransaction = db.Connection.BeginTransaction
        Dim bridged As Boolean = CType(ObjectToPersist, PolicyHolder).Policy.isBridged
        Try
            If bridged Then
                tableName = "bridgeinfo"
            Else
                tableName = "clientInfo"
            End If
            PrePolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            FillLists_InsPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, PolicyHolder).RecordID, db, tran)

            FillLists_ExtendedHOPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, PolicyHolder).RecordID, db, tran)

            ' The coverage row needs its clientID link, which FillLists_ExtendedHOPolicy2 takes
            ' from the now-set PolicyHolder.RecordID.
            tableName = "homeCoverage"
            FillLists_ExtendedHOPolicy2()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist.Policy, HOPolicy).RecordID, db, tran, "homeID")
            PostPolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            tran.Commit()
        Catch ex As Exception
            tran.Rollback()
            Throw
        Finally
            db.CloseConnection()
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the homeowner save, with MobileCoverage as the third table and mobileID as its key
    ''' column.
    ''' </summary>
    Private Sub Save_MHPolicy()
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        If db.Connection.State = ConnectionState.Closed Then
            db.Connection.Open()
        End If
        Dim tran As SqlTransaction = db.Connection.BeginTransaction
        Dim bridged As Boolean = CType(ObjectToPersist, PolicyHolder).Policy.isBridged
        Try
            If bridged Then
                tableName = "bridgeinfo"
            Else
                tableName = "clientInfo"
            End If
            PrePolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            FillLists_InsPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, PolicyHolder).RecordID, db, tran)

            FillLists_ExtendedMHPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, PolicyHolder).RecordID, db, tran)

            tableName = "MobileCoverage"
            FillLists_ExtendedMHPolicy2()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist.Policy, MHPolicy).RecordID, db, tran, "mobileID")
            PostPolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            tran.Commit()
        Catch ex As Exception
            tran.Rollback()
            Throw
        Finally
            db.CloseConnection()
        End Try

    End Sub

    ''' <summary>
    ''' General-liability save in two rounds: base client or bridge columns, then commercialCoverage
    ''' keyed by commID, with clientID linking back to the policy.
    ''' </summary>
    Private Sub Save_CGLPolicy()
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        If db.Connection.State = ConnectionState.Closed Then
            db.Connection.Open()
        End If
        Dim tran As SqlTransaction = db.Connection.BeginTransaction
        Dim bridged As Boolean = CType(ObjectToPersist, PolicyHolder).Policy.isBridged
        Try
            If bridged Then
                tableName = "bridgeinfo"
            Else
                tableName = "clientInfo"
            End If
            PrePolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            FillLists_InsPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, PolicyHolder).RecordID, db, tran)

            tableName = "commercialCoverage"
            FillLists_ExtendedCGLPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist.Policy, CGLPolicy).RecordID, db, tran, "commID")
            PostPolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            tran.Commit()
        Catch ex As Exception
            tran.Rollback()
            Throw
        Finally
            db.CloseConnection()
        End Try
    End Sub

    ''' <summary>
    ''' Same two-round shape as the general-liability save, writing the wider COPolicy column set to
    ''' commercialCoverage.
    ''' </summary>
    Private Sub Save_COPolicy()
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        If db.Connection.State = ConnectionState.Closed Then
            db.Connection.Open()
        End If
        Dim tran As SqlTransaction = db.Connection.BeginTransaction
        Dim bridged As Boolean = CType(ObjectToPersist, PolicyHolder).Policy.isBridged
        Try
            If bridged Then
                tableName = "bridgeinfo"
            Else
                tableName = "clientInfo"
            End If

            PrePolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            FillLists_InsPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, PolicyHolder).RecordID, db, tran)

            tableName = "commercialCoverage"
            FillLists_ExtendedCOPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist.Policy, COPolicy).RecordID, db, tran, "commID")
            PostPolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            tran.Commit()
        Catch ex As Exception
            tran.Rollback()
            Throw
        Finally
            db.CloseConnection()
        End Try
    End Sub

    ''' <summary>
    ''' Life save: base columns first, then the person slot columns as a second round with tableName
    ''' set to clientInfo and the policy's RecordID as the clientID key.
    ''' </summary>
    Private Sub Save_LIFEPolicy()
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        If db.Connection.State = ConnectionState.Closed Then
            db.Connection.Open()
        End If
        Dim tran As SqlTransaction = db.Connection.BeginTransaction
        Dim bridged As Boolean = CType(ObjectToPersist, PolicyHolder).Policy.isBridged
        Try
            If bridged Then
                tableName = "bridgeinfo"
            Else
                tableName = "clientInfo"
            End If
            PrePolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            FillLists_InsPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, PolicyHolder).RecordID, db, tran)

            tableName = "clientInfo"
            FillLists_ExtendedLIFEPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, PolicyHolder).RecordID, db, tran)
            PostPolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            tran.Commit()
        Catch ex As Exception
            tran.Rollback()
            Throw
        Finally
            db.CloseConnection()
        End Try
    End Sub

    ''' <summary>
    ''' Health save follows the life save step for step, taking its persons from HEALTHPolicy.
    ''' </summary>
    Private Sub Save_HEALTHPolicy()
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        If db.Connection.State = ConnectionState.Closed Then
            db.Connection.Open()
        End If
        Dim tran As SqlTransaction = db.Connection.BeginTransaction
        Dim bridged As Boolean = CType(ObjectToPersist, PolicyHolder).Policy.isBridged
        Try
            If bridged Then
                tableName = "bridgeinfo"
            Else
                tableName = "clientInfo"
            End If
            PrePolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            FillLists_InsPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, PolicyHolder).RecordID, db, tran)

            tableName = "clientInfo"
            FillLists_ExtendedHEALTHPolicy()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, PolicyHolder).RecordID, db, tran)
            PostPolicySaveActions(CType(ObjectToPersist, PolicyHolder))
            tran.Commit()
        Catch ex As Exception
            tran.Rollback()
            Throw
        Finally
            db.CloseConnection()
        End Try
    End Sub

    ''' <summary>
    ''' Saves one custom field to policyCov in its own transaction, inserting when RecordID is below
    ''' 1 and otherwise updating by covID. FillLists_CustomField reads the policy key through
    ''' Parent, so this persister must have been created with a parent policy persister.
    ''' </summary>
    Private Sub Save_CustomField()
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        If db.Connection.State = ConnectionState.Closed Then
            db.Connection.Open()
        End If
        Dim tran As SqlTransaction = db.Connection.BeginTransaction

        Try
            tableName = "policyCov"
            FillLists_CustomField()
            GenerateFieldValueStrings()
            SaveData(CType(ObjectToPersist, CustomField).RecordID, db, tran, "covID")
            tran.Commit()
        Catch ex As Exception
            tran.Rollback()
            Throw
        Finally
            db.CloseConnection()
        End Try
    End Sub

    ''' <summary>
    ''' Saves or removes every custom field with one reused child persister whose Parent is this
    ''' instance, so each field's clientID is the policy's RecordID. Iterating over a ToList copy
    ''' lets deleted fields be removed from CustomFields inside the loop; Nothing entries are
    ''' skipped.
    ''' </summary>
    Private Sub Save_CustomFieldsList()
        Dim pois As ObjectSqlDbPersistence = Nothing
        For Each field As CustomField In CType(ObjectToPersist, PolicyHolder).CustomFields.ToList()
            If field Is Nothing Then
                Continue For
            End If
            If pois Is Nothing Then
                pois = New ObjectSqlDbPersistence(field, Me, String.Empty, SystemConfig)
            Else
                pois.ObjectToPersist = field
            End If
            If field.Deleted Then
                pois.DeleteObject()
                CType(ObjectToPersist, PolicyHolder).CustomFields.Remove(field)
            Else
                pois.SaveObject()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Saves or deletes the violations of the driver in slot iDriver (1-based), after stamping each
    ''' with the policy's RecordID. Deleted entries leave the list only after the loop, and each
    ''' removal shifts later indexes down by one: deleted indexes 1 and 3 become RemoveAt(1) and
    ''' then RemoveAt(2).
    ''' </summary>
    Private Sub Save_ViolationList(ByVal iDriver As Integer)
        Dim pois As ObjectSqlDbPersistence = Nothing
        Dim iDeletedOffset As Integer
        Dim aViolDel As Violation
        Dim aViol As New List(Of Integer)
        For i1 As Integer = 0 To CType(ObjectToPersist.Policy.Drivers(iDriver - 1), AUDriver).Violations.Count - 1
            aViolDel = CType(ObjectToPersist.Policy.Drivers(iDriver - 1), AUDriver).Violations(i1)
            If aViolDel Is Nothing Then
                Continue For
            End If

            aViolDel.PolicyLinkID = CType(ObjectToPersist, PolicyHolder).RecordID

            If aViolDel.Deleted Then
                aViol.Add(i1)
                ViolationSqlDbPersistence.Delete(SystemConfig, aViolDel.RecordID)
            Else
                ' The returned record's RecordID is copied back so a newly inserted violation
                ' keeps its key.
                aViolDel.RecordID = ViolationSqlDbPersistence.Save(SystemConfig, aViolDel).RecordID
            End If
        Next i1

        iDeletedOffset = 0
        For Each iDel As Integer In aViol
            CType(ObjectToPersist.Policy.Drivers(iDriver - 1), AUDriver).Violations.RemoveAt(iDel - iDeletedOffset)
            iDeletedOffset = iDeletedOffset + 1
        Next
    End Sub
    ''' <summary>
    ''' Fills the base client or bridge columns from the PolicyHolder, its Insured and its Policy. A
    ''' new policy, RecordID equal to InvalidNum, also gets dlyear4Index set to 0. Bridged policies
    ''' add aaClientID and skip the block of columns that only the client table has.
    ''' </summary>
    Private Sub FillLists_InsPolicy()
        fieldNames.Clear()
        fieldValues.Clear()
        If CType(ObjectToPersist, PolicyHolder).RecordID = PRISATROConstants.InvalidNum Then
            fieldNames.Add("dlyear4Index")
            fieldValues.Add(0)
        End If
        Dim bridged As Boolean = CType(ObjectToPersist, PolicyHolder).Policy.isBridged

        With CType(ObjectToPersist, PolicyHolder)
            fieldNames.Add("addressCity") : fieldValues.Add(.Insured.City)
            fieldNames.Add("addressState") : fieldValues.Add(.Insured.State)
            fieldNames.Add("addressStreet") : fieldValues.Add(.Insured.Address1)
            fieldNames.Add("addressZip") : fieldValues.Add(.Insured.ZipCode)
            fieldNames.Add("agencyCommission") : fieldValues.Add(.AgencyCommission)
            fieldNames.Add("agencyFee") : fieldValues.Add(.AgencyFee)
            fieldNames.Add("agentCommission") : fieldValues.Add(.AgentCommission)
            fieldNames.Add("agentID") : fieldValues.Add(.AgentLinkID)
            fieldNames.Add("agentPaid") : fieldValues.Add(.AgentPaid)
            fieldNames.Add("applicantName") : fieldValues.Add(.ApplicantName)
            fieldNames.Add("Assoc") : fieldValues.Add(.Policy.InsuredLinkID)
            fieldNames.Add("businessName") : fieldValues.Add(.Insured.BusinessName)
            fieldNames.Add("cellPhone") : fieldValues.Add(.Insured.CellPhone)
            fieldNames.Add("clientEmail") : fieldValues.Add(.Insured.EmailAddress)
            fieldNames.Add("clientNote") : fieldValues.Add(.Policy.Remarks)
            fieldNames.Add("companyFee") : fieldValues.Add(.CompanyFee)
            fieldNames.Add("companyID") : fieldValues.Add(.CompanyLinkID)
            fieldNames.Add("Coverage") : fieldValues.Add(.Coverage)
            fieldNames.Add("DnPayType") : fieldValues.Add(.ReferralSource)
            fieldNames.Add("downPayment") : fieldValues.Add(.DownPayment)
            fieldNames.Add("fileNum") : fieldValues.Add(.FileNumber)
            fieldNames.Add("homePhone") : fieldValues.Add(.Insured.Phone)
            fieldNames.Add("monthlyPayment") : fieldValues.Add(.MonthlyPayment)
            fieldNames.Add("otherPhone") : fieldValues.Add(.Insured.FaxNumber)
            fieldNames.Add("ownHome") : fieldValues.Add(.OwnsHome)
            ' Dates equal to PRISATROConstants.InvalidDate are stored as NULL. Other dates are
            ' sent as text from DateTime.ToString, which formats with the current thread
            ' culture, so the server has to accept that culture's date format.
            fieldNames.Add("polCanDate") : fieldValues.Add(IIf(.Policy.DateCancelled = PRISATROConstants.InvalidDate, DBNull.Value, .Policy.DateCancelled.ToString)) 'DateTime
            fieldNames.Add("policyEffDate") : fieldValues.Add(IIf(.Policy.EffectiveDate = PRISATROConstants.InvalidDate, DBNull.Value, .Policy.EffectiveDate.ToString)) 'DateTime
            fieldNames.Add("policyExpDate") : fieldValues.Add(IIf(.Policy.ExpirationDate = PRISATROConstants.InvalidDate, DBNull.Value, .Policy.ExpirationDate.ToString)) 'DateTime
            fieldNames.Add("policyNum") : fieldValues.Add(.PolicyNumber)
            fieldNames.Add("policyTerm") : fieldValues.Add(.Policy.PolicyTerm)
            fieldNames.Add("policyType") : fieldValues.Add(.PolicyType)
            fieldNames.Add("premium") : fieldValues.Add(.Policy.InitialPremium)
            fieldNames.Add("priorInsurance") : fieldValues.Add(.PreviouslyInsured)
            fieldNames.Add("priorLapse") : fieldValues.Add(.PreviousInsuranceLapse)
            fieldNames.Add("priorMarket") : fieldValues.Add(.PreviousInsuranceMarket)
            fieldNames.Add("quoteStatus") : fieldValues.Add(.Policy.QuoteStatus)
            fieldNames.Add("sellDate") : fieldValues.Add(IIf(.DateSold = PRISATROConstants.InvalidDate, DBNull.Value, .DateSold.ToString)) 'DateTime
            fieldNames.Add("workPhone") : fieldValues.Add(.Insured.WorkPhone)
            fieldNames.Add("MAddCity") : fieldValues.Add(.Insured.MailingCity)
            fieldNames.Add("MAddLine1") : fieldValues.Add(.Insured.MailingAddress1)
            fieldNames.Add("MAddSt") : fieldValues.Add(.Insured.MailingState)
            fieldNames.Add("MAddZip") : fieldValues.Add(.Insured.MailingZipCode)

            If bridged Then
                fieldNames.Add("aaClientID") : fieldValues.Add(.BridgedOriginalID)
            End If

            If Not bridged Then ' Fields not available on Bridge
                fieldNames.Add("AgencyCommissionRate") : fieldValues.Add(.Policy.AgencyCommissionRate)
                fieldNames.Add("agencyID") : fieldValues.Add(.AgencyLinkID)
                fieldNames.Add("agentCommission2") : fieldValues.Add(.AgentCommission2)
                fieldNames.Add("agentID2") : fieldValues.Add(.AgentLinkID2)
                fieldNames.Add("agentPaid2") : fieldValues.Add(.AgentPaid2)
                fieldNames.Add("Carrier1") : fieldValues.Add(.CarrierName1)
                fieldNames.Add("Carrier2") : fieldValues.Add(.CarrierName2)
                fieldNames.Add("dateAccessed") : fieldValues.Add(IIf(.DateAccessed = PRISATROConstants.InvalidDate, DBNull.Value, .DateAccessed.ToString)) 'DateTime
                fieldNames.Add("dateCreated") : fieldValues.Add(IIf(.DateCreated = PRISATROConstants.InvalidDate, DBNull.Value, .DateCreated.ToString)) 'DateTime
                ' dateModified is always the current local time as text, so every save stamps it
                ' regardless of the object's DateModified.
                fieldNames.Add("dateModified") : fieldValues.Add(IPTime.LocalTime.ToString) 'DateTime
                fieldNames.Add("directDebit") : fieldValues.Add(.DirectDebit)
                fieldNames.Add("pmtDueDay") : fieldValues.Add(.PaymentDueDay)
                fieldNames.Add("pmtType") : fieldValues.Add(.PaymentOption)
                ' SearchName is derived rather than stored on the object: LastName, a comma and a
                ' space, then FirstName.
                fieldNames.Add("SearchName") : fieldValues.Add(String.Format("{0}, {1}", .Insured.LastName, .Insured.FirstName))
                fieldNames.Add("finCo") : fieldValues.Add(.FinanceCompanyName)
                fieldNames.Add("uec") : fieldValues.Add(.UnearnedCommission)
                fieldNames.Add("ueCommAg1") : fieldValues.Add(.UnearnedAgentCommission1)
                fieldNames.Add("ueCommAg2") : fieldValues.Add(.UnearnedAgentCommission2)
                fieldNames.Add("ueprem") : fieldValues.Add(.UnearnedPremium)
                fieldNames.Add("policyNum2") : fieldValues.Add(.PolicyNumber2)
                fieldNames.Add("AgencyBuzzID") : fieldValues.Add(.Insured.AgencyBuzzID)
                fieldNames.Add("AgencyBuzzPolicyID") : fieldValues.Add(.Policy.AgencyBuzzPolicyID)
                fieldNames.Add("deleted") : fieldValues.Add(.Policy.Deleted)
            End If
        End With
        ' Insured is read again through late binding for the first-person columns; lname1 takes
        ' FirstName and fname1 takes LastName, matching Load_InsPolicy. dob1 stays a Date, so
        ' SaveData sends it as M/d/yyyy.
        With ObjectToPersist.Insured
            fieldNames.Add("dob1") : fieldValues.Add(.DOB)
            fieldNames.Add("dl1") : fieldValues.Add(.DrvLicenseNumber)
            fieldNames.Add("lname1") : fieldValues.Add(.FirstName)
            fieldNames.Add("fname1") : fieldValues.Add(.LastName)
            fieldNames.Add("gender1") : fieldValues.Add(.Sex)
            fieldNames.Add("ssn1") : fieldValues.Add(.SSN)
        End With
    End Sub
    ''' <summary>
    ''' Fills the auto columns and, as side effects, rewrites the policy's SR22 rows and saves each
    ''' driver's violations. The SR22 rows for this RecordID are deleted by clientID or bridgeID
    ''' first, then one row is inserted per driver slot with SR22 set, so the stored rows mirror the
    ''' current drivers. numDrivers records NumOfDrivers in full but only six slots are written:
    ''' NumOfDrivers 8 stores 8 with columns for drivers 1 to 6.
    ''' </summary>
    Private Sub FillLists_ExtendedAUPolicy()
        fieldNames.Clear()
        fieldValues.Clear()
        Dim sql As String
        Dim db As New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))

        With CType(ObjectToPersist.Policy, AUPolicy)
            fieldNames.Add("priorMarketIndex") : fieldValues.Add(.NonOwner)
            fieldNames.Add("numDrivers") : fieldValues.Add(.NumOfDrivers)
            fieldNames.Add("bodily") : fieldValues.Add(.LiabBILimits)
            fieldNames.Add("property") : fieldValues.Add(.LiabPDLimits)
            fieldNames.Add("medical") : fieldValues.Add(.MedPayLimit)
            fieldNames.Add("pip") : fieldValues.Add(.PIPLimit)
            fieldNames.Add("unbi") : fieldValues.Add(.UninsBILimits)
            fieldNames.Add("unpd") : fieldValues.Add(.UninsPDLimits)
            fieldNames.Add("uimbi") : fieldValues.Add(.UnderinsBILimits)
            fieldNames.Add("uimpd") : fieldValues.Add(.UnderinsPDLimits)
        End With

        'save drvrs
        If CType(ObjectToPersist, PolicyHolder).Policy.isBridged Then
            ' The delete runs through db with the record ID formatted into the text; each later
            ' insert opens its own connection through ExecuteSR22Insert.
            db.ExecSqlStatement("USE " & SystemConfig.DatabaseName & ";DELETE FROM SR22 WHERE bridgeID = " & ObjectToPersist.RecordID)
        Else
            db.ExecSqlStatement("USE " & SystemConfig.DatabaseName & ";DELETE FROM SR22 WHERE clientID = " & ObjectToPersist.RecordID)
        End If
        For i As Integer = 1 To Math.Min(CType(ObjectToPersist.Policy, AUPolicy).NumOfDrivers, 6)
            ' Drivers must hold at least as many entries as the slots looped over; lname and fname
            ' pair with FirstName and LastName in the same way as the load side.
            With CType(ObjectToPersist.Policy, AUPolicy).Drivers(i - 1)
                fieldNames.Add("dl" & i) : fieldValues.Add(.DrvLicenseNumber)
                fieldNames.Add("dlstate" & i) : fieldValues.Add(.StateLicensed)
                fieldNames.Add("dlyear" & i) : fieldValues.Add(.LicensePeriod)
                fieldNames.Add("dob" & i) : fieldValues.Add(.DOB)
                fieldNames.Add("drExclude" & i) : fieldValues.Add(.Excluded)
                fieldNames.Add("drSR22_" & i) : fieldValues.Add(.SR22)
                fieldNames.Add("lname" & i) : fieldValues.Add(.FirstName)
                fieldNames.Add("fname" & i) : fieldValues.Add(.LastName)
                fieldNames.Add("gender" & i) : fieldValues.Add(.Sex)
                fieldNames.Add("married" & i) : fieldValues.Add(.Marital)
                fieldNames.Add("relation" & i) : fieldValues.Add(.Relation)
                fieldNames.Add("ssn" & i) : fieldValues.Add(.SSN)
                If .SR22 Then
                    If CType(ObjectToPersist, PolicyHolder).Policy.isBridged Then
                        sql = String.Format("USE {0};INSERT INTO SR22 (bridgeID, drvNum, srDate, srState, srCase, srReason) VALUES ({1}, {2}, @srDate, @srState, @srCase, @srReason)", SystemConfig.DatabaseName, ObjectToPersist.RecordID, i)
                        ExecuteSR22Insert(sql, .SR22Date, .SR22State, .SR22CaseNumber, .SR22Reason)
                    Else
                        sql = String.Format("USE {0};INSERT INTO SR22 (clientID, drvNum, srDate, srState, srCase, srReason) VALUES ({1}, {2}, @srDate, @srState, @srCase, @srReason)", SystemConfig.DatabaseName, ObjectToPersist.RecordID, i)
                        ExecuteSR22Insert(sql, .SR22Date, .SR22State, .SR22CaseNumber, .SR22Reason)
                    End If
                End If
            End With
            ' Save_ViolationList runs for each slot; the violation persistence calls it makes
            ' receive SystemConfig but not this save's transaction.
            Save_ViolationList(i)
        Next i
        ' db served only the SR22 delete and is closed before the vehicle columns are added.
        db.CloseConnection()

        With CType(ObjectToPersist.Policy, AUPolicy)
            ' numVeh keeps the full car count while at most six car slots are written, matching
            ' the load side's cap.
            fieldNames.Add("numVeh") : fieldValues.Add(.NumOfCars)

            For i As Integer = 1 To Math.Min(.NumOfCars, 6)
                With .Cars(i - 1)
                    fieldNames.Add("make" & i) : fieldValues.Add(.Make)
                    fieldNames.Add("model" & i) : fieldValues.Add(.Model)
                    fieldNames.Add("style" & i) : fieldValues.Add(.BodyType) '(cab, van, suv, etc.)
                    fieldNames.Add("style" & i & "Index") : fieldValues.Add(.CustomEquipValue)
                    fieldNames.Add("vin" & i) : fieldValues.Add(.VIN)
                    fieldNames.Add("year" & i) : fieldValues.Add(.Year)
                    fieldNames.Add("coll" & i) : fieldValues.Add(.CollDed)
                    fieldNames.Add("comp" & i) : fieldValues.Add(.CompDed)
                    fieldNames.Add("rent" & i) : fieldValues.Add(.RentalLimit)
                    fieldNames.Add("tow" & i) : fieldValues.Add(.TowingLimit)
                End With
            Next
        End With
    End Sub
    ''' <summary>
    ''' Inserts one SR22 row on a dedicated connection that the Using blocks dispose even on
    ''' failure. The key and slot number are already formatted into sql; the date passes through
    ''' SQLFixDate and Nothing strings become empty strings.
    ''' </summary>
    Private Sub ExecuteSR22Insert(ByVal sql As String, ByVal srDate As Date, ByVal srState As String, ByVal srCase As String, ByVal srReason As String)
        Using conn As New SqlConnection(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
            Using cmd As New SqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("@srDate", DataConvert.SQLFixDate(srDate))
                cmd.Parameters.AddWithValue("@srState", If(srState, String.Empty))
                cmd.Parameters.AddWithValue("@srCase", If(srCase, String.Empty))
                cmd.Parameters.AddWithValue("@srReason", If(srReason, String.Empty))
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Second-insured columns with suffix 2 for the client or bridge row; the first SaveData has
    ''' already set RecordID, so this round updates that row.
    ''' </summary>
    Private Sub FillLists_ExtendedHOPolicy()
        fieldNames.Clear()
        fieldValues.Clear()
        With ObjectToPersist.Policy.OtherInsured
            fieldNames.Add("dob2") : fieldValues.Add(.DOB)
            fieldNames.Add("dl2") : fieldValues.Add(.DrvLicenseNumber)
            fieldNames.Add("fname2") : fieldValues.Add(.FirstName)
            fieldNames.Add("lname2") : fieldValues.Add(.LastName)
            fieldNames.Add("gender2") : fieldValues.Add(.Sex)
            fieldNames.Add("ssn2") : fieldValues.Add(.SSN)
        End With
    End Sub
    ''' <summary>
    ''' Same second-insured columns as the homeowner version, used by the mobile-home save.
    ''' </summary>
    Private Sub FillLists_ExtendedMHPolicy()
        fieldNames.Clear()
        fieldValues.Clear()
        With ObjectToPersist.Policy.OtherInsured
            fieldNames.Add("dob2") : fieldValues.Add(.DOB)
            fieldNames.Add("dl2") : fieldValues.Add(.DrvLicenseNumber)
            fieldNames.Add("fname2") : fieldValues.Add(.FirstName)
            fieldNames.Add("lname2") : fieldValues.Add(.LastName)
            fieldNames.Add("gender2") : fieldValues.Add(.Sex)
            fieldNames.Add("ssn2") : fieldValues.Add(.SSN)
        End With
    End Sub
    ''' <summary>
    ''' Homeowner coverage columns for homeCoverage; clientID links the row to the policy, so this
    ''' must run after the policy's RecordID is known.
    ''' </summary>
    Private Sub FillLists_ExtendedHOPolicy2()
        fieldNames.Clear()
        fieldValues.Clear()
        With CType(ObjectToPersist.Policy, HOPolicy)
            fieldNames.Add("clientID") : fieldValues.Add(CType(ObjectToPersist, PolicyHolder).RecordID)
            fieldNames.Add("AddLiv") : fieldValues.Add(.LossOfUseAmount)
            fieldNames.Add("alarm") : fieldValues.Add(.HasAlarm)
            fieldNames.Add("const") : fieldValues.Add(.Construction)
            fieldNames.Add("ded") : fieldValues.Add(.Deductible)
            fieldNames.Add("dwelling") : fieldValues.Add(.DwellingAmount)
            fieldNames.Add("fire") : fieldValues.Add(.HasFireStationNearby)
            fieldNames.Add("HoForm") : fieldValues.Add(.Form)
            fieldNames.Add("liab") : fieldValues.Add(.LiabLimit)
            fieldNames.Add("med") : fieldValues.Add(.MedPayLimit)
            fieldNames.Add("otherstruc") : fieldValues.Add(.AddlStructureAmount)
            fieldNames.Add("prop") : fieldValues.Add(.ContentsAmount)
            fieldNames.Add("replace") : fieldValues.Add(.HasReplaceCostCoverage)
            fieldNames.Add("roof") : fieldValues.Add(.AgeOfRoof)
            fieldNames.Add("room") : fieldValues.Add(.RoomLayout)
            fieldNames.Add("sqft") : fieldValues.Add(.SqFt)
            fieldNames.Add("swim") : fieldValues.Add(.HasSwimmingPool)
            fieldNames.Add("usage") : fieldValues.Add(.Usage)
            fieldNames.Add("yrbuilt") : fieldValues.Add(.YearOfConstruction)
        End With
    End Sub
    ''' <summary>
    ''' Mobile-home coverage columns for MobileCoverage, with clientID linking back to the policy as
    ''' in the homeowner version.
    ''' </summary>
    Private Sub FillLists_ExtendedMHPolicy2()
        fieldNames.Clear()
        fieldValues.Clear()
        With CType(ObjectToPersist.Policy, MHPolicy)
            fieldNames.Add("clientID") : fieldValues.Add(CType(ObjectToPersist, PolicyHolder).RecordID)
            fieldNames.Add("Contents") : fieldValues.Add(.ContentsAmount)
            fieldNames.Add("Ded") : fieldValues.Add(.Deductible)
            fieldNames.Add("FirePlace") : fieldValues.Add(.FirePlace)
            fieldNames.Add("Flood") : fieldValues.Add(.FloodLimit)
            fieldNames.Add("insideCity") : fieldValues.Add(.InsideCityLimits)
            fieldNames.Add("Length") : fieldValues.Add(.LengthWidth)
            fieldNames.Add("Liability") : fieldValues.Add(.LiabLimit)
            fieldNames.Add("Make") : fieldValues.Add(.Make)
            fieldNames.Add("Model") : fieldValues.Add(.Model)
            fieldNames.Add("Park") : fieldValues.Add(.ParkName)
            fieldNames.Add("Replace") : fieldValues.Add(.ReplacementCostAmount)
            fieldNames.Add("Siding") : fieldValues.Add(.TypeOfSiding)
            fieldNames.Add("Skirted") : fieldValues.Add(.Skirted)
            fieldNames.Add("Struct") : fieldValues.Add(.AdjacentStructureAmount)
            fieldNames.Add("Theft") : fieldValues.Add(.TheftAmount)
            fieldNames.Add("Tied") : fieldValues.Add(.TiedDown)
            fieldNames.Add("Value") : fieldValues.Add(.Value)
            fieldNames.Add("Year") : fieldValues.Add(.YearBuilt)

        End With
    End Sub
    ''' <summary>
    ''' General-liability limits for commercialCoverage, linked to the policy by clientID.
    ''' </summary>
    Private Sub FillLists_ExtendedCGLPolicy()
        fieldNames.Clear()
        fieldValues.Clear()
        With CType(ObjectToPersist.Policy, CGLPolicy)
            fieldNames.Add("clientID") : fieldValues.Add(CType(ObjectToPersist, PolicyHolder).RecordID)
            fieldNames.Add("annRec") : fieldValues.Add(.AnnualReceipts)
            fieldNames.Add("business") : fieldValues.Add(.BusinessType)
            fieldNames.Add("eachocc") : fieldValues.Add(.EachOccurrenceAmount)
            fieldNames.Add("fire") : fieldValues.Add(.FireDamageLimit)
            fieldNames.Add("genagg") : fieldValues.Add(.GenAggregateAmount)
            fieldNames.Add("med") : fieldValues.Add(.MedPayLimit)
            fieldNames.Add("personal") : fieldValues.Add(.PersonalAdvertisingInjuryLimit)
            fieldNames.Add("proagg") : fieldValues.Add(.ProductsAggregateAmount)
        End With
    End Sub
    ''' <summary>
    ''' Names shared with the general-liability layout, such as eachocc, genagg and proagg, land in
    ''' the same commercialCoverage columns for both policy kinds.
    ''' </summary>
    Private Sub FillLists_ExtendedCOPolicy()
        fieldNames.Clear()
        fieldValues.Clear()
        With CType(ObjectToPersist.Policy, COPolicy)
            fieldNames.Add("clientID") : fieldValues.Add(CType(ObjectToPersist, PolicyHolder).RecordID)
            fieldNames.Add("roof") : fieldValues.Add(.AgeOfRoof)
            fieldNames.Add("annRec") : fieldValues.Add(.AnnualReceipts)
            fieldNames.Add("sqft") : fieldValues.Add(.Area)
            fieldNames.Add("building") : fieldValues.Add(.BuildingAmount)
            fieldNames.Add("business") : fieldValues.Add(.BusinessType)
            fieldNames.Add("bpp") : fieldValues.Add(.ContentsAmount)
            fieldNames.Add("curIns") : fieldValues.Add(.CurrentInsurance)
            fieldNames.Add("eachocc") : fieldValues.Add(.EachOccurrenceAmount)
            fieldNames.Add("fire") : fieldValues.Add(.FireDamageLimit)
            fieldNames.Add("genagg") : fieldValues.Add(.GenAggregateAmount)
            fieldNames.Add("glass") : fieldValues.Add(.GlassAmount)
            fieldNames.Add("alarm") : fieldValues.Add(.HasAlarm)
            fieldNames.Add("gl") : fieldValues.Add(.HasGenLiab)
            fieldNames.Add("prop") : fieldValues.Add(.HasProperty)
            fieldNames.Add("loe") : fieldValues.Add(.LossOfEarningsAmount)
            fieldNames.Add("med") : fieldValues.Add(.MedPayLimit)
            fieldNames.Add("numEmp") : fieldValues.Add(.NumberOfEmployees)
            fieldNames.Add("ownLease") : fieldValues.Add(.OwnedLeased)
            fieldNames.Add("payroll") : fieldValues.Add(.PayrollAmount)
            fieldNames.Add("personal") : fieldValues.Add(.PersonalAdvertisingInjuryLimit)
            fieldNames.Add("proagg") : fieldValues.Add(.ProductsAggregateAmount)
            fieldNames.Add("pump") : fieldValues.Add(.PumpCanopyAmount)
            fieldNames.Add("sign") : fieldValues.Add(.SignAmount)
            fieldNames.Add("spclic") : fieldValues.Add(.SpecialLicense)
            fieldNames.Add("yrsBuss") : fieldValues.Add(.YearsInBusiness)
            fieldNames.Add("yrbuilt") : fieldValues.Add(.YearOfConstruction)
        End With
    End Sub
    ''' <summary>
    ''' numDrivers holds Persons.Count in full while only six person slots are written, mirroring
    ''' the load side's cap; contact columns are left to the base round.
    ''' </summary>
    Private Sub FillLists_ExtendedLIFEPolicy()
        fieldNames.Clear()
        fieldValues.Clear()
        With CType(ObjectToPersist.Policy, LIFEPolicy)
            fieldNames.Add("numDrivers")
            fieldValues.Add(.Persons.Count)

            For i As Integer = 1 To Math.Min(.Persons.Count, 6)
                With .Persons(i - 1)
                    fieldNames.Add("dl" & i) : fieldValues.Add(.DrvLicenseNumber)
                    fieldNames.Add("dob" & i) : fieldValues.Add(.DOB)
                    fieldNames.Add("lname" & i) : fieldValues.Add(.FirstName)
                    fieldNames.Add("fname" & i) : fieldValues.Add(.LastName)
                    fieldNames.Add("gender" & i) : fieldValues.Add(.Sex)
                    fieldNames.Add("ssn" & i) : fieldValues.Add(.SSN)
                End With
            Next
        End With
    End Sub
    ''' <summary>
    ''' Same slot layout and cap as the life version, reading persons from HEALTHPolicy.
    ''' </summary>
    Private Sub FillLists_ExtendedHEALTHPolicy()
        fieldNames.Clear()
        fieldValues.Clear()
        With CType(ObjectToPersist.Policy, HEALTHPolicy)
            fieldNames.Add("numDrivers")
            fieldValues.Add(.Persons.Count)
            For i As Integer = 1 To Math.Min(.Persons.Count, 6)
                With .Persons(i - 1)
                    fieldNames.Add("dl" & i) : fieldValues.Add(.DrvLicenseNumber)
                    fieldNames.Add("dob" & i) : fieldValues.Add(.DOB)
                    fieldNames.Add("lname" & i) : fieldValues.Add(.FirstName)
                    fieldNames.Add("fname" & i) : fieldValues.Add(.LastName)
                    fieldNames.Add("gender" & i) : fieldValues.Add(.Sex)
                    fieldNames.Add("ssn" & i) : fieldValues.Add(.SSN)
                End With
            Next
        End With
    End Sub
    ''' <summary>
    ''' Four policyCov columns; clientID reads Parent.ObjectToPersist.RecordID through late binding,
    ''' so Parent must be set.
    ''' </summary>
    Private Sub FillLists_CustomField()
        fieldNames.Clear()
        fieldValues.Clear()
        With CType(ObjectToPersist, CustomField)
            fieldNames.Add("Coverage") : fieldValues.Add(.FieldName)
            fieldNames.Add("Value") : fieldValues.Add(.FieldValue)
            fieldNames.Add("FieldID") : fieldValues.Add(.FieldLinkID)
            fieldNames.Add("clientID") : fieldValues.Add(Parent.ObjectToPersist.RecordID)
        End With
    End Sub
    Private Sub FillLists_Violation()
        fieldNames.Clear()
        fieldValues.Clear()
        Dim vio As Violation = DirectCast(ObjectToPersist, Violation)
        fieldNames.Add("accDate") : fieldValues.Add(vio.ViolationDate)
        fieldNames.Add("accNotes") : fieldValues.Add(DataConvert.ToString(vio.Notes, String.Empty))
        fieldNames.Add("attr1") : fieldValues.Add(vio.Attribute1)
        fieldNames.Add("attr2") : fieldValues.Add(vio.Attribute2)
        fieldNames.Add("clientID") : fieldValues.Add(vio.PolicyLinkID)
        fieldNames.Add("driverNum") : fieldValues.Add(vio.DriverLinkID)
        fieldNames.Add("violation") : fieldValues.Add(DataConvert.ToString(vio.Name, String.Empty))
    End Sub

    ''' <summary>
    ''' Turns stored roof-age text into an integer, trying in order the whole string as a number,
    ''' the first space-separated word, then the leading run of digits. Examples: "12" gives 12, "15
    ''' years" gives 15, "15yrs" gives 15, and "about 10" gives InvalidNum because its first
    ''' character is not a digit. Nothing or an empty string also gives InvalidNum.
    ''' </summary>
    Private Function FixAgeOfRoof(ByVal strAgeOfRoof As String) As Integer
        Dim values() As String
        Dim valueText As String

        If Not String.IsNullOrEmpty(strAgeOfRoof) Then
            If IsNumeric(strAgeOfRoof) Then Return DataConvert.ToInt32(strAgeOfRoof, PRISATROConstants.InvalidNum)
            values = Split(strAgeOfRoof, " ")
            If IsNumeric(values(0)) Then Return DataConvert.ToInt32(values(0), PRISATROConstants.InvalidNum)

            'Use the first number in the string
            valueText = String.Empty
            ' Collects characters until the first one IsNumeric rejects.
            For i As Integer = 0 To strAgeOfRoof.Length
                If IsNumeric(strAgeOfRoof.Substring(i, 1)) Then
                    valueText &= strAgeOfRoof.Substring(i, 1)
                Else
                    Exit For
                End If
            Next
            If Not String.IsNullOrEmpty(valueText) AndAlso IsNumeric(valueText) Then
                Return CInt(valueText)
            Else
                Return PRISATROConstants.InvalidNum
            End If

        Else
            Return PRISATROConstants.InvalidNum
        End If

    End Function
#End Region

#Region " Save Fee "
    ''' <summary>
    ''' Saves one Fee on its own connection and transaction and returns its RecordID. Choose is
    ''' 1-based: FeeType 1 selects table FeeValuesPolicy keyed by ClientID, FeeType 2 selects
    ''' FeeValues keyed by PaymentID, and the key parameter takes ClientID or PaymentID to match.
    ''' Local fieldNames, fieldValues and tableName shadow the class fields, so this path leaves the
    ''' shared lists untouched.
    ''' </summary>
    Public Function Save_Fee() As Integer
        ' Save all the fees for a policy, technically the fee has its own structural ID.
        ' PolicyFees:
        ' FeeValueID, ClientID, PaymentID, CreatedBy, Fee, Amount, Agency, Company

        ' PaymentFees:
        ' FeeID, PaymentID, FeeValueID

        With CType(ObjectToPersist, Fee)
            Dim db As PRISATRODatabase
            Dim dr As SqlDataReader
            Dim tableName As String = CStr(Choose(.FeeType, "FeeValuesPolicy", "FeeValues"))
            Dim keyName As String = CStr(Choose(.FeeType, "ClientID", "PaymentID"))
            Dim fieldNames As String = String.Format("feeID,{0},Fee,Amount,AgencyFee,CompanyFee", keyName)
            ' Replace prefixes every later name with @ and the concatenation covers the first:
            ' "feeID,ClientID,Fee,Amount,AgencyFee,CompanyFee" becomes
            ' "@feeID,@ClientID,@Fee,@Amount,@AgencyFee,@CompanyFee".
            Dim fieldValues As String = "@" & fieldNames.Replace(",", ",@")
            Dim fieldEqualsValues As String = String.Format("feeID=@feeID,{0}=@{1},Fee=@Fee,Amount=@Amount,AgencyFee=@AgencyFee,CompanyFee=@CompanyFee", keyName, keyName)
            Dim SQL As String = String.Empty

            ' A new fee, RecordID equal to InvalidNum, inserts and reads back @@IDENTITY;
            ' otherwise the row whose feeValueID equals RecordID is updated, and feeValueID itself
            ' is not in the SET list.
            If (.RecordID = PRISATROConstants.InvalidNum) Then ' New record, add it
                SQL = String.Format("USE {0};INSERT INTO {1} ({2}) VALUES ({3}) SELECT @@IDENTITY", SystemConfig.DatabaseName, tableName, fieldNames, fieldValues)
            Else
                SQL = String.Format("USE {0};UPDATE {1} SET {2} WHERE feeValueID = {3}", SystemConfig.DatabaseName, tableName, fieldEqualsValues, .RecordID)
            End If

            db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
            Dim dbCmd As New SqlClient.SqlCommand(SQL, db.Connection)
            ' All six parameters are bound for both statements, so an update can also change the
            ' fee link and the owning client or payment.
            dbCmd.Parameters.Add(New SqlClient.SqlParameter("@feeID", .FeeLinkID))
            dbCmd.Parameters.Add(New SqlClient.SqlParameter("@" & keyName, Choose(.FeeType, .ClientID, .PaymentID)))
            dbCmd.Parameters.Add(New SqlClient.SqlParameter("@Fee", .Name))
            dbCmd.Parameters.Add(New SqlClient.SqlParameter("@Amount", .Amount))
            dbCmd.Parameters.Add(New SqlClient.SqlParameter("@AgencyFee", .IsAgencyFee))
            dbCmd.Parameters.Add(New SqlClient.SqlParameter("@CompanyFee", .IsCompanyFee))

            db.Connection.Open()
            ' The transaction is created on the first connection and reached later through
            ' dbCmd.Transaction for commit or rollback.
            dbCmd.Transaction = db.Connection.BeginTransaction

            dr = Nothing
            Try
                If .RecordID = PRISATROConstants.InvalidNum Then
                    Try
                        dr = dbCmd.ExecuteReader()
                    Catch ex As Exception
                        If ErrorHandling.ExceptionIsRetryable(ex) Then
                            db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
                            db.Connection.Open()
                            dbCmd.Connection = db.Connection
                            dr = dbCmd.ExecuteReader()
                        Else
                            Throw ex
                        End If
                    End Try

                    While dr.Read
                        ' The new identity goes straight into the Fee's RecordID, which the
                        ' function then returns.
                        .RecordID = Integer.Parse(dr.GetValue(0).ToString)
                    End While
                    dr.Close()
                Else
                    Try
                        dbCmd.ExecuteNonQuery()
                    Catch ex As Exception
                        If ErrorHandling.ExceptionIsRetryable(ex) Then
                            db = New PRISATRODatabase(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
                            db.Connection.Open()
                            dbCmd.Connection = db.Connection
                            dbCmd.ExecuteNonQuery()
                        Else
                            Throw ex
                        End If
                    End Try
                End If
                ' Commit runs only after the insert or update completed; any exception reaches the
                ' outer Catch, which rolls back and rethrows.
                dbCmd.Transaction.Commit()

            Catch ex2 As Exception
                dbCmd.Transaction.Rollback()
                Throw ex2
            Finally
                db.CloseConnection()
            End Try
            Return .RecordID
        End With
    End Function

#End Region

End Class
#End Region
