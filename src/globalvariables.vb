''' <summary>
''' Program-wide settings: the local app-data folder, and an update address that UPDATE_URL can
''' override.
''' </summary>
Module globalvariables

    Public localappdata As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
    Public updateurl As String = If(Environment.GetEnvironmentVariable("UPDATE_URL"), "https://vendor.example/downloads/version.txt")

End Module
