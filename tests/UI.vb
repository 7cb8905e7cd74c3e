Imports System.Collections.Concurrent
Imports System.Threading
Imports Xunit
Imports UpdateChecker

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows in tests: runs a start on the one UI thread of the tests (the
''' program's forms keep the thread they were first shown on) and hands each window that comes
''' up to Answer, which reads it and clicks on; an Answer that returns False is asked again at the
''' next tick, so that no test waits inside the window's own events.
''' </summary>
Module UI

    Public Function Listing(ByVal Name As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", Name)
    End Function

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private Answer As Func(Of Form, Boolean)
    Private Failure As Exception


    ''' <summary>
    ''' Called first by each test class: the program's forms, and Mono's first control, which
    ''' takes the posts of every WindowsFormsSynchronizationContext, are made on the UI thread.
    ''' </summary>
    Public Sub Ready()
        Made.Wait()
    End Sub

    Private ReadOnly Made As New ManualResetEventSlim()
    Private ReadOnly Thread As Thread = Start_UI_thread()

    Private Function Start_UI_thread() As Thread
        Dim Started As New Thread(
            Sub()
                Dim Forms = MainProgram.getop1
                Made.Set()
                Dim Seen As New HashSet(Of Form)
                Dim Timer As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler Timer.Tick,
                    Sub()
                        Seen.RemoveWhere(Function(Shown) Not Shown.Visible)
                        For Each Window As Form In Application.OpenForms.Cast(Of Form).ToList()
                            If Window.Visible AndAlso Not Seen.Contains(Window) Then
                                Try
                                    If Answer(Window) Then Seen.Add(Window)
                                Catch ex As Exception
                                    Failure = ex
                                    Window.Close()
                                End Try
                            End If
                        Next
                    End Sub
                Timer.Start()
                For Each Item In Work.GetConsumingEnumerable()
                    Item()
                Next
            End Sub)
        Started.SetApartmentState(ApartmentState.STA)
        Started.IsBackground = True
        Started.Start()
        Return Started
    End Function

    Public Sub Run(ByVal Start As Action, ByVal Answer As Func(Of Form, Boolean))
        Dim Done As New ManualResetEventSlim()
        UI.Answer = Answer
        Failure = Nothing
        Work.Add(Sub()
                     Try
                         Start()
                     Catch ex As Exception
                         Failure = ex
                     End Try
                     Done.Set()
                 End Sub)
        Assert.True(Done.Wait(120000), "the windows did not close")
        If Failure IsNot Nothing Then Throw New Exception("in the windows", Failure)
    End Sub

End Module
