Imports System.Reflection
Imports DevExpress.XtraVerticalGrid

''' <summary>
''' Answers the windows that the program opens, each in turn with the next queued answer, the way a
''' user answers them. A failing answer closes its window, and the failure is thrown later. The
''' windows given at the start are left alone.
''' </summary>
Friend Class DialogAnswers
    Implements IDisposable

    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly answered As New HashSet(Of Form)
    Private ReadOnly answerTimer As New Timer With {.Interval = 50}
    Private failure As Exception

    Public Sub New(ByVal ParamArray skipped As Form())
        answered.UnionWith(skipped)
        AddHandler answerTimer.Tick, AddressOf AnswerNewestWindow
        answerTimer.Start()
    End Sub

    Public Sub Answer(ByVal action As Action(Of Form))
        answers.Enqueue(action)
    End Sub

    Public Sub ThrowIfFailed()
        Dim failed As Exception = failure
        failure = Nothing
        If failed IsNot Nothing Then Throw New Exception("A dialog's answer failed: " & failed.Message, failed)
        Assert.Empty(answers)
    End Sub

    Private Sub AnswerNewestWindow(ByVal sender As Object, ByVal e As EventArgs)
        If answers.Count = 0 OrElse Application.OpenForms.Count = 0 Then Return
        Dim newest As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        If answered.Contains(newest) OrElse Not newest.Visible Then Return
        answered.Add(newest)
        ' The answer runs in the window's own message loop, where the dialogs that it opens in
        ' turn are answered by the timer again.
        Dim action As Action(Of Form) = answers.Dequeue()
        newest.BeginInvoke(New MethodInvoker(Sub() Run(action, newest)))
    End Sub

    Private Sub Run(ByVal action As Action(Of Form), ByVal window As Form)
        Try
            action(window)
        Catch ex As Exception
            If failure Is Nothing Then failure = ex
            window.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the windows that were answered; the program leaves the about box and the message
    ''' boxes to the finalizer.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        answerTimer.Dispose()
        For Each window As Form In answered
            window.Dispose()
        Next
    End Sub
End Class

