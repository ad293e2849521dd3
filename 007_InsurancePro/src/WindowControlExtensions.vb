Module WindowControlExtensions
    ''' <summary>
    ''' Pre-order walk: a container is added before the controls inside it. This overload always
    ''' returns a list, empty when the form has no controls.
    ''' </summary>
    Function FindAllChildren(ByRef StartingContainer As Form) As List(Of Control)
        Dim FoundControls As New List(Of Control)
        Dim ThisWindow As Control = Nothing
        'We examine each control
        For Each ThisWindow In StartingContainer.Controls
            'The base case is the window is just a standard window (without children controls) - if
            '.HasChildren is true then we need to add the children of that item to the list.
            FoundControls.Add(ThisWindow)
            'Recursion - if the control we found (collection of) also supports children (Panel's will)
            '   .HasChildren is true then that calls itself again.
            If ThisWindow.HasChildren Then FoundControls.AddRange(FindAllChildren(ThisWindow))
        Next
        'Either way, we send back our list of found children.
        Return FoundControls
    End Function
    ''' <summary>
    ''' Returns Nothing, not an empty list, for a control without children. The recursion only calls
    ''' this once HasChildren is true, so AddRange never receives Nothing.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()> Function FindAllChildren(ByRef StartingContainer As Control) As List(Of Control)
        Dim FoundControls As New List(Of Control)
        Dim ThisWindow As Control = Nothing
        'Make sure that our StartingContainer has children.
        If StartingContainer.HasChildren = False Then Return Nothing
        'We examine each control
        For Each ThisWindow In StartingContainer.Controls
            'The base case is the window is just a standard window (without children controls) - if
            '.HasChildren is true then we need to add the children of that item to the list.
            FoundControls.Add(ThisWindow)
            'Recursion - if the control we found (collection of) also supports children (Panel's will)
            '   .HasChildren is true then that calls itself again.
            If ThisWindow.HasChildren Then FoundControls.AddRange(FindAllChildren(ThisWindow))
        Next
        'Either way, we send back our list of found children.
        Return FoundControls
    End Function
End Module
