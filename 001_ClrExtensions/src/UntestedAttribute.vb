''' <summary>
''' Marks a member that has no test yet.
''' </summary>
<AttributeUsage(AttributeTargets.All, Inherited:=False)>
Public NotInheritable Class UntestedAttribute
    Inherits Attribute
End Class
