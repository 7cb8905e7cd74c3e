Imports System.Threading
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows in tests: runs a start on an STA thread and hands each window
''' that comes up to Answer, which reads it and clicks on.
''' </summary>
Module UI

    Public Function Listing(ByVal Name As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", Name)
    End Function

    Public Sub Run(ByVal Start As Action, ByVal Answer As Action(Of Form))
        Dim Failure As Exception = Nothing
        Dim Worker As New Thread(
            Sub()
                Dim Seen As New HashSet(Of Form)
                Dim Timer As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler Timer.Tick,
                    Sub()
                        Seen.RemoveWhere(Function(Shown) Not Shown.Visible)
                        For Each Window As Form In Application.OpenForms.Cast(Of Form).ToList()
                            If Window.Visible AndAlso Seen.Add(Window) Then
                                Try
                                    Answer(Window)
                                Catch ex As Exception
                                    Failure = ex
                                    Window.Close()
                                End Try
                            End If
                        Next
                    End Sub
                Timer.Start()
                Try
                    Start()
                Catch ex As Exception
                    Failure = ex
                End Try
                Timer.Stop()
            End Sub)
        Worker.SetApartmentState(ApartmentState.STA)
        Worker.Start()
        Assert.True(Worker.Join(120000), "the windows did not close")
        If Failure IsNot Nothing Then Throw New Exception("in the windows", Failure)
    End Sub

End Module
