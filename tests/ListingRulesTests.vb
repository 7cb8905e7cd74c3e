Imports Xunit
Imports UpdateChecker

''' <summary>
''' The rules Get_Data_From_File applies to a listing before it reads its packages.
''' </summary>
Public Class ListingRulesTests

    Public Sub New()
        UI.Ready()
    End Sub

    Private Shared Function Read(ByVal Text As String) As String
        Dim File As String = IO.Path.GetTempFileName()
        ' Every CRLF is first turned into LF so it is not doubled, then every LF into CRLF. For
        ' example, "a" CRLF "b" LF becomes "a" CRLF "b" CRLF.
        IO.File.WriteAllText(File, Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf))
        Dim Lines As Long = 0, Foundation As Integer = 0, Language As String = "", Words(4) As String, English As Boolean, ErrorText As String = ""
        ' Reading overwrites the shared MainProgram.PackInput. Only ErrorText is returned to the
        ' test.
        MainProgram.Get_Data_From_File(File, Lines, MainProgram.PackInput, Foundation, Language, Words, English, "InputFile", ErrorText)
        IO.File.Delete(File)
        Return ErrorText
    End Function

    <Fact>
    Public Sub ListingsThatAreNoWindows7TableAreRefused()
        ' DISM's error output is refused as a DISM error both with and without the log-file lines
        ' at its end.
        Assert.StartsWith("Dism Error", Read(vbLf & "Deployment Image Servicing and Management tool" & vbLf & "Version: 6.1" & vbLf & vbLf & "Error: 87" & vbLf & vbLf & "The option is unknown." & vbLf & "For more information, refer to the help." & vbLf & vbLf & "The DISM log file can be found at C:\Windows\Logs\DISM\dism.log" & vbLf & vbLf))
        Assert.StartsWith("Dism Error", Read(vbLf & "Deployment Image Servicing and Management tool" & vbLf & "Version: 6.1" & vbLf & vbLf & "Error: 87" & vbLf & vbLf & "The option is unknown." & vbLf))
        Assert.StartsWith("This file is not for Windows7!", Read("Current Edition : Professional" & vbLf))

        Dim Listing = IO.File.ReadAllText(UI.Listing("client_x64.txt"))
        Assert.Equal("Bad File Format" & vbNewLine & "unexpected end of file in line : 7", Read(Listing.Substring(0, Listing.IndexOf(vbCrLf & "Packages listing:"))))
        ' Only the version of the Foundation package is changed, which is enough for the listing
        ' to be refused with each message.
        Assert.Contains("Win8 not supported!", Read(Listing.Replace("Foundation-Package~31bf3856ad364e35~amd64~~6.1.7601.17514", "Foundation-Package~31bf3856ad364e35~amd64~~6.2.9200.16384")))
        Assert.Contains("Service Pack 1 not found", Read(Listing.Replace("Foundation-Package~31bf3856ad364e35~amd64~~6.1.7601.17514", "Foundation-Package~31bf3856ad364e35~amd64~~6.1.7600.16385")))
        ' The unchanged listing leaves ErrorText empty.
        Assert.Equal("", Read(Listing))
    End Sub

End Class
