''' <summary>
''' Lets single documents and collections expose their backing XML element the same way.
''' </summary>
Public Interface IDocumentBase
    ReadOnly Property Source() As XElement
End Interface
