Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: SQL on the test databases, private members of the forms, and the
''' message boxes that a job shows, closed as they appear and their texts kept.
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
        Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, Type.GetTypeArray(args), Nothing).Invoke(target, args)
    End Function

    ''' <summary>
    ''' Runs the action while a timer closes every form opened meanwhile that is not a form of the
    ''' program (a message box or a dialog), first handing a file dialog the file fileForDialog.
    ''' Returns the titles of the closed windows.
    ''' </summary>
    Public Function WithDialogsClosed(ByVal action As Action, Optional ByVal fileForDialog As String = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.GetType().Assembly Is GetType(WindowsApplication1.mainForm).Assembly Then Continue For
                                       If f.GetType().Name.Contains("FileDialog") AndAlso fileForDialog IsNot Nothing Then
                                           Dim box As Control = AllControls(f).First(Function(c) TypeOf c Is ComboBox AndAlso c.Name.ToLower().Contains("filename") OrElse TypeOf c Is ComboBox AndAlso c.Parent Is f)
                                           box.Text = fileForDialog
                                           fileForDialog = Nothing
                                           CType(f.AcceptButton, Button).PerformClick()
                                       Else
                                           seen.Add(f.Text)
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

    Public Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Public Sub SetRegistry(ByVal key As String, ByVal value As String)
        Dim r As New tordaRio.myRegistry
        r.createIntuitiveKey()
        r.createAppKey("briterio")
        r.WriteValues(key, value)
        r.Close()
    End Sub

End Module
