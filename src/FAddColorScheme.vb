''' <summary>
''' Dialog that collects a new color scheme name: OK yields DialogResult.OK only when the name box
''' holds text, and Cancel yields DialogResult.Cancel.
''' </summary>
Public Class FAddColorScheme
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Only an exactly empty name is rejected, so a name made of spaces passes.
        If Me.txtNewColorStyleName.Text <> "" Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            ' None keeps a modally shown dialog open so the user can retype the name.
            Me.DialogResult = DialogResult.None
            MsgBox("The input color scheme name is empty, please input it again.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub AddColorScheme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
