Public Module TypeExtension

    ''' <summary>
    ''' Whether the type, or a type it inherits from, carries the attribute
    ''' </summary>
    ''' <param name="type">the type to look at</param>
    ''' <param name="attribute">the attribute's type, e.g. GetType(SerializableAttribute)</param>
    <Extension()>
    Public Function HasAttribute(ByVal type As Type, ByVal attribute As Type) As Boolean
        Return type.IsDefined(attribute, True)
    End Function

    ''' <summary>
    ''' The type's name as Visual Basic writes it, with generic arguments as (Of ...)
    ''' </summary>
    ''' <example>GetType(Dictionary(Of String, List(Of Int32))) gives "Dictionary(Of String, List(Of Int32))"</example>
    <Extension()>
    Public Function NameVBFormat(ByVal type As Type) As String
        If Not type.IsGenericType Then Return type.Name

        Dim name = type.Name
        Dim arity = name.IndexOf("`"c)
        If arity >= 0 Then name = name.Substring(0, arity)

        Dim arguments = type.GetGenericArguments.Select(Function(argument) argument.NameVBFormat)
        Return name & "(Of " & String.Join(", ", arguments.ToArray) & ")"
    End Function

End Module
