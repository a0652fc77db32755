' The start: stands in for Excel and the VSTO runtime, and does their part and no more. It opens the
' workbook document SafetyEstimator.workbook.txt (a line a cell: sheet, address, name, then a value or
' =formula) into a ClosedXML workbook, loads ExcelWorkbook1.dll from its own folder, creates and starts
' the host items as the runtime does, and shows the workbook window with the active sheet's controls.

Public NotInheritable Class Start
    Implements IHostItemProvider, IRuntimeServiceProvider

    Public ReadOnly Workbook As New XLWorkbook()
    Public ReadOnly HostItems As New List(Of IStartup)
    Public ReadOnly Window As New Form()

    <STAThread()> _
    Public Shared Sub Main()
        Dim excel As Start = Open(AppDomain.CurrentDomain.BaseDirectory)
        Application.Run(excel.Window)
        For Each item As HostItem In excel.HostItems
            item.OnShutdown()
        Next
    End Sub

    ''' <summary>
    ''' Opens the document and starts the host items: each is created in the order of its
    ''' StartupObjectAttribute index, then all are initialized, bound and finished in turn.
    ''' </summary>
    Public Shared Function Open(ByVal folder As String) As Start
        Dim excel As New Start()
        For Each line As String In File.ReadAllLines(Path.Combine(folder, "SafetyEstimator.workbook.txt"))
            excel.Load(line.Split(ControlChars.Tab))
        Next
        Dim addIn As Assembly = Assembly.LoadFrom(Path.Combine(folder, "ExcelWorkbook1.dll"))
        For Each hostItem As Type In From t In addIn.GetTypes() Let a = t.GetCustomAttribute(Of StartupObjectAttribute)() Where a IsNot Nothing Order By a.Index Select t
            excel.HostItems.Add(CType(Activator.CreateInstance(hostItem, excel), IStartup))
        Next
        excel.HostItems.ForEach(Sub(item) item.Initialize())
        excel.HostItems.ForEach(Sub(item) item.InitializeDataBindings())
        excel.HostItems.ForEach(Sub(item) item.FinishInitialization())
        excel.Activate(excel.HostItems.OfType(Of Worksheet)().First(Function(s) s.Sheet.Position = 1))
        Return excel
    End Function

    Public Function GetService(ByVal serviceType As Type) As Object Implements IRuntimeServiceProvider.GetService
        If serviceType Is GetType(IHostItemProvider) Then Return Me
        Return Nothing
    End Function

    ''' <summary>
    ''' The cells of a defined name; SheetN!Name is a name of that sheet's own. An unknown name throws.
    ''' </summary>
    Friend Function Range(ByVal name As String) As IXLRange
        Dim scoped As String() = name.Split("!"c)
        Dim names As IXLDefinedNames = If(scoped.Length = 2, Workbook.Worksheet(scoped(0)).DefinedNames, Workbook.DefinedNames)
        Return names.DefinedName(scoped.Last()).Ranges.First()
    End Function

    ''' <summary>
    ''' Makes the sheet the active one of the window, which then holds that sheet's controls.
    ''' </summary>
    Friend Sub Activate(ByVal sheet As Worksheet)
        Window.Text = sheet.Sheet.Name & " - SafetyEstimator.workbook.txt"
        Window.Controls.Clear()
        Window.Controls.AddRange(sheet.Controls.ToArray())
    End Sub

    Private Sub Load(ByVal cell As String())
        Dim sheet As IXLWorksheet = Nothing
        If Not Workbook.TryGetWorksheet(cell(0), sheet) Then sheet = Workbook.AddWorksheet(cell(0))
        Dim cells As IXLRange = sheet.Range(cell(1))
        If cell(2).Contains("!") Then
            sheet.DefinedNames.Add(cell(2).Split("!"c)(1), cells)
        ElseIf cell(2) <> "" Then
            Workbook.DefinedNames.Add(cell(2), cells)
        End If
        If cell(3).StartsWith("=") Then
            cells.FirstCell().FormulaA1 = cell(3)
        Else
            NamedRange.Write(cells.FirstCell(), cell(3))
        End If
    End Sub

End Class
