Partial Public Class Transparent

    Inherits Form
    Private _OpacityMove As Double = 0.7 ' Opacity to use during move.
    Private _OpacityResize As Double = 0.7 ' Opacity to use during resize.
    Private _OpacityOriginal As Double = 1 ' Original opacity of the form.
    Private Const WM_NCLBUTTONDOWN As Long = &HA1
    Private Const WM_NCMOUSEMOVE As Long = &HA0
    Private Const WM_MOVING As Long = &H216
    Private Const WM_SIZE As Long = 5
    Private _WindowCurrentlyDragging As Boolean
    Private _OpacityChangedByDrag As Boolean

    Protected Overrides Sub DefWndProc(ByRef m As Message)

        Select Case m.Msg
            ' A left press on the title bar or border starts the drag state, and the next mouse
            ' move over them ends it: no release message follows a drag of the window.
            Case WM_NCLBUTTONDOWN : _WindowCurrentlyDragging = True
            Case WM_NCMOUSEMOVE : _WindowCurrentlyDragging = False
        End Select

        If _WindowCurrentlyDragging = True Then
            Select Case m.Msg
                Case WM_MOVING
                    ' The original opacity is saved only when it differs from the target.
                    ' Otherwise repeated WM_MOVING messages would overwrite it with 0.7.
                    If Opacity <> _OpacityMove Then
                        _OpacityOriginal = Opacity
                        Opacity = _OpacityMove
                        _OpacityChangedByDrag = True
                    End If
                Case WM_SIZE
                    If Opacity <> _OpacityResize Then
                        _OpacityOriginal = Opacity
                        Opacity = _OpacityResize
                        _OpacityChangedByDrag = True
                    End If
            End Select
        ElseIf _WindowCurrentlyDragging = False Then
            ' When not dragging, the next message restores the opacity saved before the drag.
            If _OpacityChangedByDrag Then
                _OpacityChangedByDrag = False
                Opacity = _OpacityOriginal
            End If
        End If
        MyBase.DefWndProc(m)
    End Sub

    Property OpacityMove() As Double
        Get
            Return _OpacityMove
        End Get
        Set(ByVal value As Double)
            _OpacityMove = value
        End Set
    End Property

    Property OpacityResize() As Double
        Get
            Return _OpacityResize
        End Get
        Set(ByVal value As Double)
            _OpacityResize = value
        End Set
    End Property

End Class
