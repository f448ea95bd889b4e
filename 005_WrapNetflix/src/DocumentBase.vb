''' <summary>
''' Holds one XML element as Source. It is either the root parsed from an XML string, where
''' malformed text throws, or an element passed in.
''' </summary>
Public Class DocumentBase
    Implements IDocumentBase

    Private m_Source As XElement

    Protected Sub New(ByVal source As String)
        m_Source = XDocument.Parse(source).Root
    End Sub

    Protected Sub New(ByVal source As XElement)
        m_Source = source
    End Sub

    Public ReadOnly Property Source() As XElement Implements IDocumentBase.Source
        Get
            Return m_Source
        End Get
    End Property
End Class
