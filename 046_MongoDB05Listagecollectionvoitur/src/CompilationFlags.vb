' Declares one public Boolean constant, set to True, inside a module.
#Region "*** MongoDB_05 - Listage collection voiture BDD MongoDB_voitures_sport avec filtre ***"

Module CompilationFlags
    ''' <summary>
    ''' Being Const, its value is fixed at compile time.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
#End Region
