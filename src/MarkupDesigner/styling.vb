' Holds the identification and xml attributes of a markup element as string properties, with
' Category and Description attributes so a property grid can group them and show help text. Each
' property only stores and returns its backing field, apart from reading space, which also empties
' the shared Form.Dropper item list.
Imports System.ComponentModel

Public Class styling
    Private aid As String
    <Category("Identification"), _
Description("The id attribute can be used with an element to associate a unique identity with that specific element.")> _
    Public Property id() As String
        Get
            Return aid
        End Get
        Set(ByVal value As String)
            aid = value
        End Set
    End Property

    Private abase As String
    <Category("xml"), _
Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> _
    Public Property base() As String
        Get
            Return abase
        End Get
        Set(ByVal value As String)
            abase = value
        End Set
    End Property
    Private alang As String
    <Category("xml"), _
Description("The xml:lang attribute specifies the language or locale of the content.")> _
    Public Property lang() As String
        Get
            Return alang
        End Get
        Set(ByVal value As String)
            alang = value
        End Set
    End Property
    Private aspace As String
    <Category("xml"), _
Description("The xml:space attribute specifies how whitespace is treated.")> _
    Public Property space() As String
        Get
            ' Reading space empties the shared drop-down list, so it holds no choices left behind
            ' by an earlier property read.
            Form.Dropper.Items.Clear()
            Return aspace
        End Get
        Set(ByVal value As String)
            aspace = value
        End Set
    End Property
End Class