''' <summary>
''' The program's main window, started as the program's start does it, with the about box closed
''' with Done; and what a user does in it.
''' </summary>
Friend Class Editor
    Implements IDisposable

    Public ReadOnly Form As New FColorSchemeEditor
    Public ReadOnly Dialogs As New DialogAnswers(Form)

    Public Sub New()
        Dialogs.Answer(Sub(about) ClickButton(about, "Done"))
        Form.Show()
        Settle()
    End Sub

    Public Function Find(Of T As Control)(ByVal name As String) As T
        Return CType(Form.Controls.Find(name, True).Single(), T)
    End Function

    Public ReadOnly Property Grid As VGridControl
        Get
            Return Find(Of VGridControl)("gridColorScheme")
        End Get
    End Property

    Public ReadOnly Property Versions As ComboBox
        Get
            Return Find(Of ComboBox)("cbProductList")
        End Get
    End Property

    Public ReadOnly Property Schemes As ListBox
        Get
            Return Find(Of ListBox)("lstSchemeList")
        End Get
    End Property

    ''' <summary>
    ''' The table of schemes that the grid shows.
    ''' </summary>
    Public ReadOnly Property Table As DataTable
        Get
            Return CType(Grid.DataSource, DataTable)
        End Get
    End Property

    ''' <summary>
    ''' The control that shows a row's value in the grid, found by the row's name.
    ''' </summary>
    Public Function Cell(ByVal rowName As String) As Control
        Return Grid.Controls.Find(rowName, False).Single()
    End Function

    Public Sub ChooseVersion(ByVal version As String)
        Versions.SelectedIndex = Versions.Items.Cast(Of String)().ToList().FindIndex(Function(v) v.Equals(version, StringComparison.OrdinalIgnoreCase))
        Settle()
    End Sub

    Public Sub ChooseScheme(ByVal label As String)
        Schemes.SelectedIndex = Schemes.Items.IndexOf(label)
        Settle()
    End Sub

    ''' <summary>
    ''' Clicks a control, a grid row or a menu item; the dialogs it opens get the answers given.
    ''' </summary>
    Public Sub Click(ByVal target As Object, ByVal ParamArray answers As Action(Of Form)())
        For Each answer As Action(Of Form) In answers
            Dialogs.Answer(answer)
        Next
        If TypeOf target Is MenuItem Then
            CType(target, MenuItem).PerformClick()
        Else
            Raise(CType(target, Control), "OnClick", EventArgs.Empty)
        End If
        Settle()
    End Sub

    ''' <summary>
    ''' Presses the mouse on a grid row's value, which focuses the row.
    ''' </summary>
    Public Sub FocusRow(ByVal rowName As String)
        Raise(Cell(rowName), "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Settle()
    End Sub

    Public Function Menu(ByVal ParamArray path As String()) As MenuItem
        Return MenuItemOf(Form, path)
    End Function

    ''' <summary>
    ''' Lets the window handle what is pending, and throws what a dialog's answer failed on.
    ''' </summary>
    Public Sub Settle()
        Application.DoEvents()
        Dialogs.ThrowIfFailed()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dialogs.Dispose()
        Form.Dispose()
    End Sub
End Class

''' <summary>
''' What a user does in a window, through the window's own controls.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Calls a control's protected event raiser, such as OnClick, as the control does for a user's
    ''' mouse.
    ''' </summary>
    Public Sub Raise(ByVal target As Control, ByVal raiser As String, ByVal e As EventArgs)
        target.GetType().GetMethod(raiser, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Public Function MenuItemOf(ByVal window As Form, ByVal ParamArray path As String()) As MenuItem
        Dim items As Menu.MenuItemCollection = window.Menu.MenuItems
        Dim item As MenuItem = Nothing
        For Each text As String In path
            item = items.Cast(Of MenuItem)().Single(Function(m) m.Text = text)
            items = item.MenuItems
        Next
        Return item
    End Function

    ''' <summary>
    ''' Waits, with the window's messages handled, until another process has done its part.
    ''' </summary>
    Public Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim watch As Stopwatch = Stopwatch.StartNew()
        While Not done()
            Assert.True(watch.Elapsed.TotalSeconds < 30, "Timed out waiting for another process.")
            Application.DoEvents()
            Threading.Thread.Sleep(100)
        End While
    End Sub

    Public Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandChild As Control In AllControls(child)
                Yield grandChild
            Next
        Next
    End Function

    Public Sub ClickButton(ByVal window As Form, ByVal text As String)
        AllControls(window).OfType(Of Button)().Single(Function(b) b.Text = text).PerformClick()
    End Sub

    ''' <summary>
    ''' Types a file name into a file dialog and confirms it with its Save or Open button.
    ''' </summary>
    Public Function ChooseFile(ByVal fileName As String, ByVal button As String) As Action(Of Form)
        Return Sub(dialog)
                   AllControls(dialog).OfType(Of ComboBox)().Single(Function(c) c.GetType() = GetType(ComboBox) AndAlso c.Text = "").Text = fileName
                   ClickButton(dialog, button)
               End Sub
    End Function

    ''' <summary>
    ''' Picks one of the color dialog's base colors, notes it in picked and confirms with OK.
    ''' </summary>
    Public Function PickColor(ByVal index As Integer, ByVal picked As List(Of Color)) As Action(Of Form)
        Return Sub(dialog)
                   Raise(AllControls(dialog).Single(Function(c) c.GetType().Name = "BaseColorControl").Controls(index), "OnClick", EventArgs.Empty)
                   picked.Add(Color.FromArgb(ColorBox(dialog, "Red:"), ColorBox(dialog, "Green:"), ColorBox(dialog, "Blue:")))
                   ClickButton(dialog, "OK")
               End Sub
    End Function

    Private Function ColorBox(ByVal dialog As Form, ByVal label As String) As Integer
        Dim caption As Label = AllControls(dialog).OfType(Of Label)().Single(Function(l) l.Text = label)
        Return CInt(AllControls(dialog).OfType(Of TextBox)().OrderBy(Function(t) Math.Abs(t.Top - caption.Top) + Math.Abs(t.Left - caption.Right)).First().Text)
    End Function

End Module
