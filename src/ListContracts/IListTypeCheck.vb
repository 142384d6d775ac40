Namespace ListContracts
''' <summary>
''' Contract with a single read-only Boolean, IsExtension, for implementers to report.
''' </summary>
Public Interface IListTypeCheck
    ReadOnly Property IsExtension As Boolean
End Interface
End Namespace
