' Lists the installed versions found in the current user's registry, loads each version's colour
' schemes into the ColorScheme table of dsSchemeColor, and writes that table back as registry
' values. Opening the form fills cbProductList. Choosing a version calls ReadColorSchemes, which
' rebuilds the table, and then fills lstSchemeList with one display name per row in the same
' order, so a list index also serves as a row position for the form's binding. Colours are kept in
' the table as packed ARGB integers and stored in the registry as text of four fractions.
' ColorFromString converts them on reading and StringFromColor on writing. The table is shared
' state: every read clears it, and WriteColorSchemes writes whatever rows it holds under the
' version name passed in.
Partial Public Class FColorSchemeEditor
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Runs once when the form opens: it sets the title, shows the about window, then lists the
    ''' versions to choose from.
    ''' </summary>
    Private Sub ColorSchemeEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Inventor Color Scheme Editor - Version " & FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMajorPart & "." & _
                    FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMinorPart & "." & _
                    FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileBuildPart
        ' ShowDialog blocks until the about window is closed, so the version list below is filled
        ' only after the user dismisses it.
        Dim x As New FAbout
        x.TimerEnabled = False
        x.ShowDialog()

        'Get Key of Inventor Stuff
        Dim InventorKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Autodesk\Inventor")
        ' Without the key there is no version to list, and the window stays empty.
        If InventorKey Is Nothing Then Exit Sub

        'Get Subkeys underneath inventor
        Dim SubKeys As String() = InventorKey.GetSubKeyNames
        ' Only subkeys named RegistryVersion... are offered as versions, and other subkeys under
        ' the Inventor key are skipped. Registry names are compared without case.
        For i As Integer = 0 To SubKeys.GetUpperBound(0)
            If SubKeys(i).StartsWith("RegistryVersion", StringComparison.OrdinalIgnoreCase) Then
                ' The prefix is 15 characters long, so the rest of the name is parsed by Val,
                ' which reads leading digits and a period whatever the culture:
                ' "RegistryVersion10.0" gives 10 and is kept, "RegistryVersion8.0" gives 8 and is
                ' skipped, and a suffix that starts with no digit gives 0 and is skipped too.
                Dim Version As Double = Val(SubKeys(i).Substring(15))
                'Include only version 9 or above
                If Version >= 9.0 Then
                    ' The whole subkey name is listed, not the parsed number, because
                    ' ReadColorSchemes puts the selected text straight into the registry path.
                    cbProductList.Items.Add(SubKeys(i))
                End If
            End If
        Next
        ' The key is closed only on this path; the early exit above leaves nothing open to close.
        InventorKey.Close()

        ' Setting the index raises SelectedIndexChanged, which loads the schemes of the first
        ' listed version, where one is listed.
        If cbProductList.Items.Count > 0 Then cbProductList.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Rebuilds the ColorScheme table from the Schemes key of the given version: one row per scheme
    ''' subkey, with colours converted to packed integers by ColorFromString, and the table left
    ''' with no pending changes. It is called from cbProductList_SelectedIndexChanged, which builds
    ''' the scheme list from the rows this leaves behind.
    ''' </summary>
    Private Sub ReadColorSchemes(ByVal Product As String)
        Dim ColorSchemeTable As XMLSchemaColor.ColorSchemeDataTable = dsSchemeColor.ColorScheme
        Dim SchemeRow As XMLSchemaColor.ColorSchemeRow
        ' Clearing first keeps rows from a previously selected version from piling up, and leaves
        ' the table empty if this version has no Schemes key.
        ColorSchemeTable.Rows.Clear()

        Dim SchemesKey As Microsoft.Win32.RegistryKey
        ' Product is the full subkey name chosen in cbProductList, such as RegistryVersion10.0, so
        ' the path points inside that version's own preferences.
        Dim SchemesKeyPath As String = "Software\Autodesk\Inventor\" & Product & "\System\Preferences\ColorSchemes\Schemes"

        SchemesKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(SchemesKeyPath)
        ' A version with no Schemes key yields an empty table, and the scheme list built from it
        ' stays empty.
        If Not SchemesKey Is Nothing Then
            Dim schemes As String() = SchemesKey.GetSubKeyNames
            ' Rows are added in the order GetSubKeyNames returns the names, and the scheme list
            ' later relies on that same order.
            For i As Integer = 0 To schemes.GetUpperBound(0)
                ' The scheme key is opened once and closed below, so that a later read sees what
                ' another program, such as regedit, has changed meanwhile.
                Dim SchemeKey As Microsoft.Win32.RegistryKey = SchemesKey.OpenSubKey(schemes(i))
                ' NewRow gives a detached row carrying the table's column defaults; it joins the
                ' table only at Rows.Add below.
                SchemeRow = ColorSchemeTable.NewRow
                ' The key name is kept as the row's name because WriteColorSchemes appends it to
                ' the Schemes path to find the same key again.
                SchemeRow.colSchemeName = schemes(i)
                ' GetValue returns Nothing for a value that is absent, and ColorFromString turns
                ' that into 0, fully transparent black, so a scheme holding fewer values still
                ' loads.
                SchemeRow.col2DBottomScreenColor = Me.ColorFromString(SchemeKey.GetValue("2DBottomScreenColor"))
                SchemeRow.col2DHighlightColor = Me.ColorFromString(SchemeKey.GetValue("2DHighlightColor"))
                SchemeRow.col2DPrimarySelectColor = Me.ColorFromString(SchemeKey.GetValue("2DPrimarySelectColor"))
                SchemeRow.col2DScreenColor = Me.ColorFromString(SchemeKey.GetValue("2DScreenColor"))
                SchemeRow.col2DSheetBorderColor = Me.ColorFromString(SchemeKey.GetValue("2DSheetBorderColor"))
                SchemeRow.col2DSheetColor = Me.ColorFromString(SchemeKey.GetValue("2DSheetColor"))
                SchemeRow.col2DTopScreenColor = Me.ColorFromString(SchemeKey.GetValue("2DTopScreenColor"))
                ' The line weights and the texture path below are copied as stored, without colour
                ' conversion, and are written back the same way. A missing texture path is read as
                ' empty text, the column's default.
                SchemeRow.col3DThickLine = SchemeKey.GetValue("3DThickLine")
                SchemeRow.col3DThinLine = SchemeKey.GetValue("3DThinLine")
                SchemeRow.colAddPreviewColor = Me.ColorFromString(SchemeKey.GetValue("AddPreviewColor"))
                SchemeRow.colBackgroundComponentColor = Me.ColorFromString(SchemeKey.GetValue("BackgroundComponentColor"))
                SchemeRow.colBBoxEdgeColor = Me.ColorFromString(SchemeKey.GetValue("BBoxEdgeColor"))
                SchemeRow.colBBoxShadedColor = Me.ColorFromString(SchemeKey.GetValue("BBoxShadedColor"))
                SchemeRow.colBottomScreenColor = Me.ColorFromString(SchemeKey.GetValue("BottomScreenColor"))
                SchemeRow.colConstrainConstructionColor = Me.ColorFromString(SchemeKey.GetValue("ConstrainConstructionColor"))
                SchemeRow.colConstrainCurveColor = Me.ColorFromString(SchemeKey.GetValue("ConstrainCurveColor"))
                SchemeRow.colCutPreviewColor = Me.ColorFromString(SchemeKey.GetValue("CutPreviewColor"))
                SchemeRow.colDimensionColor = Me.ColorFromString(SchemeKey.GetValue("DimensionColor"))
                SchemeRow.colDOFFixedColor = Me.ColorFromString(SchemeKey.GetValue("DOFFixedColor"))
                SchemeRow.colDOFFreeColor = Me.ColorFromString(SchemeKey.GetValue("DOFFreeColor"))
                SchemeRow.colDrivenDimensionColor = Me.ColorFromString(SchemeKey.GetValue("DrivenDimensionColor"))
                SchemeRow.colEnabledInactiveComponentColor = Me.ColorFromString(SchemeKey.GetValue("EnabledInactiveComponentColor"))
                SchemeRow.colEnvironmentTexturePath = SchemeKey.GetValue("EnvironmentTexturePath", "")
                SchemeRow.colFullConstrainConstructionColor = Me.ColorFromString(SchemeKey.GetValue("FullConstrainConstructionColor"))
                SchemeRow.colFullConstrainCurveColor = Me.ColorFromString(SchemeKey.GetValue("FullConstrainCurveColor"))
                SchemeRow.colGridColor = Me.ColorFromString(SchemeKey.GetValue("GridColor"))
                SchemeRow.colHighlightColor = Me.ColorFromString(SchemeKey.GetValue("HighlightColor"))
                SchemeRow.colIntersectPreviewColor = Me.ColorFromString(SchemeKey.GetValue("IntersectPreviewColor"))
                SchemeRow.colMeasureColor = Me.ColorFromString(SchemeKey.GetValue("MeasureColor"))
                SchemeRow.colOverConstrainConstructionColor = Me.ColorFromString(SchemeKey.GetValue("OverConstrainConstructionColor"))
                SchemeRow.colOverConstrainCurveColor = Me.ColorFromString(SchemeKey.GetValue("OverConstrainCurveColor"))
                SchemeRow.colPrimarySelectColor = Me.ColorFromString(SchemeKey.GetValue("PrimarySelectColor"))
                SchemeRow.colReferenceCurveColor = Me.ColorFromString(SchemeKey.GetValue("ReferenceCurveColor"))
                SchemeRow.colReticleColor = Me.ColorFromString(SchemeKey.GetValue("ReticleColor"))
                SchemeRow.colScreenColor = Me.ColorFromString(SchemeKey.GetValue("ScreenColor"))
                SchemeRow.colSecondarySelectColor = Me.ColorFromString(SchemeKey.GetValue("SecondarySelectColor"))
                SchemeRow.colSickColor = Me.ColorFromString(SchemeKey.GetValue("SickColor"))
                SchemeRow.colSketchPreviewColor = Me.ColorFromString(SchemeKey.GetValue("SketchPreviewColor"))
                SchemeRow.colTopScreenColor = Me.ColorFromString(SchemeKey.GetValue("TopScreenColor"))
                SchemeRow.colTriadOriginColor = Me.ColorFromString(SchemeKey.GetValue("TriadOriginColor"))
                SchemeRow.colTriadUnselectableColor = Me.ColorFromString(SchemeKey.GetValue("TriadUnselectableColor"))
                SchemeRow.colTriadXColor = Me.ColorFromString(SchemeKey.GetValue("TriadXColor"))
                SchemeRow.colTriadYColor = Me.ColorFromString(SchemeKey.GetValue("TriadYColor"))
                SchemeRow.colTriadZColor = Me.ColorFromString(SchemeKey.GetValue("TriadZColor"))
                SchemeRow.colUnderConstrainConstructionColor = Me.ColorFromString(SchemeKey.GetValue("UnderConstrainConstructionColor"))
                SchemeRow.colUnderConstrainCurveColor = Me.ColorFromString(SchemeKey.GetValue("UnderConstrainCurveColor"))
                SchemeRow.colWorkFeatureColor = Me.ColorFromString(SchemeKey.GetValue("WorkFeatureColor"))
                SchemeRow.colInclusiveSelectionColor = Me.ColorFromString(SchemeKey.GetValue("InclusiveSelectionColor"))
                SchemeRow.colExclusiveSelectionColor = Me.ColorFromString(SchemeKey.GetValue("ExclusiveSelectionColor"))
                SchemeRow.colWorkPlaneColor = Me.ColorFromString(SchemeKey.GetValue("WorkPlaneColor"))
                SchemeRow.colWorkPlaneBackColor = Me.ColorFromString(SchemeKey.GetValue("WorkPlaneBackColor"))
                SchemeRow.colSupplementalSelectColor = Me.ColorFromString(SchemeKey.GetValue("SupplementalSelectColor"))
                SchemeRow.colAuxiliarySelectColor = Me.ColorFromString(SchemeKey.GetValue("AuxiliarySelectColor"))
                'Sheet Metal specific settings color
                SchemeRow.colBendGlyphColor = Me.ColorFromString(SchemeKey.GetValue("BendGlyphColor"))
                SchemeRow.colBendGlyphBorderColor = Me.ColorFromString(SchemeKey.GetValue("BendGlyphBorderColor"))
                SchemeRow.colBendOrderGlyphColor = Me.ColorFromString(SchemeKey.GetValue("BendOrderGlyphColor"))
                SchemeRow.colBendOrderGlyphBorderColor = Me.ColorFromString(SchemeKey.GetValue("BendOrderGlyphBorderColor"))
                SchemeRow.colCornerGlyphColor = Me.ColorFromString(SchemeKey.GetValue("CornerGlyphColor"))
                SchemeRow.colCornerGlyphBorderColor = Me.ColorFromString(SchemeKey.GetValue("CornerGlyphBorderColor"))
                SchemeRow.colGlyphEditColor = Me.ColorFromString(SchemeKey.GetValue("GlyphEditColor"))
                SchemeRow.colGlyphEditBorderColor = Me.ColorFromString(SchemeKey.GetValue("GlyphEditBorderColor"))
                SchemeRow.colGlyphBorderColor = Me.ColorFromString(SchemeKey.GetValue("GlyphBorderColor"))
                SchemeRow.colTransientSurfaceColor = Me.ColorFromString(SchemeKey.GetValue("TransientSurfaceColor"))
                SchemeRow.colFlatPatternWireColor = Me.ColorFromString(SchemeKey.GetValue("FlatPatternWireColor"))
                SchemeRow.colPunchWireColor = Me.ColorFromString(SchemeKey.GetValue("PunchWireColor"))
                SchemeRow.colRollWireColor = Me.ColorFromString(SchemeKey.GetValue("RollWireColor"))
                'Version 10 additions
                SchemeRow.colTertiarySelectColor = Me.ColorFromString(SchemeKey.GetValue("TertiarySelectColor"))
                SchemeRow.colConstructionFaceColor = Me.ColorFromString(SchemeKey.GetValue("ConstructionFaceColor"))
                SchemeRow.colConstructionEdgeColor = Me.ColorFromString(SchemeKey.GetValue("ConstructionEdgeColor"))
                SchemeRow.colInteroperabilityMatchedColor = Me.ColorFromString(SchemeKey.GetValue("InteroperabilityMatchedColor"))
                SchemeRow.colInteroperabilityUpdatedColor = Me.ColorFromString(SchemeKey.GetValue("InteroperabilityUpdatedColor"))
                SchemeRow.colInteroperabilityDeletedColor = Me.ColorFromString(SchemeKey.GetValue("InteroperabilityDeletedColor"))
                SchemeRow.colInteroperabilityOrphanedColor = Me.ColorFromString(SchemeKey.GetValue("InteroperabilityOrphanedColor"))
                'added in version 10
                SchemeKey.Close()
                ' EndEdit ends the edit on the filled row before it is added, so the table
                ' receives it with every column already set.
                SchemeRow.EndEdit()
                ColorSchemeTable.Rows.Add(SchemeRow)
            Next
            SchemesKey.Close()
        End If
        ' AcceptChanges marks every added row as unchanged, so the freshly read data counts as the
        ' baseline and later edits are the only pending changes.
        ColorSchemeTable.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Writes every row of the ColorScheme table under the given version's Schemes key, one subkey
    ''' per row named after colSchemeName. Existing schemes have their values overwritten and new
    ''' names get new keys. Scheme keys with no matching row, and values not listed here, are left
    ''' as they are.
    ''' </summary>
    Private Sub WriteColorSchemes(ByVal Product As String)
        Dim RegistryNewKey As Microsoft.Win32.RegistryKey
        ' The trailing backslash lets the scheme name be appended directly to form the full subkey
        ' path.
        Dim RegistryKeyString As String = "Software\Autodesk\Inventor\" & Product & "\System\Preferences\ColorSchemes\Schemes\"
        Dim drow As XMLSchemaColor.ColorSchemeRow
        For Each drow In dsSchemeColor.ColorScheme
            ' CreateSubKey returns the key opened for writing and creates every missing level of
            ' the path, including the Schemes key itself for a version that had none.
            RegistryNewKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RegistryKeyString & drow.colSchemeName)
            ' Each colour goes through StringFromColor, the inverse of the read, so a value
            ' written here is read back by ColorFromString as the same integer.
            RegistryNewKey.SetValue("2DBottomScreenColor", Me.StringFromColor(drow.col2DBottomScreenColor))
            RegistryNewKey.SetValue("2DHighlightColor", Me.StringFromColor(drow.col2DHighlightColor))
            RegistryNewKey.SetValue("2DPrimarySelectColor", Me.StringFromColor(drow.col2DPrimarySelectColor))
            RegistryNewKey.SetValue("2DScreenColor", Me.StringFromColor(drow.col2DScreenColor))
            RegistryNewKey.SetValue("2DSheetBorderColor", Me.StringFromColor(drow.col2DSheetBorderColor))
            RegistryNewKey.SetValue("2DSheetColor", Me.StringFromColor(drow.col2DSheetColor))
            RegistryNewKey.SetValue("2DTopScreenColor", Me.StringFromColor(drow.col2DTopScreenColor))
            RegistryNewKey.SetValue("3DThickLine", drow.col3DThickLine)
            RegistryNewKey.SetValue("3DThinLine", drow.col3DThinLine)
            RegistryNewKey.SetValue("AddPreviewColor", Me.StringFromColor(drow.colAddPreviewColor))
            RegistryNewKey.SetValue("BackgroundComponentColor", Me.StringFromColor(drow.colBackgroundComponentColor))
            RegistryNewKey.SetValue("BBoxEdgeColor", Me.StringFromColor(drow.colBBoxEdgeColor))
            RegistryNewKey.SetValue("BBoxShadedColor", Me.StringFromColor(drow.colBBoxShadedColor))
            RegistryNewKey.SetValue("BottomScreenColor", Me.StringFromColor(drow.colBottomScreenColor))
            RegistryNewKey.SetValue("ConstrainConstructionColor", Me.StringFromColor(drow.colConstrainConstructionColor))
            RegistryNewKey.SetValue("ConstrainCurveColor", Me.StringFromColor(drow.colConstrainCurveColor))
            RegistryNewKey.SetValue("CutPreviewColor", Me.StringFromColor(drow.colCutPreviewColor))
            RegistryNewKey.SetValue("DimensionColor", Me.StringFromColor(drow.colDimensionColor))
            RegistryNewKey.SetValue("DOFFixedColor", Me.StringFromColor(drow.colDOFFixedColor))
            RegistryNewKey.SetValue("DOFFreeColor", Me.StringFromColor(drow.colDOFFreeColor))
            RegistryNewKey.SetValue("DrivenDimensionColor", Me.StringFromColor(drow.colDrivenDimensionColor))
            RegistryNewKey.SetValue("EnabledInactiveComponentColor", Me.StringFromColor(drow.colEnabledInactiveComponentColor))
            ' The texture path is written as text even when empty, matching the empty default used
            ' when it was read.
            RegistryNewKey.SetValue("EnvironmentTexturePath", drow.colEnvironmentTexturePath)
            RegistryNewKey.SetValue("FullConstrainConstructionColor", Me.StringFromColor(drow.colFullConstrainConstructionColor))
            RegistryNewKey.SetValue("FullConstrainCurveColor", Me.StringFromColor(drow.colFullConstrainCurveColor))
            RegistryNewKey.SetValue("GridColor", Me.StringFromColor(drow.colGridColor))
            RegistryNewKey.SetValue("HighlightColor", Me.StringFromColor(drow.colHighlightColor))
            RegistryNewKey.SetValue("IntersectPreviewColor", Me.StringFromColor(drow.colIntersectPreviewColor))
            RegistryNewKey.SetValue("MeasureColor", Me.StringFromColor(drow.colMeasureColor))
            RegistryNewKey.SetValue("OverConstrainConstructionColor", Me.StringFromColor(drow.colOverConstrainConstructionColor))
            RegistryNewKey.SetValue("OverConstrainCurveColor", Me.StringFromColor(drow.colOverConstrainCurveColor))
            RegistryNewKey.SetValue("PrimarySelectColor", Me.StringFromColor(drow.colPrimarySelectColor))
            RegistryNewKey.SetValue("ReferenceCurveColor", Me.StringFromColor(drow.colReferenceCurveColor))
            RegistryNewKey.SetValue("ReticleColor", Me.StringFromColor(drow.colReticleColor))
            RegistryNewKey.SetValue("ScreenColor", Me.StringFromColor(drow.colScreenColor))
            RegistryNewKey.SetValue("SecondarySelectColor", Me.StringFromColor(drow.colSecondarySelectColor))
            RegistryNewKey.SetValue("SickColor", Me.StringFromColor(drow.colSickColor))
            RegistryNewKey.SetValue("SketchPreviewColor", Me.StringFromColor(drow.colSketchPreviewColor))
            RegistryNewKey.SetValue("TopScreenColor", Me.StringFromColor(drow.colTopScreenColor))
            RegistryNewKey.SetValue("TriadOriginColor", Me.StringFromColor(drow.colTriadOriginColor))
            RegistryNewKey.SetValue("TriadUnselectableColor", Me.StringFromColor(drow.colTriadUnselectableColor))
            RegistryNewKey.SetValue("TriadXColor", Me.StringFromColor(drow.colTriadXColor))
            RegistryNewKey.SetValue("TriadYColor", Me.StringFromColor(drow.colTriadYColor))
            RegistryNewKey.SetValue("TriadZColor", Me.StringFromColor(drow.colTriadZColor))
            RegistryNewKey.SetValue("UnderConstrainConstructionColor", Me.StringFromColor(drow.colUnderConstrainConstructionColor))
            RegistryNewKey.SetValue("UnderConstrainCurveColor", Me.StringFromColor(drow.colUnderConstrainCurveColor))
            RegistryNewKey.SetValue("WorkFeatureColor", Me.StringFromColor(drow.colWorkFeatureColor))
            RegistryNewKey.SetValue("InclusiveSelectionColor", Me.StringFromColor(drow.colInclusiveSelectionColor))
            RegistryNewKey.SetValue("ExclusiveSelectionColor", Me.StringFromColor(drow.colExclusiveSelectionColor))
            RegistryNewKey.SetValue("WorkPlaneColor", Me.StringFromColor(drow.colWorkPlaneColor))
            RegistryNewKey.SetValue("WorkPlaneBackColor", Me.StringFromColor(drow.colWorkPlaneBackColor))
            RegistryNewKey.SetValue("SupplementalSelectColor", Me.StringFromColor(drow.colSupplementalSelectColor))
            RegistryNewKey.SetValue("AuxiliarySelectColor", Me.StringFromColor(drow.colAuxiliarySelectColor))
            'Sheet Metal specific settings color
            RegistryNewKey.SetValue("BendGlyphColor", Me.StringFromColor(drow.colBendGlyphColor))
            RegistryNewKey.SetValue("BendGlyphBorderColor", Me.StringFromColor(drow.colBendGlyphBorderColor))
            RegistryNewKey.SetValue("BendOrderGlyphColor", Me.StringFromColor(drow.colBendOrderGlyphColor))
            RegistryNewKey.SetValue("BendOrderGlyphBorderColor", Me.StringFromColor(drow.colBendOrderGlyphBorderColor))
            RegistryNewKey.SetValue("CornerGlyphColor", Me.StringFromColor(drow.colCornerGlyphColor))
            RegistryNewKey.SetValue("CornerGlyphBorderColor", Me.StringFromColor(drow.colCornerGlyphBorderColor))
            RegistryNewKey.SetValue("GlyphEditColor", Me.StringFromColor(drow.colGlyphEditColor))
            RegistryNewKey.SetValue("GlyphEditBorderColor", Me.StringFromColor(drow.colGlyphEditBorderColor))
            RegistryNewKey.SetValue("GlyphBorderColor", Me.StringFromColor(drow.colGlyphBorderColor))
            RegistryNewKey.SetValue("TransientSurfaceColor", Me.StringFromColor(drow.colTransientSurfaceColor))
            RegistryNewKey.SetValue("FlatPatternWireColor", Me.StringFromColor(drow.colFlatPatternWireColor))
            RegistryNewKey.SetValue("PunchWireColor", Me.StringFromColor(drow.colPunchWireColor))
            RegistryNewKey.SetValue("RollWireColor", Me.StringFromColor(drow.colRollWireColor))
            'Version 10 additions
            RegistryNewKey.SetValue("TertiarySelectColor", Me.StringFromColor(drow.colTertiarySelectColor))
            RegistryNewKey.SetValue("ConstructionFaceColor", Me.StringFromColor(drow.colConstructionFaceColor))
            RegistryNewKey.SetValue("ConstructionEdgeColor", Me.StringFromColor(drow.colConstructionEdgeColor))
            RegistryNewKey.SetValue("InteroperabilityMatchedColor", Me.StringFromColor(drow.colInteroperabilityMatchedColor))
            RegistryNewKey.SetValue("InteroperabilityUpdatedColor", Me.StringFromColor(drow.colInteroperabilityUpdatedColor))
            RegistryNewKey.SetValue("InteroperabilityDeletedColor", Me.StringFromColor(drow.colInteroperabilityDeletedColor))
            RegistryNewKey.SetValue("InteroperabilityOrphanedColor", Me.StringFromColor(drow.colInteroperabilityOrphanedColor))
            'added in version 10
            RegistryNewKey.Close()
        Next
    End Sub

    ''' <summary>
    ''' Runs each time a version is chosen, including when Load sets the first index: it reloads the
    ''' table for that version, rebuilds the scheme list and selects the first scheme.
    ''' </summary>
    Private Sub cbProductList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbProductList.SelectedIndexChanged
        ' GetItemText returns the listed subkey name, which ReadColorSchemes uses as the version
        ' segment of the registry path.
        Me.ReadColorSchemes(cbProductList.GetItemText(cbProductList.SelectedItem))
        Me.lstSchemeList.Items.Clear()
        ' Exactly one list item is added per row, in row order, whatever the display text, so list
        ' index i always names table row i and lstSchemeList_SelectedIndexChanged can use the
        ' index as the binding position.
        For i As Integer = 0 To dsSchemeColor.ColorScheme.Rows.Count - 1
            Dim Name As String = dsSchemeColor.ColorScheme.Rows(i)("colSchemeName").ToString
            ' A numeric scheme key name is turned into a whole number with no decimals, no digit
            ' grouping and no leading zero, so names like "3" and "12" match the cases below. Other
            ' names are kept as they are.
            Dim SchemeName As String = If(IsNumeric(Name), FormatNumber(Name, 0, TriState.False, TriState.False, TriState.False), Name)
            ' Known numeric names get a fixed display label, such as "System(3) - Forest" for a
            ' key named 3 or 03; the label is for display only and the row keeps its key name.
            Select Case SchemeName
                Case "3"
                    Me.lstSchemeList.Items.Add("System(3) - Forest")
                Case "4"
                    Me.lstSchemeList.Items.Add("System(4) - High Contrast")
                Case "7"
                    Me.lstSchemeList.Items.Add("System(7) - Presentation")
                Case "9"
                    Me.lstSchemeList.Items.Add("System(9) - Sky")
                Case "5"
                    Me.lstSchemeList.Items.Add("System(5) - Millennium")
                Case "12"
                    Me.lstSchemeList.Items.Add("System(12) - Wonderland")
                Case "10"
                    Me.lstSchemeList.Items.Add("System(10) - Winter Day")
                Case "11"
                    Me.lstSchemeList.Items.Add("System(11) - Winter Night")
                Case "1"
                    Me.lstSchemeList.Items.Add("System(1) - Deep Blue")
                Case Else
                    ' Any other name, including a numeric one without a label such as 02 or 2, is
                    ' shown exactly as stored in the row, not in the reformatted form.
                    Me.lstSchemeList.Items.Add(dsSchemeColor.ColorScheme.Rows(i)("colSchemeName"))
            End Select
        Next
        ' Selecting the first item moves the binding to the first row through
        ' lstSchemeList_SelectedIndexChanged. A version without schemes selects none.
        If Me.lstSchemeList.Items.Count > 0 Then Me.lstSchemeList.SelectedIndex = 0
        ' The 3D option is checked again after every version change, so the radio choice does not
        ' carry over from the previous version.
        Me.rad3DDocument.Checked = True
    End Sub

    ''' <summary>
    ''' Parses text of four comma-separated fractions in the order red, green, blue, alpha, such as
    ''' "1,0.5,0,1", into a packed ARGB integer. Each part is scaled by 255 and rounded by CInt,
    ''' which rounds halves to even, so 0.5 gives 127.5 and then 128. Abs turns a negative part
    ''' positive. FromArgb accepts only 0 to 255, so each part must lie between -1 and 1.
    ''' </summary>
    Private Function ColorFromString(ByVal ColorString As String) As Integer
        ' Absent values arrive as Nothing and give 0, the integer of transparent black.
        If ColorString Is Nothing Then
            Return System.Drawing.Color.FromArgb(0, 0, 0, 0).ToArgb
        End If
        ' Val reads each part with a period as the decimal point, so the stored text must use
        ' periods, as StringFromColor writes them.
        Dim colorarray As String() = ColorString.Split(","c)

        Dim Red As Integer = Math.Abs(CInt(Val(colorarray(0)) * 255))
        Dim Green As Integer = Math.Abs(CInt(Val(colorarray(1)) * 255))
        Dim Blue As Integer = Math.Abs(CInt(Val(colorarray(2)) * 255))
        Dim Alpha As Integer = Math.Abs(CInt(Val(colorarray(3)) * 255))
        ' ToArgb puts alpha in the top byte, so an opaque colour is a negative integer: A=255,
        ' R=255, G=0, B=0 gives &HFFFF0000, which is -65536.
        Return System.Drawing.Color.FromArgb(Alpha, Red, Green, Blue).ToArgb
    End Function

    Private Function StringFromColor(ByVal ColorInteger As Integer) As String
        ' FromArgb with one integer unpacks the four bytes packed by ColorFromString, taking alpha
        ' from the top byte.
        Dim TempColor As System.Drawing.Color = System.Drawing.Color.FromArgb(ColorInteger)
        ' Writes the inverse of ColorFromString in the same order, red, green, blue, alpha, so
        ' alpha comes last here even though the integer holds it first. For example R=255, G=128,
        ' B=0, A=255 gives "1,0.5019608,0,1". A component read as 0.5 comes back as 128/255, so a
        ' read and write cycle can change the stored text even if the colour was never edited.
        ' The fractions are written with a decimal point whatever the culture, as Val reads them.
        Return CSng(TempColor.R / 255).ToString(Globalization.CultureInfo.InvariantCulture) & "," & CSng(TempColor.G / 255).ToString(Globalization.CultureInfo.InvariantCulture) & "," & CSng(TempColor.B / 255).ToString(Globalization.CultureInfo.InvariantCulture) & "," & CSng(TempColor.A / 255).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Moves the form's binding for the ColorScheme table to the row at the selected list index,
    ''' relying on the one-to-one order built in cbProductList_SelectedIndexChanged.
    ''' </summary>
    Private Sub lstSchemeList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSchemeList.SelectedIndexChanged
        Me.BindingContext(dsSchemeColor.ColorScheme).Position = lstSchemeList.SelectedIndex
        ' SetEditTargetType is called only after the position has moved, so anything it reads
        ' through the binding already belongs to the newly selected scheme.
        SetEditTargetType()
    End Sub

End Class
