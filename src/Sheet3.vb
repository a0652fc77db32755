''' <summary>
''' Host item for the worksheet named Sheet3, which binds no named ranges.
''' </summary>
<System.Runtime.InteropServices.ComVisible(False)> _
<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(9)> _
<System.Security.Permissions.PermissionSet(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Public NotInheritable Class Sheet3
    Inherits Microsoft.Office.Tools.Excel.Worksheet
    Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup

    ''' <summary>
    ''' Index 9 makes Start.Open create this sheet after lower-indexed items, such as the workbook
    ''' at 0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub New(ByVal RuntimeCallback As Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider)
        ' Worksheet looks up the sheet named by the cookie Sheet3 in the opened document, so a
        ' sheet of that name must exist there.
        MyBase.New(CType(RuntimeCallback.GetService(GetType(Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)), Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider), RuntimeCallback, "Sheet3", Nothing, "Sheet3")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub Initialize() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.Initialize
        ' This is published before any Startup handler runs, so other items' handlers can already
        ' reach this sheet.
        Globals.Sheet3 = Me
        Me.BeginInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub InitializeDataBindings() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.InitializeDataBindings
        ' No named ranges are bound between BeginInit and EndInit here, so this step only closes
        ' the bracket.
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub FinishInitialization() Implements Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.FinishInitialization
        ' Runs in the third pass of Start.Open, after every item's InitializeDataBindings.
        Me.OnStartup()
    End Sub

End Class
