Imports System.Windows.Forms


''' <summary>
''' This is used for the context menu on the custom textbox
''' </summary>
''' <remarks></remarks>
Public Class ContextMenuObj


    ''' <summary>
    ''' Pairs a prefill object with the textbox its menu acts on.
    ''' </summary>
    Protected Friend cmPrefillObj As PrefillObject 'Prefill box xml object
    Protected Friend cmTextbox As TextBox 'custom textbox
End Class
