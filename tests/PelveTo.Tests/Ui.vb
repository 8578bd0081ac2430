<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on a thread of its own, as the program runs its windows on one thread. Each thread
''' gets new My.Forms default instances, so no window is carried from one test to the next, while
''' M1's fields are shared. Pump lets the windows' timers tick.
''' </summary>
Friend Module Ui
    Public ReadOnly Property Forms As PelveTo.My.MyProject.MyForms
        Get
            Return PelveTo.My.MyProject.Forms
        End Get
    End Property

    Public Sub Run(ByVal body As Action)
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

    ''' <summary>The program's parameter folder, emptied for a first start.</summary>
    Public Function FirstStart() As String
        Dim folder As String = Path.Combine(Application.StartupPath, "Parameter")
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Return folder
    End Function
End Module
