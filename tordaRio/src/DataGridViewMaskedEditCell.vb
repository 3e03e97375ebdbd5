Public Class DataGridViewMaskedEditCell
    Inherits DataGridViewTextBoxCell

    Private pColumn As DataGridViewMaskedEditColumn

    ''' <summary>
    ''' Mask, prompt character and validating type are copied from the owning column each time
    ''' editing starts. A later change to the column therefore applies on the next edit.
    ''' </summary>
    Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle)
        ' Mono's text box cell puts a TextBox of its own in as the editing control, so the base
        ' runs on Windows only.
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)

        Me.pColumn = CType(Me.OwningColumn, DataGridViewMaskedEditColumn)
        Dim ctl As MaskedEditEditingControl = CType(Me.DataGridView.EditingControl, MaskedEditEditingControl)
        ' The text is set after the mask, whose setter drops it under Mono.
        ctl.ValidatingType = Me.pColumn.ValidatingType
        ctl.Mask = Me.pColumn.Mask
        ctl.PromptChar = Me.pColumn.PromptChar
        ' A Nothing value is shown as empty text.
        If Not IsNothing(Me.Value) Then
            ctl.Text = Me.Value.ToString()
        Else
            ctl.Text = ""
        End If
    End Sub

    Public Overrides ReadOnly Property EditType() As System.Type
        Get
            Return GetType(MaskedEditEditingControl)
        End Get
    End Property

    Public Overrides ReadOnly Property ValueType() As System.Type
        Get
            ' Read from the owning column, as the grid asks before an edit has set pColumn.
            Return CType(Me.OwningColumn, DataGridViewMaskedEditColumn).ValidatingType
        End Get
    End Property

    Public Overrides ReadOnly Property DefaultNewRowValue() As Object
        Get
            ' New rows start as an empty string, so the mask shows only prompt characters.
            Return ""
        End Get
    End Property

End Class
