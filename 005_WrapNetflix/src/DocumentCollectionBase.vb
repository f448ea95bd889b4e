' Combines a Collection of T with the XML element its items came from, exposed as Source. Derived
' classes parse or receive that element, then fill the collection themselves.
Imports System.Collections.ObjectModel

Public Class DocumentCollectionBase(Of T)
    Inherits Collection(Of T)
    Implements IDocumentBase
    Private m_Source As System.Xml.Linq.XElement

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
