''' <summary>
''' Shared constants naming a database file and two tables.
''' </summary>
Module modGlob
    Public Const nameDB As String = "PktDBRadio.mdb"
    Public Const NTABPAR As String = "TabRadio"


    Public Const NTABAREA As String = "TabArea"


End Module
