Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' A NetflixResource is the abstract base class for a number of
''' classes, including the <see cref="CatalogTitle">CatalogTitle</see>,
''' <see cref="User">User</see>, and <see cref="Queue">Queue</see> classes.
''' </summary>
Public MustInherit Class NetflixResource
  Implements INetflixResource

  ''' <summary>
  ''' Every property reads this element on each access, and nothing is cached. Edits such as the
  ''' UserRating setter change it in place.
  ''' </summary>
  Private m_Source As XElement
  Private ReadOnly m_Connection As NetflixConnection

  Public MustOverride ReadOnly Property Id() As String Implements INetflixResource.Id

  Public MustOverride ReadOnly Property Title() As String Implements INetflixResource.Title

#Region " Construction "

  Friend ReadOnly Property Connection() As NetflixConnection
    Get
      Return m_Connection
    End Get
  End Property

  ''' <summary>
  ''' The setter is protected, so only subclasses can replace the element after construction.
  ''' </summary>
  Public Property Source() As XElement
    Get
      Return m_Source
    End Get
    Protected Set(ByVal value As XElement)
      m_Source = value
    End Set
  End Property

  ''' <summary>
  ''' Initializes the title object.
  ''' </summary>
  ''' <param name="connection">A <see cref="NetflixConnection">NetflixConnection</see> object</param>
  ''' <param name="source">Xml node used to create the <see cref="NetflixResource">NetflixResource</see> object.</param>
  Protected Sub New(ByVal connection As NetflixConnection, ByVal source As XElement)
    m_Connection = connection
    m_Source = source
  End Sub

#End Region

#Region " Find Categories "

  ''' <summary>
  ''' Scheme comparison is exact and case-sensitive. Each call builds a new list, which is empty
  ''' when nothing matches.
  ''' </summary>
  Public Function FindCategories(ByVal categoryScheme As String) As IList(Of String)
    Return Source.<category> _
                  .Where(Function(node) node.@scheme = categoryScheme) _
                  .Select(Function(node) node.@label) _
                  .ToList()
  End Function

#End Region

#Region " Find Link "
  ''' <summary>
  ''' Searches for a child node named a link with a matching title attribute.
  ''' </summary>
  ''' <param name="linkTitle">The title attribute to match</param>
  ''' <returns>A <see cref="WrapNetflix.ResourceLink">ResourceLink</see>Object or Nothing.</returns>
  Public Function FindLink(ByVal linkTitle As String) As ResourceLink

    Return FindLink(Connection, Source, linkTitle)
  End Function

#End Region


#Region " Find Rel Link "
  ''' <summary>
  ''' Searches for a child node named a link with a matching rel attribute.
  ''' </summary>
  ''' <param name="linkRel">The link rel attribute to match</param>
  ''' <returns>A <see cref="WrapNetflix.ResourceLink">ResourceLink</see>Object or Nothing</returns>
  Public Function FindRelLink(ByVal linkRel As String) As ResourceLink

    Return FindRelLink(Connection, Source, linkRel)
  End Function

#End Region


#Region " Shared Link Seach Methods "
  ''' <summary>
  ''' Searches only direct link children. The first match in document order wins, and later
  ''' duplicates are ignored. Returns Nothing when none match.
  ''' </summary>
  Public Shared Function FindLink(ByVal connection As NetflixConnection, _
                                  ByVal root As XElement, ByVal linkTitle As String) As ResourceLink
    Dim rValue As XElement

    rValue = root.<link> _
                  .Where(Function(node) node.@title = linkTitle) _
                  .Select(Function(node) node) _
                  .FirstOrDefault()

    If rValue IsNot Nothing Then
      Return New ResourceLink(connection, rValue)
    End If

    Return Nothing
  End Function

  ''' <summary>
  ''' Same as FindLink, but matches the rel attribute instead of the title attribute.
  ''' </summary>
  Public Shared Function FindRelLink(ByVal connection As NetflixConnection, _
                                     ByVal root As XElement, _
                                     ByVal linkRel As String) As ResourceLink

    Dim rValue As XElement

    rValue = root.<link> _
                  .Where(Function(node) node.@rel = linkRel) _
                  .Select(Function(node) node) _
                  .FirstOrDefault()

    If rValue IsNot Nothing Then
      Return New ResourceLink(connection, rValue)
    End If

    Return Nothing
  End Function
#End Region

End Class
