''' <summary>
''' Module members are implicitly shared, so all code in the program reads and writes these same
''' values; both integers start at zero.
''' </summary>
Module variabili
    Public ndecimalplaces As Integer
    Public selettore1 As Integer
    Public autore As String = "UnitConverter 1.04 by Sample Author (http://www.author.example)"
End Module
