' A generic class checks whether a given Type is exactly List of its type parameter, and reports
' False for the contract's IsExtension.
Namespace ListExtensionHelpers
Friend Class ListExtensions(Of TheType)
    Implements ListContracts.IListTypeCheck
    Public Function IsIntegerList(ByVal Obj As Type) As Boolean
        ' Exact type match: ListExtensions(Of Integer) gives True for List(Of Integer) but False
        ' for List(Of Object) or a subclass of List(Of Integer).
        Return Obj = GetType(List(Of TheType))
    End Function
    Public ReadOnly Property IsExtension As Boolean Implements ListContracts.IListTypeCheck.IsExtension
        Get
            Return False
        End Get
    End Property
End Class
End Namespace
