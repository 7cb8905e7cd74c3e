Imports Xunit
Imports UpdateChecker

''' <summary>
''' The start of UpdateChecker: the security advice, the package listing and Check Options.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' The constructor waits until the UI thread has made the program's forms, so no test starts
    ''' the program before they exist.
    ''' </summary>
    Public Sub New()
        UI.Ready()
    End Sub

    ''' <summary>
    ''' Starts the program with a listing, says Yes to the advice and hands Check Options to Look
    ''' before it is cancelled.
    ''' </summary>
    Private Shared Function Start(ByVal Name As String, Optional ByVal Look As Action(Of Get_Check_Options1) = Nothing) As List(Of String)
        ' Shown keeps each answered window's Name in the order it came up, and after a
        ' DisplayError also its label text.
        Dim Shown As New List(Of String)
        ' As at a fresh start; the listing sets it.
        MainProgram.FoundationTypeInp = 0
        ' Main runs on the UI thread, while this function answers each new visible window there;
        ' Run returns only once the start has finished or failed.
        UI.Run(Sub() MainProgram.Main({UI.Listing(Name)}),
               Function(Window)
                   Shown.Add(Window.Name)
                   If TypeOf Window Is ProgramStart Then
                       ' Yes lets the program go on past the advice to read the listing named in
                       ' the argument.
                       DirectCast(Window, ProgramStart).YES_Button.PerformClick()
                   ElseIf TypeOf Window Is Get_Check_Options1 Then
                       Dim Options = DirectCast(Window, Get_Check_Options1)
                       ' Look runs while Check Options is still open, before Cancel is clicked, so
                       ' it can read or change the controls.
                       If Look IsNot Nothing Then Look(Options)
                       Options.CANCEL_Button.PerformClick()
                   Else
                       ' Any other window is taken to be a DisplayError; if it is not, the cast
                       ' throws, UI closes the window and Run rethrows the failure.
                       Shown.Add(DirectCast(Window, DisplayError).Label1.Text)
                       Window.Close()
                   End If
                   ' True marks the window as seen, so it is not answered again while it stays
                   ' visible.
                   Return True
               End Function)
        Return Shown
    End Function

    <Fact>
    Public Sub AdviceNoEndsTheProgram()
        Dim Shown As New List(Of String)
        UI.Run(Sub() MainProgram.Main({UI.Listing("client_x64.txt")}),
               Function(Window)
                   Shown.Add(Window.Name)
                   ' Any window other than ProgramStart would fail the cast here, so the single
                   ' entry in Shown also proves that nothing followed the No.
                   DirectCast(Window, ProgramStart).NO_Button.PerformClick()
                   Return True
               End Function)
        Assert.Equal({"ProgramStart"}, Shown)
    End Sub

    <Fact>
    Public Sub AdviceYesReadsTheListingIntoCheckOptions()
        Dim Foundation As String = "", Packages As String = "", Bad As String = ""
        ' The texts are copied out on the UI thread and checked only after Start returns.
        Dim Shown = Start("client_x64.txt", Sub(Options)
                                                 Foundation = Options.FoundationIn.Text
                                                 Packages = Options.DataLines.Text
                                                 Bad = Options.Num_of_Bad_Found.Text
                                             End Sub)
        Assert.Equal({"ProgramStart", "Get_Check_Options1"}, Shown)
        Assert.Equal("W7x64", Foundation)
        Assert.Equal("7", Packages)
        Assert.Equal("1", Bad)
        ' Start resets FoundationTypeInp to 0, so this equality shows that reading the listing set
        ' it.
        Assert.Equal(MainProgram.W7x64, MainProgram.FoundationTypeInp)
        Assert.True(MainProgram.Foundation_is_Client And MainProgram.Foundation_is_x64 And Not MainProgram.Foundation_is_Server)
        Assert.Equal(2479943, MainProgram.PackInput(3).KB)
        Assert.Equal(2491683, MainProgram.PackInput(5).KB)
        Assert.Equal("BAD", MainProgram.PackInput(7).StatusOfPack)
    End Sub

    <Fact>
    Public Sub BrokenHeaderShowsTheErrorAndEnds()
        Dim Shown = Start("broken_header.txt")
        ' Three entries means the advice window, the error window and its message, with no Check
        ' Options after them.
        Assert.Equal(3, Shown.Count)
        Assert.Equal("DisplayError", Shown(1))
        Assert.StartsWith("Bad File Format", Shown(2))
        Assert.Contains("at line 11 of inputfile!", Shown(2))
    End Sub

    <Fact>
    Public Sub CheckOptionsFollowTheFoundation()
        Dim Client As String = "", Server As String = ""
        ' On a client listing, RSAT is searched for and not found, and the server addition stays
        ' disabled.
        Start("client_x64.txt", Sub(Options) Client = Options.RSAT_TEXT.Text & " " & Options.Check_for_RSAT.Enabled & " " & Options.Check_for_ServerAddition.Enabled)
        ' On a server listing, the RSAT box is both disabled and unchecked.
        Start("server.txt", Sub(Options) Server = Options.RSAT_TEXT.Text & " " & Options.Check_for_RSAT.Enabled & " " & Options.Check_for_RSAT.Checked)
        Assert.Equal("not found True False", Client)
        Assert.Equal("Foundation is Server False True", Server)
    End Sub

    <Fact>
    Public Sub DoNotIgnoreAnyLocksAndRestores()
        Dim States As New List(Of String)
        Start("client_x64.txt", Sub(Options)
                                    ' State joins Checked and Enabled for the RSAT and WUC boxes
                                    ' into one comparable string.
                                    Dim State = Function() Options.Check_for_RSAT.Checked & " " & Options.Check_for_RSAT.Enabled & " " & Options.Check_for_WUC.Checked & " " & Options.Check_for_WUC.Enabled
                                    States.Add(State())
                                    Options.Do_not_ignore_any.Checked = True
                                    States.Add(State())
                                    Options.Do_not_ignore_any.Checked = False
                                    States.Add(State())
                                End Sub)
        ' Checking Do_not_ignore_any checks and locks both boxes, and unchecking it brings back
        ' the exact first state.
        Assert.Equal({"False True False True", "True False True False", "False True False True"}, States)
    End Sub

End Class
