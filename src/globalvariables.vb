Module globalvariables

    Public localappdata As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)

End Module
