''' <summary>
''' Declares the sealed splash form class, which adds no members here.
''' </summary>
Public NotInheritable Class EthabaSplash

End Class
