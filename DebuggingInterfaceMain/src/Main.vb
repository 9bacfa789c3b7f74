Namespace Global.Debugging_Interface
    Public Class Main
        Inherits Activities.CodeActivity

        Protected Overrides Sub Execute(context As Activities.CodeActivityContext)
            ' Only when this flag is set, relative paths then resolve against the application's
            ' base directory instead of the launch directory.
            If __Debugging_Interface.Main__.EnableCurrentDirectoryWrapper Then Environment.CurrentDirectory = AppContext.BaseDirectory
        End Sub
    End Class
End Namespace
