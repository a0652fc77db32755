Option Strict On
Option Explicit On


<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(7), _
 Global.System.Runtime.InteropServices.ComVisible(False), _
 Global.System.Security.Permissions.PermissionSetAttribute(Global.System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Partial Public NotInheritable Class Sheet9
    Inherits Microsoft.Office.Tools.Excel.Worksheet
    Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents LimitFlag1 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents LimitFlag2 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents LimitFlag3 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents LimitFlag4 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents LimitFlag5 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointAdaptorCapacity As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointBusNodeCount As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents Sheet9_Print_Area As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointRackCnxn As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointRackRPI As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointDirectCnxn1 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointDirectCnxn2 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointDirectCnxn3 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointDirectCnxn4 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointDirectRPI1 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointDirectRPI2 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointDirectRPI3 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointDirectRPI4 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointDirectR5PI As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointDirectCnxn5 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointDirectRPI5 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtModCtSTdSfty1 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtModCtSTdSfty2 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtModCtSTdSfty3 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtModCtSTdSfty4 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtModCtSTdSfty5 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtAdptrCntStdSfty1 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtAdptrCntStdSfty2 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtAdptrCntStdSfty3 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtAdptrCntStdSfty4 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtAdptrCntStdSfty5 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtAdptrCntSfty1 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtAdptrCntSfty2 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtAdptrCntSfty3 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtAdptrCntSfty4 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtAdptrCntSfty5 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtModCtSfty1 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtModCtSfty2 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtModCtSfty3 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtModCtSfty4 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtModCtSfty5 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents AdptrLd1 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents AdptrLd2 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents AdptrLd3 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents AdptrLd4 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents AdptrLd5 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents DnetLdStd1 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents DnetLdStd2 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents DnetLdStd3 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents DnetLdStd4 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents DnetLdStd5 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents DnetLdStdSfty1 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents DnetLdStdSfty2 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents DnetLdStdSfty3 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents DnetLdStdSfty4 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents DnetLdStdSfty5 As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointInputSize As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PointOutputSize As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents InMods1_SnS As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents InMods1_SO As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents InMods2_SnS As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents InMods2_SO As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents InMods3_SnS As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents InMods3_SO As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents InMods4_SnS As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents InMods4_SO As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents InMods5_SnS As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents InMods5_SO As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents OutMods1_SnS As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents OutMods1_SO As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents OutMods2_SnS As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents OutMods2_SO As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents OutMods3_SnS As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents OutMods3_SO As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents OutMods4_SnS As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents OutMods4_SO As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents OutMods5_SnS As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents OutMods5_SO As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents IORatio As Microsoft.Office.Tools.Excel.NamedRange
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend WithEvents PtInAssemIdx As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private RuntimeCallback As Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private HostItemHost As Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private DataHost As Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New(ByVal RuntimeCallback As Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider)
        MyBase.New(CType(RuntimeCallback.GetService(GetType(Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)), Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider), RuntimeCallback, "Sheet9", Nothing, "Sheet9")
        Me.RuntimeCallback = RuntimeCallback
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub Initialize() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.Initialize
        Me.HostItemHost = CType(Me.RuntimeCallback.GetService(GetType(Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)), Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)
        Me.DataHost = CType(Me.RuntimeCallback.GetService(GetType(Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider)), Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider)
        Globals.Sheet9 = Me
        Global.System.Windows.Forms.Application.EnableVisualStyles()
        Me.InitializeCachedData()
        Me.InitializeControls()
        Me.InitializeComponents()
        Me.InitializeData()
        Me.BeginInitialization()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub FinishInitialization() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.FinishInitialization
        Me.OnStartup()
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub InitializeDataBindings() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.InitializeDataBindings
        Me.BindToData()
        Me.EndInitialization()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overrides Sub OnShutdown()
        Me.PtInAssemIdx.Dispose()
        Me.IORatio.Dispose()
        Me.OutMods5_SO.Dispose()
        Me.OutMods5_SnS.Dispose()
        Me.OutMods4_SO.Dispose()
        Me.OutMods4_SnS.Dispose()
        Me.OutMods3_SO.Dispose()
        Me.OutMods3_SnS.Dispose()
        Me.OutMods2_SO.Dispose()
        Me.OutMods2_SnS.Dispose()
        Me.OutMods1_SO.Dispose()
        Me.OutMods1_SnS.Dispose()
        Me.InMods5_SO.Dispose()
        Me.InMods5_SnS.Dispose()
        Me.InMods4_SO.Dispose()
        Me.InMods4_SnS.Dispose()
        Me.InMods3_SO.Dispose()
        Me.InMods3_SnS.Dispose()
        Me.InMods2_SO.Dispose()
        Me.InMods2_SnS.Dispose()
        Me.InMods1_SO.Dispose()
        Me.InMods1_SnS.Dispose()
        Me.PointOutputSize.Dispose()
        Me.PointInputSize.Dispose()
        Me.DnetLdStdSfty5.Dispose()
        Me.DnetLdStdSfty4.Dispose()
        Me.DnetLdStdSfty3.Dispose()
        Me.DnetLdStdSfty2.Dispose()
        Me.DnetLdStdSfty1.Dispose()
        Me.DnetLdStd5.Dispose()
        Me.DnetLdStd4.Dispose()
        Me.DnetLdStd3.Dispose()
        Me.DnetLdStd2.Dispose()
        Me.DnetLdStd1.Dispose()
        Me.AdptrLd5.Dispose()
        Me.AdptrLd4.Dispose()
        Me.AdptrLd3.Dispose()
        Me.AdptrLd2.Dispose()
        Me.AdptrLd1.Dispose()
        Me.PtModCtSfty5.Dispose()
        Me.PtModCtSfty4.Dispose()
        Me.PtModCtSfty3.Dispose()
        Me.PtModCtSfty2.Dispose()
        Me.PtModCtSfty1.Dispose()
        Me.PtAdptrCntSfty5.Dispose()
        Me.PtAdptrCntSfty4.Dispose()
        Me.PtAdptrCntSfty3.Dispose()
        Me.PtAdptrCntSfty2.Dispose()
        Me.PtAdptrCntSfty1.Dispose()
        Me.PtAdptrCntStdSfty5.Dispose()
        Me.PtAdptrCntStdSfty4.Dispose()
        Me.PtAdptrCntStdSfty3.Dispose()
        Me.PtAdptrCntStdSfty2.Dispose()
        Me.PtAdptrCntStdSfty1.Dispose()
        Me.PtModCtSTdSfty5.Dispose()
        Me.PtModCtSTdSfty4.Dispose()
        Me.PtModCtSTdSfty3.Dispose()
        Me.PtModCtSTdSfty2.Dispose()
        Me.PtModCtSTdSfty1.Dispose()
        Me.PointDirectRPI5.Dispose()
        Me.PointDirectCnxn5.Dispose()
        Me.PointDirectR5PI.Dispose()
        Me.PointDirectRPI4.Dispose()
        Me.PointDirectRPI3.Dispose()
        Me.PointDirectRPI2.Dispose()
        Me.PointDirectRPI1.Dispose()
        Me.PointDirectCnxn4.Dispose()
        Me.PointDirectCnxn3.Dispose()
        Me.PointDirectCnxn2.Dispose()
        Me.PointDirectCnxn1.Dispose()
        Me.PointRackRPI.Dispose()
        Me.PointRackCnxn.Dispose()
        Me.Sheet9_Print_Area.Dispose()
        Me.PointBusNodeCount.Dispose()
        Me.PointAdaptorCapacity.Dispose()
        Me.LimitFlag5.Dispose()
        Me.LimitFlag4.Dispose()
        Me.LimitFlag3.Dispose()
        Me.LimitFlag2.Dispose()
        Me.LimitFlag1.Dispose()
        MyBase.OnShutdown()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeCachedData()
        If (Me.DataHost Is Nothing) Then
            Return
        End If
        If Me.DataHost.IsCacheInitialized Then
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub BindToData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub BeginInitialization()
        Me.BeginInit()
        Me.LimitFlag1.BeginInit()
        Me.LimitFlag2.BeginInit()
        Me.LimitFlag3.BeginInit()
        Me.LimitFlag4.BeginInit()
        Me.LimitFlag5.BeginInit()
        Me.PointAdaptorCapacity.BeginInit()
        Me.PointBusNodeCount.BeginInit()
        Me.Sheet9_Print_Area.BeginInit()
        Me.PointRackCnxn.BeginInit()
        Me.PointRackRPI.BeginInit()
        Me.PointDirectCnxn1.BeginInit()
        Me.PointDirectCnxn2.BeginInit()
        Me.PointDirectCnxn3.BeginInit()
        Me.PointDirectCnxn4.BeginInit()
        Me.PointDirectRPI1.BeginInit()
        Me.PointDirectRPI2.BeginInit()
        Me.PointDirectRPI3.BeginInit()
        Me.PointDirectRPI4.BeginInit()
        Me.PointDirectR5PI.BeginInit()
        Me.PointDirectCnxn5.BeginInit()
        Me.PointDirectRPI5.BeginInit()
        Me.PtModCtSTdSfty1.BeginInit()
        Me.PtModCtSTdSfty2.BeginInit()
        Me.PtModCtSTdSfty3.BeginInit()
        Me.PtModCtSTdSfty4.BeginInit()
        Me.PtModCtSTdSfty5.BeginInit()
        Me.PtAdptrCntStdSfty1.BeginInit()
        Me.PtAdptrCntStdSfty2.BeginInit()
        Me.PtAdptrCntStdSfty3.BeginInit()
        Me.PtAdptrCntStdSfty4.BeginInit()
        Me.PtAdptrCntStdSfty5.BeginInit()
        Me.PtAdptrCntSfty1.BeginInit()
        Me.PtAdptrCntSfty2.BeginInit()
        Me.PtAdptrCntSfty3.BeginInit()
        Me.PtAdptrCntSfty4.BeginInit()
        Me.PtAdptrCntSfty5.BeginInit()
        Me.PtModCtSfty1.BeginInit()
        Me.PtModCtSfty2.BeginInit()
        Me.PtModCtSfty3.BeginInit()
        Me.PtModCtSfty4.BeginInit()
        Me.PtModCtSfty5.BeginInit()
        Me.AdptrLd1.BeginInit()
        Me.AdptrLd2.BeginInit()
        Me.AdptrLd3.BeginInit()
        Me.AdptrLd4.BeginInit()
        Me.AdptrLd5.BeginInit()
        Me.DnetLdStd1.BeginInit()
        Me.DnetLdStd2.BeginInit()
        Me.DnetLdStd3.BeginInit()
        Me.DnetLdStd4.BeginInit()
        Me.DnetLdStd5.BeginInit()
        Me.DnetLdStdSfty1.BeginInit()
        Me.DnetLdStdSfty2.BeginInit()
        Me.DnetLdStdSfty3.BeginInit()
        Me.DnetLdStdSfty4.BeginInit()
        Me.DnetLdStdSfty5.BeginInit()
        Me.PointInputSize.BeginInit()
        Me.PointOutputSize.BeginInit()
        Me.InMods1_SnS.BeginInit()
        Me.InMods1_SO.BeginInit()
        Me.InMods2_SnS.BeginInit()
        Me.InMods2_SO.BeginInit()
        Me.InMods3_SnS.BeginInit()
        Me.InMods3_SO.BeginInit()
        Me.InMods4_SnS.BeginInit()
        Me.InMods4_SO.BeginInit()
        Me.InMods5_SnS.BeginInit()
        Me.InMods5_SO.BeginInit()
        Me.OutMods1_SnS.BeginInit()
        Me.OutMods1_SO.BeginInit()
        Me.OutMods2_SnS.BeginInit()
        Me.OutMods2_SO.BeginInit()
        Me.OutMods3_SnS.BeginInit()
        Me.OutMods3_SO.BeginInit()
        Me.OutMods4_SnS.BeginInit()
        Me.OutMods4_SO.BeginInit()
        Me.OutMods5_SnS.BeginInit()
        Me.OutMods5_SO.BeginInit()
        Me.IORatio.BeginInit()
        Me.PtInAssemIdx.BeginInit()
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub EndInitialization()
        Me.PtInAssemIdx.EndInit()
        Me.IORatio.EndInit()
        Me.OutMods5_SO.EndInit()
        Me.OutMods5_SnS.EndInit()
        Me.OutMods4_SO.EndInit()
        Me.OutMods4_SnS.EndInit()
        Me.OutMods3_SO.EndInit()
        Me.OutMods3_SnS.EndInit()
        Me.OutMods2_SO.EndInit()
        Me.OutMods2_SnS.EndInit()
        Me.OutMods1_SO.EndInit()
        Me.OutMods1_SnS.EndInit()
        Me.InMods5_SO.EndInit()
        Me.InMods5_SnS.EndInit()
        Me.InMods4_SO.EndInit()
        Me.InMods4_SnS.EndInit()
        Me.InMods3_SO.EndInit()
        Me.InMods3_SnS.EndInit()
        Me.InMods2_SO.EndInit()
        Me.InMods2_SnS.EndInit()
        Me.InMods1_SO.EndInit()
        Me.InMods1_SnS.EndInit()
        Me.PointOutputSize.EndInit()
        Me.PointInputSize.EndInit()
        Me.DnetLdStdSfty5.EndInit()
        Me.DnetLdStdSfty4.EndInit()
        Me.DnetLdStdSfty3.EndInit()
        Me.DnetLdStdSfty2.EndInit()
        Me.DnetLdStdSfty1.EndInit()
        Me.DnetLdStd5.EndInit()
        Me.DnetLdStd4.EndInit()
        Me.DnetLdStd3.EndInit()
        Me.DnetLdStd2.EndInit()
        Me.DnetLdStd1.EndInit()
        Me.AdptrLd5.EndInit()
        Me.AdptrLd4.EndInit()
        Me.AdptrLd3.EndInit()
        Me.AdptrLd2.EndInit()
        Me.AdptrLd1.EndInit()
        Me.PtModCtSfty5.EndInit()
        Me.PtModCtSfty4.EndInit()
        Me.PtModCtSfty3.EndInit()
        Me.PtModCtSfty2.EndInit()
        Me.PtModCtSfty1.EndInit()
        Me.PtAdptrCntSfty5.EndInit()
        Me.PtAdptrCntSfty4.EndInit()
        Me.PtAdptrCntSfty3.EndInit()
        Me.PtAdptrCntSfty2.EndInit()
        Me.PtAdptrCntSfty1.EndInit()
        Me.PtAdptrCntStdSfty5.EndInit()
        Me.PtAdptrCntStdSfty4.EndInit()
        Me.PtAdptrCntStdSfty3.EndInit()
        Me.PtAdptrCntStdSfty2.EndInit()
        Me.PtAdptrCntStdSfty1.EndInit()
        Me.PtModCtSTdSfty5.EndInit()
        Me.PtModCtSTdSfty4.EndInit()
        Me.PtModCtSTdSfty3.EndInit()
        Me.PtModCtSTdSfty2.EndInit()
        Me.PtModCtSTdSfty1.EndInit()
        Me.PointDirectRPI5.EndInit()
        Me.PointDirectCnxn5.EndInit()
        Me.PointDirectR5PI.EndInit()
        Me.PointDirectRPI4.EndInit()
        Me.PointDirectRPI3.EndInit()
        Me.PointDirectRPI2.EndInit()
        Me.PointDirectRPI1.EndInit()
        Me.PointDirectCnxn4.EndInit()
        Me.PointDirectCnxn3.EndInit()
        Me.PointDirectCnxn2.EndInit()
        Me.PointDirectCnxn1.EndInit()
        Me.PointRackRPI.EndInit()
        Me.PointRackCnxn.EndInit()
        Me.Sheet9_Print_Area.EndInit()
        Me.PointBusNodeCount.EndInit()
        Me.PointAdaptorCapacity.EndInit()
        Me.LimitFlag5.EndInit()
        Me.LimitFlag4.EndInit()
        Me.LimitFlag3.EndInit()
        Me.LimitFlag2.EndInit()
        Me.LimitFlag1.EndInit()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeControls()
        Me.LimitFlag1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "LimitFlag1", Me, "LimitFlag1")
        Me.LimitFlag2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "LimitFlag2", Me, "LimitFlag2")
        Me.LimitFlag3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "LimitFlag3", Me, "LimitFlag3")
        Me.LimitFlag4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "LimitFlag4", Me, "LimitFlag4")
        Me.LimitFlag5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "LimitFlag5", Me, "LimitFlag5")
        Me.PointAdaptorCapacity = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointAdaptorCapacity", Me, "PointAdaptorCapacity")
        Me.PointBusNodeCount = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointBusNodeCount", Me, "PointBusNodeCount")
        Me.Sheet9_Print_Area = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "Sheet9!Print_Area", Me, "Sheet9_Print_Area")
        Me.PointRackCnxn = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointRackCnxn", Me, "PointRackCnxn")
        Me.PointRackRPI = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointRackRPI", Me, "PointRackRPI")
        Me.PointDirectCnxn1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointDirectCnxn1", Me, "PointDirectCnxn1")
        Me.PointDirectCnxn2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointDirectCnxn2", Me, "PointDirectCnxn2")
        Me.PointDirectCnxn3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointDirectCnxn3", Me, "PointDirectCnxn3")
        Me.PointDirectCnxn4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointDirectCnxn4", Me, "PointDirectCnxn4")
        Me.PointDirectRPI1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointDirectRPI1", Me, "PointDirectRPI1")
        Me.PointDirectRPI2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointDirectRPI2", Me, "PointDirectRPI2")
        Me.PointDirectRPI3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointDirectRPI3", Me, "PointDirectRPI3")
        Me.PointDirectRPI4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointDirectRPI4", Me, "PointDirectRPI4")
        Me.PointDirectR5PI = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointDirectR5PI", Me, "PointDirectR5PI")
        Me.PointDirectCnxn5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointDirectCnxn5", Me, "PointDirectCnxn5")
        Me.PointDirectRPI5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointDirectRPI5", Me, "PointDirectRPI5")
        Me.PtModCtSTdSfty1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtModCtSTdSfty1", Me, "PtModCtSTdSfty1")
        Me.PtModCtSTdSfty2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtModCtSTdSfty2", Me, "PtModCtSTdSfty2")
        Me.PtModCtSTdSfty3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtModCtSTdSfty3", Me, "PtModCtSTdSfty3")
        Me.PtModCtSTdSfty4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtModCtSTdSfty4", Me, "PtModCtSTdSfty4")
        Me.PtModCtSTdSfty5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtModCtSTdSfty5", Me, "PtModCtSTdSfty5")
        Me.PtAdptrCntStdSfty1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtAdptrCntStdSfty1", Me, "PtAdptrCntStdSfty1")
        Me.PtAdptrCntStdSfty2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtAdptrCntStdSfty2", Me, "PtAdptrCntStdSfty2")
        Me.PtAdptrCntStdSfty3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtAdptrCntStdSfty3", Me, "PtAdptrCntStdSfty3")
        Me.PtAdptrCntStdSfty4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtAdptrCntStdSfty4", Me, "PtAdptrCntStdSfty4")
        Me.PtAdptrCntStdSfty5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtAdptrCntStdSfty5", Me, "PtAdptrCntStdSfty5")
        Me.PtAdptrCntSfty1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtAdptrCntSfty1", Me, "PtAdptrCntSfty1")
        Me.PtAdptrCntSfty2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtAdptrCntSfty2", Me, "PtAdptrCntSfty2")
        Me.PtAdptrCntSfty3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtAdptrCntSfty3", Me, "PtAdptrCntSfty3")
        Me.PtAdptrCntSfty4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtAdptrCntSfty4", Me, "PtAdptrCntSfty4")
        Me.PtAdptrCntSfty5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtAdptrCntSfty5", Me, "PtAdptrCntSfty5")
        Me.PtModCtSfty1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtModCtSfty1", Me, "PtModCtSfty1")
        Me.PtModCtSfty2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtModCtSfty2", Me, "PtModCtSfty2")
        Me.PtModCtSfty3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtModCtSfty3", Me, "PtModCtSfty3")
        Me.PtModCtSfty4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtModCtSfty4", Me, "PtModCtSfty4")
        Me.PtModCtSfty5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtModCtSfty5", Me, "PtModCtSfty5")
        Me.AdptrLd1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "AdptrLd1", Me, "AdptrLd1")
        Me.AdptrLd2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "AdptrLd2", Me, "AdptrLd2")
        Me.AdptrLd3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "AdptrLd3", Me, "AdptrLd3")
        Me.AdptrLd4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "AdptrLd4", Me, "AdptrLd4")
        Me.AdptrLd5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "AdptrLd5", Me, "AdptrLd5")
        Me.DnetLdStd1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DnetLdStd1", Me, "DnetLdStd1")
        Me.DnetLdStd2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DnetLdStd2", Me, "DnetLdStd2")
        Me.DnetLdStd3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DnetLdStd3", Me, "DnetLdStd3")
        Me.DnetLdStd4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DnetLdStd4", Me, "DnetLdStd4")
        Me.DnetLdStd5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DnetLdStd5", Me, "DnetLdStd5")
        Me.DnetLdStdSfty1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DnetLdStdSfty1", Me, "DnetLdStdSfty1")
        Me.DnetLdStdSfty2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DnetLdStdSfty2", Me, "DnetLdStdSfty2")
        Me.DnetLdStdSfty3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DnetLdStdSfty3", Me, "DnetLdStdSfty3")
        Me.DnetLdStdSfty4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DnetLdStdSfty4", Me, "DnetLdStdSfty4")
        Me.DnetLdStdSfty5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DnetLdStdSfty5", Me, "DnetLdStdSfty5")
        Me.PointInputSize = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointInputSize", Me, "PointInputSize")
        Me.PointOutputSize = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointOutputSize", Me, "PointOutputSize")
        Me.InMods1_SnS = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InMods1_SnS", Me, "InMods1_SnS")
        Me.InMods1_SO = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InMods1_SO", Me, "InMods1_SO")
        Me.InMods2_SnS = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InMods2_SnS", Me, "InMods2_SnS")
        Me.InMods2_SO = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InMods2_SO", Me, "InMods2_SO")
        Me.InMods3_SnS = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InMods3_SnS", Me, "InMods3_SnS")
        Me.InMods3_SO = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InMods3_SO", Me, "InMods3_SO")
        Me.InMods4_SnS = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InMods4_SnS", Me, "InMods4_SnS")
        Me.InMods4_SO = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InMods4_SO", Me, "InMods4_SO")
        Me.InMods5_SnS = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InMods5_SnS", Me, "InMods5_SnS")
        Me.InMods5_SO = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InMods5_SO", Me, "InMods5_SO")
        Me.OutMods1_SnS = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutMods1_SnS", Me, "OutMods1_SnS")
        Me.OutMods1_SO = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutMods1_SO", Me, "OutMods1_SO")
        Me.OutMods2_SnS = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutMods2_SnS", Me, "OutMods2_SnS")
        Me.OutMods2_SO = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutMods2_SO", Me, "OutMods2_SO")
        Me.OutMods3_SnS = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutMods3_SnS", Me, "OutMods3_SnS")
        Me.OutMods3_SO = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutMods3_SO", Me, "OutMods3_SO")
        Me.OutMods4_SnS = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutMods4_SnS", Me, "OutMods4_SnS")
        Me.OutMods4_SO = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutMods4_SO", Me, "OutMods4_SO")
        Me.OutMods5_SnS = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutMods5_SnS", Me, "OutMods5_SnS")
        Me.OutMods5_SO = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutMods5_SO", Me, "OutMods5_SO")
        Me.IORatio = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "IORatio", Me, "IORatio")
        Me.PtInAssemIdx = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PtInAssemIdx", Me, "PtInAssemIdx")
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeComponents()
        CType(Me.LimitFlag1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitFlag2, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitFlag3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitFlag4, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitFlag5, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointAdaptorCapacity, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointBusNodeCount, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sheet9_Print_Area, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointRackCnxn, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointRackRPI, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointDirectCnxn1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointDirectCnxn2, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointDirectCnxn3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointDirectCnxn4, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointDirectRPI1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointDirectRPI2, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointDirectRPI3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointDirectRPI4, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointDirectR5PI, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointDirectCnxn5, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointDirectRPI5, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtModCtSTdSfty1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtModCtSTdSfty2, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtModCtSTdSfty3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtModCtSTdSfty4, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtModCtSTdSfty5, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtAdptrCntStdSfty1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtAdptrCntStdSfty2, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtAdptrCntStdSfty3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtAdptrCntStdSfty4, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtAdptrCntStdSfty5, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtAdptrCntSfty1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtAdptrCntSfty2, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtAdptrCntSfty3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtAdptrCntSfty4, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtAdptrCntSfty5, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtModCtSfty1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtModCtSfty2, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtModCtSfty3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtModCtSfty4, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtModCtSfty5, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdptrLd1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdptrLd2, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdptrLd3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdptrLd4, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdptrLd5, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnetLdStd1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnetLdStd2, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnetLdStd3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnetLdStd4, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnetLdStd5, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnetLdStdSfty1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnetLdStdSfty2, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnetLdStdSfty3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnetLdStdSfty4, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnetLdStdSfty5, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointInputSize, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointOutputSize, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InMods1_SnS, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InMods1_SO, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InMods2_SnS, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InMods2_SO, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InMods3_SnS, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InMods3_SO, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InMods4_SnS, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InMods4_SO, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InMods5_SnS, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InMods5_SO, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutMods1_SnS, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutMods1_SO, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutMods2_SnS, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutMods2_SO, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutMods3_SnS, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutMods3_SO, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutMods4_SnS, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutMods4_SO, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutMods5_SnS, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutMods5_SO, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IORatio, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PtInAssemIdx, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitFlag1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LimitFlag2, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LimitFlag3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LimitFlag4, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LimitFlag5, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointAdaptorCapacity, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointBusNodeCount, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sheet9_Print_Area, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointRackCnxn, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointRackRPI, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointDirectCnxn1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointDirectCnxn2, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointDirectCnxn3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointDirectCnxn4, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointDirectRPI1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointDirectRPI2, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointDirectRPI3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointDirectRPI4, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointDirectR5PI, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointDirectCnxn5, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointDirectRPI5, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtModCtSTdSfty1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtModCtSTdSfty2, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtModCtSTdSfty3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtModCtSTdSfty4, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtModCtSTdSfty5, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtAdptrCntStdSfty1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtAdptrCntStdSfty2, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtAdptrCntStdSfty3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtAdptrCntStdSfty4, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtAdptrCntStdSfty5, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtAdptrCntSfty1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtAdptrCntSfty2, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtAdptrCntSfty3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtAdptrCntSfty4, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtAdptrCntSfty5, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtModCtSfty1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtModCtSfty2, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtModCtSfty3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtModCtSfty4, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtModCtSfty5, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdptrLd1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdptrLd2, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdptrLd3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdptrLd4, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdptrLd5, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnetLdStd1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnetLdStd2, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnetLdStd3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnetLdStd4, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnetLdStd5, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnetLdStdSfty1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnetLdStdSfty2, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnetLdStdSfty3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnetLdStdSfty4, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnetLdStdSfty5, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointInputSize, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointOutputSize, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InMods1_SnS, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InMods1_SO, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InMods2_SnS, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InMods2_SO, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InMods3_SnS, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InMods3_SO, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InMods4_SnS, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InMods4_SO, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InMods5_SnS, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InMods5_SO, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutMods1_SnS, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutMods1_SO, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutMods2_SnS, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutMods2_SO, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutMods3_SnS, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutMods3_SO, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutMods4_SnS, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutMods4_SO, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutMods5_SnS, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutMods5_SO, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IORatio, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PtInAssemIdx, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, Global.System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function
End Class
