''' <summary>
''' Exposes one public Boolean constant, fixed at True, to the whole project.
''' </summary>
Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
