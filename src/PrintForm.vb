''' <summary>
''' Declares PrintForm; this block adds no members, fields or handlers.
''' </summary>
Class PrintForm

End Class
