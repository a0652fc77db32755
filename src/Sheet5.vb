' Connects an Excel worksheet host item to the runtime and exposes the workbook names
' SafetyBandwidth and StandardBandwidth as NamedRange controls. The constructor keeps the runtime
' service provider. Initialize then resolves the host and cache services, creates both ranges and
' opens an initialization batch on the sheet and both ranges. InitializeDataBindings closes that
' batch, so Initialize must run before it and before OnShutdown, because they all use the ranges
' that Initialize creates.
Imports System.ComponentModel
Imports Microsoft.Office.Tools.Excel
Imports Microsoft.VisualStudio.Tools.Applications.Runtime

<System.Runtime.InteropServices.ComVisible(False), _
 StartupObject(8), _
 System.Security.Permissions.PermissionSet(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Public NotInheritable Class Sheet5
    Inherits Worksheet
    Implements IStartup

    ''' <summary>
    ''' Stays Nothing until InitializeControls runs, so BeginInitialization, EndInitialization or
    ''' OnShutdown called before Initialize would throw NullReferenceException.
    ''' </summary>
    Friend WithEvents SafetyBandwidth As NamedRange
    Friend WithEvents StandardBandwidth As NamedRange

    ''' <summary>
    ''' Kept from the constructor; it is used to resolve the host and cache services and is handed
    ''' to each NamedRange.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Private RuntimeCallback As IRuntimeServiceProvider
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Private HostItemHost As IHostItemProvider
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Private DataHost As ICachedDataProvider

    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Public Sub New(ByVal RuntimeCallback As IRuntimeServiceProvider)
        ' The host provider is resolved straight from the argument because instance fields cannot
        ' be assigned before MyBase.New runs.
        MyBase.New(CType(RuntimeCallback.GetService(GetType(IHostItemProvider)), IHostItemProvider), RuntimeCallback, "Sheet5", Nothing, "Sheet5")
        Me.RuntimeCallback = RuntimeCallback
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Sub Initialize() Implements IStartup.Initialize
        Me.HostItemHost = CType(Me.RuntimeCallback.GetService(GetType(IHostItemProvider)), IHostItemProvider)
        Me.DataHost = CType(Me.RuntimeCallback.GetService(GetType(ICachedDataProvider)), ICachedDataProvider)
        ' Publishes the instance through Globals before its ranges exist, so code reading
        ' Globals.Sheet5 during this call still sees Nothing in both range fields.
        Globals.Sheet5 = Me
        System.Windows.Forms.Application.EnableVisualStyles()
        ' Cached data is filled before the ranges are created.
        Me.InitializeCachedData()
        Me.InitializeControls()
        Me.InitializeComponents()
        Me.InitializeData()
        ' Leaves the sheet and both ranges inside BeginInit until InitializeDataBindings calls
        ' EndInitialization.
        Me.BeginInitialization()
    End Sub

    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Public Sub FinishInitialization() Implements IStartup.FinishInitialization
        ' OnStartup raises the Startup event, which reaches Sheet5_Startup.
        Me.OnStartup()
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Sub InitializeDataBindings() Implements IStartup.InitializeDataBindings
        Me.BindToData()
        ' Binding happens while the batch opened in Initialize is still open; EndInitialization
        ' then closes it.
        Me.EndInitialization()
    End Sub

    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Public Overrides Sub OnShutdown()
        ' Each range is disposed before the base shutdown.
        Me.StandardBandwidth.Dispose()
        Me.SafetyBandwidth.Dispose()
        MyBase.OnShutdown()
    End Sub

    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Private Sub InitializeCachedData()
        ' Without a cache service there is nothing to fill, so the method returns quietly.
        If (Me.DataHost Is Nothing) Then
            Return
        End If
        ' Fills the cached members of this sheet only once the provider reports its cache as
        ' ready.
        If Me.DataHost.IsCacheInitialized Then
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Private Sub InitializeData()
    End Sub

    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Private Sub BindToData()
    End Sub

    <EditorBrowsable(EditorBrowsableState.Advanced), DebuggerNonUserCode()> _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Advanced)> _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Advanced)> _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Private Sub BeginInitialization()
        ' The sheet enters initialization first, so EndInitialization can close the calls in
        ' reverse order and keep them nested.
        Me.BeginInit()
        Me.SafetyBandwidth.BeginInit()
        Me.StandardBandwidth.BeginInit()
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Private Sub EndInitialization()
        ' This is the reverse of the BeginInitialization order: StandardBandwidth,
        ' SafetyBandwidth, then the sheet.
        Me.StandardBandwidth.EndInit()
        Me.SafetyBandwidth.EndInit()
        Me.EndInit()
    End Sub

    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Private Sub InitializeControls()
        ' Each range gets the same text as control name and workbook name, and this sheet as its
        ' container.
        Me.SafetyBandwidth = New NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyBandwidth", Me, "SafetyBandwidth")
        Me.StandardBandwidth = New NamedRange(Me.HostItemHost, Me.RuntimeCallback, "StandardBandwidth", Me, "StandardBandwidth")
    End Sub

    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Private Sub InitializeComponents()
        CType(Me.SafetyBandwidth, ISupportInitialize).BeginInit()
        CType(Me.StandardBandwidth, ISupportInitialize).BeginInit()
        CType(Me, ISupportInitialize).BeginInit()
        CType(Me.SafetyBandwidth, ISupportInitialize).EndInit()
        CType(Me.StandardBandwidth, ISupportInitialize).EndInit()
        CType(Me, ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' Forwards to the cache provider with this sheet as owner. It fails if DataHost is Nothing.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function

    ''' <summary>
    ''' Empty Startup handler; logic added here runs from FinishInitialization.
    ''' </summary>
    Private Sub Sheet5_Startup(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Startup

    End Sub

    Private Sub Sheet5_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown

    End Sub

End Class
