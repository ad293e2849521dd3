Imports Microsoft.VisualBasic
Imports System.Collections.Generic
Imports System.IO


Public Class INIFile
    Protected _fileName As String
    Protected _iniData As New Dictionary(Of String, Dictionary(Of String, String))

    ''' <summary>
    ''' Hidden so that every instance has a file name.
    ''' </summary>
    Private Sub New()
        'Do nothing
    End Sub

    '--------------------------------------------------------------------------------------
    'Name : INIFile
    'Description : Constructor.
    '      Parameters : fileName (name of the INI file to parse)
    '--------------------------------------------------------------------------------------
    Public Sub New(ByVal fileName As String)
        _fileName = fileName
        ' The constructor creates the file if it does not exist and loads its contents.
        Reset()
    End Sub

    '---------------------------------------------------------------------------------
    'Name : GetSections
    'Description : Returns a list of all the sections in the INI file.
    'Returns : A list of strings
    '---------------------------------------------------------------------------------
    Public Function GetSections() As List(Of String)
        Dim objSections As New List(Of String)

        For Each objSection As KeyValuePair(Of String, Dictionary(Of String, String)) In _iniData
            objSections.Add(objSection.Key)
        Next

        Return objSections
    End Function

    '---------------------------------------------------------------------------------
    'Name : GetParams
    'Description : Returns a list of all params & values in a section of the INI file.
    '   Returns : A list of strings
    '      Parameters : section (a valid section in the current INI file)
    '---------------------------------------------------------------------------------
    Public Function GetParams(ByVal section As String) As Dictionary(Of String, String)
        If _iniData.ContainsKey(section) Then
            ' Returns a copy, so changes to the returned dictionary do not affect the stored data.
            ' Returns Nothing for an unknown section.
            Dim objParams As New Dictionary(Of String, String)
            For Each objParam As KeyValuePair(Of String, String) In _iniData(section)
                objParams.Add(objParam.Key, objParam.Value)
            Next
            Return objParams
        Else
            Return Nothing
        End If
    End Function

    '---------------------------------------------------------------------------------
    'Name : GetValue
    'Description :  Returns the value of a specific param under a specified section.
    'Returns : A string
    '      Parameters : section - containing section in the .ini file
    '                            param - key for which a value is required
    '                            defaultValue - optional parameter that sets the
    '                            default value to return
    '
    '---------------------------------------------------------------------------------
    Public Function GetValue(ByVal section As String, ByVal param As String,
                             Optional ByVal defaultValue As String = Nothing) As String
        ' Section and key lookups are case-sensitive. defaultValue is returned when either one is
        ' missing.
        If _iniData.ContainsKey(section) Then
            If _iniData(section).ContainsKey(param) Then
                Return _iniData(section)(param)
            End If
        End If

        Return defaultValue
    End Function

    '--------------------------------------------------------------------------------------
    'Name : SetValue
    'Description : Set the value of a specific param under a specified section.
    'Returns : A boolean value. TRUE = the param already existed & FALSE - it did not
    '      Parameters: section - containing section name
    '                              param - keyname to set a value for
    '                              value - the value the key
    '--------------------------------------------------------------------------------------
    Public Function SetValue(ByVal section As String, ByVal param As String, ByVal value As String) As Boolean
        ' A missing section is created, so this never fails for an unknown section.
        If Not _iniData.ContainsKey(section) Then
            AddSection(section)
        End If

        If _iniData(section).ContainsKey(param) Then
            _iniData(section)(param) = value
            Return True
        Else
            _iniData(section).Add(param, value)
            Return False
        End If
    End Function

    '--------------------------------------------------------------------------------------
    'Name : AddSection
    'Description : Add a new section
    'Parameters : section - section name
    '--------------------------------------------------------------------------------------
    Public Sub AddSection(ByVal section As String)
        ' Throws if the section already exists.
        _iniData.Add(section, New Dictionary(Of String, String))
    End Sub

    '----------------------------------------------------------------------------------------
    'Name : RemoveParam
    'Description : Removes a key and its corresponding value from the ini file.
    'Returns : A boolean. True - if the param was sucessfully removed. False - if not.
    'Parameters : section - ini file section
    '                       param - key name to remove
    '----------------------------------------------------------------------------------------
    Public Function RemoveParam(ByVal section As String, ByVal param As String) As Boolean
        If _iniData.ContainsKey(section) Then
            Return _iniData(section).Remove(param)
        End If

        Return False
    End Function

    '----------------------------------------------------------------------------------------
    'Name : RemoveSection
    'Description : Removes a complete section from the ini file.This includes
    '      all the params and values.
    'Returns : A boolean. True - if the section is removed.
    '                    False - if the section does not exist.
    ' Parameters : section
    '------------------------------------------------------------------------------------------
    Public Function RemoveSection(ByVal section As String) As Boolean
        If _iniData.ContainsKey(section) Then
            _iniData(section).Clear()
        End If

        ' Returns False when the section does not exist.
        Return _iniData.Remove(section)
    End Function

    '-----------------------------------------------------------------------------------------
    'Name : ParseINIFile
    'Description : Parses out the data in the ini file line by line.
    '   Parameters : strInIContents (string reader)
    '  Notes:
    '     - Empty spaces and trailing and preceding spaces are ignored
    '    - Sections are indicated by [section name]
    '    - Param & value are separated by an equals '=' sign
    '    - Params begin at the start of a line. No spaces are allowed
    '    - Comments are signified by a semi colon ';'
    '-----------------------------------------------------------------------------------------
    Private Sub ParseINIFile(ByVal strINIContents As StreamReader)
        Dim endOfFile As Boolean = False
        Dim strTempLine As String = String.Empty

        ' Peek returns -1 once the stream is exhausted, so an empty file skips the loop entirely.
        If strINIContents.Peek() >= 0 Then
            'Keep reading the file till EOF
            strTempLine = CleanLine(strINIContents.ReadLine())
        Else
            endOfFile = True
        End If

        While Not endOfFile
            'If we find a section in the ini file create a dictionary to hold all its params
            If strTempLine.StartsWith("[") Then

                'We found a section, strip off the '[' & ']'
                Dim newSection As String = strTempLine.Trim(CType(" []", Char()))
                ' A section name that appears twice throws here, because Add rejects an existing
                ' key.
                _iniData.Add(newSection, New Dictionary(Of String, String))

                'Read all the params in this section
                Dim endOfSection = False
                While Not endOfSection
                    If strINIContents.Peek() >= 0 Then
                        strTempLine = CleanLine(strINIContents.ReadLine())
                        ' The new header is left in strTempLine, so the outer loop handles it next
                        ' without reading another line.
                        If strTempLine.StartsWith("[") Then
                            endOfSection = True
                        Else
                            'Find the equals where the key=value are split
                            If strTempLine.IndexOf("=") <> -1 Then
                                Dim splitPoint As Integer = strTempLine.IndexOf("=")

                                Try
                                    ' Key and value are not trimmed around '=', so "a = b" stores
                                    ' key "a " and value " b".
                                    _iniData(newSection).Add(strTempLine.Substring(0, splitPoint), strTempLine.Substring(splitPoint + 1))
                                Catch
                                    ' A repeated key is stored with "_" appended, so "Port"
                                    ' becomes "Port_". A third occurrence of the same key throws.
                                    _iniData(newSection).Add(strTempLine.Substring(0, splitPoint) & "_", strTempLine.Substring(splitPoint + 1))
                                End Try

                            End If

                        End If
                    Else
                        endOfFile = True
                        ' This exits only the inner loop. endOfFile then ends the outer loop.
                        Exit While
                    End If

                End While
            Else
                'Keep reading!
                If strINIContents.Peek() >= 0 Then
                    strTempLine = CleanLine(strINIContents.ReadLine())
                Else
                    endOfFile = True
                End If

            End If
        End While

        'Close the filehandle
        strINIContents.Close()
    End Sub

    '-----------------------------------------------------------------------------------------
    'Name : CleanLine
    'Description : Takes in a line and cleans spaces from the beginning and end of a line.
    '      Also removes all comments and empty spaces from a line.
    '      Parameters : strLine - ini file line  to clean
    '    Returns : A clean string
    '--------------------------------------------------------------------------------------
    Private Function CleanLine(ByVal strLine As String) As String
        Dim strCleaned As String = strLine.Trim()

        ' Everything from the first ';' onward is dropped, so a value cannot contain a semicolon.
        If strCleaned.IndexOf(";") <> -1 Then
            strCleaned = strCleaned.Substring(0, strCleaned.IndexOf(";"))
        End If

        Return strCleaned.Trim()
    End Function

    '-------------------------------------------------------------------------------------
    'Name : Close
    'Description : CLoses the current ini file and releases all the sources
    '-------------------------------------------------------------------------------------
    Public Sub Close()
        If _iniData IsNot Nothing Then
            For Each objSection As KeyValuePair(Of String, Dictionary(Of String, String)) In _iniData
                If objSection.Value IsNot Nothing Then
                    objSection.Value.Clear()
                End If
            Next

            _iniData.Clear()
        End If

        ' After Close, every other member throws until Reset builds a new dictionary.
        _iniData = Nothing
    End Sub

    '-------------------------------------------------------------------------------------
    'Name : Reset
    'Description : Force opens the ini file again and clears out Datasets.
    '-------------------------------------------------------------------------------------
    Public Sub Reset()
        ' Any unsaved changes are discarded and the data is read again from disk.
        Close()

        _iniData = New Dictionary(Of String, Dictionary(Of String, String))
        ' Appending an empty string creates the file when it is missing and leaves an existing
        ' file unchanged, so OpenText below cannot fail on a missing file.
        File.AppendAllText(_fileName, String.Empty)

        ParseINIFile(File.OpenText(_fileName))
    End Sub

    '-------------------------------------------------------------------------------------
    'Name : Save
    'Description : Saves the current changes to the ini file.
    '              Will override the file!!
    '-------------------------------------------------------------------------------------
    Public Sub Save()
        Dim objLine As KeyValuePair(Of String, Dictionary(Of String, String))
        Dim objSubLine As KeyValuePair(Of String, String)

        If File.Exists(_fileName) Then
            ' The file is deleted first because OpenWrite does not truncate, and a shorter output
            ' would otherwise leave old bytes at the end.
            File.Delete(_fileName)
        End If

        Dim fsIniFile As FileStream = File.OpenWrite(_fileName)
        Dim data As Byte()
        ' Only sections and their params are written. Comments and lines before the first section
        ' are not kept.
        For Each objLine In _iniData
            'Write the section title
            data = New Byte(objLine.Key.Length + 4) {}
            data = System.Text.Encoding.ASCII.GetBytes("[" & objLine.Key & "]" & vbCrLf)
            ' ASCII gives one byte per character, so "[Main]" plus CRLF is 4 + 4 = 8 bytes.
            fsIniFile.Write(data, 0, objLine.Key.Length + 4)

            'Write the corresponding params in the next lines
            For Each objSubLine In objLine.Value
                data = New Byte(objSubLine.Key.Length + 1 + objSubLine.Value.Length + 2) {}
                data = System.Text.Encoding.ASCII.GetBytes(objSubLine.Key & "=" & objSubLine.Value & vbCrLf)
                fsIniFile.Write(data, 0, data.Length)
            Next
        Next

        fsIniFile.Close()
    End Sub

End Class
