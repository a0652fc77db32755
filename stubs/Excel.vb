' Stand-in for Excel's object model as a document customization sees it (Microsoft.Office.Tools.Excel
' and the Range of Microsoft.Office.Interop.Excel), which needs Excel itself: only the members that
' the workbook's files call. The cells live in the ClosedXML workbook that Start.vb opens.

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' The cells that a Change event reports.
    ''' </summary>
    Public Interface Range
    End Interface

End Namespace

Namespace Microsoft.Office.Tools.Excel

    ''' <summary>
    ''' What the workbook and its sheets share: the Startup and Shutdown events.
    ''' </summary>
    Public MustInherit Class HostItem
        Implements ISupportInitialize

        Friend ReadOnly Host As Start

        Public Event Startup As EventHandler
        Public Event Shutdown As EventHandler

        Protected Sub New(ByVal host As IHostItemProvider)
            Me.Host = CType(host, Start)
        End Sub

        Protected Sub OnStartup()
            RaiseEvent Startup(Me, EventArgs.Empty)
        End Sub

        Public Overridable Sub OnShutdown()
            RaiseEvent Shutdown(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Workbook
        Inherits HostItem

        Public Sub New(ByVal host As IHostItemProvider, ByVal runtimeCallback As IRuntimeServiceProvider, ByVal primaryCookie As String, ByVal container As Object, ByVal identifier As String)
            MyBase.New(host)
        End Sub
    End Class

    ''' <summary>
    ''' One sheet of the workbook, named by its cookie, with the controls placed on it.
    ''' </summary>
    Public Class Worksheet
        Inherits HostItem

        Friend ReadOnly Sheet As IXLWorksheet
        Friend ReadOnly Controls As New List(Of Control)
        Public Property BindingContext As New BindingContext()

        Public Sub New(ByVal host As IHostItemProvider, ByVal runtimeCallback As IRuntimeServiceProvider, ByVal primaryCookie As String, ByVal container As Object, ByVal identifier As String)
            MyBase.New(host)
            Sheet = Me.Host.Workbook.Worksheet(primaryCookie)
        End Sub

        Public Sub Activate()
            Host.Activate(Me)
        End Sub
    End Class

    ''' <summary>
    ''' A defined name of the workbook. Value and Value2 read and write its first cell as Excel does:
    ''' a number comes back as Double, text as String, an empty cell as Nothing and a formula error as
    ''' Excel's Integer error code; a String that reads as a number is stored as that number.
    ''' </summary>
    Public Class NamedRange
        Inherits Component
        Implements ISupportInitialize, Microsoft.Office.Interop.Excel.Range

        Private ReadOnly Cell As IXLCell

        Public Event Change(ByVal Target As Microsoft.Office.Interop.Excel.Range)

        Public Sub New(ByVal host As IHostItemProvider, ByVal runtimeCallback As IRuntimeServiceProvider, ByVal primaryCookie As String, ByVal container As Object, ByVal identifier As String)
            Cell = CType(host, Start).Range(primaryCookie).FirstCell()
        End Sub

        Public Property Value() As Object
            Get
                Return Read(Cell)
            End Get
            Set(ByVal value As Object)
                Write(Cell, value)
                RaiseEvent Change(Me)
            End Set
        End Property

        Public Property Value2() As Object
            Get
                Return Value
            End Get
            Set(ByVal value As Object)
                Me.Value = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Shared Sub Write(ByVal cell As IXLCell, ByVal value As Object)
            Dim number As Double
            If value Is Nothing OrElse TypeOf value Is String AndAlso value = "" Then
                cell.Value = Blank.Value
            ElseIf TypeOf value Is String AndAlso Not Double.TryParse(CStr(value), number) Then
                cell.Value = CStr(value)
            ElseIf TypeOf value Is Boolean Then
                cell.Value = CBool(value)
            Else
                cell.Value = CDbl(value)
            End If
        End Sub

        Private Shared Function Read(ByVal cell As IXLCell) As Object
            Dim value As XLCellValue = cell.Value
            Select Case value.Type
                Case XLDataType.Blank
                    Return Nothing
                Case XLDataType.Text
                    Return value.GetText()
                Case XLDataType.Boolean
                    Return value.GetBoolean()
                Case XLDataType.Error
                    Return ErrorCode(value.GetError())
                Case Else
                    Return value.GetUnifiedNumber()
            End Select
        End Function

        ''' <summary>
        ''' Excel's code for a formula error: -2146828288 plus the error's number (#DIV/0! is 2007).
        ''' </summary>
        Private Shared Function ErrorCode(ByVal formulaError As XLError) As Integer
            Select Case formulaError
                Case XLError.NullValue : Return -2146828288 + 2000
                Case XLError.DivisionByZero : Return -2146828288 + 2007
                Case XLError.IncompatibleValue : Return -2146828288 + 2015
                Case XLError.CellReference : Return -2146828288 + 2023
                Case XLError.NameNotRecognized : Return -2146828288 + 2029
                Case XLError.NumberInvalid : Return -2146828288 + 2036
                Case Else : Return -2146828288 + 2042
            End Select
        End Function
    End Class

End Namespace

Namespace Microsoft.Office.Tools.Excel.Controls

    ''' <summary>
    ''' A Windows Forms button placed on a sheet; the workbook window shows it while its sheet is
    ''' active, sized to its text.
    ''' </summary>
    Public Class Button
        Inherits System.Windows.Forms.Button

        Public Sub New(ByVal host As IHostItemProvider, ByVal runtimeCallback As IRuntimeServiceProvider, ByVal primaryCookie As String, ByVal containerName As String, ByVal container As Object, ByVal identifier As String)
            AutoSize = True
            CType(container, Worksheet).Controls.Add(Me)
        End Sub
    End Class

End Namespace
