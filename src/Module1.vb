Module Module1

    'répertoire de sauvegarde du fichier de config
    Public repertoire As String = (Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\lecteur média\")
    'répertoire de sauvegarde de la config des thèmes
    Public repertoirebacup As String = (Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\lecteur média backup\")
    'répertoire de sauvegarde du fichier de config DE SYNChronisation
    Public repertoireSYNC As String = (Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\lecteur média SYNC\")
    'répertoire de sauvegarde du fichier de config du thème
    Public théme As String = (repertoire & "théme.txt")
    ''' <summary>
    ''' Form4 cancels its own closing while this equals 1, so reset it once removal ends.
    ''' </summary>
    Public dl As Integer = 0

    ''' <summary>
    ''' The theme folder and its selection file sit inside repertoire.
    ''' </summary>
    Public dostheme As String = (repertoire & "\Théme\")
    Public themeselect As String = (dostheme & "\Théme select.txt")
End Module
