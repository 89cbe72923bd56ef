' Restricts deserialization to one expected type: BindToType returns it when the type name in the
' stream matches its full name, ignoring the assembly name, and throws SerializationException for
' anything else.
Imports System.Runtime.Serialization

Friend Class ClTypeBinder
    Inherits SerializationBinder

    Private ReadOnly AllowedType As Type

    Public Sub New(ByVal expectedType As Type)
        AllowedType = expectedType
    End Sub

    Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
        If typeName = AllowedType.FullName Then Return AllowedType
        Throw New SerializationException("Unexpected type in data file.")
    End Function

End Class
