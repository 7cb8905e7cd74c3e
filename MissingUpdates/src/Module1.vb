' Lists Windows Update driver and software updates that the search reports as not installed,
' printing each one's title, update ID, download URLs and any superseded update IDs. Main first
' pings a host only to print a warning, then creates the update session, collection, downloader
' and searcher as COM objects from class IDs, runs one search and walks its results. Each
' uninstalled update is also added to the collection. It ends by draining pending keystrokes and
' waiting for a key.
Imports System.Runtime.InteropServices
Imports WUApiLib

Module Module1

    Sub Main()
        If HaveInternetConnection() = False Then
            Console.WriteLine("WARNING: can not connect to microsoft.com.")
        End If

        Console.WriteLine("Searching for missing WU updates...")

        Dim downloader As UpdateDownloader
        Dim updates As UpdateCollection
        Dim uSession As UpdateSession
        Dim uSearcher As UpdateSearcher
        Dim sResult As ISearchResult

        ' Same as New WUApiLib.UpdateCollection

        Dim UID As New Guid("4CB43D7F-7EEE-4906-8698-60DA1C38F2FE")
        ' Each object is created from its COM class ID, and the CType cast throws if the created
        ' object doesn't support the requested interop type.
        Dim UT As Type = Marshal.GetTypeFromCLSID(UID)
        uSession = CType(Activator.CreateInstance(UT), UpdateSession)

        UID = New Guid("13639463-00DB-4646-803D-528026140D88")
        UT = Marshal.GetTypeFromCLSID(UID)
        updates = CType(Activator.CreateInstance(UT), UpdateCollection)

        UID = New Guid("5BAF654A-5A07-4264-A255-9FF54C7151E7")
        UT = Marshal.GetTypeFromCLSID(UID)
        downloader = CType(Activator.CreateInstance(UT), UpdateDownloader)

        UID = New Guid("B699E5E8-67FF-4177-88B0-3684A3388BFB")
        UT = Marshal.GetTypeFromCLSID(UID)
        uSearcher = CType(Activator.CreateInstance(UT), UpdateSearcher)

        'This part searches for missing updates and displays information about available updates that are NOT installed
        'Change the search criteria to show available updates that have already been installed

        sResult = uSearcher.Search("Type='Driver' or Type='Software'")

        ' The search result can include installed updates too; the IsInstalled test below keeps
        ' only the missing ones.
        For i As Integer = 0 To sResult.Updates.Count - 1
            Dim update As IUpdate = sResult.Updates.Item(i)
            With update
                If .IsInstalled = False Then
                    updates.Add(update)
                    Console.WriteLine("")
                    Console.Write("NOT installed> ")
                    Console.WriteLine(" " + .Title)
                    Dim strUpdateID As String = .Identity.UpdateID
                    Console.WriteLine("Update ID: " & strUpdateID)
                    Dim dcc As IUpdateDownloadContentCollection = .DownloadContents
                    For j As Integer = 0 To dcc.Count - 1
                        Dim dc As IUpdateDownloadContent = dcc.Item(j)
                        Console.WriteLine(dc.DownloadUrl)
                    Next

                    Dim supUpdates As StringCollection = .SupersededUpdateIDs
                    ' The heading is printed only when at least one superseded ID exists, so an
                    ' empty list prints nothing.
                    If supUpdates.Count <> 0 Then
                        Console.WriteLine("superseded UpdateIDs:")
                    End If
                    For k As Integer = 0 To supUpdates.Count - 1
                        Dim supUpdate As String = supUpdates.Item(k)
                        Console.WriteLine(supUpdate)
                    Next
                End If
            End With
        Next

        ' Keys pressed during the search are discarded here so the final ReadKey waits for a fresh
        ' press instead of returning at once.
        While Console.KeyAvailable
            Dim keyIn = Console.ReadKey()
        End While

        Console.WriteLine("")
        Console.WriteLine("press any key to exit")
        Console.ReadKey()
    End Sub

    ''' <summary>
    ''' Returns False both when the ping gets no reply and when Ping throws; Main only warns and
    ''' carries on either way.
    ''' </summary>
    Public Function HaveInternetConnection() As Boolean
        Try
            Return My.Computer.Network.Ping("www.microsoft.com")
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
