<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(6),  _
 Global.System.Runtime.InteropServices.ComVisibleAttribute(false),  _
 Global.System.Security.Permissions.PermissionSetAttribute(Global.System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")>  _
Partial Public NotInheritable Class Sheet8
    Inherits Microsoft.Office.Tools.Excel.Worksheet
    Implements Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup
    
    Friend WithEvents EtherNetIPNodes As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents AvailableBandwidth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents ReservedBWforStandard As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents ModuleSelection As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents BWSafety_Std As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents StdMsgBW As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MaxNodeSO1Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MaxNodeSO2Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MaxNodeSO3Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MaxNodeSO4Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MaxNodeSO5Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MaxNodeSS1Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MaxNodeSS2Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MaxNodeSS3Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MaxNodeSS4Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents MaxNodeSS5Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NumSubSO1Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NumSubSO2Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NumSubSO3Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NumSubSO4Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NumSubSO5Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NumSubSS1Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NumSubSS2Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NumSubSS3Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NumSubSS4Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents NumSubSS5Eth As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents CurrentModuleType As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents ROCnt1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents ROCnt2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents ROCnt3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents ROCnt4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents ROCnt5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents RORPI1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents RORPI2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents RORPI3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents RORPI4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents RORPI5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DCCnt1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DCCnt2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DCCnt3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DCCnt4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DCCnt5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DCRPI1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DCRPI2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DCRPI3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DCRPI4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DCRPI5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents ROPPSTotal As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DCPPSTotal As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents CTPPSTotal As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PTPPSTotal As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PTCnt1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PTCnt2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PTCnt3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PTCnt4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PTCnt5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PTRPI1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PTRPI2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PTRPI3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PTRPI4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PTRPI5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents CTCnt1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents CTCnt2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents CTCnt3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents CTCnt4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents CTCnt5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents CTRPI1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents CTRPI2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents CTRPI3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents CTRPI4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents CTRPI5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents totalStdCnxns As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents ReservedCapacity As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DirectChk1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DirectChk2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DirectChk3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DirectChk4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DirectChk5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PointCh3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PointCh31 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PointChk1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PointChk2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PointChk4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents PointChk5 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SBW1 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SBW2 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SBW3 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SBW4 As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents SBW5 As Microsoft.Office.Tools.Excel.NamedRange
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private RuntimeCallback As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private HostItemHost As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private DataHost As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Sub New(ByVal RuntimeCallback As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider)
        MyBase.New(CType(RuntimeCallback.GetService(GetType(Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)),Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider), RuntimeCallback, "Sheet8", Nothing, "Sheet8")
        Me.RuntimeCallback = RuntimeCallback
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Sub Initialize() Implements Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.Initialize
        Me.HostItemHost = CType(Me.RuntimeCallback.GetService(GetType(Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)),Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)
        Me.DataHost = CType(Me.RuntimeCallback.GetService(GetType(Global.Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider)),Global.Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider)
        ExcelWorkbook1.Globals.Sheet8 = Me
        Global.System.Windows.Forms.Application.EnableVisualStyles
        Me.InitializeCachedData
        Me.InitializeControls
        Me.InitializeComponents
        Me.InitializeData
        Me.BeginInitialization
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Sub FinishInitialization() Implements Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.FinishInitialization
        Me.OnStartup
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Sub InitializeDataBindings() Implements Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.InitializeDataBindings
        Me.BindToData
        Me.EndInitialization
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Overrides Sub OnShutdown()
        Me.SBW5.Dispose
        Me.SBW4.Dispose
        Me.SBW3.Dispose
        Me.SBW2.Dispose
        Me.SBW1.Dispose
        Me.PointChk5.Dispose
        Me.PointChk4.Dispose
        Me.PointChk2.Dispose
        Me.PointChk1.Dispose
        Me.PointCh31.Dispose
        Me.PointCh3.Dispose
        Me.DirectChk5.Dispose
        Me.DirectChk4.Dispose
        Me.DirectChk3.Dispose
        Me.DirectChk2.Dispose
        Me.DirectChk1.Dispose
        Me.ReservedCapacity.Dispose
        Me.totalStdCnxns.Dispose
        Me.CTRPI5.Dispose
        Me.CTRPI4.Dispose
        Me.CTRPI3.Dispose
        Me.CTRPI2.Dispose
        Me.CTRPI1.Dispose
        Me.CTCnt5.Dispose
        Me.CTCnt4.Dispose
        Me.CTCnt3.Dispose
        Me.CTCnt2.Dispose
        Me.CTCnt1.Dispose
        Me.PTRPI5.Dispose
        Me.PTRPI4.Dispose
        Me.PTRPI3.Dispose
        Me.PTRPI2.Dispose
        Me.PTRPI1.Dispose
        Me.PTCnt5.Dispose
        Me.PTCnt4.Dispose
        Me.PTCnt3.Dispose
        Me.PTCnt2.Dispose
        Me.PTCnt1.Dispose
        Me.PTPPSTotal.Dispose
        Me.CTPPSTotal.Dispose
        Me.DCPPSTotal.Dispose
        Me.ROPPSTotal.Dispose
        Me.DCRPI5.Dispose
        Me.DCRPI4.Dispose
        Me.DCRPI3.Dispose
        Me.DCRPI2.Dispose
        Me.DCRPI1.Dispose
        Me.DCCnt5.Dispose
        Me.DCCnt4.Dispose
        Me.DCCnt3.Dispose
        Me.DCCnt2.Dispose
        Me.DCCnt1.Dispose
        Me.RORPI5.Dispose
        Me.RORPI4.Dispose
        Me.RORPI3.Dispose
        Me.RORPI2.Dispose
        Me.RORPI1.Dispose
        Me.ROCnt5.Dispose
        Me.ROCnt4.Dispose
        Me.ROCnt3.Dispose
        Me.ROCnt2.Dispose
        Me.ROCnt1.Dispose
        Me.CurrentModuleType.Dispose
        Me.NumSubSS5Eth.Dispose
        Me.NumSubSS4Eth.Dispose
        Me.NumSubSS3Eth.Dispose
        Me.NumSubSS2Eth.Dispose
        Me.NumSubSS1Eth.Dispose
        Me.NumSubSO5Eth.Dispose
        Me.NumSubSO4Eth.Dispose
        Me.NumSubSO3Eth.Dispose
        Me.NumSubSO2Eth.Dispose
        Me.NumSubSO1Eth.Dispose
        Me.MaxNodeSS5Eth.Dispose
        Me.MaxNodeSS4Eth.Dispose
        Me.MaxNodeSS3Eth.Dispose
        Me.MaxNodeSS2Eth.Dispose
        Me.MaxNodeSS1Eth.Dispose
        Me.MaxNodeSO5Eth.Dispose
        Me.MaxNodeSO4Eth.Dispose
        Me.MaxNodeSO3Eth.Dispose
        Me.MaxNodeSO2Eth.Dispose
        Me.MaxNodeSO1Eth.Dispose
        Me.StdMsgBW.Dispose
        Me.BWSafety_Std.Dispose
        Me.ModuleSelection.Dispose
        Me.ReservedBWforStandard.Dispose
        Me.AvailableBandwidth.Dispose
        Me.EtherNetIPNodes.Dispose
        MyBase.OnShutdown
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeCachedData()
        If (Me.DataHost Is Nothing) Then
            Return
        End If
        If Me.DataHost.IsCacheInitialized Then
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeData()
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub BindToData()
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub BeginInitialization()
        Me.BeginInit
        Me.EtherNetIPNodes.BeginInit
        Me.AvailableBandwidth.BeginInit
        Me.ReservedBWforStandard.BeginInit
        Me.ModuleSelection.BeginInit
        Me.BWSafety_Std.BeginInit
        Me.StdMsgBW.BeginInit
        Me.MaxNodeSO1Eth.BeginInit
        Me.MaxNodeSO2Eth.BeginInit
        Me.MaxNodeSO3Eth.BeginInit
        Me.MaxNodeSO4Eth.BeginInit
        Me.MaxNodeSO5Eth.BeginInit
        Me.MaxNodeSS1Eth.BeginInit
        Me.MaxNodeSS2Eth.BeginInit
        Me.MaxNodeSS3Eth.BeginInit
        Me.MaxNodeSS4Eth.BeginInit
        Me.MaxNodeSS5Eth.BeginInit
        Me.NumSubSO1Eth.BeginInit
        Me.NumSubSO2Eth.BeginInit
        Me.NumSubSO3Eth.BeginInit
        Me.NumSubSO4Eth.BeginInit
        Me.NumSubSO5Eth.BeginInit
        Me.NumSubSS1Eth.BeginInit
        Me.NumSubSS2Eth.BeginInit
        Me.NumSubSS3Eth.BeginInit
        Me.NumSubSS4Eth.BeginInit
        Me.NumSubSS5Eth.BeginInit
        Me.CurrentModuleType.BeginInit
        Me.ROCnt1.BeginInit
        Me.ROCnt2.BeginInit
        Me.ROCnt3.BeginInit
        Me.ROCnt4.BeginInit
        Me.ROCnt5.BeginInit
        Me.RORPI1.BeginInit
        Me.RORPI2.BeginInit
        Me.RORPI3.BeginInit
        Me.RORPI4.BeginInit
        Me.RORPI5.BeginInit
        Me.DCCnt1.BeginInit
        Me.DCCnt2.BeginInit
        Me.DCCnt3.BeginInit
        Me.DCCnt4.BeginInit
        Me.DCCnt5.BeginInit
        Me.DCRPI1.BeginInit
        Me.DCRPI2.BeginInit
        Me.DCRPI3.BeginInit
        Me.DCRPI4.BeginInit
        Me.DCRPI5.BeginInit
        Me.ROPPSTotal.BeginInit
        Me.DCPPSTotal.BeginInit
        Me.CTPPSTotal.BeginInit
        Me.PTPPSTotal.BeginInit
        Me.PTCnt1.BeginInit
        Me.PTCnt2.BeginInit
        Me.PTCnt3.BeginInit
        Me.PTCnt4.BeginInit
        Me.PTCnt5.BeginInit
        Me.PTRPI1.BeginInit
        Me.PTRPI2.BeginInit
        Me.PTRPI3.BeginInit
        Me.PTRPI4.BeginInit
        Me.PTRPI5.BeginInit
        Me.CTCnt1.BeginInit
        Me.CTCnt2.BeginInit
        Me.CTCnt3.BeginInit
        Me.CTCnt4.BeginInit
        Me.CTCnt5.BeginInit
        Me.CTRPI1.BeginInit
        Me.CTRPI2.BeginInit
        Me.CTRPI3.BeginInit
        Me.CTRPI4.BeginInit
        Me.CTRPI5.BeginInit
        Me.totalStdCnxns.BeginInit
        Me.ReservedCapacity.BeginInit
        Me.DirectChk1.BeginInit
        Me.DirectChk2.BeginInit
        Me.DirectChk3.BeginInit
        Me.DirectChk4.BeginInit
        Me.DirectChk5.BeginInit
        Me.PointCh3.BeginInit
        Me.PointCh31.BeginInit
        Me.PointChk1.BeginInit
        Me.PointChk2.BeginInit
        Me.PointChk4.BeginInit
        Me.PointChk5.BeginInit
        Me.SBW1.BeginInit
        Me.SBW2.BeginInit
        Me.SBW3.BeginInit
        Me.SBW4.BeginInit
        Me.SBW5.BeginInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub EndInitialization()
        Me.SBW5.EndInit
        Me.SBW4.EndInit
        Me.SBW3.EndInit
        Me.SBW2.EndInit
        Me.SBW1.EndInit
        Me.PointChk5.EndInit
        Me.PointChk4.EndInit
        Me.PointChk2.EndInit
        Me.PointChk1.EndInit
        Me.PointCh31.EndInit
        Me.PointCh3.EndInit
        Me.DirectChk5.EndInit
        Me.DirectChk4.EndInit
        Me.DirectChk3.EndInit
        Me.DirectChk2.EndInit
        Me.DirectChk1.EndInit
        Me.ReservedCapacity.EndInit
        Me.totalStdCnxns.EndInit
        Me.CTRPI5.EndInit
        Me.CTRPI4.EndInit
        Me.CTRPI3.EndInit
        Me.CTRPI2.EndInit
        Me.CTRPI1.EndInit
        Me.CTCnt5.EndInit
        Me.CTCnt4.EndInit
        Me.CTCnt3.EndInit
        Me.CTCnt2.EndInit
        Me.CTCnt1.EndInit
        Me.PTRPI5.EndInit
        Me.PTRPI4.EndInit
        Me.PTRPI3.EndInit
        Me.PTRPI2.EndInit
        Me.PTRPI1.EndInit
        Me.PTCnt5.EndInit
        Me.PTCnt4.EndInit
        Me.PTCnt3.EndInit
        Me.PTCnt2.EndInit
        Me.PTCnt1.EndInit
        Me.PTPPSTotal.EndInit
        Me.CTPPSTotal.EndInit
        Me.DCPPSTotal.EndInit
        Me.ROPPSTotal.EndInit
        Me.DCRPI5.EndInit
        Me.DCRPI4.EndInit
        Me.DCRPI3.EndInit
        Me.DCRPI2.EndInit
        Me.DCRPI1.EndInit
        Me.DCCnt5.EndInit
        Me.DCCnt4.EndInit
        Me.DCCnt3.EndInit
        Me.DCCnt2.EndInit
        Me.DCCnt1.EndInit
        Me.RORPI5.EndInit
        Me.RORPI4.EndInit
        Me.RORPI3.EndInit
        Me.RORPI2.EndInit
        Me.RORPI1.EndInit
        Me.ROCnt5.EndInit
        Me.ROCnt4.EndInit
        Me.ROCnt3.EndInit
        Me.ROCnt2.EndInit
        Me.ROCnt1.EndInit
        Me.CurrentModuleType.EndInit
        Me.NumSubSS5Eth.EndInit
        Me.NumSubSS4Eth.EndInit
        Me.NumSubSS3Eth.EndInit
        Me.NumSubSS2Eth.EndInit
        Me.NumSubSS1Eth.EndInit
        Me.NumSubSO5Eth.EndInit
        Me.NumSubSO4Eth.EndInit
        Me.NumSubSO3Eth.EndInit
        Me.NumSubSO2Eth.EndInit
        Me.NumSubSO1Eth.EndInit
        Me.MaxNodeSS5Eth.EndInit
        Me.MaxNodeSS4Eth.EndInit
        Me.MaxNodeSS3Eth.EndInit
        Me.MaxNodeSS2Eth.EndInit
        Me.MaxNodeSS1Eth.EndInit
        Me.MaxNodeSO5Eth.EndInit
        Me.MaxNodeSO4Eth.EndInit
        Me.MaxNodeSO3Eth.EndInit
        Me.MaxNodeSO2Eth.EndInit
        Me.MaxNodeSO1Eth.EndInit
        Me.StdMsgBW.EndInit
        Me.BWSafety_Std.EndInit
        Me.ModuleSelection.EndInit
        Me.ReservedBWforStandard.EndInit
        Me.AvailableBandwidth.EndInit
        Me.EtherNetIPNodes.EndInit
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeControls()
        Me.EtherNetIPNodes = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "EtherNetIPNodes", Me, "EtherNetIPNodes")
        Me.AvailableBandwidth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "AvailableBandwidth", Me, "AvailableBandwidth")
        Me.ReservedBWforStandard = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "ReservedBWforStandard", Me, "ReservedBWforStandard")
        Me.ModuleSelection = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "ModuleSelection", Me, "ModuleSelection")
        Me.BWSafety_Std = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "BWSafety_Std", Me, "BWSafety_Std")
        Me.StdMsgBW = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "StdMsgBW", Me, "StdMsgBW")
        Me.MaxNodeSO1Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNodeSO1Eth", Me, "MaxNodeSO1Eth")
        Me.MaxNodeSO2Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNodeSO2Eth", Me, "MaxNodeSO2Eth")
        Me.MaxNodeSO3Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNodeSO3Eth", Me, "MaxNodeSO3Eth")
        Me.MaxNodeSO4Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNodeSO4Eth", Me, "MaxNodeSO4Eth")
        Me.MaxNodeSO5Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNodeSO5Eth", Me, "MaxNodeSO5Eth")
        Me.MaxNodeSS1Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNodeSS1Eth", Me, "MaxNodeSS1Eth")
        Me.MaxNodeSS2Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNodeSS2Eth", Me, "MaxNodeSS2Eth")
        Me.MaxNodeSS3Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNodeSS3Eth", Me, "MaxNodeSS3Eth")
        Me.MaxNodeSS4Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNodeSS4Eth", Me, "MaxNodeSS4Eth")
        Me.MaxNodeSS5Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "MaxNodeSS5Eth", Me, "MaxNodeSS5Eth")
        Me.NumSubSO1Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NumSubSO1Eth", Me, "NumSubSO1Eth")
        Me.NumSubSO2Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NumSubSO2Eth", Me, "NumSubSO2Eth")
        Me.NumSubSO3Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NumSubSO3Eth", Me, "NumSubSO3Eth")
        Me.NumSubSO4Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NumSubSO4Eth", Me, "NumSubSO4Eth")
        Me.NumSubSO5Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NumSubSO5Eth", Me, "NumSubSO5Eth")
        Me.NumSubSS1Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NumSubSS1Eth", Me, "NumSubSS1Eth")
        Me.NumSubSS2Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NumSubSS2Eth", Me, "NumSubSS2Eth")
        Me.NumSubSS3Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NumSubSS3Eth", Me, "NumSubSS3Eth")
        Me.NumSubSS4Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NumSubSS4Eth", Me, "NumSubSS4Eth")
        Me.NumSubSS5Eth = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "NumSubSS5Eth", Me, "NumSubSS5Eth")
        Me.CurrentModuleType = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "CurrentModuleType", Me, "CurrentModuleType")
        Me.ROCnt1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "ROCnt1", Me, "ROCnt1")
        Me.ROCnt2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "ROCnt2", Me, "ROCnt2")
        Me.ROCnt3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "ROCnt3", Me, "ROCnt3")
        Me.ROCnt4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "ROCnt4", Me, "ROCnt4")
        Me.ROCnt5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "ROCnt5", Me, "ROCnt5")
        Me.RORPI1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "RORPI1", Me, "RORPI1")
        Me.RORPI2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "RORPI2", Me, "RORPI2")
        Me.RORPI3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "RORPI3", Me, "RORPI3")
        Me.RORPI4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "RORPI4", Me, "RORPI4")
        Me.RORPI5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "RORPI5", Me, "RORPI5")
        Me.DCCnt1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DCCnt1", Me, "DCCnt1")
        Me.DCCnt2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DCCnt2", Me, "DCCnt2")
        Me.DCCnt3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DCCnt3", Me, "DCCnt3")
        Me.DCCnt4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DCCnt4", Me, "DCCnt4")
        Me.DCCnt5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DCCnt5", Me, "DCCnt5")
        Me.DCRPI1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DCRPI1", Me, "DCRPI1")
        Me.DCRPI2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DCRPI2", Me, "DCRPI2")
        Me.DCRPI3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DCRPI3", Me, "DCRPI3")
        Me.DCRPI4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DCRPI4", Me, "DCRPI4")
        Me.DCRPI5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DCRPI5", Me, "DCRPI5")
        Me.ROPPSTotal = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "ROPPSTotal", Me, "ROPPSTotal")
        Me.DCPPSTotal = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DCPPSTotal", Me, "DCPPSTotal")
        Me.CTPPSTotal = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "CTPPSTotal", Me, "CTPPSTotal")
        Me.PTPPSTotal = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PTPPSTotal", Me, "PTPPSTotal")
        Me.PTCnt1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PTCnt1", Me, "PTCnt1")
        Me.PTCnt2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PTCnt2", Me, "PTCnt2")
        Me.PTCnt3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PTCnt3", Me, "PTCnt3")
        Me.PTCnt4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PTCnt4", Me, "PTCnt4")
        Me.PTCnt5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PTCnt5", Me, "PTCnt5")
        Me.PTRPI1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PTRPI1", Me, "PTRPI1")
        Me.PTRPI2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PTRPI2", Me, "PTRPI2")
        Me.PTRPI3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PTRPI3", Me, "PTRPI3")
        Me.PTRPI4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PTRPI4", Me, "PTRPI4")
        Me.PTRPI5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PTRPI5", Me, "PTRPI5")
        Me.CTCnt1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "CTCnt1", Me, "CTCnt1")
        Me.CTCnt2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "CTCnt2", Me, "CTCnt2")
        Me.CTCnt3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "CTCnt3", Me, "CTCnt3")
        Me.CTCnt4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "CTCnt4", Me, "CTCnt4")
        Me.CTCnt5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "CTCnt5", Me, "CTCnt5")
        Me.CTRPI1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "CTRPI1", Me, "CTRPI1")
        Me.CTRPI2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "CTRPI2", Me, "CTRPI2")
        Me.CTRPI3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "CTRPI3", Me, "CTRPI3")
        Me.CTRPI4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "CTRPI4", Me, "CTRPI4")
        Me.CTRPI5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "CTRPI5", Me, "CTRPI5")
        Me.totalStdCnxns = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "totalStdCnxns", Me, "totalStdCnxns")
        Me.ReservedCapacity = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "ReservedCapacity", Me, "ReservedCapacity")
        Me.DirectChk1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DirectChk1", Me, "DirectChk1")
        Me.DirectChk2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DirectChk2", Me, "DirectChk2")
        Me.DirectChk3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DirectChk3", Me, "DirectChk3")
        Me.DirectChk4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DirectChk4", Me, "DirectChk4")
        Me.DirectChk5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "DirectChk5", Me, "DirectChk5")
        Me.PointCh3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointCh3", Me, "PointCh3")
        Me.PointCh31 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointCh31", Me, "PointCh31")
        Me.PointChk1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointChk1", Me, "PointChk1")
        Me.PointChk2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointChk2", Me, "PointChk2")
        Me.PointChk4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointChk4", Me, "PointChk4")
        Me.PointChk5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "PointChk5", Me, "PointChk5")
        Me.SBW1 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SBW1", Me, "SBW1")
        Me.SBW2 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SBW2", Me, "SBW2")
        Me.SBW3 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SBW3", Me, "SBW3")
        Me.SBW4 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SBW4", Me, "SBW4")
        Me.SBW5 = New Microsoft.Office.Tools.Excel.NamedRange(Me.HostItemHost, Me.RuntimeCallback, "SBW5", Me, "SBW5")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeComponents()
        CType(Me.EtherNetIPNodes, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.AvailableBandwidth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ReservedBWforStandard, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ModuleSelection, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.BWSafety_Std, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.StdMsgBW, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MaxNodeSO1Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MaxNodeSO2Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MaxNodeSO3Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MaxNodeSO4Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MaxNodeSO5Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MaxNodeSS1Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MaxNodeSS2Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MaxNodeSS3Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MaxNodeSS4Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MaxNodeSS5Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumSubSO1Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumSubSO2Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumSubSO3Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumSubSO4Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumSubSO5Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumSubSS1Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumSubSS2Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumSubSS3Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumSubSS4Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumSubSS5Eth, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CurrentModuleType, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ROCnt1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ROCnt2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ROCnt3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ROCnt4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ROCnt5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.RORPI1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.RORPI2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.RORPI3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.RORPI4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.RORPI5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DCCnt1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DCCnt2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DCCnt3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DCCnt4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DCCnt5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DCRPI1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DCRPI2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DCRPI3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DCRPI4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DCRPI5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ROPPSTotal, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DCPPSTotal, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CTPPSTotal, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PTPPSTotal, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PTCnt1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PTCnt2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PTCnt3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PTCnt4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PTCnt5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PTRPI1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PTRPI2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PTRPI3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PTRPI4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PTRPI5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CTCnt1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CTCnt2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CTCnt3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CTCnt4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CTCnt5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CTRPI1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CTRPI2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CTRPI3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CTRPI4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CTRPI5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.totalStdCnxns, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ReservedCapacity, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DirectChk1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DirectChk2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DirectChk3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DirectChk4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DirectChk5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PointCh3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PointCh31, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PointChk1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PointChk2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PointChk4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PointChk5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SBW1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SBW2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SBW3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SBW4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SBW5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.EtherNetIPNodes, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AvailableBandwidth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReservedBWforStandard, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ModuleSelection, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BWSafety_Std, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.StdMsgBW, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MaxNodeSO1Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MaxNodeSO2Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MaxNodeSO3Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MaxNodeSO4Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MaxNodeSO5Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MaxNodeSS1Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MaxNodeSS2Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MaxNodeSS3Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MaxNodeSS4Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MaxNodeSS5Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumSubSO1Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumSubSO2Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumSubSO3Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumSubSO4Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumSubSO5Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumSubSS1Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumSubSS2Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumSubSS3Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumSubSS4Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumSubSS5Eth, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CurrentModuleType, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ROCnt1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ROCnt2, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ROCnt3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ROCnt4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ROCnt5, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RORPI1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RORPI2, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RORPI3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RORPI4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RORPI5, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DCCnt1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DCCnt2, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DCCnt3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DCCnt4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DCCnt5, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DCRPI1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DCRPI2, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DCRPI3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DCRPI4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DCRPI5, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ROPPSTotal, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DCPPSTotal, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CTPPSTotal, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PTPPSTotal, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PTCnt1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PTCnt2, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PTCnt3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PTCnt4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PTCnt5, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PTRPI1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PTRPI2, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PTRPI3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PTRPI4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PTRPI5, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CTCnt1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CTCnt2, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CTCnt3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CTCnt4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CTCnt5, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CTRPI1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CTRPI2, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CTRPI3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CTRPI4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CTRPI5, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.totalStdCnxns, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReservedCapacity, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DirectChk1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DirectChk2, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DirectChk3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DirectChk4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DirectChk5, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PointCh3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PointCh31, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PointChk1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PointChk2, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PointChk4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PointChk5, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SBW1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SBW2, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SBW3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SBW4, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SBW5, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function
End Class
