''' <summary>
''' Marker attribute that can be applied only to properties and carries no data of its own.
''' </summary>
<AttributeUsage(AttributeTargets.Property)>
Public Class CmdParamIgnore
    Inherits System.Attribute
End Class
