' Stand-in for the VSTO runtime's Microsoft.VisualStudio.Tools.Applications.Runtime, which no
' registry serves: only the members that the workbook's host items call. Start.vb plays the runtime.
Namespace Microsoft.VisualStudio.Tools.Applications.Runtime

    ''' <summary>
    ''' A host item that the runtime creates and starts in three steps.
    ''' </summary>
    Public Interface IStartup
        Sub Initialize()
        Sub InitializeDataBindings()
        Sub FinishInitialization()
    End Interface

    Public Interface IRuntimeServiceProvider
        Function GetService(ByVal serviceType As Type) As Object
    End Interface

    ''' <summary>
    ''' The host of the open workbook; host items and named ranges reach its cells through it.
    ''' </summary>
    Public Interface IHostItemProvider
    End Interface

    ''' <summary>
    ''' The runtime's cache of data stored in the document. The start hands out none.
    ''' </summary>
    Public Interface ICachedDataProvider
        ReadOnly Property IsCacheInitialized() As Boolean
        Sub FillCachedData(ByVal hostItem As Object)
        Sub StartCaching(ByVal hostItem As Object, ByVal memberName As String)
        Sub StopCaching(ByVal hostItem As Object, ByVal memberName As String)
        Function IsCached(ByVal hostItem As Object, ByVal memberName As String) As Boolean
        Function NeedsFill(ByVal hostItem As Object, ByVal memberName As String) As Boolean
    End Interface

    ''' <summary>
    ''' Marks a host item class; the runtime creates them in the order of their index.
    ''' </summary>
    <AttributeUsage(AttributeTargets.Class)> _
    Public NotInheritable Class StartupObjectAttribute
        Inherits Attribute

        Public ReadOnly Index As Integer

        Public Sub New(ByVal index As Integer)
            Me.Index = index
        End Sub
    End Class

End Namespace
