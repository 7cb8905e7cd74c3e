Imports Xunit
Imports UpdateChecker

''' <summary>
''' Check Options 2: the add-on checks, the counters and the SatisfyWU marking.
''' </summary>
Public Class CheckOptions2Tests

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so UI.Ready runs again before every
    ''' test.
    ''' </summary>
    Public Sub New()
        UI.Ready()
    End Sub

    ''' <summary>
    ''' Runs the program up to Check Options 2 with the RDP80 box as given; returns the
    ''' removed count and the RDP80 counter in the totals, then in the details.
    ''' </summary>
    Private Shared Function Counters(ByVal RDP80 As Boolean) As List(Of String)
        Dim Shown As New List(Of String)
        ' MainProgram keeps its state in shared fields that outlive a run, so this field is set
        ' again before each Main call.
        MainProgram.FoundationTypeInp = 0
        ' The callback receives each window the run opens. It returns False while Check Options 2
        ' is still checking and True once it has acted on a window.
        UI.Run(Sub() MainProgram.Main({UI.Listing("client_x64.txt")}),
               Function(Window)
                   ' The windows come in the order ProgramStart, Check Options 1, Check Options 2.
                   ' Any other window fails the DirectCast below with an InvalidCastException.
                   If TypeOf Window Is ProgramStart Then
                       DirectCast(Window, ProgramStart).YES_Button.PerformClick()
                   ElseIf TypeOf Window Is Get_Check_Options1 Then
                       Dim Options = DirectCast(Window, Get_Check_Options1)
                       ' This box is the only setting the test varies, so the two calls in the
                       ' test differ only in how the RDP80 add-on is judged.
                       Options.Check_for_RDP80.Checked = RDP80
                       Options.OK_Button.PerformClick()
                   Else
                       Dim Options2 = DirectCast(Window, Get_Check_Options2)
                       ' The checks run once the window is shown; the last one is SP2's.
                       If Options2.Action_Text.Text <> "Checking " & MainProgram.SP2 & " updates" Then Return False
                       ' The first entry reads the counters as the window opens, for example "1
                       ' 0": one package removed and the RDP80 counter at 0.
                       Shown.Add(Options2.Removed_NUM.Text & " " & MainProgram.getop1.RDP80_TEXT.Text)
                       ' After one click the button reads "Show Totals" and the RDP80 counter
                       ' shows its detailed form, such as "1 +0 -1".
                       Options2.ShowTotal.PerformClick()
                       Shown.Add(Options2.ShowTotal.Text & " " & MainProgram.getop1.RDP80_TEXT.Text)
                       ' The second click switches back, so the window is cancelled in the view it
                       ' opened with.
                       Options2.ShowTotal.PerformClick()
                       Options2.Cancel_Button.PerformClick()
                   End If
                   Return True
               End Function)
        Return Shown
    End Function

    <Fact>
    Public Sub UncheckedAddonIsRemovedAndCounted()
        ' With the box unchecked, the listing's RDP80 package, PackInput(6), is counted as
        ' removed: 1 removed, counter 0, detail "1 +0 -1".
        Assert.Equal({"1 0", "Show Totals 1 +0 -1"}, Counters(False))
        Assert.Equal("REMOVE", MainProgram.PackInput(6).StatusOfPack)
        ' The second run overwrites the shared state left by the first. With the box checked,
        ' nothing is removed and the detail becomes "1 +0 -0".
        Assert.Equal({"0 1", "Show Totals 1 +0 -0"}, Counters(True))
        Assert.Equal("OK", MainProgram.PackInput(6).StatusOfPack)
    End Sub

    ''' <summary>
    ''' Package is a value type. Assigning its fields without New would throw on a class. Fields not
    ''' set here keep their defaults, so every Is_..._update flag starts False.
    ''' </summary>
    Private Shared Function Pack(ByVal KB As Long, ByVal Status As String) As Package
        Dim Made As Package
        Made.KB = KB
        Made.Name = CStr(KB)
        Made.StatusOfPack = Status
        Made.StatusInfoOfPack = ""
        Made.VersionText = "6.1.1.0"
        Made.ReleaseType = "Update"
        Return Made
    End Function

    <Fact>
    Public Sub CheckStateChangesTheStatusOnlyWhenUnchecked()
        Dim Statuses = {"OK", "ADD", "unknown", "REMOVE/ADD", "BAD"}
        For Each Checked In {False, True}
            ' The array has indices 0 to 5. Slot 0 stays default and is dropped by Skip(1),
            ' because the packages are used from index 1.
            Dim Packs(Statuses.Length) As Package
            For i = 1 To Statuses.Length
                Packs(i) = Pack(100 + i, Statuses(i - 1))
                ' Every package is marked as an RSAT update, so the RSAT check applies to all
                ' five.
                Packs(i).Is_RSAT_update = True
            Next
            MainProgram.Check_XX_State("RSAT", Checked, Packs, Statuses.Length, MainProgram.getop2, MainProgram.getop1)
            Dim Result = Packs.Skip(1).Select(Function(P) P.StatusOfPack)
            If Checked Then
                ' Only REMOVE/ADD is narrowed to REMOVE for an add-on's package.
                Assert.Equal({"OK", "ADD", "unknown", "REMOVE", "BAD"}, Result)
            Else
                ' Unchecked, each status is rewritten: OK to REMOVE, ADD to XXX, unknown to
                ' unknown/REMOVE, REMOVE/ADD to REMOVE. BAD stays as it is.
                Assert.Equal({"REMOVE", "XXX", "unknown/REMOVE", "REMOVE", "BAD"}, Result)
                Assert.Equal("You can remove this package for RSAT! ", Packs(1).StatusInfoOfPack)
            End If
        Next
    End Sub

    <Fact>
    Public Sub OlderInternetExplorerTextsNameTheNewerOnes()
        For Each IE In {"IE8", "IE9", "IE10"}
            Dim Packs(1) As Package
            Packs(1) = Pack(101, "OK")
            ' Exactly one of the three browser flags is True in each pass.
            Packs(1).Is_IE8_update = IE = "IE8" : Packs(1).Is_IE9_update = IE = "IE9" : Packs(1).Is_IE10_update = IE = "IE10"
            ' Clone copies the structure values, so the first call below leaves Kept unchanged and
            ' each call starts from the same package.
            Dim Kept = CType(Packs.Clone(), Package())
            MainProgram.Check_XX_State(IE, False, Packs, 1, MainProgram.getop2, MainProgram.getop1)
            MainProgram.Check_XX_State(IE, True, Kept, 1, MainProgram.getop2, MainProgram.getop1)
            ' Each browser names only the ones newer than itself. For example, IE9 gives
            ' "IE10/IE11".
            Dim Newer = If(IE = "IE8", "IE9/IE10/IE11", If(IE = "IE9", "IE10/IE11", "IE11"))
            Assert.Equal(Newer & " present. You can remove this package for " & IE & "! ", Packs(1).StatusInfoOfPack)
            Assert.Equal("REMOVE", Packs(1).StatusOfPack)
            Assert.Equal("Nevertheless, this is a package for " & IE & ", but " & Newer & " is/are installed! ", Kept(1).StatusInfoOfPack)
            Assert.Equal("OK", Kept(1).StatusOfPack)
        Next
    End Sub

    <Fact>
    Public Sub BranchPairsAreCountedTogether()
        Dim Packs(3) As Package
        ' Packages 1 and 2 share one KB. Package 2 is the LDR branch (BF_ name, LDR_Pack set) and
        ' starts as REMOVE.
        Packs(1) = Pack(2479943, "OK")
        Packs(2) = Pack(2479943, "REMOVE")
        Packs(2).Name = "BF_2479943"
        Packs(2).LDR_Pack = True
        Packs(3) = Pack(2491683, "OK")
        MainProgram.Cal_counters(Packs, 3)
        ' While one half of the pair is REMOVE, no GDR/LDR pair is counted, and the three packages
        ' give 2 output lines.
        Assert.Equal("0", MainProgram.getop2.GDRLDR_NUM.Text)
        Assert.Equal("2", MainProgram.getop2.DataLinesOut.Text)
        Packs(2).StatusOfPack = "OK"
        ' Once both halves are OK, the same call counts the pair, and GDRLDR_NUM becomes 1.
        MainProgram.Cal_counters(Packs, 3)
        Assert.Equal("1", MainProgram.getop2.GDRLDR_NUM.Text)
    End Sub

    <Fact>
    Public Sub SatisfyWUMarkKeepsOnlyTheNewestInternetExplorer()
        ' PackInput, DataLines and SatisfyWU_Updates are shared. They are saved here and restored
        ' in Finally, so later tests see the values they had before.
        Dim Saved = MainProgram.PackInput
        Dim SavedLines = MainProgram.DataLines
        Dim SavedList = MainProgram.SatisfyWU_Updates
        Try
            MainProgram.PackInput = New Package(3) {}
            MainProgram.PackInput(1) = Pack(3124275, "OK") : MainProgram.PackInput(1).Is_IE10_update = True
            MainProgram.PackInput(2) = Pack(3185319, "OK") : MainProgram.PackInput(2).Is_IE11_update = True
            ' This package is stored with a negative KB and status BAD. The first assert still
            ' expects it to be marked.
            MainProgram.PackInput(3) = Pack(-4019990, "BAD")
            MainProgram.DataLines = 3
            MainProgram.SatisfyWU_Updates = {1, 3124275, 3185319, 4019990}
            MainProgram.NumberOfSatisfyWU_Updates = 3
            MainProgram.NumberOfLDR_Updates_to_Keep = 0
            ' With IE11 installed, the IE10 package stays unmarked while the IE11 package and the
            ' third one are marked.
            MainProgram.IE11_is_installed = True
            MainProgram.Set_SatisfyWU_update_flag(New Package() {}, 0)
            Assert.Equal({False, True, True}, MainProgram.PackInput.Skip(1).Select(Function(P) P.is_SatisfyWU_update))
            MainProgram.IE11_is_installed = False
            MainProgram.IE10_is_installed = True
            ' With IE10 as the installed browser instead, the same IE10 package is marked.
            MainProgram.Set_SatisfyWU_update_flag(New Package() {}, 0)
            Assert.True(MainProgram.PackInput(1).is_SatisfyWU_update)
        Finally
            MainProgram.IE10_is_installed = False
            MainProgram.PackInput = Saved
            MainProgram.DataLines = SavedLines
            MainProgram.SatisfyWU_Updates = SavedList
        End Try
    End Sub

End Class
