''' <summary>
''' The CAD program's color schemes, written by the tests into the registry of their own HOME.
''' </summary>
Friend Module TestRegistry

    Public Const InventorKey As String = "Software\Autodesk\Inventor"

    ''' <summary>
    ''' Versions 10.0 and 11.0 with their schemes, version 8.0 (too old to be listed) and a key
    ''' that is no version. Values that a scheme lacks are left out.
    ''' </summary>
    Public Sub WriteSchemes()
        Assert.EndsWith("test-home", Environment.GetEnvironmentVariable("HOME"))
        Registry.CurrentUser.DeleteSubKeyTree("Software\Autodesk", False)
        Registry.CurrentUser.CreateSubKey(InventorKey & "\Common").Close()
        WriteScheme("RegistryVersion8.0", "1", "ScreenColor", "0,0,1,1")
        WriteScheme("RegistryVersion10.0", "3", "ScreenColor", "1,0.5,0,1", "2DScreenColor", "0,0,1,1", "2DSheetColor", "0,1,0,1",
                    "HighlightColor", "0,1,0,0.2", "3DThinLine", 2, "3DThickLine", 4, "EnvironmentTexturePath", "C:\Textures\sky.dds")
        WriteScheme("RegistryVersion10.0", "Night Shift", "ScreenColor", "0,0,0.2,1")
        WriteScheme("RegistryVersion11.0", "12", "ScreenColor", "0.2,0.2,0.2,1")
        WriteScheme("RegistryVersion11.0", "7", "ScreenColor", "1,1,1,1")
    End Sub

    ''' <summary>
    ''' Writes a scheme's values, given as name and value in turn.
    ''' </summary>
    Public Sub WriteScheme(ByVal version As String, ByVal scheme As String, ByVal ParamArray values As Object())
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(SchemesKey(version) & "\" & scheme)
            For i As Integer = 0 To values.Length - 1 Step 2
                key.SetValue(CStr(values(i)), values(i + 1))
            Next
        End Using
    End Sub

    Public Function SchemesKey(ByVal version As String) As String
        Return InventorKey & "\" & version & "\System\Preferences\ColorSchemes\Schemes"
    End Function

    ''' <summary>
    ''' A value of a scheme, or Nothing where the scheme or the value is missing.
    ''' </summary>
    Public Function ReadValue(ByVal version As String, ByVal scheme As String, ByVal name As String) As Object
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(SchemesKey(version) & "\" & scheme)
            Return key?.GetValue(name)
        End Using
    End Function

End Module
