''' <summary>
''' Two shared Single totals that TestStatistika reads when it loads.
''' </summary>
Module Module1
    Public spravne As Single
    Public spatne As Single

End Module
