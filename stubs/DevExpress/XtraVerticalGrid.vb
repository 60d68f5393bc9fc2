' Stand-in for the DevExpress vertical grid (DevExpress.XtraVerticalGrid), which no package registry
' serves: only the types and members that the program's forms use, built on WinForms. It shows and
' edits the current record of its DataSource, one row a field.

Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraVerticalGrid.Events
Imports DevExpress.XtraVerticalGrid.Rows

Namespace DevExpress.XtraVerticalGrid

    Public Enum LayoutViewStyle
        SingleRecordView
    End Enum

    Public Enum ScrollVisibility
        Auto
    End Enum

    ''' <summary>
    ''' Nothing in this stub reads these switches, so row headers, values and the header panel
    ''' cannot be resized with the mouse whatever they hold, unlike DevExpress, where they let the
    ''' user drag those widths.
    ''' </summary>
    Public Class VGridOptionsBehavior
        Public Property ResizeHeaderPanel As Boolean = True
        Public Property ResizeRowHeaders As Boolean = True
        Public Property ResizeRowValues As Boolean = True
    End Class

    ''' <summary>
    ''' Lays its rows out top to bottom, a caption on the left and the value of the current record on
    ''' the right, and scrolls when they do not fit. Row headers and values share the width in the
    ''' proportion RowHeaderWidth to RecordWidth.
    ''' </summary>
    Public Class VGridControl
        Inherits Panel
        Implements ISupportInitialize

        Public Event CellValueChanging(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)
        Public Event FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)

        Private dataSourceValue As Object
        Private borderStyleValue As DevExpress.XtraEditors.Controls.BorderStyles
        Private focusedRowValue As BaseRow
        Private manager As CurrencyManager
        Private initializing As Boolean
        Private showingRecord As Boolean

        Public Sub New()
            Rows = New VGridRows(Me)
            AutoScroll = True
        End Sub

        Public ReadOnly Property Rows As VGridRows
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property OptionsBehavior As New VGridOptionsBehavior
        ''' <summary>
        ''' Stored only: the grid always shows one record, rows top to bottom, whereas in DevExpress
        ''' this property chooses among the grid's layouts.
        ''' </summary>
        Public Property LayoutStyle As LayoutViewStyle
        ''' <summary>
        ''' Stored only; the panel scrolls through the AutoScroll that the constructor turns on,
        ''' whereas in DevExpress this property sets when the scroll bars show.
        ''' </summary>
        Public Property ScrollVisibility As ScrollVisibility
        Public Property RecordWidth As Integer = 100
        Public Property RowHeaderWidth As Integer = 100

        ''' <summary>
        ''' Whatever value is set, the panel draws no border, unlike DevExpress, where each
        ''' BorderStyles value draws its own kind of border.
        ''' </summary>
        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return borderStyleValue
            End Get
            Set(ByVal value As DevExpress.XtraEditors.Controls.BorderStyles)
                borderStyleValue = value
                MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return dataSourceValue
            End Get
            Set(ByVal value As Object)
                dataSourceValue = value
                Bind()
            End Set
        End Property

        ''' <summary>
        ''' Read-only in this stub, so the focus moves only by a mouse press, by entering an editor
        ''' or by LayoutRows, whereas DevExpress also lets code set FocusedRow.
        ''' </summary>
        Public ReadOnly Property FocusedRow As BaseRow
            Get
                Return focusedRowValue
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            LayoutRows()
            ShowRecord()
        End Sub

        ''' <summary>
        ''' The type of the field that a row shows, Object where the data source has no such field.
        ''' </summary>
        Friend Function FieldType(ByVal fieldName As String) As Type
            Dim field As PropertyDescriptor = FindField(fieldName)
            If field Is Nothing Then Return GetType(Object)
            Return field.PropertyType
        End Function

        Private Function FindField(ByVal fieldName As String) As PropertyDescriptor
            If manager Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Return manager.GetItemProperties().Find(fieldName, True)
        End Function

        Private Function HasRecord() As Boolean
            Return manager IsNot Nothing AndAlso manager.Position >= 0 AndAlso manager.Position < manager.Count
        End Function

#Region "Data"

        Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            Bind()
        End Sub

        ''' <summary>
        ''' Follows the CurrencyManager that the control's BindingContext holds for the data source,
        ''' the same one that the form moves.
        ''' </summary>
        Private Sub Bind()
            Dim newManager As CurrencyManager = Nothing
            If dataSourceValue IsNot Nothing AndAlso BindingContext IsNot Nothing Then
                newManager = CType(BindingContext(dataSourceValue), CurrencyManager)
            End If
            If newManager Is manager Then Return
            If manager IsNot Nothing Then
                RemoveHandler manager.CurrentChanged, AddressOf DataChanged
                RemoveHandler CType(manager.List, IBindingList).ListChanged, AddressOf ListChanged
            End If
            manager = newManager
            If manager IsNot Nothing Then
                AddHandler manager.CurrentChanged, AddressOf DataChanged
                AddHandler CType(manager.List, IBindingList).ListChanged, AddressOf ListChanged
            End If
            ShowRecord()
        End Sub

        Private Sub DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ShowRecord()
        End Sub

        Private Sub ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            ShowRecord()
        End Sub

        ''' <summary>
        ''' Puts the current record's values into the row editors; with no record they are empty.
        ''' </summary>
        Private Sub ShowRecord()
            showingRecord = True
            Try
                For Each row As BaseRow In AllRows(Rows)
                    If row.ValueControl Is Nothing Then Continue For
                    Dim value As Object = Nothing
                    Dim field As PropertyDescriptor = FindField(row.Properties.FieldName)
                    If field IsNot Nothing AndAlso HasRecord() Then value = field.GetValue(manager.Current)
                    If Convert.IsDBNull(value) Then value = Nothing
                    Select Case True
                        Case TypeOf row.ValueControl Is NumericUpDown
                            Dim spin As NumericUpDown = CType(row.ValueControl, NumericUpDown)
                            spin.Value = Math.Max(spin.Minimum, Math.Min(spin.Maximum, Convert.ToDecimal(value)))
                        Case TypeOf row.ValueControl Is TextBox
                            row.ValueControl.Text = Convert.ToString(value)
                        Case value Is Nothing
                            row.ValueControl.BackColor = Color.Empty
                        Case Else
                            row.ValueControl.BackColor = Color.FromArgb(Convert.ToInt32(value))
                    End Select
                Next
            Finally
                showingRecord = False
            End Try
        End Sub

        ''' <summary>
        ''' Raises CellValueChanging and writes an edited value into the current record.
        ''' </summary>
        Private Sub EditorValueChanged(ByVal row As BaseRow, ByVal value As Object)
            If showingRecord Then Return
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(row, value))
            Dim field As PropertyDescriptor = FindField(row.Properties.FieldName)
            If field Is Nothing OrElse Not HasRecord() Then Return
            field.SetValue(manager.Current, value)
            manager.EndCurrentEdit()
        End Sub

#End Region

#Region "Rows"

        Private Shared Iterator Function AllRows(ByVal rows As VGridRows) As IEnumerable(Of BaseRow)
            For Each row As BaseRow In rows
                Yield row
                For Each child As BaseRow In AllRows(row.ChildRows)
                    Yield child
                Next
            Next
        End Function

        Private ReadOnly Property RowHeight As Integer
            Get
                Return Font.Height + 6
            End Get
        End Property

        ''' <summary>
        ''' Places the rows that are shown, in order, and hides the others with their children. The
        ''' focus moves to the first row shown when the focused row is hidden.
        ''' </summary>
        Friend Sub LayoutRows()
            If initializing Then Return
            SuspendLayout()
            Dim top As Integer = AutoScrollPosition.Y
            Dim firstShown As BaseRow = Nothing
            For Each row As BaseRow In Rows
                top = LayoutRow(row, 0, top, True, firstShown)
            Next
            AutoScrollMinSize = New Size(0, top - AutoScrollPosition.Y)
            ResumeLayout()
            If focusedRowValue Is Nothing OrElse Not focusedRowValue.CaptionLabel.Visible Then SetFocusedRow(firstShown)
        End Sub

        Private Function LayoutRow(ByVal row As BaseRow, ByVal depth As Integer, ByVal top As Integer, ByVal shown As Boolean, ByRef firstShown As BaseRow) As Integer
            If row.CaptionLabel Is Nothing Then CreateRowControls(row)
            shown = shown AndAlso row.Visible
            Dim width As Integer = ClientSize.Width - SystemInformation.VerticalScrollBarWidth
            Dim headerWidth As Integer = width * RowHeaderWidth \ Math.Max(1, RowHeaderWidth + RecordWidth)
            row.CaptionLabel.Visible = shown
            If row.ValueControl IsNot Nothing Then row.ValueControl.Visible = shown
            If shown Then
                If firstShown Is Nothing Then firstShown = row
                Dim indent As Integer = depth * 12
                If row.ValueControl Is Nothing Then
                    row.CaptionLabel.SetBounds(indent, top, width - indent, RowHeight - 1)
                Else
                    row.CaptionLabel.SetBounds(indent, top, headerWidth - indent, RowHeight - 1)
                    row.ValueControl.SetBounds(headerWidth + 1, top, width - headerWidth - 1, RowHeight - 1)
                End If
                top += RowHeight
            End If
            For Each child As BaseRow In row.ChildRows
                top = LayoutRow(child, depth + 1, top, shown, firstShown)
            Next
            Return top
        End Function

        ''' <summary>
        ''' A caption for every row and, for an editor row, the control that its RowEdit calls for:
        ''' a swatch for a color, a spin box for a number, else a text box. Pressing the mouse on a
        ''' row or entering its editor focuses it.
        ''' </summary>
        Private Sub CreateRowControls(ByVal row As BaseRow)
            row.CaptionLabel = New Label With {.Text = row.Properties.Caption, .TextAlign = ContentAlignment.MiddleLeft, .AutoEllipsis = True}
            AddHandler row.CaptionLabel.MouseDown, Sub(sender, e) SetFocusedRow(row)
            If TypeOf row Is CategoryRow Then
                row.CaptionLabel.Name = row.Name
                row.CaptionLabel.Font = New Font(Font, FontStyle.Bold)
                row.CaptionLabel.BackColor = SystemColors.ControlDark
            Else
                Select Case True
                    Case TypeOf row.Properties.RowEdit Is RepositoryItemColorEdit
                        row.ValueControl = New Label With {.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
                    Case TypeOf row.Properties.RowEdit Is RepositoryItemSpinEdit
                        ' The range is always 0 to MaxValue, so a MaxValue of 0 allows only 0,
                        ' unlike DevExpress, where MinValue and MaxValue both 0 leave the value
                        ' unlimited.
                        Dim spin As New NumericUpDown With {.Minimum = 0, .Maximum = CType(row.Properties.RowEdit, RepositoryItemSpinEdit).MaxValue}
                        AddHandler spin.ValueChanged, Sub(sender, e) EditorValueChanged(row, CInt(spin.Value))
                        row.ValueControl = spin
                    Case Else
                        row.ValueControl = New TextBox
                        AddHandler row.ValueControl.TextChanged, Sub(sender, e) EditorValueChanged(row, row.ValueControl.Text)
                End Select
                row.ValueControl.Name = row.Name
                AddHandler row.ValueControl.MouseDown, Sub(sender, e) SetFocusedRow(row)
                AddHandler row.ValueControl.Enter, Sub(sender, e) SetFocusedRow(row)
                Controls.Add(row.ValueControl)
            End If
            Controls.Add(row.CaptionLabel)
        End Sub

        Private Sub SetFocusedRow(ByVal row As BaseRow)
            If row Is focusedRowValue Then Return
            If focusedRowValue IsNot Nothing AndAlso TypeOf focusedRowValue Is EditorRow Then focusedRowValue.CaptionLabel.BackColor = Color.Empty
            focusedRowValue = row
            If TypeOf row Is EditorRow Then row.CaptionLabel.BackColor = SystemColors.Highlight
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(row))
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            LayoutRows()
        End Sub

