''' <summary>
''' Shows a disclaimer about the color scheme editor, filled in at load. The form closes when Done
''' is clicked or, if the caller turns the timer on through TimerEnabled, at the timer's first tick.
''' </summary>
Public Class FAbout
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Methods"

    ''' <summary>
    ''' Closing on the first tick makes the form dismiss itself after one timer interval.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        Me.Close()
    End Sub

#End Region

#Region "Properties"

    Public Property TimerEnabled() As Boolean
        Get
            Return Me.Timer.Enabled
        End Get
        Set(ByVal Value As Boolean)
            ' True starts the countdown to auto-close, and False leaves the form open until Done
            ' is clicked.
            Me.Timer.Enabled = Value
        End Set
    End Property

#End Region

    Private Sub FAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtDisclaimer.Text = "The Inventor Color Scheme Editor (ICE) is an unsupported utility.  ICE allows users to edit existing Inventor color schemes as well as add new color schemes.  Prior to making edits, it is highly recommended that the existing color schemes be backed up to a registry file.  Backing up color schemes can be done manually by exporting them from the registry, or by using the 'Reg Export' in this utility"
    End Sub

    Private Sub cmdDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDone.Click
        Me.Close()
    End Sub
End Class
