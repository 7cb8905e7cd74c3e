' Stand-in for the Windows Update Agent's COM type library (wuapi.dll, WUApiLib), which no
' package registry serves. It declares only the interfaces and members that MissingUpdates'
' Module1 uses. The objects behind them come from the Windows Update Agent by class ID, so
' nothing here is implemented.

Public Interface UpdateSession
End Interface

Public Interface UpdateDownloader
End Interface

Public Interface UpdateSearcher
    Function Search(criteria As String) As ISearchResult
End Interface

Public Interface ISearchResult
    ReadOnly Property Updates As UpdateCollection
End Interface

Public Interface UpdateCollection
    ReadOnly Property Count As Integer
    ReadOnly Property Item(index As Integer) As IUpdate
    Function Add(value As IUpdate) As Integer
End Interface

Public Interface IUpdate
    ReadOnly Property Title As String
    ReadOnly Property IsInstalled As Boolean
    ReadOnly Property Identity As IUpdateIdentity
    ReadOnly Property DownloadContents As IUpdateDownloadContentCollection
    ReadOnly Property SupersededUpdateIDs As StringCollection
End Interface

Public Interface IUpdateIdentity
    ReadOnly Property UpdateID As String
End Interface

Public Interface IUpdateDownloadContentCollection
    ReadOnly Property Count As Integer
    ReadOnly Property Item(index As Integer) As IUpdateDownloadContent
End Interface

Public Interface IUpdateDownloadContent
    ReadOnly Property DownloadUrl As String
End Interface

Public Interface StringCollection
    ReadOnly Property Count As Integer
    ReadOnly Property Item(index As Integer) As String
End Interface
