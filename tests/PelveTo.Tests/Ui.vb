<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on a thread of its own, as the program runs its windows on one thread. Each thread
''' gets new My.Forms default instances, so no window is carried from one test to the next. Pump
''' lets the windows' timers tick.
''' </summary>
Friend Module Ui
    Public ReadOnly Property Forms As PelveTo.My.MyProject.MyForms
        Get
            Return PelveTo.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs the body as a new run of the program: M1's values start from nothing, as in a new
    ''' process, and the windows are new.
    ''' </summary>
    Public Sub Run(ByVal body As Action)
        For Each field As Reflection.FieldInfo In GetType(PelveTo.M1).GetFields()
            If field.FieldType.IsValueType Then field.SetValue(Nothing, Activator.CreateInstance(field.FieldType))
            If field.FieldType Is GetType(String) Then field.SetValue(Nothing, Nothing)
        Next
        Dim failure As Exception = Nothing
        Dim worker As New Threading.Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        worker.SetApartmentState(Threading.ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public Sub Pump(ByVal milliseconds As Integer)
        Dim untilTime As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < untilTime
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Raises a control's event as a user's action would, through its protected On method.</summary>
    Public Sub Raise(ByVal target As Control, ByVal onMethod As String, ByVal args As EventArgs)
        target.GetType().GetMethod(onMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    ''' <summary>
    ''' Answers the next modal dialog with OK after the pick given, as a user's pick and OK would.
    ''' A timer does it, as the dialog holds the thread until it is answered.
    ''' </summary>
    Public Sub Answer(ByVal pick As Action)
        Dim answerTimer As New Timer With {.Interval = 50}
        AddHandler answerTimer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open.Modal Then
                        answerTimer.Stop()
                        pick()
                        open.DialogResult = DialogResult.OK
                        Exit For
                    End If
                Next
            End Sub
        answerTimer.Start()
    End Sub

    Public Function Param(ByVal name As String) As String
        Return Path.Combine(Application.StartupPath, "Parameter", name)
    End Function

    ''' <summary>Empties the program's parameter folder, so that the next start is a first start.</summary>
    Public Sub FirstStart()
        Dim folder As String = Path.Combine(Application.StartupPath, "Parameter")
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
    End Sub

    ''' <summary>Starts the main window as the program does, through its default instance.</summary>
    Public Function StartMain() As PelveTo.Form1
        Forms.Form1.Show()
        Return Forms.Form1
    End Function
End Module