#End Region

    End Class

End Namespace

Namespace DevExpress.XtraVerticalGrid.Rows

    ''' <summary>
    ''' The rows of a grid or the child rows of a row; a row added here learns its owner.
    ''' </summary>
    Public Class VGridRows
        Inherits System.Collections.ObjectModel.Collection(Of BaseRow)

        Private ReadOnly owner As Object

        Friend Sub New(ByVal owner As Object)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal rows As BaseRow())
            For Each row As BaseRow In rows
                Add(row)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseRow)
            item.Owner = owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class RowProperties
        Private ReadOnly row As BaseRow

        Friend Sub New(ByVal row As BaseRow)
            Me.row = row
        End Sub

        Public Property Caption As String
        Public Property FieldName As String
        Public Property RowEdit As RepositoryItem

        ''' <summary>
        ''' The type of the field in the grid's data source.
        ''' </summary>
        Public ReadOnly Property RowType As Type
            Get
                If row.Grid Is Nothing Then Return GetType(Object)
                Return row.Grid.FieldType(FieldName)
            End Get
        End Property
    End Class

    Public MustInherit Class BaseRow
        Private visibleValue As Boolean = True

        ''' <summary>
        ''' The grid, or the row whose child this row is.
        ''' </summary>
        Friend Owner As Object
        Friend CaptionLabel As Label
        Friend ValueControl As Control

        Protected Sub New()
            ChildRows = New VGridRows(Me)
            Properties = New RowProperties(Me)
        End Sub

        Public Property Name As String
        Public ReadOnly Property ChildRows As VGridRows
        Public ReadOnly Property Properties As RowProperties

        ''' <summary>
        ''' A hidden row hides its child rows too.
        ''' </summary>
        Public Property Visible As Boolean
            Get
                Return visibleValue
            End Get
            Set(ByVal value As Boolean)
                visibleValue = value
                If Grid IsNot Nothing Then Grid.LayoutRows()
            End Set
        End Property

        Friend ReadOnly Property Grid As VGridControl
            Get
                Dim parent As Object = Owner
                While TypeOf parent Is BaseRow
                    parent = CType(parent, BaseRow).Owner
                End While
                Return TryCast(parent, VGridControl)
            End Get
        End Property
    End Class

    Public Class CategoryRow
        Inherits BaseRow
    End Class

    Public Class EditorRow
        Inherits BaseRow
    End Class

End Namespace

Namespace DevExpress.XtraVerticalGrid.Events

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal row As BaseRow)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As BaseRow
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal row As BaseRow, ByVal value As Object)
            Me.Row = row
            Me.Value = value
        End Sub

        Public ReadOnly Property Row As BaseRow
        Public ReadOnly Property Value As Object
    End Class

End Namespace
