' Stand-in for the host program's Core data layer and its SQL Server database: the databases that
' the program's calls name.

''' <summary>
''' BD and Local both name the program's one database, so both open the same file.
''' </summary>
Public Enum BdItem
    BD
    Local
End Enum
