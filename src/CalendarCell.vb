' A date cell for the data grids: the column, the cell, and the date picker that edits it.
Public Class CalendarColumn
    Inherits DataGridViewColumn

    ''' <summary>
    ''' Passing a CalendarCell as the cell template makes every cell that the grid adds to this
    ''' column a clone of it, so each one edits through the date picker.
    ''' </summary>
    Public Sub New()
        MyBase.New(New CalendarCell())
    End Sub
End Class

Public Class CalendarCell
    Inherits DataGridViewTextBoxCell

    ''' <summary>
    ''' The base call runs first so the editing control is set up and styled before its date is
    ''' loaded. A cell value that IsDate rejects, such as Nothing, an empty string or free text,
    ''' opens the picker on today's date rather than failing.
    ''' </summary>
    Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
        MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
        Dim ctl As CalendarEditingControl = TryCast(DataGridView.EditingControl, CalendarEditingControl)
        If ctl Is Nothing Then Return ' Mono's grid edits the cell with its own text box
        If IsDate(Me.Value) Then
            ctl.Value = CDate(Me.Value)
        Else
            ctl.Value = Date.Today
        End If
    End Sub

    ''' <summary>
    ''' The grid reads this to create or reuse a CalendarEditingControl as the editor whenever one
    ''' of these cells enters edit mode.
    ''' </summary>
    Public Overrides ReadOnly Property EditType() As Type
        Get
            Return GetType(CalendarEditingControl)
        End Get
    End Property

    ''' <summary>
    ''' The cell holds text, so what the grid stores back is the string from
    ''' EditingControlFormattedValue, not a Date.
    ''' </summary>
    Public Overrides ReadOnly Property ValueType() As Type
        Get
            Return GetType(String)
        End Get
    End Property
End Class

Public Class CalendarEditingControl
    Inherits DateTimePicker
    Implements IDataGridViewEditingControl

    ''' <summary>
    ''' These three fields only back the interface properties below. OnValueChanged also sets
    ''' changed and reads grid.
    ''' </summary>
    Private grid As DataGridView
    Private changed As Boolean
    Private row As Integer

    Public Sub New()
        Me.Format = DateTimePickerFormat.Short
    End Sub

    Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
        Get
            ' In a .NET custom format, "/" is replaced by the current culture's date separator, so
            ' the saved text follows that culture while the field order stays month, day, year.
            Return Me.Value.ToString("MM/dd/yyyy")
        End Get
        Set(ByVal value As Object)
            ' A value that is not a date is ignored and the picker keeps its current date.
            If IsDate(value) Then Me.Value = CDate(value)
        End Set
    End Property

    Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
        Return EditingControlFormattedValue
    End Function

    Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
        Me.Font = dataGridViewCellStyle.Font
    End Sub

    Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Get
            Return row
        End Get
        Set(ByVal value As Integer)
            row = value
        End Set
    End Property

    ''' <summary>
    ''' The picker keeps the navigation keys so it can move between date parts. It takes any other
    ''' key only when the grid does not want it.
    ''' </summary>
    Public Function EditingControlWantsInputKey(ByVal key As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
        Select Case key And Keys.KeyCode
            Case Keys.Left, Keys.Up, Keys.Down, Keys.Right, Keys.Home, Keys.End, Keys.PageDown, Keys.PageUp
                Return True
            Case Else
                Return Not dataGridViewWantsInputKey
        End Select
    End Function

    Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
    End Sub

    Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
        Get
            Return False
        End Get
    End Property

    Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Get
            Return grid
        End Get
        Set(ByVal value As DataGridView)
            grid = value
        End Set
    End Property

    Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
        Get
            Return changed
        End Get
        Set(ByVal value As Boolean)
            changed = value
        End Set
    End Property

    Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
        Get
            Return MyBase.Cursor
        End Get
    End Property

    ''' <summary>
    ''' Before the control is attached, grid is Nothing, so only the flag is set. Once attached,
    ''' marking the cell dirty lets the grid commit the picked date.
    ''' </summary>
    Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
        changed = True
        If grid IsNot Nothing Then grid.NotifyCurrentCellDirty(True)
        MyBase.OnValueChanged(eventargs)
    End Sub
End Class
