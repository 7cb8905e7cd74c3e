Imports System.IO
Imports System.IO.Compression
Imports System.Net
Imports System.Runtime.InteropServices

Partial Module MainProgram
    ''' <summary>
    ''' Address of the text file whose first characters New_version_avalible reads as the newest
    ''' version number.
    ''' </summary>
    Public Const BritenixVersionFile As String = "http://updates.example/version/BRITENIX_W7.txt"
    ''' <summary>
    ''' Base address that build_sonderlink puts in front of every link it builds.
    ''' </summary>
    Public Const britenix_special As String = "http://updates.example/"

    ''' <summary>
    ''' Writes the reference text gzip-compressed to a fixed file. Splitting on CR and writing the
    ''' pieces with no separator drops every CR from the text. Closing the writer also closes the
    ''' gzip stream and the file under it.
    ''' </summary>
    Public Sub Crompress_Ref(ByRef Reference_file As String)
        Dim outputFileStream As FileStream = File.Create("c:\test.zip")
        Dim compressionStream As New GZipStream(outputFileStream, CompressionMode.Compress)

        Dim Splitted() As String = Reference_file.Split(CChar(vbCr))

        Dim writer As New StreamWriter(compressionStream)
        For i = 0 To Splitted.Length - 1
            writer.Write(Splitted(i))
        Next
        writer.Close()
    End Sub

    ''' <summary>
    ''' Returns 0 when the user is an administrator and 1 otherwise. The three ByRef flags are only
    ''' ever set to True here, so a caller must start them at False.
    ''' </summary>
    Public Function Test_if_user_has_admin_rights(ByRef WinSP1_installed As Boolean, ByRef Win2008R2_running As Boolean, ByRef Win8_installed As Boolean) As Integer
        Dim back As Integer = -1
        Dim dism_path As String
        dism_path = Environment.GetEnvironmentVariable("windir") & "\system32\dism.exe"

        Dim WVI As New OSVersionInfoEX

        ' The size field is filled before the call that fills the rest of the structure.
        WVI.OSVersionInfoSize = Marshal.SizeOf(WVI)
        LibWrap.GetVersionEx2(WVI)
        ' Version 6.2 sets the Windows 8 flag, and 6.1 with service pack 1 sets the SP1 flag.
        ' Product types 2 and 3 are the domain-controller and server types of the Windows version
        ' structure, so they also set Win2008R2_running.
        If WVI.MajorVersion = 6 And WVI.MinorVersion = 2 Then Win8_installed = True
        If WVI.MajorVersion = 6 And WVI.MinorVersion = 1 And WVI.ServicePackMajor = 1 Then
            WinSP1_installed = True
            If WVI.ProductType = 2 Or WVI.ProductType = 3 Then Win2008R2_running = True
        End If

        If HasUserAdminRights() Then
            back = 0
        Else
            back = 1
        End If

        Return back

    End Function

    Public Sub New_version_avalible()
        Dim line As String = ""
        Try
            Dim uri As New System.Uri(BritenixVersionFile)

            Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create(uri)
            ' A five-second timeout keeps an unreachable server from holding up the start for
            ' long. Any exception ends in the empty Catch.
            request.Timeout = 5000

            ' Get the response using the specified request. 
            Dim response As System.Net.HttpWebResponse = CType(request.GetResponse(), System.Net.HttpWebResponse)
            If response.StatusCode = System.Net.HttpStatusCode.OK Then
                Dim Version_File_time As Date = response.LastModified.ToLocalTime()
                Dim Version_File_length As Integer = response.ContentLength

                Dim streamResponse As IO.Stream = response.GetResponseStream
                Dim streamRead As New System.IO.StreamReader(streamResponse)
                ' Only the first read is kept, at most 256 characters. readBuff has 257 elements,
                ' and Substring cuts the string to the count actually read.
                Dim readBuff(256) As [Char]
                Dim count As Integer = streamRead.Read(readBuff, 0, 256)
                line = New [String](readBuff).Substring(0, count)
                streamRead.Close()
                streamResponse.Close()
                response.Close()

                ' The text may end in " m". Val reads only the leading number of each part, so
                ' e.g. "2.3.1 m" parses as 2.3.1.0.
                Dim Version_of_Repository_new As Version = VersionText_to_Version(line)
                Dim Version_act As Version = GetProgramVersion()
                ' CompVersion of the repository version against the running one selects the text:
                ' -1 pre-release, 0 up to date, 1 newer available. A result of 2 leaves
                ' Version_Check_text as it was.
                Select Case CompVersion(Version_of_Repository_new, Version_act)

                    Case -1

                        Version_Check_text = "version is pre-release"
                    Case 0

                        Version_Check_text = "version is up-to-date"
                    Case 1

                        'new version avalible

                        Version_Check_text = "new version available"

                        ' The marker is removed so the version can be used in file names, e.g.
                        ' "2.3.1 m" gives "2.3.1".
                        line = line.Replace(" m", "")
                        response.Close()
                        ' The download is offered only if a zip of that version is not yet in the
                        ' current folder; otherwise the user is told it is already there.
                        If Not IO.File.Exists(IO.Directory.GetCurrentDirectory & "\BRITENIX W7 v." & line & ".zip") Then
                            Dim answer As MsgBoxResult
                            answer = MsgBox("New BRITENIX for Win7 version " & line & " available! " & vbCrLf & "Download this version ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "New BRITENIX for Win7 version")
                            If answer = vbYes Then
                                ' The download runs on its own lowest-priority thread with
                                ' thread_number 0 and wait_for_close_pressed set. This method
                                ' returns right after starting it, so the start goes on while the
                                ' file loads.
                                Dim DML As New DownloadMultipleLinksThreader(getout)
                                Dim DMLtd As New System.Threading.Thread(AddressOf DML.start_download)
                                Dim Link_to_use As URL_Filepath
                                DMLtd.Priority = System.Threading.ThreadPriority.Lowest

                                Link_to_use.URL1 = "https://updates.example/download/BRITENIX W7 UpdateChecker-Beta-v." & line & ".zip"
                                Link_to_use.URL2 = ""
                                Link_to_use.URL3 = ""
                                Link_to_use.FilePath = IO.Directory.GetCurrentDirectory
                                Link_to_use.InfoText = "BRITENIX W7 version " & line
                                Link_to_use.wait_for_close_pressed = True
                                Link_to_use.thread_number = 0
                                Link_to_use.FileName = "BRITENIX W7 v." & line & ".zip"
                                Link_to_use.Name_to_show = "BRITENIX W7 UpdateChecker-Beta-v." & line & ".zip"

                                show_download_details = "TRUE"
                                DMLtd.Start(Link_to_use)

                            End If
                        Else
                            MsgBox("You are using an old BRITENIX W7 version!" & vbCrLf & vbCrLf & "You already have downloaded the most recent version! ", MsgBoxStyle.Information, Nothing)
                        End If
                        ' Leaving here skips the maintenance note below, but the Finally block
                        ' still runs.
                        Exit Sub
                    Case 2

                End Select
                ' A version text ending in "m" marks a repository being updated. The note can only
                ' appear for results other than 1, since that case has already left the method.
                If line.EndsWith("m") Then
                    Dim error_message As New DisplayError
                    Dim text As String = "I'm currently updating the repository!" & vbCrLf & "Not all updates will be found!" & vbCrLf & vbCrLf & "A new BRITENIX version will be available soon!"
                    error_message.Testlauf.Text = "INFO"
                    error_message.Text = "Info Message"
                    error_message.Label1.Text = text
                    error_message.OK_Button.Text = "Continue"
                    error_message.ShowDialog()
                    ' The button caption is changed after the dialog has closed.
                    error_message.OK_Button.Text = "Exit"
                End If

            End If
            response.Close()
        Catch ex As Exception
        Finally
            ' Runs on every path, also after an exception, so the three forms always get the
            ' current Version_Check_text. After a failed check that is whatever it held before.
            getop1.Update_Link.Text = Version_Check_text
            getop2.Update_Link.Text = Version_Check_text
            getout.Update_Link.Text = Version_Check_text
        End Try
    End Sub

    Public Function VersionText_to_Version(VersionText As String) As Version
        Dim aktVersion As Version

        Dim point_pos As Integer = VersionText.IndexOf(".")
        If point_pos <> -1 Then
            aktVersion.Major = CInt(Val(VersionText.Substring(0, point_pos)))
            VersionText = VersionText.Substring(point_pos + 1)
        Else
            aktVersion.Major = CInt(Val(VersionText))
            VersionText = ""
        End If

        point_pos = VersionText.IndexOf(".")
        If point_pos <> -1 Then
            aktVersion.Minor = CInt(Val(VersionText.Substring(0, point_pos)))
            VersionText = VersionText.Substring(point_pos + 1)
        Else
            aktVersion.Minor = CInt(Val(VersionText))
            VersionText = ""
        End If

        point_pos = VersionText.IndexOf(".")
        If point_pos <> -1 Then
            aktVersion.Build = CInt(Val(VersionText.Substring(0, point_pos)))
            VersionText = VersionText.Substring(point_pos + 1)
        Else
            aktVersion.Build = CInt(Val(VersionText))
            VersionText = ""
        End If

        point_pos = VersionText.IndexOf(".")
        If point_pos <> -1 Then
            aktVersion.Revision = CInt(Val(VersionText.Substring(0, point_pos)))
        Else
            aktVersion.Revision = CInt(Val(VersionText))
        End If

        Return aktVersion

    End Function

  ''' <summary>
  ''' Copies the four parts of the assembly version into the module's Version structure, so
  ''' CompVersion compares it with a parsed version of the same type.
  ''' </summary>
  Public Function GetProgramVersion() As Version
    Dim aktVersion As Version
    aktVersion.Major = My.Application.Info.Version.Major
    aktVersion.Minor = My.Application.Info.Version.Minor
    aktVersion.Build = My.Application.Info.Version.Build
    aktVersion.Revision = My.Application.Info.Version.Revision
    Return aktVersion
  End Function

  Public Sub build_download_links()
    Dim GZ_Link As Boolean
    ' Get_Update_Links fills Update_Link(1..AnzUpdateLinks). The search below relies on that table
    ' being in ascending KB order, since it stops at the first larger number.
    Get_Update_Links()
    Get_Direct_Links()
    getop2.Action_Text.Text = "Finishing download links"
    getop2.Update()
    Application.DoEvents()
    ' The architecture folder is appended to BRITENIX_path itself, so the base carries it for
    ' every link built afterwards.
    If Foundation_is_x86 Then
      BRITENIX_path = BRITENIX_path & "/x86/"
    Else
      BRITENIX_path = BRITENIX_path & "/x64/"
    End If
    Dim j2, j3 As Integer
    ' j2 starts at Updates_to_Add and moves on across any further non-zero entries of super_ADD,
    ' stopping at the first 0. Main leaves that 0 at index Updates_to_Add + 1.
    j2 = Updates_to_Add
    While super_ADD(j2 + 1) <> 0
      j2 = j2 + 1
    End While
    Dim akt_filename, last_filename As String
    akt_filename = ""
    last_filename = ""
    Dim dl_rows As Integer = 0
    For j As Integer = 1 To j2
      ' A package whose file name equals the one before (as it was before any .cab rename) is a
      ' repeat. It takes the final name of that package and loses its first link, so
      ' Download_Packages does not fetch the file twice. Only neighbouring entries are compared,
      ' and the repeat still goes through the direct-link search below.
      If PackInput(super_ADD(j)).filename = akt_filename Then
        PackInput(super_ADD(j)).filename = last_filename
        PackInput(super_ADD(j)).Down_load_path1 = ""
      Else
        akt_filename = PackInput(super_ADD(j)).filename
        last_filename = PackInput(super_ADD(j)).filename
        Dim findit As Boolean = False

        ' GZ_Link is reset only for a new file name; a repeat keeps the value of the package
        ' before it.
        GZ_Link = False
        For j3 = 1 To AnzUpdateLinks
          ' Update_Link is walked in order. An entry with no link for this architecture ends the
          ' search without a match.
          If Math.Abs(PackInput(super_ADD(j)).KB) = Update_Link(j3).Nr Then

            If Foundation_is_x86 Then
              If Update_Link(j3).x86 = "" Then
                Exit For
              End If
            Else
              If Update_Link(j3).x64 = "" Then
                Exit For
              End If
            End If
            findit = True
            ' A cab entry turns e.g. "x.msu" into "x.cab", changing the name that is downloaded
            ' and used from here on.
            If Update_Link(j3).cab Then
              PackInput(super_ADD(j)).filename = PackInput(super_ADD(j)).filename.Replace(".msu", ".cab")
            End If
            GZ_Link = Update_Link(j3).gz
            ' A file name containing OLD, in any case, is fetched from the OLD for BAD folder of
            ' its architecture instead of the entry's own path.
            If UCase(PackInput(super_ADD(j)).filename).Contains("OLD") Then
              If Foundation_is_x86 Then
                PackInput(super_ADD(j)).Down_load_path1 = "Client/OLD for BAD"
              Else
                PackInput(super_ADD(j)).Down_load_path1 = "Client and Server/OLD for BAD"
              End If
            Else
              If Foundation_is_x86 Then
                PackInput(super_ADD(j)).Down_load_path1 = Update_Link(j3).x86
              Else
                PackInput(super_ADD(j)).Down_load_path1 = Update_Link(j3).x64
              End If
            End If
            ' An empty path moves on to the next Update_Link entry, with findit already True.
            If PackInput(super_ADD(j)).Down_load_path1 = "" Then Continue For
            ' A full http address is kept as it is. The jump skips the base path, the quoting and
            ' the OLD for BAD handling, and goes straight to the direct-link search.
            If PackInput(super_ADD(j)).Down_load_path1.StartsWith("http") Then GoTo Search_direct_links

            ' The stored path may name any of the four IE versions, and each is rewritten to the
            ' version the package belongs to, e.g. "IE10" to "IE9" for an IE9 update. An IE9
            ' language package also gets an "/LP" subfolder.
            If PackInput(super_ADD(j)).Is_IE9_update Then
              PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1.Replace("IE8", "IE9")
              PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1.Replace("IE10", "IE9")
              PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1.Replace("IE11", "IE9")
              If PackInput(super_ADD(j)).Language <> "" Then
                PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1 & "/LP"
              End If

            ElseIf PackInput(super_ADD(j)).Is_IE8_update Then

              PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1.Replace("IE9", "IE8")
              PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1.Replace("IE10", "IE8")
              PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1.Replace("IE11", "IE8")

            ElseIf PackInput(super_ADD(j)).Is_IE10_update Then

              PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1.Replace("IE8", "IE10")
              PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1.Replace("IE9", "IE10")
              PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1.Replace("IE11", "IE10")
              ' For this one KB, an IE10 language package is taken from "/LP" as .msu, undoing a
              ' .cab rename made above.
              If PackInput(super_ADD(j)).Language <> "" And Math.Abs(PackInput(super_ADD(j)).KB) = 2718695 Then
                PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1 & "/LP"
                PackInput(super_ADD(j)).filename = PackInput(super_ADD(j)).filename.Replace(".cab", ".msu")
              End If

            ElseIf PackInput(super_ADD(j)).Is_IE11_update Then

              PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1.Replace("IE8", "IE11")
              PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1.Replace("IE9", "IE11")
              PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1.Replace("IE10", "IE11")

              If PackInput(super_ADD(j)).Language <> "" And Math.Abs(PackInput(super_ADD(j)).KB) = 2841134 Then
                PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1 & "/LP"
                PackInput(super_ADD(j)).filename = PackInput(super_ADD(j)).filename.Replace(".cab", ".msu")
              End If
            End If

            ' The result has the form base + architecture folder + path + "/", and the first
            ' usable entry ends the search.
            PackInput(super_ADD(j)).Down_load_path1 = BRITENIX_path & PackInput(super_ADD(j)).Down_load_path1 & "/"
            Exit For
          ElseIf Math.Abs(PackInput(super_ADD(j)).KB) < Update_Link(j3).Nr Then
            Exit For
          End If
        Next

        ' A package with a known higher version is fetched from OLD for BAD even when the table
        ' gave it a link. Without a table entry, BAD, ADD and ADD/GDR packages still get an OLD
        ' for BAD link.
        If findit And PackInput(super_ADD(j)).higher_version_exists Then
          If Foundation_is_x86 Then
            PackInput(super_ADD(j)).Down_load_path1 = "Client/OLD for BAD"
          Else
            PackInput(super_ADD(j)).Down_load_path1 = "Client and Server/OLD for BAD"
          End If
          PackInput(super_ADD(j)).Down_load_path1 = BRITENIX_path & PackInput(super_ADD(j)).Down_load_path1 & "/"
        ElseIf Not findit And (PackInput(super_ADD(j)).StatusOfPack.Contains("BAD") Or
                    PackInput(super_ADD(j)).StatusOfPack = "ADD" Or
                    PackInput(super_ADD(j)).StatusOfPack = "ADD/GDR") Then
          If Foundation_is_x86 Then
            PackInput(super_ADD(j)).Down_load_path1 = "Client/OLD for BAD"
          Else
            PackInput(super_ADD(j)).Down_load_path1 = "Client and Server/OLD for BAD"
          End If
          PackInput(super_ADD(j)).Down_load_path1 = BRITENIX_path & PackInput(super_ADD(j)).Down_load_path1 & "/"
        ElseIf Not findit Then
          ' Any other status without a table entry, e.g. REMOVE/ADD, jumps past the direct-link
          ' search and is not counted in dl_rows.
          GoTo Next_package
        End If
        ' The finished link is quoted for the scripts. E.g. base "B/x64/", path "P", file "a.msu"
        ' and a gz entry give "B/x64/P/a.msu.gz" inside double quotes.
        PackInput(super_ADD(j)).Down_load_path1 = ControlChars.Quote & PackInput(super_ADD(j)).Down_load_path1 & PackInput(super_ADD(j)).filename
        If GZ_Link Then
          PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1 & ".gz"
        End If
        PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path1 & ControlChars.Quote
      End If
Search_direct_links:
      Dim unclean_found As Boolean = False

      ' Find_in_Direct_Links returns a direct link for the package, and its unclean_found result
      ' decides below how the two sources are combined.
      Dim Dir_Search_Results As String = Find_in_Direct_Links(PackInput(super_ADD(j)), unclean_found)

      ' Unless the first link already points to OLD for BAD or unclean_found is set, the OLD for
      ' BAD folder is added as a third, fallback link in the same quoted form.
      If Not PackInput(super_ADD(j)).Down_load_path1.Contains("OLD for BAD") And Not unclean_found Then
        PackInput(super_ADD(j)).Down_load_path3 = ControlChars.Quote & BRITENIX_path & Set_downloadfrom_folder_to_OLD_for_BAD() & "/" & PackInput(super_ADD(j)).filename
        If GZ_Link Then
          PackInput(super_ADD(j)).Down_load_path3 = PackInput(super_ADD(j)).Down_load_path3 & ".gz"
        End If
        PackInput(super_ADD(j)).Down_load_path3 = PackInput(super_ADD(j)).Down_load_path3 & ControlChars.Quote
      End If
      ' With a direct result, an unclean package takes it as its first link. A package on OLD for
      ' BAD takes it first and moves the old link to second, unless the result equals
      ' no_download_link. Otherwise the direct result becomes the second link.
      If Dir_Search_Results <> "" Then
        If unclean_found Then
          PackInput(super_ADD(j)).Down_load_path1 = Dir_Search_Results
        ElseIf PackInput(super_ADD(j)).Down_load_path1.Contains("OLD for BAD") And Dir_Search_Results <> no_download_link Then
          PackInput(super_ADD(j)).Down_load_path2 = PackInput(super_ADD(j)).Down_load_path1
          PackInput(super_ADD(j)).Down_load_path1 = Dir_Search_Results
        Else
          PackInput(super_ADD(j)).Down_load_path2 = Dir_Search_Results
        End If
      ElseIf BRITENIX_path.Contains("hotfix2") Then
        If unclean_found Then
          PackInput(super_ADD(j)).Down_load_path1 = ""
          PackInput(super_ADD(j)).Down_load_path2 = ""
          PackInput(super_ADD(j)).Down_load_path3 = ""
        End If
      End If

      ' Repeated links are cleared so each address is tried once. The comparison includes the
      ' quotes, and empty links stay empty.
      If PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path2 Then
        PackInput(super_ADD(j)).Down_load_path2 = ""
      End If
      If PackInput(super_ADD(j)).Down_load_path1 = PackInput(super_ADD(j)).Down_load_path3 Then
        PackInput(super_ADD(j)).Down_load_path3 = ""
      End If
      If PackInput(super_ADD(j)).Down_load_path2 = PackInput(super_ADD(j)).Down_load_path3 Then
        PackInput(super_ADD(j)).Down_load_path3 = ""
      End If
      ' dl_rows counts only packages that reach this point.
      dl_rows = dl_rows + 1
Next_package:
      ' Recorded for every package, skipped ones included, so a following repeat takes this
      ' package's final name, e.g. one renamed to .cab.
      last_filename = PackInput(super_ADD(j)).filename
    Next
  End Sub

  ''' <summary>
  ''' Returns the OLD for BAD folder of the architecture. With neither flag set (type 0) the result
  ''' is empty.
  ''' </summary>
  Public Function Set_downloadfrom_folder_to_OLD_for_BAD() As String
    Dim Set_downloadfrom_folder_to_OLD_for_BAD_text As String = ""

    If Foundation_is_x86 Then
            Set_downloadfrom_folder_to_OLD_for_BAD_text = "Client/OLD for BAD"
    End If
    If Foundation_is_x64 Then
      Set_downloadfrom_folder_to_OLD_for_BAD_text = "Client and Server/OLD for BAD"
    End If
    Return Set_downloadfrom_folder_to_OLD_for_BAD_text
  End Function

  ''' <summary>
  ''' Picks the unit by comparing Size / 1024 with powers of 1024 and prints B, KB, MB, GB or TB,
  ''' using "b" instead of "B" when bit is set. E.g. 500 gives "500 B"; 1536 gives 1.5, formatted
  ''' "#" as "2 KB"; 3145728 gives "3.00 MB".
  ''' </summary>
  Public Function FormatFileSize(ByVal [Size] As Long, bit As Boolean) As String
        Try
            Dim FileSizeBase As Integer = &H400
            Dim FileSizeKB As Integer = FileSizeBase * FileSizeBase
            Dim FileSizeMB As Long = FileSizeBase * FileSizeKB
            Dim FileSizeGB As Long = FileSizeBase * FileSizeMB
            Dim bchar As Char
            bchar = "B"c
            If bit Then bchar = "b"c
            ' < 1KB
            If [Size] < FileSizeBase Then
                Return [Size].ToString("D") & " " & bchar
                ' < 1MB
            ElseIf ([Size] / FileSizeBase) < FileSizeBase Then
                Return ([Size] / FileSizeBase).ToString("#") & " K" & bchar
                ' < 1GB
            ElseIf ([Size] / FileSizeBase) < FileSizeKB Then
                Return ([Size] / FileSizeKB).ToString("#.00") & " M" & bchar
                ' < 1TB
            ElseIf ([Size] / FileSizeBase) < FileSizeMB Then
                Return ([Size] / FileSizeMB).ToString("#.0000") & " G" & bchar
                ' > 1TB ;)
            Else
                Return ([Size] / FileSizeGB).ToString("#.00000") & " T" & bchar
            End If
        Catch ex As Exception
            ' Any formatting error falls back to the plain number.
            Return [Size].ToString()
        End Try
    End Function

    Public Sub Get_mcrip_path()
        ' Does nothing when the version check is off. Otherwise it takes the first listed folder
        ' starting with x86 and the first starting with x64, each with a leading "/". A path with
        ' no matching folder keeps its previous value.
        If Do_not_check_for_new_version Then Exit Sub
        Dim dir_name(0) As String
        If Get_website_folders(MCRIP_path, dir_name) Then
            For j = 0 To dir_name.Length - 1
                If dir_name(j).StartsWith("x86") Then
                    MCRIP_path_x86 = "/" & dir_name(j)
                    Exit For
                End If
            Next j
            For j As Integer = 0 To dir_name.Length - 1
                If dir_name(j).StartsWith("x64") Then
                    MCRIP_path_x64 = "/" & dir_name(j)
                    Exit For
                End If
            Next j
        End If
    End Sub

    ''' <summary>
    ''' Reads the whole page at URL and returns in dir_name the names from lines marked "[DIR]", as
    ''' in a common web-server directory listing. It returns True when at least one name was found.
    ''' </summary>
    Public Function Get_website_folders(ByVal URL As String, ByRef dir_name() As String) As Boolean
        Dim ImportLocation As String
        Dim tArray() As String
        Dim fixObj As System.Text.UTF8Encoding
        Dim TotBytes As Long
        Dim retval As Integer
        Dim nr As Integer
        Dim dt_nr As Integer
        Try
            Dim uri As New System.Uri(URL)

            Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create(uri)
            request.Timeout = 15000
            request.UserAgent = "Alphawaves"

            ' Get the response using the specified request. 
            Dim response As System.Net.HttpWebResponse = CType(request.GetResponse(), System.Net.HttpWebResponse)

            Dim FileSize As Long = response.ContentLength
            ' The chunk size is 4096 bytes, or the announced length when that is smaller. An
            ' unknown length (-1) also gives 4096.
            Dim BufferSize As Integer = CInt(Math.Min(4096, If(FileSize < 0, 4096, FileSize)))
            Dim Buffer(BufferSize) As [Byte]

            fixObj = New System.Text.UTF8Encoding
            ImportLocation = ""

            Dim ImportStream As System.IO.Stream = response.GetResponseStream

            Do
                retval = ImportStream.Read(Buffer, 0, BufferSize)
                ' Each chunk is decoded whole and cut to its first retval characters. The loop
                ' ends on a read of 0 bytes.
                ImportLocation = ImportLocation & Mid(fixObj.GetString(Buffer), 1, retval)
                TotBytes += retval
            Loop While retval <> 0
            ImportStream.Close()
            response.Close()
            request.Abort()

            tArray = ImportLocation.Split(CChar(vbLf))
            dt_nr = 0
            ReDim dir_name(tArray.Length)
            For nr = 0 To tArray.Length - 1
                If tArray(nr).Contains("[DIR]") Then
                    Dim pos, pos2 As Integer
                    ' InStr is 1-based and Substring 0-based, so the name starts at index pos + 5,
                    ' and the length pos2 - pos - 5 includes the closing slash. For href="x86/">
                    ' with href at position 1, the result is "x86/".
                    pos = InStr(tArray(nr), "href=""", CompareMethod.Binary)
                    If pos > 0 Then
                        pos2 = InStr(pos + 5, tArray(nr), "/"">", CompareMethod.Binary)
                        If pos2 > 0 Then
                            dir_name(dt_nr) = tArray(nr).Substring(pos + 5, pos2 - pos - 5)
                            dt_nr = dt_nr + 1
                        End If
                    End If
                End If
            Next
            ' The array is trimmed to the names found. With none, it keeps one empty slot and the
            ' result is False.
            If dt_nr > 0 Then
                ReDim Preserve dir_name(dt_nr - 1)
                Return True
            Else
                ReDim Preserve dir_name(dt_nr)
                Return False
            End If
        Catch ex As System.Net.WebException
            ' A failed request closes any error response and, like any other exception, returns
            ' False.
            If ex.Response IsNot Nothing Then
                ex.Response.Close()
            End If
            Return False
        Catch ex2 As Exception
            Return False
        Finally

        End Try
    End Function

  Public Function build_sonderlink(kb_num As Long, version As String, x86 As Boolean, x64 As Boolean) As Update_links
    ' Builds an Update_links entry for kb_num whose links sit under britenix_special, in a folder
    ' named by the hexadecimal form of Melnetia_Update_List_version_DATE.
    Dim ud_dt_t_hex As String = Hex(Melnetia_Update_List_version_DATE)
    Dim Extra_folder As String = ""
    ' IE9, IE10 and IE11 become a file-name prefix such as "IE9-" with no version part. Any other
    ' non-empty version becomes a "-v" suffix and is also kept in ver. E.g. kb_num 100 with
    ' version "2" gives "Windows6.1-KB100-v2-x64.msu" for x64.
    If version = "IE9" Then
      Extra_folder = "IE9-"
      version = ""
    End If
    If version = "IE10" Then
      Extra_folder = "IE10-"
      version = ""
    End If
    If version = "IE11" Then
      Extra_folder = "IE11-"
      version = ""
    End If
    If version <> "" Then
      version = "-v" & version
    End If
    Dim BackVal As New Update_links
    BackVal.x86 = ""
    BackVal.x64 = ""
    If version <> "" Then
      BackVal.ver = version
    Else
      BackVal.ver = Nothing
    End If
    BackVal.cab = False
    BackVal.gz = False
    BackVal.Nr = kb_num
    BackVal.VersionText = ""
    BackVal.revision = ""
    BackVal.allways_use_this_link = False
    ' Only the requested architectures get a link. The other stays empty, which
    ' build_download_links treats as no match.
    If x86 Then BackVal.x86 = britenix_special & ud_dt_t_hex & "/" & Extra_folder & "Windows6.1-KB" & kb_num & version & "-x86.msu"

        If x64 Then BackVal.x64 = britenix_special & ud_dt_t_hex & "/" & Extra_folder & "Windows6.1-KB" & kb_num & version & "-x64.msu"
        Return BackVal
    End Function

    ''' <summary>
    ''' Looks up Language_codes_IE9(1..Number_of_Language_Codes_IE9): a long code gives its short
    ''' code and a short code its long one, exact and case-sensitive. The result is "" when nothing
    ''' matches.
    ''' </summary>
    Public Function Convert_Language_Code_to_download_code_IE9(ByVal Language_Code As String, ByVal is_long_code As Boolean) As String
        Dim back As String
        back = ""
        Dim k As Integer

        k = 0

        If is_long_code = True Then
            For j As Integer = 1 To Number_of_Language_Codes_IE9
                If Language_Code = Language_codes_IE9(j).LongL Then
                    back = Language_codes_IE9(j).ShortL
                    Exit For
                End If
            Next
        Else
            For j As Integer = 1 To Number_of_Language_Codes_IE9
                If Language_Code = Language_codes_IE9(j).ShortL Then
                    back = Language_codes_IE9(j).LongL
                    Exit For
                End If
            Next
        End If

        Return back
    End Function

    ''' <summary>
    ''' Searches only the rows after Number_of_Language_Codes_IE10 up to
    ''' End_Number_of_Language_Codes_IE10_Spelling, ignoring case. A long name gives the short code
    ''' and a short code the long one. LongBack gets LongL on a match and stays as passed otherwise,
    ''' and the result is "" without a match.
    ''' </summary>
    Public Function Convert_Language_Code_to_download_code_IE10(ByVal Language_Code As String, ByRef LongBack As String, ByVal is_long_code As Boolean) As String
        Dim back As String
        back = ""
        Dim k As Integer

        k = 0


        If is_long_code = True Then
            For j As Integer = Number_of_Language_Codes_IE10 + 1 To End_Number_of_Language_Codes_IE10_Spelling
                If Language_Code.ToLower = Language_codes_IE10(j).LongName.ToLower Then
                    back = Language_codes_IE10(j).ShortL
                    LongBack = Language_codes_IE10(j).LongL
                    Exit For
                End If
            Next
        Else
            For j As Integer = Number_of_Language_Codes_IE10 + 1 To End_Number_of_Language_Codes_IE10_Spelling
                If Language_Code.ToLower = Language_codes_IE10(j).ShortL.ToLower Then
                    back = Language_codes_IE10(j).LongL
                    LongBack = Language_codes_IE10(j).LongL
                    Exit For
                End If
            Next
        End If

        Return back
    End Function

    ''' <summary>
    ''' Works like the IE10 lookup, over the IE11 rows after Number_of_Language_Codes_IE11 up to
    ''' End_Number_of_Language_Codes_IE11_Spelling.
    ''' </summary>
    Public Function Convert_Language_Code_to_download_code_IE11(ByVal Language_Code As String, ByRef LongBack As String, ByVal is_long_code As Boolean) As String
        Dim back As String
        back = ""
        Dim k As Integer

        k = 0

        If is_long_code = True Then
            For j As Integer = Number_of_Language_Codes_IE11 + 1 To End_Number_of_Language_Codes_IE11_Spelling
                If Language_Code.ToLower = Language_codes_IE11(j).LongName.ToLower Then
                    back = Language_codes_IE11(j).ShortL
                    LongBack = Language_codes_IE11(j).LongL
                    Exit For
                End If
            Next
        Else
            For j As Integer = Number_of_Language_Codes_IE11 + 1 To End_Number_of_Language_Codes_IE11_Spelling
                If Language_Code.ToLower = Language_codes_IE11(j).ShortL.ToLower Then
                    back = Language_codes_IE11(j).LongL
                    LongBack = Language_codes_IE11(j).LongL
                    Exit For
                End If
            Next
        End If

        Return back
    End Function

End Module
