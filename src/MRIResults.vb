''' <summary>
''' Declares the MRIResults class, whose body here adds no members.
''' </summary>
Public Class MRIResults

End Class
