''' <summary>
''' Keeps an ordered list of name, value and size entries, each held in a SpParameterStruct inside
''' an ArrayList. Callers add entries with AddParam and read them back by zero-based index through
''' Parameter, ParaName, ParaValue and ParaSize, bounded by Count. Removing an entry shifts every
''' later index down by one.
''' </summary>
Class SpParameterStruct
    Public Property ParameterSize() As Integer
        Get
            Return _Size
        End Get
        Set(ByVal value As Integer)
            _Size = value
        End Set
    End Property
    Private _Size As Integer
    Public Property ParameterName() As String
        Get
            Return _PName
        End Get
        Set(ByVal value As String)
            _PName = value
        End Set
    End Property
    Private _PName As String

    Public Property ParameterValue() As Object
        Get
            Return _PValue
        End Get
        Set(ByVal value As Object)
            _PValue = value
        End Set
    End Property
    Private _PValue As Object
End Class

Public Class InputParameters
    ''' <summary>
    ''' Insertion order is the index order used by every accessor below.
    ''' </summary>
    Private _Prm As New ArrayList()
    ''' <summary>
    ''' Names are not checked for duplicates, and the size defaults to 0.
    ''' </summary>
    Public Sub AddParam(ByVal ParaName As String, ByVal ParaValue As Object, Optional ByVal ParaSize As Integer = 0)

        Dim item As New SpParameterStruct()
        item.ParameterName = ParaName
        item.ParameterValue = ParaValue
        item.ParameterSize = ParaSize
        _Prm.Add(item)
    End Sub
    Public Function ClearParams()

        _Prm.Clear()
    End Function

    Public Sub RemoveParam(ByVal indx As Integer)

        Dim item As New SpParameterStruct()
        _Prm.RemoveAt(indx)
    End Sub

    ''' <summary>
    ''' Removes only the first entry whose name and value both match, and Object.Equals treats two
    ''' Nothing values as equal.
    ''' </summary>
    Public Sub RemoveParam(ByVal ParaName As String, ByVal ParaValue As Object)

        Dim item As New SpParameterStruct()
        item.ParameterName = ParaName
        item.ParameterValue = ParaValue
        For Each p As SpParameterStruct In _Prm
            If p.ParameterName = item.ParameterName AndAlso Object.Equals(p.ParameterValue, item.ParameterValue) Then
                ' Leaving the loop at once is required, since continuing a For Each over a
                ' modified ArrayList throws InvalidOperationException.
                _Prm.Remove(p)
                Exit For
            End If
        Next
    End Sub

    Public Sub Parameter(ByVal index As Integer, ByRef Name As String, ByRef Value As Object)

        Dim item As New SpParameterStruct()
        ' An index outside 0 to Count-1 throws ArgumentOutOfRangeException.
        item = _Prm.Item(index)
        Name = item.ParameterName
        Value = item.ParameterValue
    End Sub

    Public Function ParaName(ByVal indx As Integer) As String

        Dim item As New SpParameterStruct()
        item = _Prm.Item(indx)
        Return item.ParameterName
    End Function

    Public Function ParaValue(ByVal indx As Integer) As Object

        Dim item As New SpParameterStruct()
        item = _Prm.Item(indx)
        Return item.ParameterValue
    End Function

    Public Function ParaSize(ByVal indx As Integer) As Integer

        Dim item As New SpParameterStruct()
        item = _Prm.Item(indx)
        Return item.ParameterSize
    End Function

    Public ReadOnly Property Count() As Integer
        Get
            Return _Prm.Count()
        End Get
    End Property
End Class
