Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' Strongly typed access to the resources in Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("UpdateChecker.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Komms_Update_Checker() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Komms_Update_Checker"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Jallevel_Update_Checker() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Jallevel_Update_Checker"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BRITENIX_104x115_fest() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BRITENIX_104x115_fest"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BRITENIX_104x115_ani() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BRITENIX_104x115_ani"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Open() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Open"), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        ''' Template of update_Normal.cmd, filled by Create_Updater_cmd.
        ''' </summary>
        Friend ReadOnly Property Update_Normal() As String
            Get
                Return ResourceManager.GetString("Update_Normal")
            End Get
        End Property

        Friend ReadOnly Property Update_Manual() As String
            Get
                Return ResourceManager.GetString("Update_Manual")
            End Get
        End Property

        Friend ReadOnly Property Update_LDR() As String
            Get
                Return ResourceManager.GetString("Update_LDR")
            End Get
        End Property
    End Module
End Namespace
