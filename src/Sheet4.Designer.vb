Option Strict Off
Option Explicit On

<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(5), _
 System.Runtime.InteropServices.ComVisible(False), _
 System.Security.Permissions.PermissionSet(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Partial Public NotInheritable Class Sheet4
    Inherits Microsoft.Office.Tools.Excel.Worksheet
    Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub New(ByVal RuntimeCallback As Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider)
        MyBase.New(CType(RuntimeCallback.GetService(GetType(Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)), Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider), RuntimeCallback, "Sheet4", Nothing, "Sheet4")
        Me.RuntimeCallback = RuntimeCallback
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub Initialize() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.Initialize
        Me.HostItemHost = CType(Me.RuntimeCallback.GetService(GetType(Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)), Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)
        Me.DataHost = CType(Me.RuntimeCallback.GetService(GetType(Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider)), Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider)
        Globals.Sheet4 = Me

        System.Windows.Forms.Application.EnableVisualStyles()
        Me.InitializeCachedData()
        Me.InitializeControls()
        Me.InitializeComponents()
        Me.InitializeData()
        Me.BeginInitialization()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub FinishInitialization() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.FinishInitialization
        Me.OnStartup()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub InitializeDataBindings() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.InitializeDataBindings
        Me.BindToData()
        Me.EndInitialization()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overrides Sub OnShutdown()
        DirectCast(Me.RatioBtnSelect, System.ComponentModel.Component).Dispose()
        DirectCast(Me.ConnectionCount, System.ComponentModel.Component).Dispose()
        DirectCast(Me.OutputAssemblyType, System.ComponentModel.Component).Dispose()
        DirectCast(Me.InputAssemblyType, System.ComponentModel.Component).Dispose()
        DirectCast(Me.ModuleTypeSelection, System.ComponentModel.Component).Dispose()
        DirectCast(Me.OutputDataSize, System.ComponentModel.Component).Dispose()
        DirectCast(Me.InputDataSize, System.ComponentModel.Component).Dispose()
        DirectCast(Me.DNB_Used, System.ComponentModel.Component).Dispose()
        DirectCast(Me.DNB_BorC, System.ComponentModel.Component).Dispose()
        DirectCast(Me.SafetyStdRatio125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.SafetyOnlyRatio125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd5_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd4_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd3_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd2_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd1_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo5_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo4_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo3_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo2_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo1_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd5_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd4_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd3_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd2_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd1_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo5_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo4_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo3_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo2_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo1_125, System.ComponentModel.Component).Dispose()
        DirectCast(Me.SafetyStdRatio500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.SafetyStdRatio250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.SafetyOnlyRatio500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.SafetyOnlyRatio250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.DNB_A_Used, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd5_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd4_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd3_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd2_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd1_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd5_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd4_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd3_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd2_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubStd1_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo5_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo4_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo3_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo2_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo1_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo5_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo4_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo3_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo2_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.NSubSo1_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd5_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd4_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd3_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd2_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd1_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd5_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd4_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd3_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd2_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNStd1_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo5_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo4_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo3_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo2_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo1_500, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo5_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo4_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo3_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo2_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxNSo1_250, System.ComponentModel.Component).Dispose()
        DirectCast(Me.SystemNodeCount, System.ComponentModel.Component).Dispose()
        DirectCast(Me.MaxPackets, System.ComponentModel.Component).Dispose()

        MyBase.OnShutdown()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeCachedData()
        If (Me.DataHost Is Nothing) Then
            Return
        End If
        If Me.DataHost.IsCacheInitialized Then
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeData()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub BindToData()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub BeginInitialization()
        Me.BeginInit()
        Me.MaxPackets.BeginInit()
        Me.SystemNodeCount.BeginInit()
        Me.MaxNSo1_250.BeginInit()
        Me.MaxNSo2_250.BeginInit()
        Me.MaxNSo3_250.BeginInit()
        Me.MaxNSo4_250.BeginInit()
        Me.MaxNSo5_250.BeginInit()
        Me.MaxNSo1_500.BeginInit()
        Me.MaxNSo2_500.BeginInit()
        Me.MaxNSo3_500.BeginInit()
        Me.MaxNSo4_500.BeginInit()
        Me.MaxNSo5_500.BeginInit()
        Me.MaxNStd1_250.BeginInit()
        Me.MaxNStd2_250.BeginInit()
        Me.MaxNStd3_250.BeginInit()
        Me.MaxNStd4_250.BeginInit()
        Me.MaxNStd5_250.BeginInit()
        Me.MaxNStd1_500.BeginInit()
        Me.MaxNStd2_500.BeginInit()
        Me.MaxNStd3_500.BeginInit()
        Me.MaxNStd4_500.BeginInit()
        Me.MaxNStd5_500.BeginInit()
        Me.NSubSo1_250.BeginInit()
        Me.NSubSo2_250.BeginInit()
        Me.NSubSo3_250.BeginInit()
        Me.NSubSo4_250.BeginInit()
        Me.NSubSo5_250.BeginInit()
        Me.NSubSo1_500.BeginInit()
        Me.NSubSo2_500.BeginInit()
        Me.NSubSo3_500.BeginInit()
        Me.NSubSo4_500.BeginInit()
        Me.NSubSo5_500.BeginInit()
        Me.NSubStd1_250.BeginInit()
        Me.NSubStd2_250.BeginInit()
        Me.NSubStd3_250.BeginInit()
        Me.NSubStd4_250.BeginInit()
        Me.NSubStd5_250.BeginInit()
        Me.NSubStd1_500.BeginInit()
        Me.NSubStd2_500.BeginInit()
        Me.NSubStd3_500.BeginInit()
        Me.NSubStd4_500.BeginInit()
        Me.NSubStd5_500.BeginInit()
        Me.DNB_A_Used.BeginInit()
        Me.SafetyOnlyRatio250.BeginInit()
        Me.SafetyOnlyRatio500.BeginInit()
        Me.SafetyStdRatio250.BeginInit()
        Me.SafetyStdRatio500.BeginInit()
        Me.MaxNSo1_125.BeginInit()
        Me.MaxNSo2_125.BeginInit()
        Me.MaxNSo3_125.BeginInit()
        Me.MaxNSo4_125.BeginInit()
        Me.MaxNSo5_125.BeginInit()
        Me.MaxNStd1_125.BeginInit()
        Me.MaxNStd2_125.BeginInit()
        Me.MaxNStd3_125.BeginInit()
        Me.MaxNStd4_125.BeginInit()
        Me.MaxNStd5_125.BeginInit()
        Me.NSubSo1_125.BeginInit()
        Me.NSubSo2_125.BeginInit()
        Me.NSubSo3_125.BeginInit()
        Me.NSubSo4_125.BeginInit()
        Me.NSubSo5_125.BeginInit()
        Me.NSubStd1_125.BeginInit()
        Me.NSubStd2_125.BeginInit()
        Me.NSubStd3_125.BeginInit()
        Me.NSubStd4_125.BeginInit()
        Me.NSubStd5_125.BeginInit()
        Me.SafetyOnlyRatio125.BeginInit()
        Me.SafetyStdRatio125.BeginInit()
        Me.DNB_BorC.BeginInit()
        Me.DNB_Used.BeginInit()
        Me.InputDataSize.BeginInit()
        Me.OutputDataSize.BeginInit()
        Me.ModuleTypeSelection.BeginInit()
        Me.InputAssemblyType.BeginInit()
        Me.OutputAssemblyType.BeginInit()
        Me.ConnectionCount.BeginInit()
        Me.RatioBtnSelect.BeginInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub EndInitialization()
        Me.RatioBtnSelect.EndInit()
        Me.ConnectionCount.EndInit()
        Me.OutputAssemblyType.EndInit()
        Me.InputAssemblyType.EndInit()
        Me.ModuleTypeSelection.EndInit()
        Me.OutputDataSize.EndInit()
        Me.InputDataSize.EndInit()
        Me.DNB_Used.EndInit()
        Me.DNB_BorC.EndInit()
        Me.SafetyStdRatio125.EndInit()
        Me.SafetyOnlyRatio125.EndInit()
        Me.NSubStd5_125.EndInit()
        Me.NSubStd4_125.EndInit()
        Me.NSubStd3_125.EndInit()
        Me.NSubStd2_125.EndInit()
        Me.NSubStd1_125.EndInit()
        Me.NSubSo5_125.EndInit()
        Me.NSubSo4_125.EndInit()
        Me.NSubSo3_125.EndInit()
        Me.NSubSo2_125.EndInit()
        Me.NSubSo1_125.EndInit()
        Me.MaxNStd5_125.EndInit()
        Me.MaxNStd4_125.EndInit()
        Me.MaxNStd3_125.EndInit()
        Me.MaxNStd2_125.EndInit()
        Me.MaxNStd1_125.EndInit()
        Me.MaxNSo5_125.EndInit()
        Me.MaxNSo4_125.EndInit()
        Me.MaxNSo3_125.EndInit()
        Me.MaxNSo2_125.EndInit()
        Me.MaxNSo1_125.EndInit()
        Me.SafetyStdRatio500.EndInit()
        Me.SafetyStdRatio250.EndInit()
        Me.SafetyOnlyRatio500.EndInit()
        Me.SafetyOnlyRatio250.EndInit()
        Me.DNB_A_Used.EndInit()
        Me.NSubStd5_500.EndInit()
        Me.NSubStd4_500.EndInit()
        Me.NSubStd3_500.EndInit()
        Me.NSubStd2_500.EndInit()
        Me.NSubStd1_500.EndInit()
        Me.NSubStd5_250.EndInit()
        Me.NSubStd4_250.EndInit()
        Me.NSubStd3_250.EndInit()
        Me.NSubStd2_250.EndInit()
        Me.NSubStd1_250.EndInit()
        Me.NSubSo5_500.EndInit()
        Me.NSubSo4_500.EndInit()
        Me.NSubSo3_500.EndInit()
        Me.NSubSo2_500.EndInit()
        Me.NSubSo1_500.EndInit()
        Me.NSubSo5_250.EndInit()
        Me.NSubSo4_250.EndInit()
        Me.NSubSo3_250.EndInit()
        Me.NSubSo2_250.EndInit()
        Me.NSubSo1_250.EndInit()
        Me.MaxNStd5_500.EndInit()
        Me.MaxNStd4_500.EndInit()
        Me.MaxNStd3_500.EndInit()
        Me.MaxNStd2_500.EndInit()
        Me.MaxNStd1_500.EndInit()
        Me.MaxNStd5_250.EndInit()
        Me.MaxNStd4_250.EndInit()
        Me.MaxNStd3_250.EndInit()
        Me.MaxNStd2_250.EndInit()
        Me.MaxNStd1_250.EndInit()
        Me.MaxNSo5_500.EndInit()
        Me.MaxNSo4_500.EndInit()
        Me.MaxNSo3_500.EndInit()
        Me.MaxNSo2_500.EndInit()
        Me.MaxNSo1_500.EndInit()
        Me.MaxNSo5_250.EndInit()
        Me.MaxNSo4_250.EndInit()
        Me.MaxNSo3_250.EndInit()
        Me.MaxNSo2_250.EndInit()
        Me.MaxNSo1_250.EndInit()
        Me.SystemNodeCount.EndInit()
        Me.MaxPackets.EndInit()
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeControls()
        Me.MaxPackets = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxPackets", Me, "MaxPackets")
        Me.SystemNodeCount = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SystemNodeCount", Me, "SystemNodeCount")
        Me.MaxNSo1_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo1_250", Me, "MaxNSo1_250")
        Me.MaxNSo2_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo2_250", Me, "MaxNSo2_250")
        Me.MaxNSo3_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo3_250", Me, "MaxNSo3_250")
        Me.MaxNSo4_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo4_250", Me, "MaxNSo4_250")
        Me.MaxNSo5_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo5_250", Me, "MaxNSo5_250")
        Me.MaxNSo1_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo1_500", Me, "MaxNSo1_500")
        Me.MaxNSo2_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo2_500", Me, "MaxNSo2_500")
        Me.MaxNSo3_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo3_500", Me, "MaxNSo3_500")
        Me.MaxNSo4_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo4_500", Me, "MaxNSo4_500")
        Me.MaxNSo5_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo5_500", Me, "MaxNSo5_500")
        Me.MaxNStd1_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd1_250", Me, "MaxNStd1_250")
        Me.MaxNStd2_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd2_250", Me, "MaxNStd2_250")
        Me.MaxNStd3_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd3_250", Me, "MaxNStd3_250")
        Me.MaxNStd4_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd4_250", Me, "MaxNStd4_250")
        Me.MaxNStd5_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd5_250", Me, "MaxNStd5_250")
        Me.MaxNStd1_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd1_500", Me, "MaxNStd1_500")
        Me.MaxNStd2_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd2_500", Me, "MaxNStd2_500")
        Me.MaxNStd3_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd3_500", Me, "MaxNStd3_500")
        Me.MaxNStd4_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd4_500", Me, "MaxNStd4_500")
        Me.MaxNStd5_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd5_500", Me, "MaxNStd5_500")
        Me.NSubSo1_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo1_250", Me, "NSubSo1_250")
        Me.NSubSo2_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo2_250", Me, "NSubSo2_250")
        Me.NSubSo3_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo3_250", Me, "NSubSo3_250")
        Me.NSubSo4_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo4_250", Me, "NSubSo4_250")
        Me.NSubSo5_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo5_250", Me, "NSubSo5_250")
        Me.NSubSo1_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo1_500", Me, "NSubSo1_500")
        Me.NSubSo2_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo2_500", Me, "NSubSo2_500")
        Me.NSubSo3_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo3_500", Me, "NSubSo3_500")
        Me.NSubSo4_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo4_500", Me, "NSubSo4_500")
        Me.NSubSo5_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo5_500", Me, "NSubSo5_500")
        Me.NSubStd1_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd1_250", Me, "NSubStd1_250")
        Me.NSubStd2_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd2_250", Me, "NSubStd2_250")
        Me.NSubStd3_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd3_250", Me, "NSubStd3_250")
        Me.NSubStd4_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd4_250", Me, "NSubStd4_250")
        Me.NSubStd5_250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd5_250", Me, "NSubStd5_250")
        Me.NSubStd1_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd1_500", Me, "NSubStd1_500")
        Me.NSubStd2_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd2_500", Me, "NSubStd2_500")
        Me.NSubStd3_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd3_500", Me, "NSubStd3_500")
        Me.NSubStd4_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd4_500", Me, "NSubStd4_500")
        Me.NSubStd5_500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd5_500", Me, "NSubStd5_500")
        Me.DNB_A_Used = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DNB_A_Used", Me, "DNB_A_Used")
        Me.SafetyOnlyRatio250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyOnlyRatio250", Me, "SafetyOnlyRatio250")
        Me.SafetyOnlyRatio500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyOnlyRatio500", Me, "SafetyOnlyRatio500")
        Me.SafetyStdRatio250 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyStdRatio250", Me, "SafetyStdRatio250")
        Me.SafetyStdRatio500 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyStdRatio500", Me, "SafetyStdRatio500")
        Me.MaxNSo1_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo1_125", Me, "MaxNSo1_125")
        Me.MaxNSo2_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo2_125", Me, "MaxNSo2_125")
        Me.MaxNSo3_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo3_125", Me, "MaxNSo3_125")
        Me.MaxNSo4_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo4_125", Me, "MaxNSo4_125")
        Me.MaxNSo5_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNSo5_125", Me, "MaxNSo5_125")
        Me.MaxNStd1_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd1_125", Me, "MaxNStd1_125")
        Me.MaxNStd2_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd2_125", Me, "MaxNStd2_125")
        Me.MaxNStd3_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd3_125", Me, "MaxNStd3_125")
        Me.MaxNStd4_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd4_125", Me, "MaxNStd4_125")
        Me.MaxNStd5_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNStd5_125", Me, "MaxNStd5_125")
        Me.NSubSo1_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo1_125", Me, "NSubSo1_125")
        Me.NSubSo2_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo2_125", Me, "NSubSo2_125")
        Me.NSubSo3_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo3_125", Me, "NSubSo3_125")
        Me.NSubSo4_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo4_125", Me, "NSubSo4_125")
        Me.NSubSo5_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubSo5_125", Me, "NSubSo5_125")
        Me.NSubStd1_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd1_125", Me, "NSubStd1_125")
        Me.NSubStd2_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd2_125", Me, "NSubStd2_125")
        Me.NSubStd3_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd3_125", Me, "NSubStd3_125")
        Me.NSubStd4_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd4_125", Me, "NSubStd4_125")
        Me.NSubStd5_125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NSubStd5_125", Me, "NSubStd5_125")
        Me.SafetyOnlyRatio125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyOnlyRatio125", Me, "SafetyOnlyRatio125")
        Me.SafetyStdRatio125 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyStdRatio125", Me, "SafetyStdRatio125")
        Me.DNB_BorC = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DNB_BorC", Me, "DNB_BorC")
        Me.DNB_Used = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DNB_Used", Me, "DNB_Used")
        Me.InputDataSize = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputDataSize", Me, "InputDataSize")
        Me.OutputDataSize = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutputDataSize", Me, "OutputDataSize")
        Me.ModuleTypeSelection = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "ModuleTypeSelection", Me, "ModuleTypeSelection")
        Me.InputAssemblyType = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputAssemblyType", Me, "InputAssemblyType")
        Me.OutputAssemblyType = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutputAssemblyType", Me, "OutputAssemblyType")
        Me.ConnectionCount = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "ConnectionCount", Me, "ConnectionCount")
        Me.RatioBtnSelect = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "RatioBtnSelect", Me, "RatioBtnSelect")
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeComponents()
        DirectCast(Me.MaxPackets, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.SystemNodeCount, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo1_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo2_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo3_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo4_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo5_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo1_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo2_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo3_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo4_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo5_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd1_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd2_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd3_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd4_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd5_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd1_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd2_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd3_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd4_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd5_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo1_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo2_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo3_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo4_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo5_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo1_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo2_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo3_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo4_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo5_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd1_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd2_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd3_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd4_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd5_250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd1_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd2_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd3_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd4_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd5_500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.DNB_A_Used, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.SafetyOnlyRatio250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.SafetyOnlyRatio500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.SafetyStdRatio250, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.SafetyStdRatio500, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo1_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo2_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo3_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo4_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNSo5_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd1_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd2_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd3_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd4_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxNStd5_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo1_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo2_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo3_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo4_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubSo5_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd1_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd2_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd3_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd4_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NSubStd5_125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.SafetyOnlyRatio125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.SafetyStdRatio125, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.DNB_BorC, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.DNB_Used, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.InputDataSize, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.OutputDataSize, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.ModuleTypeSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.InputAssemblyType, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.OutputAssemblyType, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.ConnectionCount, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RatioBtnSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.MaxPackets, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.SystemNodeCount, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo1_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo2_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo3_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo4_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo5_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo1_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo2_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo3_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo4_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo5_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd1_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd2_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd3_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd4_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd5_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd1_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd2_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd3_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd4_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd5_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo1_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo2_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo3_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo4_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo5_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo1_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo2_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo3_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo4_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo5_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd1_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd2_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd3_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd4_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd5_250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd1_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd2_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd3_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd4_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd5_500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.DNB_A_Used, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.SafetyOnlyRatio250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.SafetyOnlyRatio500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.SafetyStdRatio250, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.SafetyStdRatio500, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo1_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo2_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo3_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo4_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNSo5_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd1_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd2_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd3_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd4_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.MaxNStd5_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo1_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo2_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo3_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo4_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubSo5_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd1_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd2_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd3_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd4_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NSubStd5_125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.SafetyOnlyRatio125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.SafetyStdRatio125, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.DNB_BorC, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.DNB_Used, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.InputDataSize, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.OutputDataSize, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.ModuleTypeSelection, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.InputAssemblyType, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.OutputAssemblyType, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.ConnectionCount, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.RatioBtnSelect, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function

    Friend WithEvents MaxPackets As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents SystemNodeCount As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo1_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo2_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo3_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo4_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo5_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo1_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo2_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo3_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo4_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo5_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd1_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd2_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd3_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd4_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd5_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd1_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd2_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd3_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd4_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd5_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo1_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo2_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo3_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo4_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo5_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo1_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo2_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo3_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo4_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo5_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd1_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd2_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd3_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd4_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd5_250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd1_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd2_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd3_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd4_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd5_500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents DNB_A_Used As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents SafetyOnlyRatio250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents SafetyOnlyRatio500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents SafetyStdRatio250 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents SafetyStdRatio500 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo1_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo2_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo3_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo4_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNSo5_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd1_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd2_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd3_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd4_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents MaxNStd5_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo1_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo2_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo3_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo4_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubSo5_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd1_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd2_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd3_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd4_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents NSubStd5_125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents SafetyOnlyRatio125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents SafetyStdRatio125 As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents DNB_BorC As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents DNB_Used As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents InputDataSize As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents OutputDataSize As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents ModuleTypeSelection As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents InputAssemblyType As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents OutputAssemblyType As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents ConnectionCount As Microsoft.Office.Tools.Excel.NamedRange

    Friend WithEvents RatioBtnSelect As Microsoft.Office.Tools.Excel.NamedRange

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private RuntimeCallback As Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private HostItemHost As Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private DataHost As Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider

End Class
