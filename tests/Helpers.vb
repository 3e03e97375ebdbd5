Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: SQL on the test database, private members of the forms, the registry
''' settings, and the windows that a job opens, answered as they appear.
''' </summary>
Module Helpers

    Public Function Sql(ByVal query As String) As Integer
        Dim db As New tordaRio.myDBClass("briterio")
        Sql = db.insertQuery(query)
        db.close()
    End Function

    Public Function Scalar(ByVal query As String) As String
        Dim db As New tordaRio.myDBClass("briterio")
        Scalar = db.getStringFld(query)
        db.close()
    End Function

    Public Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, args)
    End Function

    ''' <summary>
    ''' Runs the action while a timer answers every window that it opens: a window with a default
    ''' button gets it pressed (OK, Yes, Open), any other is closed. Returns their titles.
    ''' </summary>
    Public Function WithDialogsAnswered(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                                       seen.Add(f.Text)
                                       If f.AcceptButton IsNot Nothing Then
                                           CType(f.AcceptButton, Button).PerformClick()
                                       Else
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
        Return seen
    End Function

    ''' <summary>The mainForm that the program's forms name, My.Forms.mainForm; it is not shown.</summary>
    Public Function DefaultMainForm() As WindowsApplication1.mainForm
        Dim flags As BindingFlags = BindingFlags.Static Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim forms As Object = GetType(WindowsApplication1.mainForm).Assembly.GetType("WindowsApplication1.My.MyProject").GetProperty("Forms", flags).GetValue(Nothing)
        Return forms.GetType().GetProperty("mainForm", flags).GetValue(forms)
    End Function

    Public Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Public Function RunTool(ByVal tool As String, ByVal args As String) As String
        Dim p As Process = Process.Start(New ProcessStartInfo(tool, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        RunTool = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
    End Function

    ''' <summary>Types into a grid cell as a user does: the cell is made current, edited and the edit ended.</summary>
    Public Sub TypeInto(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As Integer, ByVal text As String)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub

    Public Sub SetRegistry(ByVal key As String, ByVal value As String)
        Dim r As New tordaRio.myRegistry
        r.createIntuitiveKey()
        r.createAppKey("briterio")
        r.WriteValues(key, value)
        r.Close()
    End Sub

End Module
