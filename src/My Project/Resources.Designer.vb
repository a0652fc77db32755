Namespace My.Resources

    ''' <summary>
    ''' The pictures in My Project\Resources.resx, by name.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ExcelWorkbook1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property RemoteRack1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RemoteRack1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TimeLine() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TimeLine"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
