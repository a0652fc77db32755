Option Strict Off
Option Explicit On

<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(4),  _
 System.Runtime.InteropServices.ComVisibleAttribute(false),  _
 System.Security.Permissions.PermissionSetAttribute(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")>  _
Partial Public NotInheritable Class Sheet7
    Inherits Microsoft.Office.Tools.Excel.Worksheet
    Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup
    
    Friend WithEvents ControllerConnections As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SplitSelection As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SystemSize As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DeviceNetCount As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents EtherNetCount As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents EtherNetPointModules As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents EtherNetSafetyBlocks As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PointBusInputModules As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PointBusOutputs As Microsoft.Office.Tools.Excel.NamedRange
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New(ByVal RuntimeCallback As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider)
        MyBase.New(CType(RuntimeCallback.GetService(GetType(Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)),Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider), RuntimeCallback, "Sheet7", Nothing, "Sheet7")
        Me.RuntimeCallback = RuntimeCallback
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub Initialize() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.Initialize
        Me.HostItemHost = CType(Me.RuntimeCallback.GetService(GetType(Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)),Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)
        Me.DataHost = CType(Me.RuntimeCallback.GetService(GetType(Global.Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider)),Global.Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider)
        Globals.Sheet7 = Me
        Global.System.Windows.Forms.Application.EnableVisualStyles
        Me.InitializeCachedData
        Me.InitializeControls
        Me.InitializeComponents
        Me.InitializeData
        Me.BeginInitialization
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub FinishInitialization() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.FinishInitialization
        Me.OnStartup
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub InitializeDataBindings() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.InitializeDataBindings
        Me.BindToData
        Me.EndInitialization
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Sub OnShutdown()
        CType(Me.PointBusOutputs,System.ComponentModel.Component).Dispose
        CType(Me.PointBusInputModules,System.ComponentModel.Component).Dispose
        CType(Me.EtherNetSafetyBlocks,System.ComponentModel.Component).Dispose
        CType(Me.EtherNetPointModules,System.ComponentModel.Component).Dispose
        CType(Me.EtherNetCount,System.ComponentModel.Component).Dispose
        CType(Me.DeviceNetCount,System.ComponentModel.Component).Dispose
        CType(Me.SystemSize,System.ComponentModel.Component).Dispose
        CType(Me.SplitSelection,System.ComponentModel.Component).Dispose
        CType(Me.ControllerConnections,System.ComponentModel.Component).Dispose
        MyBase.OnShutdown
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeCachedData()
        If (Not (Me.DataHost) Is Nothing) Then
            If Me.DataHost.IsCacheInitialized Then
                Me.DataHost.FillCachedData(Me)
            Else
            End If
        Else
        End If
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeData()
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub BindToData()
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub BeginInitialization()
        Me.BeginInit
        Me.ControllerConnections.BeginInit
        Me.SplitSelection.BeginInit
        Me.SystemSize.BeginInit
        Me.DeviceNetCount.BeginInit
        Me.EtherNetCount.BeginInit
        Me.EtherNetPointModules.BeginInit
        Me.EtherNetSafetyBlocks.BeginInit
        Me.PointBusInputModules.BeginInit
        Me.PointBusOutputs.BeginInit
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub EndInitialization()
        Me.PointBusOutputs.EndInit
        Me.PointBusInputModules.EndInit
        Me.EtherNetSafetyBlocks.EndInit
        Me.EtherNetPointModules.EndInit
        Me.EtherNetCount.EndInit
        Me.DeviceNetCount.EndInit
        Me.SystemSize.EndInit
        Me.SplitSelection.EndInit
        Me.ControllerConnections.EndInit
        Me.EndInit
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeControls()
        Me.ControllerConnections = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "ControllerConnections", Me, "ControllerConnections")
        Me.SplitSelection = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SplitSelection", Me, "SplitSelection")
        Me.SystemSize = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SystemSize", Me, "SystemSize")
        Me.DeviceNetCount = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DeviceNetCount", Me, "DeviceNetCount")
        Me.EtherNetCount = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "EtherNetCount", Me, "EtherNetCount")
        Me.EtherNetPointModules = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "EtherNetPointModules", Me, "EtherNetPointModules")
        Me.EtherNetSafetyBlocks = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "EtherNetSafetyBlocks", Me, "EtherNetSafetyBlocks")
        Me.PointBusInputModules = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointBusInputModules", Me, "PointBusInputModules")
        Me.PointBusOutputs = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointBusOutputs", Me, "PointBusOutputs")
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeComponents()
        CType(Me.ControllerConnections,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SplitSelection,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SystemSize,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DeviceNetCount,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.EtherNetCount,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.EtherNetPointModules,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.EtherNetSafetyBlocks,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PointBusInputModules,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PointBusOutputs,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ControllerConnections,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SplitSelection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SystemSize,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DeviceNetCount,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.EtherNetCount,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.EtherNetPointModules,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.EtherNetSafetyBlocks,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PointBusInputModules,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PointBusOutputs,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private RuntimeCallback As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private HostItemHost As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private DataHost As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider
End Class
