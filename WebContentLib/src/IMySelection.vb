''' <summary>
''' One selection in an enquiry basket: a chosen location or a chosen product.
''' </summary>
Public Interface IMySelection
    ReadOnly Property Description() As String
    ReadOnly Property PageLink() As String
    ReadOnly Property ImageFilename() As String
End Interface
