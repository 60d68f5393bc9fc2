' Handles the events of the color-scheme editor form. A vertical grid is bound to the ColorScheme
' table of dsSchemeColor, and a color swatch with an alpha slider edits the grid's focused Int32
' field. pnlBackground previews the current scheme's screen color. The current row is reached
' through BindingContext, and the row handlers first check that its Position is not -1. Adding and
' removing schemes keeps the table and lstSchemeList in step, removing also deletes the scheme's
' registry key under the selected product, and export and import run regedit.
Imports Microsoft.Win32

Partial Public Class FColorSchemeEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows either the 3D or the 2D document panel, following rad3DDocument, and repaints the
    ''' preview from the matching field of the current row. Any exception is swallowed, so on
    ''' failure the panels stay as last set.
    ''' </summary>
    Private Sub SetEditTargetType()
        Try
            If Me.rad3DDocument.Checked = True Then
                'enable 3d doc
                Me.Document2D.Visible = False
                Me.Document3D.Visible = True
                ' Position is -1 when there is no current row, for example once the table is
                ' empty, and the background is then left unchanged.
                If Me.BindingContext(Me.dsSchemeColor.ColorScheme).Position <> -1 Then
                    ' The 3D view previews colScreenColor, and the 2D view previews
                    ' col2DScreenColor.
                    Me.SetBackgroundColor(CType(Me.BindingContext(Me.dsSchemeColor.ColorScheme).Current.row, XMLSchemaColor.ColorSchemeRow).colScreenColor)
                End If
            Else
                'enable 2d doc
                Me.Document2D.Visible = True
                Me.Document3D.Visible = False
                If Me.BindingContext(Me.dsSchemeColor.ColorScheme).Position <> -1 Then
                    Me.SetBackgroundColor(CType(Me.BindingContext(Me.dsSchemeColor.ColorScheme).Current.row, XMLSchemaColor.ColorSchemeRow).col2DScreenColor)
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SetBackgroundColor(ByVal Color As Integer)
        ' Color is a packed ARGB integer, and its top byte becomes alpha, so &HFF000000
        ' (-16777216) is opaque black and 0 is fully transparent.
        pnlBackground.BackColor = System.Drawing.Color.FromArgb(Color)
    End Sub

    ''' <summary>
    ''' This runs while a cell is still being edited, so the preview follows the edit live. Either
    ''' screen-color field repaints the panel, whichever document type is showing.
    ''' </summary>
    Private Sub gridColorScheme_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraVerticalGrid.Events.CellValueChangedEventArgs) Handles gridColorScheme.CellValueChanging
        If e.Row.Properties.FieldName = "colScreenColor" Then
            SetBackgroundColor(e.Value)
        End If
        If e.Row.Properties.FieldName = "col2DScreenColor" Then
            SetBackgroundColor(e.Value)
        End If
    End Sub

    Private Sub rad3DDocument_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rad3DDocument.CheckedChanged
        Me.SetEditTargetType()
    End Sub

    Private Sub cmdWrite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdWrite.Click
        Me.WriteColorSchemes(Me.cbProductList.GetItemText(Me.cbProductList.SelectedItem))
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAdd.Click
        ' The new row is given only colSchemeName. The list entry is appended and selected to
        ' match the row added at the end of the table, and the dialog is disposed whether or not
        ' OK was pressed.
        Dim t As New FAddColorScheme
        If t.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim NewDataTableRow As XMLSchemaColor.ColorSchemeRow

            Dim tempColorSchemeDataTable As XMLSchemaColor.ColorSchemeDataTable = Me.dsSchemeColor.ColorScheme
            NewDataTableRow = CType(tempColorSchemeDataTable.NewRow(), XMLSchemaColor.ColorSchemeRow)

            NewDataTableRow.colSchemeName = t.txtNewColorStyleName.Text
            NewDataTableRow.EndEdit()
            tempColorSchemeDataTable.Rows.Add(NewDataTableRow)

            Me.lstSchemeList.Items.Add(t.txtNewColorStyleName.Text)
            Me.lstSchemeList.SelectedIndex = Me.lstSchemeList.Items.Count - 1
        End If
        t.Dispose()
    End Sub

    Private Sub gridColorScheme_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraVerticalGrid.Events.FocusedRowChangedEventArgs) Handles gridColorScheme.FocusedRowChanged
        If Me.ActivateColorEditor() Then
            If Me.BindingContext(Me.dsSchemeColor.ColorScheme).Position <> -1 Then
                ' The focused field holds a packed ARGB integer. For example, &H80FF0000 gives a
                ' red swatch and puts 128 on the slider.
                Me.pbColor.BackColor = System.Drawing.Color.FromArgb(Me.BindingContext(Me.dsSchemeColor.ColorScheme).Current.row(e.Row.Properties.FieldName))
                Me.trkAlpha.Value = System.Drawing.Color.FromArgb(Me.BindingContext(Me.dsSchemeColor.ColorScheme).Current.row(e.Row.Properties.FieldName)).A
            End If
        End If
    End Sub


    Private Sub trkAlpha_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles trkAlpha.Scroll
        If Me.BindingContext(Me.dsSchemeColor.ColorScheme).Position <> -1 Then
            ' This only rebuilds the swatch with the slider's alpha and its existing RGB. The
            ' dataset is written in trkAlpha_MouseUp, so dragging does not store every step.
            Me.pbColor.BackColor = System.Drawing.Color.FromArgb(Me.trkAlpha.Value, Me.pbColor.BackColor.R, Me.pbColor.BackColor.G, Me.pbColor.BackColor.B)
        End If
    End Sub

    Private Sub pbColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbColor.Click
        Me.ColorDialog.AllowFullOpen = True
        Me.ColorDialog.FullOpen = True

        If Me.BindingContext(Me.dsSchemeColor.ColorScheme).Position <> -1 Then
            Me.ColorDialog.Color = Me.pbColor.BackColor
            If Me.ColorDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The dialog has no alpha channel, so the chosen color takes the slider's alpha.
                Me.pbColor.BackColor = System.Drawing.Color.FromArgb(Me.trkAlpha.Value, Me.ColorDialog.Color)
                'write color to dataset
                Me.BindingContext(Me.dsSchemeColor.ColorScheme).Current.row(Me.gridColorScheme.FocusedRow.Properties.FieldName) = Me.pbColor.BackColor.ToArgb
                ' Only the two screen-color fields drive the preview panel. Other colors change
                ' just the swatch.
                If Me.gridColorScheme.FocusedRow.Properties.FieldName = "colScreenColor" Then
                    SetBackgroundColor(Me.pbColor.BackColor.ToArgb)
                End If
                If Me.gridColorScheme.FocusedRow.Properties.FieldName = "col2DScreenColor" Then
                    SetBackgroundColor(Me.pbColor.BackColor.ToArgb)
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Returns True only when a grid row is focused and its property type is named Int32, which is
    ''' the type of the color fields. In every other case it disables the swatch and slider and
    ''' resets them to transparent and 0, so no stale color stays visible.
    ''' </summary>
    Private Function ActivateColorEditor() As Boolean
        If Me.gridColorScheme.FocusedRow Is Nothing Then
            Me.pbColor.Enabled = False
            Me.trkAlpha.Enabled = False
            Me.pbColor.BackColor = System.Drawing.Color.FromArgb(0, 0, 0, 0)
            Me.trkAlpha.Value = 0
            Return False
        End If
        If Me.gridColorScheme.FocusedRow.Properties.RowType.Name = "Int32" Then
            Me.pbColor.Enabled = True
            Me.trkAlpha.Enabled = True
            Return True
        Else
            Me.pbColor.Enabled = False
            Me.trkAlpha.Enabled = False
            Me.pbColor.BackColor = System.Drawing.Color.FromArgb(0, 0, 0, 0)
            Me.trkAlpha.Value = 0
            Return False
        End If
    End Function

    Private Sub trkAlpha_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trkAlpha.MouseUp
        If Me.BindingContext(Me.dsSchemeColor.ColorScheme).Position <> -1 Then
            ' When the slider is released, the swatch color, including its new alpha, is committed
            ' to the focused field of the current row.
            Me.BindingContext(Me.dsSchemeColor.ColorScheme).Current.row(Me.gridColorScheme.FocusedRow.Properties.FieldName) = Me.pbColor.BackColor.ToArgb
        End If
    End Sub

    Private Sub cmdRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdRemove.Click
        ' With no current scheme row there is nothing to remove.
        If Me.BindingContext(Me.dsSchemeColor.ColorScheme).Position = -1 Then Exit Sub
        ' The path is relative to HKEY_CURRENT_USER and is built from the product text selected in
        ' cbProductList.
        Dim strSchemeBasePath As String = "Software\Autodesk\Inventor\" & Me.cbProductList.GetItemText(Me.cbProductList.SelectedItem) & "\System\Preferences\ColorSchemes\Schemes"

        ' Each scheme's registry subkey carries the scheme's name, so the name is read before the
        ' row is deleted.
        Dim strRegSubKey As String = CStr(Me.BindingContext(Me.dsSchemeColor.ColorScheme).Current.row("colSchemeName"))

        If MsgBox("Delete Color Scheme?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            'remove row from ds
            Dim table As XMLSchemaColor.ColorSchemeDataTable = Me.dsSchemeColor.ColorScheme
            table.Rows.Remove(Me.BindingContext(Me.dsSchemeColor.ColorScheme).Current.row)
            ' AcceptChanges leaves no pending deletion in the table, so the row is gone outright.
            table.AcceptChanges()

            'remove scheme name from listbox
            Me.lstSchemeList.Items.Remove(Me.lstSchemeList.SelectedItem)

            'delete registry entry
            Dim SchemesKey As Microsoft.Win32.RegistryKey
            Try
                SchemesKey = Registry.CurrentUser.OpenSubKey(strSchemeBasePath, True)
                ' DeleteSubKeyTree removes the scheme key together with all its values and
                ' subkeys. If opening or deleting fails, the exception is swallowed after the
                ' table and list have already changed.
                SchemesKey.DeleteSubKeyTree(strRegSubKey)
                SchemesKey.Close()
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim f As FAbout
        f = New FAbout
        f.TimerEnabled = False
        f.ShowDialog()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub mnuExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExport.Click
        Dim strSchemesKey As String = "HKEY_CURRENT_USER\Software\Autodesk\Inventor\" & Me.cbProductList.GetItemText(Me.cbProductList.SelectedItem) & "\System\Preferences\ColorSchemes\Schemes"
        Me.SaveFileDialog.Filter = "Registry Files |*.reg"
        If Me.SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' With "/e file key", regedit exports that key and everything below it to the chosen
            ' file. Both arguments are quoted to allow spaces, and the key needs its full hive
            ' name here, unlike the relative path used with Registry.CurrentUser.
            Dim s As String = "/e """ & Me.SaveFileDialog.FileName & """ """ & strSchemesKey & """"
            System.Diagnostics.Process.Start("regedit", s)
        End If
    End Sub

    Private Sub mnuImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImport.Click
        Me.OpenFileDialog.Filter = "Registry Files |*.reg"
        If Me.OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' regedit applies the file to the registry, as the .reg association does, and the grid
            ' is not reloaded here.
            System.Diagnostics.Process.Start("regedit", """" & Me.OpenFileDialog.FileName & """")
        End If
    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        ' Refresh reruns the product-change handler so that the schemes are reloaded for the
        ' selected product.
        Me.cbProductList_SelectedIndexChanged(sender, e)
    End Sub

End Class
