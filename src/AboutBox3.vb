''' <summary>
''' The "?" button's box: the same standard about box as AboutBox1.
''' </summary>
Public NotInheritable Class AboutBox3
    Inherits AboutBox1
End Class
