''' <summary>
''' Holds a process-wide shared reference to each of nine sheet objects and to the workbook object,
''' so other code can reach them without passing them around. Each property is a write-once slot.
''' The first assignment stores the value, and any later assignment while the slot is non-Nothing
''' throws NotSupportedException. Sheet1 registers itself here during its Initialize. Reads return
''' Nothing until the matching object has assigned itself.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()> _
Friend NotInheritable Class Globals

    ''' <summary>
    ''' Backing fields start as Nothing, and that Nothing is what marks a slot as still open for its
    ''' single assignment.
    ''' </summary>
    Private Shared _Sheet1 As Global.ExcelWorkbook1.Sheet1
    Private Shared _Sheet2 As Global.ExcelWorkbook1.Sheet2
    Private Shared _Sheet3 As Global.ExcelWorkbook1.Sheet3
    Private Shared _Sheet4 As Global.ExcelWorkbook1.Sheet4
    Private Shared _Sheet5 As Global.ExcelWorkbook1.Sheet5
    Private Shared _Sheet6 As Global.ExcelWorkbook1.Sheet6
    Private Shared _Sheet7 As Global.ExcelWorkbook1.Sheet7
    Private Shared _Sheet8 As Global.ExcelWorkbook1.Sheet8
    Private Shared _Sheet9 As Global.ExcelWorkbook1.Sheet9
    Private Shared _SafetyEstimatorWorkbook As Global.ExcelWorkbook1.SafetyEstimatorWorkbook

    ''' <summary>
    ''' All state is Shared, so an instance created here carries no data of its own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Returns Nothing until Sheet1.Initialize has run. Because the setter rejects a second
    ''' assignment, running that Initialize twice throws.
    ''' </summary>
    Friend Shared Property Sheet1() As Global.ExcelWorkbook1.Sheet1
        Get
            Return _Sheet1
        End Get
        Set(ByVal value As Global.ExcelWorkbook1.Sheet1)
            ' Worked case: the first set with a sheet stores it, and a second set throws, even
            ' with the same object. Setting Nothing first stores Nothing and leaves the slot open,
            ' so a real value can still follow.
            If _Sheet1 Is Nothing Then
                _Sheet1 = value
            Else
                Throw New System.NotSupportedException()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same write-once rule as Sheet1; each SheetN property below follows this pattern with its own
    ''' field.
    ''' </summary>
    Friend Shared Property Sheet2() As Global.ExcelWorkbook1.Sheet2
        Get
            Return _Sheet2
        End Get
        Set(ByVal value As Global.ExcelWorkbook1.Sheet2)
            If _Sheet2 Is Nothing Then
                _Sheet2 = value
            Else
                Throw New System.NotSupportedException()
            End If
        End Set
    End Property

    Friend Shared Property Sheet3() As Global.ExcelWorkbook1.Sheet3
        Get
            Return _Sheet3
        End Get
        Set(ByVal value As Global.ExcelWorkbook1.Sheet3)
            If _Sheet3 Is Nothing Then
                _Sheet3 = value
            Else
                Throw New System.NotSupportedException()
            End If
        End Set
    End Property

    Friend Shared Property Sheet4() As Global.ExcelWorkbook1.Sheet4
        Get
            Return _Sheet4
        End Get
        Set(ByVal value As Global.ExcelWorkbook1.Sheet4)
            If _Sheet4 Is Nothing Then
                _Sheet4 = value
            Else
                Throw New System.NotSupportedException()
            End If
        End Set
    End Property

    Friend Shared Property Sheet5() As Global.ExcelWorkbook1.Sheet5
        Get
            Return _Sheet5
        End Get
        Set(ByVal value As Global.ExcelWorkbook1.Sheet5)
            If _Sheet5 Is Nothing Then
                _Sheet5 = value
            Else
                Throw New System.NotSupportedException()
            End If
        End Set
    End Property

    Friend Shared Property Sheet6() As Global.ExcelWorkbook1.Sheet6
        Get
            Return _Sheet6
        End Get
        Set(ByVal value As Global.ExcelWorkbook1.Sheet6)
            If _Sheet6 Is Nothing Then
                _Sheet6 = value
            Else
                Throw New System.NotSupportedException()
            End If
        End Set
    End Property

    Friend Shared Property Sheet7() As Global.ExcelWorkbook1.Sheet7
        Get
            Return _Sheet7
        End Get
        Set(ByVal value As Global.ExcelWorkbook1.Sheet7)
            If _Sheet7 Is Nothing Then
                _Sheet7 = value
            Else
                Throw New System.NotSupportedException()
            End If
        End Set
    End Property

    Friend Shared Property Sheet8() As Global.ExcelWorkbook1.Sheet8
        Get
            Return _Sheet8
        End Get
        Set(ByVal value As Global.ExcelWorkbook1.Sheet8)
            If _Sheet8 Is Nothing Then
                _Sheet8 = value
            Else
                Throw New System.NotSupportedException()
            End If
        End Set
    End Property

    Friend Shared Property Sheet9() As Global.ExcelWorkbook1.Sheet9
        Get
            Return _Sheet9
        End Get
        Set(ByVal value As Global.ExcelWorkbook1.Sheet9)
            If _Sheet9 Is Nothing Then
                _Sheet9 = value
            Else
                Throw New System.NotSupportedException()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The workbook object uses the same write-once rule, so code that reads it before it is
    ''' assigned gets Nothing and must allow for that.
    ''' </summary>
    Friend Shared Property SafetyEstimatorWorkbook() As Global.ExcelWorkbook1.SafetyEstimatorWorkbook
        Get
            Return _SafetyEstimatorWorkbook
        End Get
        Set(ByVal value As Global.ExcelWorkbook1.SafetyEstimatorWorkbook)
            If _SafetyEstimatorWorkbook Is Nothing Then
                _SafetyEstimatorWorkbook = value
            Else
                Throw New System.NotSupportedException()
            End If
        End Set
    End Property

End Class
