Imports System.Text.RegularExpressions

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Start, versions and schemes: add, remove, write and refresh against the registry.
''' </summary>
Public Class VersionAndSchemeTests

    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test starts from the same freshly
    ''' written registry.
    ''' </summary>
    Public Sub New()
        WriteSchemes()
    End Sub

    ''' <summary>
    ''' The screen color of each scheme that WriteSchemes writes, by the name that the registry
    ''' gives back.
    ''' </summary>
    Private Shared ReadOnly ScreenColors As New Dictionary(Of String, Color)(StringComparer.OrdinalIgnoreCase) From {
        {"3", Color.FromArgb(255, 255, 128, 0)}, {"Night Shift", Color.FromArgb(0, 0, 51)},
        {"12", Color.FromArgb(51, 51, 51)}, {"7", Color.FromArgb(255, 255, 255)}}

    <Fact>
    Public Sub StartListsTheVersionsAndShowsTheFirstScheme()
        ' No window is skipped, because the program's own entry point creates the main window.
        Using dialogs As New DialogAnswers()
            ' Answers are handed out in the order windows appear: the about box first, then the
            ' main window.
            dialogs.Answer(Sub(about) ClickButton(about, "Done"))
            dialogs.Answer(
                Sub(window)
                    ' The title is expected to end with a three-part version number.
                    Assert.Matches("Version \d+\.\d+\.\d+$", window.Text)
                    Dim versions As ComboBox = CType(window.Controls.Find("cbProductList", True).Single(), ComboBox)
                    ' Version 8.0 and the key that is not a version must not be listed;
                    ' lowercasing and sorting keep the check independent of case and order.
                    Assert.Equal({"registryversion10.0", "registryversion11.0"}, versions.Items.Cast(Of String)().Select(Function(v) v.ToLowerInvariant()).OrderBy(Function(v) v))
                    Assert.Equal(0, versions.SelectedIndex)
                    ' The expected color is looked up by the first subkey name; ScreenColors
                    ' ignores case, so "Night Shift" matches however it comes back.
                    Dim firstScheme As String = Registry.CurrentUser.OpenSubKey(SchemesKey(CStr(versions.SelectedItem))).GetSubKeyNames()(0)
                    Dim grid As Control = window.Controls.Find("gridColorScheme", True).Single()
                    Assert.Equal(ScreenColors(firstScheme), grid.Controls.Find("rowcolScreenColor", False).Single().BackColor)
                    ' Exit has to dispose the window here; the answer runs inside the program's
                    ' message loop while the Invoke below is still running.
                    MenuItemOf(window, "File", "Exit").PerformClick()
                    Assert.True(window.IsDisposed)
                End Sub)
            GetType(FColorSchemeEditor).Assembly.EntryPoint.Invoke(Nothing, Nothing)
            ' A failed assertion inside an answer is caught and its window closed; it is only
            ' rethrown here, which also checks that both answers were used.
            dialogs.ThrowIfFailed()
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAVersionListsItsSchemesByLabelOrAsStored()
        Using editor As New Editor
            editor.ChooseVersion("RegistryVersion10.0")
            ' Sorting keeps the check independent of the registry's order; an unlabelled key keeps
            ' its own name, in lower case.
            Assert.Equal({"night shift", "System(3) - Forest"}, editor.Schemes.Items.Cast(Of String)().OrderBy(Function(s) s))
            Assert.Equal(0, editor.Schemes.SelectedIndex)

            editor.ChooseVersion("RegistryVersion11.0")
            Assert.Equal({"System(12) - Wonderland", "System(7) - Presentation"}, editor.Schemes.Items.Cast(Of String)().OrderBy(Function(s) s))
            ' The first table row is taken because the first scheme is the one shown after a
            ' version is chosen.
            Dim selected As String = CStr(editor.Table.Rows(0)("colSchemeName"))
            Assert.Equal(ScreenColors(selected), editor.Cell("rowcolScreenColor").BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub AVersionWithoutSchemesShowsNone()
        ' Version 12.0 exists but has no Schemes key under it.
        Registry.CurrentUser.CreateSubKey(InventorKey & "\RegistryVersion12.0").Close()
        Using editor As New Editor
            editor.ChooseVersion("RegistryVersion12.0")
            Assert.Empty(editor.Schemes.Items)
            Assert.Equal(0, editor.Table.Rows.Count)
            ' With no rows, the texture cell is expected to be blank.
            Assert.Equal("", editor.Cell("rowcolEnvironmentTexturePath").Text)

            ' No answers are queued, so this test expects Remove to open no question while the
            ' list is empty.
            editor.Click(editor.Find(Of Button)("cmdRemove"))
            Assert.Equal(0, editor.Table.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AddRefusesAnEmptyNameThenAddsAndSelectsTheScheme()
        Using editor As New Editor
            editor.ChooseVersion("RegistryVersion10.0")
            Dim refused As Boolean
            Dim added As Form = Nothing
            ' While the first answer clicks OK on an empty name, the timer answers the message box
            ' that opens from inside that click with the second action, so refused is already true
            ' when ClickButton returns.
            editor.Click(editor.Find(Of Button)("cmdAdd"),
                Sub(dialog)
                    added = dialog
                    ClickButton(dialog, "OK")
                    Assert.True(refused)
                    ' A refused name leaves the add dialog open, so the second OK can be tried in
                    ' the same window.
                    Assert.True(dialog.Visible)
                    AllControls(dialog).OfType(Of TextBox)().Single().Text = "Dusk"
                    ClickButton(dialog, "OK")
                End Sub,
                Sub(message)
                    refused = True
                    ClickButton(message, "OK")
                End Sub)
            Assert.True(added.IsDisposed)
            ' The new scheme is both selected in the list and stored in the table row at the same
            ' index.
            Assert.Equal("Dusk", editor.Schemes.SelectedItem)
            Assert.Equal("Dusk", editor.Table.Rows(editor.Schemes.SelectedIndex)("colSchemeName"))

            editor.Click(editor.Find(Of Button)("cmdWrite"))
            ' A new scheme is written with transparent black colors, zero line weights and an
            ' empty texture path.
            Assert.Equal("0,0,0,0", ReadValue("RegistryVersion10.0", "Dusk", "ScreenColor"))
            Assert.Equal(0, ReadValue("RegistryVersion10.0", "Dusk", "3DThinLine"))
            Assert.Equal("", ReadValue("RegistryVersion10.0", "Dusk", "EnvironmentTexturePath"))
        End Using
    End Sub

    <Fact>
    Public Sub RemoveDeletesTheSchemeOnlyWhenConfirmed()
        Using editor As New Editor
            editor.ChooseVersion("RegistryVersion10.0")
            editor.ChooseScheme("System(3) - Forest")
            Dim remove As Button = editor.Find(Of Button)("cmdRemove")

            ' Answering No must leave the list, the table and the registry unchanged.
            editor.Click(remove, Sub(question) ClickButton(question, "No"))
            Assert.Equal(2, editor.Schemes.Items.Count)
            Assert.Equal(2, editor.Table.Rows.Count)
            Assert.NotNull(ReadValue("RegistryVersion10.0", "3", "ScreenColor"))

            editor.Click(remove, Sub(question) ClickButton(question, "Yes"))
            Assert.Equal({"night shift"}, editor.Schemes.Items.Cast(Of String)())
            Assert.Equal("night shift", editor.Table.Rows.Cast(Of DataRow)().Single()("colSchemeName"))
            ' After Yes, the scheme's key is gone, so ReadValue gives Nothing.
            Assert.Null(ReadValue("RegistryVersion10.0", "3", "ScreenColor"))
        End Using
    End Sub

    ''' <summary>
    ''' Colors go back as "r,g,b,a" fractions with a decimal point, also where the culture writes a
    ''' comma; a missing color as transparent black; numbers and text as they were.
    ''' </summary>
    <Fact>
    Public Sub WriteStoresEverySchemeOfTheVersion()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' German formatting writes a decimal comma, which would run into the commas that separate
        ' channels; the finally block restores the culture for the tests that follow.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Using editor As New Editor
                editor.ChooseVersion("RegistryVersion10.0")
                editor.Click(editor.Find(Of Button)("cmdWrite"))
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        ' The value read as 0.5 is held as 128 and written back as 128 / 255 = 0.5019608, not 0.5.
        Assert.Equal("1,0.5019608,0,1", ReadValue("RegistryVersion10.0", "3", "ScreenColor"))
        Assert.Equal("0,1,0,0.2", ReadValue("RegistryVersion10.0", "3", "HighlightColor"))
        ' GridColor is missing from scheme 3 in the registry, so Write stores it as transparent
        ' black.
        Assert.Equal("0,0,0,0", ReadValue("RegistryVersion10.0", "3", "GridColor"))
        Assert.Equal(4, ReadValue("RegistryVersion10.0", "3", "3DThickLine"))
        Assert.Equal("C:\Textures\sky.dds", ReadValue("RegistryVersion10.0", "3", "EnvironmentTexturePath"))
        Assert.Equal("0,0,0.2,1", ReadValue("RegistryVersion10.0", "Night Shift", "ScreenColor"))
        Assert.Equal("", ReadValue("RegistryVersion10.0", "Night Shift", "EnvironmentTexturePath"))
        ' Only the chosen version is written, so version 11.0 still lacks GridColor.
        Assert.Null(ReadValue("RegistryVersion11.0", "12", "GridColor"))
    End Sub

    <Fact>
    Public Sub RefreshRereadsTheRegistry()
        Using editor As New Editor
            editor.ChooseVersion("RegistryVersion11.0")
            ' The registry is changed directly, behind the open window's back.
            WriteScheme("RegistryVersion11.0", CStr(editor.Table.Rows(0)("colSchemeName")), "ScreenColor", "0,1,0,1")
            editor.Click(editor.Menu("File", "Refresh"))
            ' The new color only appears because Refresh rereads the registry; the first row is
            ' still the scheme shown.
            Assert.Equal(Color.FromArgb(0, 255, 0), editor.Cell("rowcolScreenColor").BackColor)
        End Using
    End Sub

End Class
