Public Structure Update_links
    Public Nr As Long           ' number in RefUpd List
    Public x86 As String        ' Link Info
    Public x64 As String        ' Link Info
    Public doc As String        ' Link Info
    Public cab As Boolean
    Public gz As Boolean
    Public ver As String        ' just for normierung and develop
    Public VersionText As String        ' exe Version in Update links
    Public revision As String        ' just for the MSE revision
    Public allways_use_this_link As Boolean
    Public only_on_BRITENIX_server As Boolean
End Structure

''' <summary>
''' Being a Structure, it is copied on assignment or ByVal passing; Result set on a copy never
''' reaches the original.
''' </summary>
Public Structure URL_Filepath
    Public URL1 As String       ' Link 
    Public URL2 As String       ' ( Empty ) alternative local Link  is already unzipped 
    Public URL3 As String       ' ( Empty ) for .21 alternative local Link  is already unzipped and cabextracted
    Public FilePath As String
    Public FileName As String
    Public InfoText As String
    Public Result As Boolean
    Public wait_for_close_pressed As Boolean    ' wait for the Close button to be pressed
    Public thread_number As Integer
    Public Name_to_show As String
End Structure

''' <summary>
''' Parts default to 0. No comparison is declared here; order versions field by field from Major to
''' Revision.
''' </summary>
Public Structure Version
    Public Major As Integer
    Public Minor As Integer
    Public Build As Integer
    Public Revision As Integer
End Structure
