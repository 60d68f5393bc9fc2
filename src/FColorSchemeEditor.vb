' Holds the constructor, disposal logic and control fields of a Windows Forms dialog. Its controls
' are a list box, a combo box, a DevExpress vertical grid, buttons, a color dialog, a picture box,
' a track bar, open and save file dialogs and a classic main menu. The grid's editor rows and
' category rows are declared as fields too, so code in the class can address any single row
' directly. Every field is WithEvents, so methods of the class can attach to its events through
' Handles clauses. Option Strict Off permits late binding and implicit narrowing conversions in
' this class, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Math
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraVerticalGrid.Events
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils

Partial Public Class FColorSchemeEditor
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' MyBase.New runs first so the Form's window machinery exists before InitializeComponent
    ''' creates and assigns the control fields below. Until that call returns, those fields are
    ''' Nothing, so any code added here that touches them must come after it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' A true disposing flag means the call came through Dispose() rather than the finalizer,
        ' so managed objects may still be released safely here. On the finalizer path the
        ' container is skipped because its members may already have been collected.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths, whether or not the container existed, so the form's
        ' own window handle is always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because this field is declared WithEvents, assigning a new XMLSchemaColor object to it moves
    ''' any Handles-bound event handlers to the new object automatically.
    ''' </summary>
    Friend WithEvents dsSchemeColor As XMLSchemaColor

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdAdd As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The list box, the repository items and the grid are Private while most other controls are
    ''' Friend. Only code inside this class can reach them, whereas Friend members are visible to
    ''' the whole assembly.
    ''' </summary>
    Private WithEvents lstSchemeList As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents cbProductList As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Repository items are DevExpress editor templates rather than live controls. A grid row that
    ''' references one gets that editor for its cell, so one color, spin or text item can serve many
    ''' rows at once.
    ''' </summary>
    Private WithEvents RepositoryItemColorEdit As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Private WithEvents RepositoryItemSpinEdit As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents pnlBackground As System.Windows.Forms.Panel
    ''' <summary>
    ''' The vertical grid lays properties out as rows instead of columns. Each EditorRow field
    ''' declared further down is one of its rows, and each CategoryRow is a collapsible heading that
    ''' groups them.
    ''' </summary>
    Private WithEvents gridColorScheme As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents grpDocument As System.Windows.Forms.GroupBox
    Friend WithEvents rad3DDocument As System.Windows.Forms.RadioButton
    Friend WithEvents rad2DDocument As System.Windows.Forms.RadioButton
    Private WithEvents RepositoryItemTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmdRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pbColor As System.Windows.Forms.PictureBox
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents trkAlpha As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' MainMenu and MenuItem are the classic WinForms menu types rather than MenuStrip. Click
    ''' events on the menu items declared below reach Handles-bound methods through their WithEvents
    ''' fields.
    ''' </summary>
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents mnuExport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuImport As System.Windows.Forms.MenuItem
    Friend WithEvents cmdWrite As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents mnuBackup As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem

#End Region

    ''' <summary>
    ''' These row fields sit outside the designer region but are declared WithEvents like the
    ''' controls. Keeping each row as a named field gives code a direct way to read or set one color
    ''' setting without searching the grid by name.
    ''' </summary>
    Friend WithEvents rowcol3DThinLine As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcol3DThickLine As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolScreenColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolTopScreenColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolBottomScreenColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolHighlightColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolPrimarySelectColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolSecondarySelectColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolSickColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolAddPreviewColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolIntersectPreviewColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolCutPreviewColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolReticleColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolSketchPreviewColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolDOFFreeColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolDOFFixedColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolWorkFeatureColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolUnderConstrainCurveColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolFullConstrainCurveColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolOverConstrainCurveColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolUnderConstrainConstructionColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolFullConstrainConstructionColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolOverConstrainConstructionColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolDimensionColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolDrivenDimensionColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolGridColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolConstrainCurveColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolConstrainConstructionColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolEnabledInactiveComponentColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolBackgroundComponentColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcol2DSheetColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcol2DSheetBorderColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcol2DPrimarySelectColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcol2DHighlightColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcol2DScreenColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcol2DTopScreenColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcol2DBottomScreenColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolEnvironmentTexturePath As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolBBoxShadedColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolBBoxEdgeColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolTriadOriginColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolTriadXColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolTriadYColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolTriadZColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolTriadUnselectableColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolMeasureColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolReferenceCurveColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolInclusiveSelectionColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolExclusiveSelectionColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolWorkPlaneColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolWorkPlaneBackColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolSupplementalSelectColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolAuxiliarySelectColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolBendGlyphColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolBendGlyphBorderColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolBendOrderGlyphColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolBendOrderGlyphBorderColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolCornerGlyphColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolCornerGlyphBorderColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolGlyphEditColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolGlyphEditBorderColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolGlyphBorderColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolTransientSurfaceColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolFlatPatternWireColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolPunchWireColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolRollWireColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolTertiarySelectColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolConstructionFaceColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolConstructionEdgeColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolInteroperabilityMatchedColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolInteroperabilityUpdatedColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolInteroperabilityDeletedColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcolInteroperabilityOrphanedColor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    ''' <summary>
    ''' These CategoryRow fields head the grid sections. Which editor rows sit under which category
    ''' is decided by the rows' parent-child structure in the grid, not by the order of these
    ''' declarations.
    ''' </summary>
    Friend WithEvents Interoperability As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents Other As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents Dimensions As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents Glyphs As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents Triad As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents Selection As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents Background As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents FeatureCreation As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents Assembly1 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents Part As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents Sketch As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents Document2D As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents Document3D As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    ''' <summary>
    ''' This menu item is declared apart from the others in the designer region, yet it still needs
    ''' to be a WithEvents field for a Click handler using Handles to compile against it.
    ''' </summary>
    Friend WithEvents mnuRefresh As System.Windows.Forms.MenuItem
End Class
