<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Reaches the program's forms as its own code does, through My.Forms, and acts on them as a user would.</summary>
Friend Module Ui
    Friend ReadOnly Property Forms As Global.ValreRix.My.MyProject.MyForms
        Get
            Return Global.ValreRix.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Drops every form of the last test, then shows a new main window.</summary>
    Friend Function NewMain() As ValreRixSys
        With Forms
            .ValreRixSys = Nothing : .CTOpacityScreen = Nothing : .CTExit = Nothing : .CTImage = Nothing : .CTSetup = Nothing
            .CTManualOrder = Nothing : .CTWarning = Nothing : .CTUpdateBox = Nothing : .CTHelp = Nothing
        End With
        Forms.ValreRixSys.Show()
        Return Forms.ValreRixSys
    End Function

    ''' <summary>Raises a control's Click or a timer's Tick through its protected OnClick or OnTick.</summary>
    Friend Sub Raise(Target As Object, Method As String)
        Target.GetType().GetMethod(Method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {GetType(EventArgs)}, Nothing).Invoke(Target, {EventArgs.Empty})
    End Sub

    Friend Function Logs(Main As ValreRixSys) As String
        Return String.Join(vbLf, Main.DataGridView_Logs.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)))
    End Function
End Module
