' Stand-in for the DevExpress editors (DevExpress.XtraEditors and DevExpress.Utils), which no package
' registry serves: only the types and members that the program's forms use, built on WinForms.

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        Center
    End Enum

    ''' <summary>
    ''' How a control looks; a value is used only where its Options switch is on.
    ''' </summary>
    Public Class AppearanceObject
        Public Property Font As Font
        Public Property BackColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        MiddleCenter
    End Enum

    Public Class SimpleButton
        Inherits Button

        Private ReadOnly toolTipProvider As New System.Windows.Forms.ToolTip

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        Public Property ToolTip As String
            Get
                Return toolTipProvider.GetToolTip(Me)
            End Get
            Set(ByVal value As String)
                toolTipProvider.SetToolTip(Me, value)
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Appearance.Options.UseFont Then Font = Appearance.Font
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then toolTipProvider.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Appearance.Options.UseFont Then Font = Appearance.Font
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        NoBorder
    End Enum

    Public Enum ButtonPredefines
        Glyph
    End Enum

    Public Enum ColorText
        None
    End Enum

    Public Enum ShowDropDown
        Never
    End Enum

    ''' <summary>
    ''' A button of an editor. The grid's color cells show no buttons and its spin cells bring their
    ''' own, so a button only records that the editor has it.
    ''' </summary>
    Public Class EditorButton
        Public Sub New()
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean,
                       ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal imageLocation As DevExpress.XtraEditors.ImageLocation, ByVal image As Image)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' An editor template that grid rows name as their RowEdit; the grid builds the cell editor
    ''' from its kind.
    ''' </summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property AutoHeight As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Shows a packed ARGB integer as a color swatch, with no text, no drop-down and no dialog.
    ''' </summary>
    Public Class RepositoryItemColorEdit
        Inherits RepositoryItem

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Buttons As New List(Of DevExpress.XtraEditors.Controls.EditorButton)
        Public Property ColorAlignment As DevExpress.Utils.HorzAlignment
        Public Property ColorText As DevExpress.XtraEditors.Controls.ColorText
        Public Property ShowColorDialog As Boolean
        Public Property ShowDropDown As DevExpress.XtraEditors.Controls.ShowDropDown
        Public Property ShowPopupShadow As Boolean
        Public Property StoreColorAsInteger As Boolean
    End Class

    ''' <summary>
    ''' Edits a whole number from 0 to MaxValue.
    ''' </summary>
    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItem

        Public ReadOnly Property Buttons As New List(Of DevExpress.XtraEditors.Controls.EditorButton)
        Public Property MaxValue As Decimal
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
    End Class

End Namespace
