' Holds an element's id, xml:base, xml:lang and xml:space values as string properties. The
' Description and Category attributes give a property grid its help text and groupings.
Imports System.ComponentModel

Public Class ElementAttributes

    Private aspace As String

    <Description("The id attribute can be used with an element to associate a unique identity with that specific element."), Category("Identification")> _
    Public Property id As String
    
    <Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs."), Category("xml")> _
Public Property base As String

    <Category("xml"), Description("The xml:lang attribute specifies the language or locale of the content.")> _
    Public Property lang As String
    
    <Category("xml"), Description("The xml:space attribute specifies how whitespace is treated.")> _
Public Property space As String
        Get
            ' Every read of space empties Form.Dropper's item list before returning the stored
            ' value, including reads a property grid makes when it refreshes.
            Form.Dropper.Items.Clear()
            Return aspace
        End Get
        Set(value As String)
            aspace = value
        End Set
    End Property
End Class
