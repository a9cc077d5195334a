''' <summary>
''' Declares a public fifteen-element string array, indexes 0 to 14, shared program-wide.
''' </summary>
Module mdlVerwaltung
'kwaPersodat
Public Persodat(14) As String
End Module
