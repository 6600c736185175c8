''' <summary>
''' Holds shared public variables and no logic, so any code in the project can read or change them,
''' and their values persist between calls.
''' </summary>
Module lingua_ita
    Public punto, duepunti, puntovirgola, virgola, domanda, esclama, apo, altro As Short
    Public totale As Integer
    Public lettera As String
    Public grammav As String
    Public ricerca, miotesto As String
    Public cz As Integer
    Public zc As Integer
    ''' <summary>
    ''' The upper bound is inclusive in VB, so this array has 27 elements, indexes 0 through 26.
    ''' </summary>
    Public car(26) As Integer
    Public nfile As String
    Public proibita As Boolean
    Public contalipo As Short
    Public lipo As String
    Public quale As Integer
    Public quale_testo As Integer = 0
    Public idpa As Integer
    Public mypath As String
    Public rimaste As Integer
    Public okvia As Integer = 0
    Public gram(3) As Integer
End Module
