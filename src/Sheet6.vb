' Connects an Excel worksheet host item to the runtime and exposes the workbook names Agreed and
' LicenseAgreedTo as NamedRange controls. The constructor stores the runtime service provider.
' Initialize then resolves the host and cache services, creates both ranges and opens an
' initialization batch. InitializeDataBindings closes that batch, so Initialize must precede it
' and OnShutdown, which both depend on the ranges it creates.
Imports System.ComponentModel
Imports Microsoft.Office.Tools.Excel
Imports Microsoft.VisualStudio.Tools.Applications.Runtime

<StartupObject(1), _
 System.Runtime.InteropServices.ComVisible(False), _
 System.Security.Permissions.PermissionSet(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Public NotInheritable Class Sheet6
    Inherits Worksheet
    Implements IStartup

    ''' <summary>
    ''' Stays Nothing until InitializeControls runs. Any use of it before Initialize, including
    ''' OnShutdown, throws NullReferenceException.
    ''' </summary>
    Friend WithEvents Agreed As NamedRange
    Friend WithEvents LicenseAgreedTo As NamedRange

    ''' <summary>
    ''' Kept from the constructor so that services can be resolved later and passed to each
    ''' NamedRange.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Private RuntimeCallback As IRuntimeServiceProvider
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Private HostItemHost As IHostItemProvider
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Private DataHost As ICachedDataProvider

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Sub New(ByVal RuntimeCallback As IRuntimeServiceProvider)
        ' The host provider is looked up from the argument, since fields cannot be set before
        ' MyBase.New.
        MyBase.New(CType(RuntimeCallback.GetService(GetType(IHostItemProvider)), IHostItemProvider), RuntimeCallback, "Sheet6", Nothing, "Sheet6")
        Me.RuntimeCallback = RuntimeCallback
    End Sub

    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Public Sub Initialize() Implements IStartup.Initialize
        Me.HostItemHost = CType(Me.RuntimeCallback.GetService(GetType(IHostItemProvider)), IHostItemProvider)
        Me.DataHost = CType(Me.RuntimeCallback.GetService(GetType(ICachedDataProvider)), ICachedDataProvider)
        ' Globals.Sheet6 is assigned while both range fields are still Nothing.
        Globals.Sheet6 = Me
        System.Windows.Forms.Application.EnableVisualStyles()
        ' Restores cached values before any range exists.
        Me.InitializeCachedData()
        Me.InitializeControls()
        ' InitializeComponents has an empty body in this class.
        Me.InitializeComponents()
        Me.InitializeData()
        ' Leaves the sheet and both ranges inside BeginInit until InitializeDataBindings ends
        ' them.
        Me.BeginInitialization()
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Sub FinishInitialization() Implements IStartup.FinishInitialization
        ' Raises Startup, which reaches the empty Sheet6_Startup handler.
        Me.OnStartup()
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Sub InitializeDataBindings() Implements IStartup.InitializeDataBindings
        Me.BindToData()
        ' Closes the initialization batch after the (empty) binding step.
        Me.EndInitialization()
    End Sub

    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Public Overrides Sub OnShutdown()
        ' Disposes the ranges before the base class shuts the sheet down.
        Me.LicenseAgreedTo.Dispose()
        Me.Agreed.Dispose()
        MyBase.OnShutdown()
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Private Sub InitializeCachedData()
        ' Returns quietly when no cache service was resolved.
        If (Me.DataHost Is Nothing) Then
            Return
        End If
        ' Fills this sheet's cached members only if the provider's cache is ready.
        If Me.DataHost.IsCacheInitialized Then
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub

    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Private Sub InitializeData()
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Private Sub BindToData()
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Advanced)> _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub

    <EditorBrowsable(EditorBrowsableState.Advanced), DebuggerNonUserCode()> _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Advanced)> _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Private Sub BeginInitialization()
        ' The sheet begins first and ends last in EndInitialization, so the calls nest.
        Me.BeginInit()
        Me.Agreed.BeginInit()
        Me.LicenseAgreedTo.BeginInit()
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Private Sub EndInitialization()
        ' Reverse of BeginInitialization: LicenseAgreedTo, Agreed, then the sheet.
        Me.LicenseAgreedTo.EndInit()
        Me.Agreed.EndInit()
        Me.EndInit()
    End Sub

    <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never)> _
    Private Sub InitializeControls()
        ' The control name and the workbook name are the same text, and this sheet is the
        ' container.
        Me.Agreed = New NamedRange(Me.HostItemHost, Me.RuntimeCallback, "Agreed", Me, "Agreed")
        Me.LicenseAgreedTo = New NamedRange(Me.HostItemHost, Me.RuntimeCallback, "LicenseAgreedTo", Me, "LicenseAgreedTo")
    End Sub

    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Private Sub InitializeComponents()
    End Sub

    <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode()> _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        ' Delegates to the cache provider with this sheet as owner and fails if DataHost is
        ' Nothing.
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function

    Private Sub Sheet6_Startup(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Startup

    End Sub

    ''' <summary>
    ''' Empty Shutdown handler; it runs during the base shutdown.
    ''' </summary>
    Private Sub Sheet6_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown

    End Sub

End Class
