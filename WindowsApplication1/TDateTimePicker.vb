Class TDateTimePicker
    ''' <summary>
    ''' One untyped value, shared by the whole application rather than per instance.
    ''' </summary>
    Friend Shared [Date] As Object
End Class
