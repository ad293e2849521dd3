Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' What every form element (label, line, field, check) offers to the viewer and the PDF writer.
''' Location and Size are the element's place on the page in pixels at the page's DPI.
''' </summary>
Public Interface IElement

    Enum ElementType
        Label
        Line
        Field
        Check
    End Enum

    Property Location As Point
    Property Size As Size
    ReadOnly Property Name As String
    ReadOnly Property Page As Page
    ReadOnly Property Type As ElementType
    Property Value As String
    ReadOnly Property XPath As String
    Property Font As Font
    Property BindingName As String
    Property Control As Control

End Interface
