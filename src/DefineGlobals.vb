''' <summary>
''' Holds shared state for the whole program: a working folder path, a text field, ten favorite
''' slots and an item index.
''' </summary>
Public Module DefineGlobals
    ''' <summary>
    ''' The path ends with a backslash, so file names can be appended directly.
    ''' </summary>
    Public currdir As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Swift Font Viewer\"
    '--------- Designer Text ----------
    Public isokay As String
    '---------- ListBox Favorites ---------
    ''' <summary>
    ''' Unassigned slots stay Nothing.
    ''' </summary>
    Public favs1 As String
    Public favs2 As String
    Public favs3 As String
    Public favs4 As String
    Public favs5 As String
    Public favs6 As String
    Public favs7 As String
    Public favs8 As String
    Public favs9 As String
    Public favs10 As String
    Public curItem2 As Integer = 26
End Module
