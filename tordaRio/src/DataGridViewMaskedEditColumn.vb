''' <summary>
''' A grid column whose cells are edited through a mask. Each DataGridViewMaskedEditCell copies
''' Mask, PromptChar and ValidatingType from here when editing starts.
''' </summary>
Public Class DataGridViewMaskedEditColumn
    Inherits DataGridViewColumn

    Private cMask As String = ""
    Private cPromptChar As Char = "_"c
    Private cValidatingType As System.Type = GetType(String)

    Public Sub New()
        MyBase.New(New DataGridViewMaskedEditCell())
    End Sub

    Public Property Mask() As String
        Get
            Return cMask
        End Get
        Set(ByVal Value As String)
            cMask = Value
        End Set
    End Property

    Public Property PromptChar() As Char
        Get
            Return cPromptChar
        End Get
        Set(ByVal Value As Char)
            cPromptChar = Value
        End Set
    End Property

    Public Property ValidatingType() As System.Type
        Get
            Return cValidatingType
        End Get
        Set(ByVal Value As System.Type)
            cValidatingType = Value
        End Set
    End Property

    Public Overrides Function Clone() As Object
        Dim col As DataGridViewMaskedEditColumn = CType(MyBase.Clone(), DataGridViewMaskedEditColumn)
        col.Mask = cMask
        col.PromptChar = cPromptChar
        col.ValidatingType = cValidatingType
        Return col
    End Function

End Class

''' <summary>
''' The MaskedTextBox that a DataGridViewMaskedEditCell is edited in.
''' </summary>
Public Class MaskedEditEditingControl
    Inherits MaskedTextBox
    Implements IDataGridViewEditingControl

    Private cGrid As DataGridView
    Private cRowIndex As Integer
    Private cValueChanged As Boolean = False

    Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Get
            Return cGrid
        End Get
        Set(ByVal Value As DataGridView)
            cGrid = Value
        End Set
    End Property

    Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
        Get
            Return Me.Text
        End Get
        Set(ByVal Value As Object)
            Me.Text = CStr(Value)
        End Set
    End Property

    Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Get
            Return cRowIndex
        End Get
        Set(ByVal Value As Integer)
            cRowIndex = Value
        End Set
    End Property

    Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
        Get
            Return cValueChanged
        End Get
        Set(ByVal Value As Boolean)
            cValueChanged = Value
        End Set
    End Property

    Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
        Get
            Return MyBase.Cursor
        End Get
    End Property

    Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
        Get
            Return False
        End Get
    End Property

    Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
        Me.Font = dataGridViewCellStyle.Font
        Me.ForeColor = dataGridViewCellStyle.ForeColor
        Me.BackColor = dataGridViewCellStyle.BackColor
    End Sub

    Public Function EditingControlWantsInputKey(ByVal keyData As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
        Select Case keyData And Keys.KeyCode
            Case Keys.Left, Keys.Right, Keys.Home, Keys.End, Keys.Delete, Keys.Back
                Return True
            Case Else
                Return Not dataGridViewWantsInputKey
        End Select
    End Function

    Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
        Return Me.Text
    End Function

    Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
        If selectAll Then Me.SelectAll()
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        cValueChanged = True
        If cGrid IsNot Nothing Then cGrid.NotifyCurrentCellDirty(True)
        MyBase.OnTextChanged(e)
    End Sub

End Class
