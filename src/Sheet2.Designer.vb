Option Strict Off
Option Explicit On

<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(3)> _
<System.Runtime.InteropServices.ComVisibleAttribute(false)> _
<System.Security.Permissions.PermissionSetAttribute(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Public NotInheritable Class Sheet2
    Inherits Microsoft.Office.Tools.Excel.Worksheet
    Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup
    
    Friend WithEvents Sheet2_Print_Area As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SafetyTaskPeriod As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SafetyTaskWatchdog As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputRPI As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OutputModuleDelay As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OutputFaultDelay As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputFilterTime As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents STaskExecutionTime As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents StandardTaskTime As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputModuleDelay As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputFaultDelay As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputRPI1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputRPI2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputRPI3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputRPI4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputRPI5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NoFault1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NoFault2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NoFault3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NoFault4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NoFault5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SglFault1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SglFault2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SglFault3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SglFault4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SglFault5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MFault1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MFault2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MFault3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MFault4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MFault5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InTimeoutMult As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OutTimeoutMult As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InNDM As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OutNDM As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SugOutNDM As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SugInNDM As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SugInNDM1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SugInNDM2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SugInNDM3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SugInNDM5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SugOutNDM2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SugOutNDM3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SugOutNDM4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SugOutNDM5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SugInNDM4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OutNDM2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OutNDM3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OutNDM4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OutNDM5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InNDM2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InNDM3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InNDM4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InNDM5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DefOutNDM As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DefOutNDM2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DefOutNDM3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DefOutNDM4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DefOutNDM5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputFilterTime2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputFilterTime3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputFilterTime4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputFilterTime5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputModuleDelay2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputModuleDelay3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputModuleDelay4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents InputModuleDelay5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SafetyTaskPeriod2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SafetyTaskPeriod3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SafetyTaskPeriod4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SafetyTaskPeriod5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OptimizeRT As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OutputModuleDelay2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OutputModuleDelay3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OutputModuleDelay4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents OutputModuleDelay5 As Microsoft.Office.Tools.Excel.NamedRange
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private RuntimeCallback As Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private HostItemHost As Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private DataHost As Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider
    
    Friend WithEvents RunWizard As Microsoft.Office.Tools.Excel.Controls.Button
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Sub New(ByVal RuntimeCallback As Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider)
        MyBase.New(CType(RuntimeCallback.GetService(GetType(Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)),Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider), RuntimeCallback, "Sheet2", Nothing, "Sheet2")
        Me.RuntimeCallback = RuntimeCallback
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub Initialize() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.Initialize
        Me.HostItemHost = CType(Me.RuntimeCallback.GetService(GetType(Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)),Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)
        Me.DataHost = CType(Me.RuntimeCallback.GetService(GetType(Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider)),Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider)
        ExcelWorkbook1.Globals.Sheet2 = Me
        System.Windows.Forms.Application.EnableVisualStyles
        Me.InitializeCachedData
        Me.InitializeControls
        Me.InitializeComponents
        Me.InitializeData
        Me.BeginInitialization
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub FinishInitialization() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.FinishInitialization
        Me.OnStartup
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub InitializeDataBindings() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.InitializeDataBindings
        Me.BindToData
        Me.EndInitialization
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overrides Sub OnShutdown()
        Me.OutputModuleDelay5.Dispose
        Me.OutputModuleDelay4.Dispose
        Me.OutputModuleDelay3.Dispose
        Me.OutputModuleDelay2.Dispose
        Me.OptimizeRT.Dispose
        Me.SafetyTaskPeriod5.Dispose
        Me.SafetyTaskPeriod4.Dispose
        Me.SafetyTaskPeriod3.Dispose
        Me.SafetyTaskPeriod2.Dispose
        Me.InputModuleDelay5.Dispose
        Me.InputModuleDelay4.Dispose
        Me.InputModuleDelay3.Dispose
        Me.InputModuleDelay2.Dispose
        Me.InputFilterTime5.Dispose
        Me.InputFilterTime4.Dispose
        Me.InputFilterTime3.Dispose
        Me.InputFilterTime2.Dispose
        Me.DefOutNDM5.Dispose
        Me.DefOutNDM4.Dispose
        Me.DefOutNDM3.Dispose
        Me.DefOutNDM2.Dispose
        Me.DefOutNDM.Dispose
        Me.InNDM5.Dispose
        Me.InNDM4.Dispose
        Me.InNDM3.Dispose
        Me.InNDM2.Dispose
        Me.OutNDM5.Dispose
        Me.OutNDM4.Dispose
        Me.OutNDM3.Dispose
        Me.OutNDM2.Dispose
        Me.SugInNDM4.Dispose
        Me.SugOutNDM5.Dispose
        Me.SugOutNDM4.Dispose
        Me.SugOutNDM3.Dispose
        Me.SugOutNDM2.Dispose
        Me.SugInNDM5.Dispose
        Me.SugInNDM3.Dispose
        Me.SugInNDM2.Dispose
        Me.SugInNDM1.Dispose
        Me.SugInNDM.Dispose
        Me.SugOutNDM.Dispose
        Me.OutNDM.Dispose
        Me.InNDM.Dispose
        Me.OutTimeoutMult.Dispose
        Me.InTimeoutMult.Dispose
        Me.MFault5.Dispose
        Me.MFault4.Dispose
        Me.MFault3.Dispose
        Me.MFault2.Dispose
        Me.MFault1.Dispose
        Me.SglFault5.Dispose
        Me.SglFault4.Dispose
        Me.SglFault3.Dispose
        Me.SglFault2.Dispose
        Me.SglFault1.Dispose
        Me.NoFault5.Dispose
        Me.NoFault4.Dispose
        Me.NoFault3.Dispose
        Me.NoFault2.Dispose
        Me.NoFault1.Dispose
        Me.InputRPI5.Dispose
        Me.InputRPI4.Dispose
        Me.InputRPI3.Dispose
        Me.InputRPI2.Dispose
        Me.InputRPI1.Dispose
        Me.InputFaultDelay.Dispose
        Me.InputModuleDelay.Dispose
        Me.StandardTaskTime.Dispose
        Me.STaskExecutionTime.Dispose
        Me.InputFilterTime.Dispose
        Me.OutputFaultDelay.Dispose
        Me.OutputModuleDelay.Dispose
        Me.InputRPI.Dispose
        Me.SafetyTaskWatchdog.Dispose
        Me.SafetyTaskPeriod.Dispose
        Me.Sheet2_Print_Area.Dispose
        MyBase.OnShutdown
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeCachedData()
        If (Me.DataHost Is Nothing) Then
            Return
        End If
        If Me.DataHost.IsCacheInitialized Then
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeData()
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub BindToData()
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub BeginInitialization()
        Me.BeginInit
        Me.Sheet2_Print_Area.BeginInit
        Me.SafetyTaskPeriod.BeginInit
        Me.SafetyTaskWatchdog.BeginInit
        Me.InputRPI.BeginInit
        Me.OutputModuleDelay.BeginInit
        Me.OutputFaultDelay.BeginInit
        Me.InputFilterTime.BeginInit
        Me.STaskExecutionTime.BeginInit
        Me.StandardTaskTime.BeginInit
        Me.InputModuleDelay.BeginInit
        Me.InputFaultDelay.BeginInit
        Me.InputRPI1.BeginInit
        Me.InputRPI2.BeginInit
        Me.InputRPI3.BeginInit
        Me.InputRPI4.BeginInit
        Me.InputRPI5.BeginInit
        Me.NoFault1.BeginInit
        Me.NoFault2.BeginInit
        Me.NoFault3.BeginInit
        Me.NoFault4.BeginInit
        Me.NoFault5.BeginInit
        Me.SglFault1.BeginInit
        Me.SglFault2.BeginInit
        Me.SglFault3.BeginInit
        Me.SglFault4.BeginInit
        Me.SglFault5.BeginInit
        Me.MFault1.BeginInit
        Me.MFault2.BeginInit
        Me.MFault3.BeginInit
        Me.MFault4.BeginInit
        Me.MFault5.BeginInit
        Me.InTimeoutMult.BeginInit
        Me.OutTimeoutMult.BeginInit
        Me.InNDM.BeginInit
        Me.OutNDM.BeginInit
        Me.SugOutNDM.BeginInit
        Me.SugInNDM.BeginInit
        Me.SugInNDM1.BeginInit
        Me.SugInNDM2.BeginInit
        Me.SugInNDM3.BeginInit
        Me.SugInNDM5.BeginInit
        Me.SugOutNDM2.BeginInit
        Me.SugOutNDM3.BeginInit
        Me.SugOutNDM4.BeginInit
        Me.SugOutNDM5.BeginInit
        Me.SugInNDM4.BeginInit
        Me.OutNDM2.BeginInit
        Me.OutNDM3.BeginInit
        Me.OutNDM4.BeginInit
        Me.OutNDM5.BeginInit
        Me.InNDM2.BeginInit
        Me.InNDM3.BeginInit
        Me.InNDM4.BeginInit
        Me.InNDM5.BeginInit
        Me.DefOutNDM.BeginInit
        Me.DefOutNDM2.BeginInit
        Me.DefOutNDM3.BeginInit
        Me.DefOutNDM4.BeginInit
        Me.DefOutNDM5.BeginInit
        Me.InputFilterTime2.BeginInit
        Me.InputFilterTime3.BeginInit
        Me.InputFilterTime4.BeginInit
        Me.InputFilterTime5.BeginInit
        Me.InputModuleDelay2.BeginInit
        Me.InputModuleDelay3.BeginInit
        Me.InputModuleDelay4.BeginInit
        Me.InputModuleDelay5.BeginInit
        Me.SafetyTaskPeriod2.BeginInit
        Me.SafetyTaskPeriod3.BeginInit
        Me.SafetyTaskPeriod4.BeginInit
        Me.SafetyTaskPeriod5.BeginInit
        Me.OptimizeRT.BeginInit
        Me.OutputModuleDelay2.BeginInit
        Me.OutputModuleDelay3.BeginInit
        Me.OutputModuleDelay4.BeginInit
        Me.OutputModuleDelay5.BeginInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub EndInitialization()
        Me.OutputModuleDelay5.EndInit
        Me.OutputModuleDelay4.EndInit
        Me.OutputModuleDelay3.EndInit
        Me.OutputModuleDelay2.EndInit
        Me.OptimizeRT.EndInit
        Me.SafetyTaskPeriod5.EndInit
        Me.SafetyTaskPeriod4.EndInit
        Me.SafetyTaskPeriod3.EndInit
        Me.SafetyTaskPeriod2.EndInit
        Me.InputModuleDelay5.EndInit
        Me.InputModuleDelay4.EndInit
        Me.InputModuleDelay3.EndInit
        Me.InputModuleDelay2.EndInit
        Me.InputFilterTime5.EndInit
        Me.InputFilterTime4.EndInit
        Me.InputFilterTime3.EndInit
        Me.InputFilterTime2.EndInit
        Me.DefOutNDM5.EndInit
        Me.DefOutNDM4.EndInit
        Me.DefOutNDM3.EndInit
        Me.DefOutNDM2.EndInit
        Me.DefOutNDM.EndInit
        Me.InNDM5.EndInit
        Me.InNDM4.EndInit
        Me.InNDM3.EndInit
        Me.InNDM2.EndInit
        Me.OutNDM5.EndInit
        Me.OutNDM4.EndInit
        Me.OutNDM3.EndInit
        Me.OutNDM2.EndInit
        Me.SugInNDM4.EndInit
        Me.SugOutNDM5.EndInit
        Me.SugOutNDM4.EndInit
        Me.SugOutNDM3.EndInit
        Me.SugOutNDM2.EndInit
        Me.SugInNDM5.EndInit
        Me.SugInNDM3.EndInit
        Me.SugInNDM2.EndInit
        Me.SugInNDM1.EndInit
        Me.SugInNDM.EndInit
        Me.SugOutNDM.EndInit
        Me.OutNDM.EndInit
        Me.InNDM.EndInit
        Me.OutTimeoutMult.EndInit
        Me.InTimeoutMult.EndInit
        Me.MFault5.EndInit
        Me.MFault4.EndInit
        Me.MFault3.EndInit
        Me.MFault2.EndInit
        Me.MFault1.EndInit
        Me.SglFault5.EndInit
        Me.SglFault4.EndInit
        Me.SglFault3.EndInit
        Me.SglFault2.EndInit
        Me.SglFault1.EndInit
        Me.NoFault5.EndInit
        Me.NoFault4.EndInit
        Me.NoFault3.EndInit
        Me.NoFault2.EndInit
        Me.NoFault1.EndInit
        Me.InputRPI5.EndInit
        Me.InputRPI4.EndInit
        Me.InputRPI3.EndInit
        Me.InputRPI2.EndInit
        Me.InputRPI1.EndInit
        Me.InputFaultDelay.EndInit
        Me.InputModuleDelay.EndInit
        Me.StandardTaskTime.EndInit
        Me.STaskExecutionTime.EndInit
        Me.InputFilterTime.EndInit
        Me.OutputFaultDelay.EndInit
        Me.OutputModuleDelay.EndInit
        Me.InputRPI.EndInit
        Me.SafetyTaskWatchdog.EndInit
        Me.SafetyTaskPeriod.EndInit
        Me.Sheet2_Print_Area.EndInit
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeControls()
        Me.Sheet2_Print_Area = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "Sheet2!Print_Area", Me, "Sheet2_Print_Area")
        Me.SafetyTaskPeriod = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyTaskPeriod", Me, "SafetyTaskPeriod")
        Me.SafetyTaskWatchdog = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyTaskWatchdog", Me, "SafetyTaskWatchdog")
        Me.InputRPI = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputRPI", Me, "InputRPI")
        Me.OutputModuleDelay = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutputModuleDelay", Me, "OutputModuleDelay")
        Me.OutputFaultDelay = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutputFaultDelay", Me, "OutputFaultDelay")
        Me.InputFilterTime = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputFilterTime", Me, "InputFilterTime")
        Me.STaskExecutionTime = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "STaskExecutionTime", Me, "STaskExecutionTime")
        Me.StandardTaskTime = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "StandardTaskTime", Me, "StandardTaskTime")
        Me.InputModuleDelay = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputModuleDelay", Me, "InputModuleDelay")
        Me.InputFaultDelay = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputFaultDelay", Me, "InputFaultDelay")
        Me.InputRPI1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputRPI1", Me, "InputRPI1")
        Me.InputRPI2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputRPI2", Me, "InputRPI2")
        Me.InputRPI3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputRPI3", Me, "InputRPI3")
        Me.InputRPI4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputRPI4", Me, "InputRPI4")
        Me.InputRPI5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputRPI5", Me, "InputRPI5")
        Me.NoFault1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NoFault1", Me, "NoFault1")
        Me.NoFault2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NoFault2", Me, "NoFault2")
        Me.NoFault3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NoFault3", Me, "NoFault3")
        Me.NoFault4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NoFault4", Me, "NoFault4")
        Me.NoFault5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NoFault5", Me, "NoFault5")
        Me.SglFault1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SglFault1", Me, "SglFault1")
        Me.SglFault2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SglFault2", Me, "SglFault2")
        Me.SglFault3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SglFault3", Me, "SglFault3")
        Me.SglFault4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SglFault4", Me, "SglFault4")
        Me.SglFault5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SglFault5", Me, "SglFault5")
        Me.MFault1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MFault1", Me, "MFault1")
        Me.MFault2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MFault2", Me, "MFault2")
        Me.MFault3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MFault3", Me, "MFault3")
        Me.MFault4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MFault4", Me, "MFault4")
        Me.MFault5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MFault5", Me, "MFault5")
        Me.InTimeoutMult = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InTimeoutMult", Me, "InTimeoutMult")
        Me.OutTimeoutMult = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutTimeoutMult", Me, "OutTimeoutMult")
        Me.InNDM = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InNDM", Me, "InNDM")
        Me.OutNDM = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutNDM", Me, "OutNDM")
        Me.SugOutNDM = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SugOutNDM", Me, "SugOutNDM")
        Me.SugInNDM = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SugInNDM", Me, "SugInNDM")
        Me.SugInNDM1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SugInNDM1", Me, "SugInNDM1")
        Me.SugInNDM2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SugInNDM2", Me, "SugInNDM2")
        Me.SugInNDM3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SugInNDM3", Me, "SugInNDM3")
        Me.SugInNDM5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SugInNDM5", Me, "SugInNDM5")
        Me.SugOutNDM2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SugOutNDM2", Me, "SugOutNDM2")
        Me.SugOutNDM3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SugOutNDM3", Me, "SugOutNDM3")
        Me.SugOutNDM4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SugOutNDM4", Me, "SugOutNDM4")
        Me.SugOutNDM5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SugOutNDM5", Me, "SugOutNDM5")
        Me.SugInNDM4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SugInNDM4", Me, "SugInNDM4")
        Me.OutNDM2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutNDM2", Me, "OutNDM2")
        Me.OutNDM3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutNDM3", Me, "OutNDM3")
        Me.OutNDM4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutNDM4", Me, "OutNDM4")
        Me.OutNDM5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutNDM5", Me, "OutNDM5")
        Me.InNDM2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InNDM2", Me, "InNDM2")
        Me.InNDM3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InNDM3", Me, "InNDM3")
        Me.InNDM4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InNDM4", Me, "InNDM4")
        Me.InNDM5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InNDM5", Me, "InNDM5")
        Me.DefOutNDM = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DefOutNDM", Me, "DefOutNDM")
        Me.DefOutNDM2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DefOutNDM2", Me, "DefOutNDM2")
        Me.DefOutNDM3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DefOutNDM3", Me, "DefOutNDM3")
        Me.DefOutNDM4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DefOutNDM4", Me, "DefOutNDM4")
        Me.DefOutNDM5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DefOutNDM5", Me, "DefOutNDM5")
        Me.InputFilterTime2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputFilterTime2", Me, "InputFilterTime2")
        Me.InputFilterTime3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputFilterTime3", Me, "InputFilterTime3")
        Me.InputFilterTime4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputFilterTime4", Me, "InputFilterTime4")
        Me.InputFilterTime5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputFilterTime5", Me, "InputFilterTime5")
        Me.InputModuleDelay2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputModuleDelay2", Me, "InputModuleDelay2")
        Me.InputModuleDelay3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputModuleDelay3", Me, "InputModuleDelay3")
        Me.InputModuleDelay4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputModuleDelay4", Me, "InputModuleDelay4")
        Me.InputModuleDelay5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "InputModuleDelay5", Me, "InputModuleDelay5")
        Me.SafetyTaskPeriod2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyTaskPeriod2", Me, "SafetyTaskPeriod2")
        Me.SafetyTaskPeriod3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyTaskPeriod3", Me, "SafetyTaskPeriod3")
        Me.SafetyTaskPeriod4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyTaskPeriod4", Me, "SafetyTaskPeriod4")
        Me.SafetyTaskPeriod5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SafetyTaskPeriod5", Me, "SafetyTaskPeriod5")
        Me.OptimizeRT = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OptimizeRT", Me, "OptimizeRT")
        Me.OutputModuleDelay2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutputModuleDelay2", Me, "OutputModuleDelay2")
        Me.OutputModuleDelay3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutputModuleDelay3", Me, "OutputModuleDelay3")
        Me.OutputModuleDelay4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutputModuleDelay4", Me, "OutputModuleDelay4")
        Me.OutputModuleDelay5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "OutputModuleDelay5", Me, "OutputModuleDelay5")
        Me.RunWizard = New Microsoft.Office.Tools.Excel.Controls.Button(Me.HostItemHost, Me.RuntimeCallback, "25A2A6C422845F2483028612255F13E9B23022", "25A2A6C422845F2483028612255F13E9B23022", Me, "RunWizard")
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeComponents()
        CType(Me.Sheet2_Print_Area,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SafetyTaskPeriod,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SafetyTaskWatchdog,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputRPI,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.OutputModuleDelay,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.OutputFaultDelay,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputFilterTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.STaskExecutionTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.StandardTaskTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputModuleDelay,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputFaultDelay,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputRPI1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputRPI2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputRPI3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputRPI4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputRPI5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NoFault1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NoFault2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NoFault3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NoFault4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NoFault5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SglFault1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SglFault2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SglFault3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SglFault4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SglFault5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MFault1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MFault2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MFault3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MFault4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MFault5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InTimeoutMult,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.OutTimeoutMult,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InNDM,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.OutNDM,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SugOutNDM,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SugInNDM,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SugInNDM1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SugInNDM2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SugInNDM3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SugInNDM5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SugOutNDM2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SugOutNDM3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SugOutNDM4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SugOutNDM5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SugInNDM4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.OutNDM2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.OutNDM3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.OutNDM4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.OutNDM5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InNDM2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InNDM3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InNDM4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InNDM5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DefOutNDM,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DefOutNDM2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DefOutNDM3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DefOutNDM4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DefOutNDM5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputFilterTime2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputFilterTime3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputFilterTime4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputFilterTime5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputModuleDelay2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputModuleDelay3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputModuleDelay4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InputModuleDelay5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SafetyTaskPeriod2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SafetyTaskPeriod3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SafetyTaskPeriod4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SafetyTaskPeriod5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.OptimizeRT,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'RunWizard
        '
        Me.RunWizard.Name = "RunWizard"
        Me.RunWizard.Text = "Safety Estimator Wizard"
        CType(Me.Sheet2_Print_Area,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SafetyTaskPeriod,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SafetyTaskWatchdog,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputRPI,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.OutputModuleDelay,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.OutputFaultDelay,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputFilterTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.STaskExecutionTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.StandardTaskTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputModuleDelay,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputFaultDelay,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputRPI1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputRPI2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputRPI3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputRPI4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputRPI5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NoFault1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NoFault2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NoFault3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NoFault4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NoFault5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SglFault1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SglFault2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SglFault3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SglFault4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SglFault5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MFault1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MFault2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MFault3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MFault4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MFault5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InTimeoutMult,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.OutTimeoutMult,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InNDM,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.OutNDM,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SugOutNDM,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SugInNDM,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SugInNDM1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SugInNDM2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SugInNDM3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SugInNDM5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SugOutNDM2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SugOutNDM3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SugOutNDM4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SugOutNDM5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SugInNDM4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.OutNDM2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.OutNDM3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.OutNDM4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.OutNDM5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InNDM2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InNDM3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InNDM4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InNDM5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DefOutNDM,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DefOutNDM2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DefOutNDM3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DefOutNDM4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DefOutNDM5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputFilterTime2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputFilterTime3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputFilterTime4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputFilterTime5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputModuleDelay2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputModuleDelay3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputModuleDelay4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InputModuleDelay5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SafetyTaskPeriod2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SafetyTaskPeriod3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SafetyTaskPeriod4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SafetyTaskPeriod5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.OptimizeRT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
        '
        'RunWizard
        '
        Me.RunWizard.BindingContext = Me.BindingContext
        
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function
    
    Private Sub Sheet2_Startup(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Startup
        Me.RunWizard.Enabled = True
    End Sub
    
    Private Sub Sheet2_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
    
    End Sub

    Private Sub RunWizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunWizard.Click
        If Globals.Sheet6.Agreed.Value = 0 Then
            Dim testForm As New LicenseAgreement
            testForm.Show()
        Else
            Dim testForm As New WizardMainScreen
            testForm.Show()
        End If

    End Sub
    Private Sub RunWizard_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunWizard.DoubleClick
        If Globals.Sheet6.Agreed.Value = 0 Then
            Dim testForm As New LicenseAgreement
            testForm.Show()
        Else
            Dim testForm As New WizardMainScreen
            testForm.Show()
        End If


    End Sub


End Class
