''' <summary>
''' Holds per-package and per-superseding-entry data as two plain value-type records with public
''' fields and no behaviour. Package groups identity and version strings, numeric KB and HexCode
''' values, download paths and many Boolean category flags. Because it is a Structure, assigning or
''' passing one copies every field, so changes made to a copy never reach the original.
''' </summary>
Public Structure Package

    Public Identity As String
    Public State As String
    Public ReleaseType As String
    Public InstallTime As String
    Public Name As String
    Public KB As Long
    Public HexCode As Long
    Public Platform As String
    Public Language As String

    ''' <summary>
    ''' Kept as a String apart from the structured Version field below, and nothing here keeps the
    ''' two in step.
    ''' </summary>
    Public VersionText As String

    ''' <summary>
    ''' Typed as the Version structure, which holds four Integer parts. As a value-type field it
    ''' starts as all zeros until assigned, and it is copied along with the Package.
    ''' </summary>
    Public Version As Version
    Public filename As String

    Public StatusOfPack As String
    Public StatusInfoOfPack As String

    Public LDR_Pack As Boolean
    Public Is_Superseded As Boolean
    Public SupersedingUpdates As String    ' 1..n KB-numbers i.e.   "2962488#3070738#3121918"
    Public MissingSupersedingUpdates As String    ' 1..n KB-numbers i.e.   "2962488#3070738#3121918"
    Public Is_added_from_Ref As Boolean
    Public Is_manual As Boolean
    Public Is_exe As Boolean


    Public Is_IE8_update As Boolean
    Public Is_IE9_update As Boolean
    Public Is_IE10_update As Boolean
    Public Is_IE11_update As Boolean
    Public Is_RSAT_update As Boolean

    Public Is_ADLDS_update As Boolean
    Public Is_VPC_update As Boolean

    Public Is_WIF_update As Boolean
    Public Is_WUC_update As Boolean
    Public Is_Other_Addition_update As Boolean
    Public Is_Other_Addition_name As String

    Public Is_Embedded_update As Boolean
    Public Is_RTM_Beta_or_SP1included_update As Boolean
    Public Is_Cluster_update As Boolean
    Public Is_RemoteFx_update As Boolean
    Public Is_HyperV_update As Boolean
    Public Is_ADFS_update As Boolean
    Public Is_MediaServer_update As Boolean
    Public Is_iSCSI_TargetDisk_update As Boolean
    Public Is_BPA_update As Boolean
    Public Is_BPA_Name As String

    Public Is_Driver_update As Boolean

    Public Is_wmp_Network_sharing_update As Boolean
    Public Is_IIS_update As Boolean
    Public Is_NFS_update As Boolean
    Public Is_MSMQ_update As Boolean
    Public Is_SNMP_update As Boolean
    Public Is_SUA_update As Boolean
    Public Is_GroupP_update As Boolean
    Public Is_VMdriver_update As Boolean
    Public Is_DVD_Prohibition_update As Boolean

    Public Do_not_ignore_this As Boolean
    Public is_SatisfyWU_update As Boolean

    Public BRITENIX_TYP As String
    Public Down_load_path1 As String
    Public Down_load_path2 As String
    Public Down_load_path3 As String

    Public higher_version_exists As Boolean ' for MSE rev
    Public do_not_add_this As Boolean ' for crusial MSI

End Structure


Public Structure Super
    Public Nr As Long
    Public Newest As String
    ''' <summary>
    ''' Unlike Package.Version, this is a single Integer rather than the four-part Version
    ''' structure.
    ''' </summary>
    Public Version As Integer
End Structure
