''' <summary>
''' Adds no behaviour; its borderless, centred look comes from the designer part.
''' </summary>
Public Class Job_Completed

End Class
