''' <summary>
''' Backup > Registry Export and Import, through regedit's stand-in on PATH.
''' </summary>
Public Class RegistryFileTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh random folder for each test instance keeps export and import files from different
    ''' tests apart; Dispose deletes it recursively.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        WriteSchemes()
        Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub ExportWritesTheChosenVersionsSchemes()
        Dim file As String = Path.Combine(folder, "color schemes.reg")
        Using editor As New Editor
            editor.ChooseVersion("RegistryVersion10.0")
            ' The answer types the full path into the Save dialog, so the file lands in this
            ' test's folder.
            editor.Click(editor.Menu("Backup", "Registry Export"), ChooseFile(file, "Save"))
            ' The export is written by another process, so the file existing is not enough; the
            ' wait runs until the text holds the night shift scheme's key.
            WaitFor(Function() IO.File.Exists(file) AndAlso IO.File.ReadAllText(file).Contains("night shift]"))
        End Using
        Dim text As String = IO.File.ReadAllText(file)
        Assert.StartsWith("Windows Registry Editor Version 5.00", text)
        ' The key path is compared ignoring case, so the test does not depend on how the exported
        ' key names are cased.
        Assert.Contains("[HKEY_CURRENT_USER\" & SchemesKey("RegistryVersion10.0") & "\3]", text, StringComparison.OrdinalIgnoreCase)
        ' Colors are stored as strings, while line weights are exported as dwords and backslashes
        ' in strings are doubled.
        Assert.Contains("""ScreenColor""=""1,0.5,0,1""", text)
        Assert.Contains("""3DThinLine""=dword:00000002", text)
        Assert.Contains("""EnvironmentTexturePath""=""C:\\Textures\\sky.dds""", text)
        ' Only the chosen version is exported, so nothing from version 11.0 may appear.
        Assert.DoesNotContain("RegistryVersion11.0", text, StringComparison.OrdinalIgnoreCase)
    End Sub

    <Fact>
    Public Sub ImportAppliesTheFileAndRefreshShowsIt()
        Using editor As New Editor
            editor.ChooseVersion("RegistryVersion11.0")
            ' Which scheme comes first depends on the registry's order, so its stored name is read
            ' from the table rather than assumed.
            Dim shown As String = CStr(editor.Table.Rows(0)("colSchemeName"))
            Dim file As String = Path.Combine(folder, "edited.reg")
            Dim schemes As String = "[HKEY_CURRENT_USER\" & SchemesKey("RegistryVersion11.0") & "\"
            ' The file turns the first scheme green and adds scheme 4, whose texture path is the
            ' last value written.
            IO.File.WriteAllLines(file, {"Windows Registry Editor Version 5.00", "",
                schemes & shown & "]", """ScreenColor""=""0,1,0,1""", "",
                schemes & "4]", """ScreenColor""=""1,0,0,1""", """3DThinLine""=dword:00000003", """EnvironmentTexturePath""=""D:\\red.dds"""})

            editor.Click(editor.Menu("Backup", "Registry Import"), ChooseFile(file, "Open"))
            ' Import also runs in another process, so the wait is on scheme 4's last value before
            ' the others are checked.
            WaitFor(Function() ReadValue("RegistryVersion11.0", "4", "EnvironmentTexturePath") IsNot Nothing)
            Assert.Equal("0,1,0,1", ReadValue("RegistryVersion11.0", shown, "ScreenColor"))
            Assert.Equal(3, ReadValue("RegistryVersion11.0", "4", "3DThinLine"))

            ' Refresh rebuilds the list, so the added scheme can be chosen and each label shows its
            ' own scheme's values.
            editor.Click(editor.Menu("File", "Refresh"))
            Assert.Contains("System(4) - High Contrast", editor.Schemes.Items.Cast(Of String)())
            editor.ChooseScheme("System(4) - High Contrast")
            Assert.Equal(Color.FromArgb(255, 0, 0), editor.Cell("rowcolScreenColor").BackColor)
            ' The label for the first scheme is chosen from its stored name: "12" is labelled
            ' Wonderland, and otherwise "7" is labelled Presentation.
            editor.ChooseScheme(If(shown = "12", "System(12) - Wonderland", "System(7) - Presentation"))
            Assert.Equal(Color.FromArgb(0, 255, 0), editor.Cell("rowcolScreenColor").BackColor)
        End Using
    End Sub

End Class
