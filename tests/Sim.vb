<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens frmSim as the program does (New, then Show raises Load) and reaches its Private
''' members by name.
''' </summary>
Friend Module Sim
    Friend Function Open() As frmSim
        Dim f As New frmSim()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Chooses the entry of lst whose value is value, as a user would.
    ''' </summary>
    Friend Sub Pick(ByVal lst As ComboBox, ByVal value As String)
        For i As Integer = 0 To lst.Items.Count - 1
            If DirectCast(lst.Items(i), frmSim.ListItem).Value = value Then lst.SelectedIndex = i : Return
        Next
        Throw New ArgumentException(lst.Name & " holds no " & value)
    End Sub

    Friend Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Dim m As MethodInfo = target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
        Return m.Invoke(target, args)
    End Function

    Friend Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Friend Function GetField(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(target)
    End Function
End Module
