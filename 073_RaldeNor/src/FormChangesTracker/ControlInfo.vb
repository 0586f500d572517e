Namespace FormChangesTracker
    ''' <summary>
    ''' Name, type and value of a tracked control, as DirtyControls records it.
    ''' </summary>
    Public Class ControlInfo
        Public ReadOnly Name As String
        Public ReadOnly Type As Type
        Public ReadOnly Value As Object

        Public Sub New(ByVal _name As String, ByVal _type As Type, ByVal _value As Object)
            Name = _name
            Type = _type
            Value = _value
        End Sub
    End Class
End Namespace
