''' <summary>
''' Adds no behaviour; its borderless, centred look comes from the designer part.
''' </summary>
Public Class Times_Up

End Class
