' Stand-in for the CButtonLib control library, which no package registry here serves.
' CornersProperty holds the radius of each corner of a CButton; setting All sets all four.

Public Class CornersProperty

    Private ReadOnly _owner As Control
    Private _all, _upperLeft, _upperRight, _lowerLeft, _lowerRight As Short

    Friend Sub New(owner As Control)
        _owner = owner
    End Sub

    ''' <summary>Sets the radius of all four corners.</summary>
    Public Property All As Short
        Get
            Return _all
        End Get
        Set(value As Short)
            _all = value
            _upperLeft = value
            _upperRight = value
            _lowerLeft = value
            _lowerRight = value
            _owner.Invalidate()
        End Set
    End Property

    Public Property UpperLeft As Short
        Get
            Return _upperLeft
        End Get
        Set(value As Short)
            _upperLeft = value
            _owner.Invalidate()
        End Set
    End Property

    Public Property UpperRight As Short
        Get
            Return _upperRight
        End Get
        Set(value As Short)
            _upperRight = value
            _owner.Invalidate()
        End Set
    End Property

    Public Property LowerLeft As Short
        Get
            Return _lowerLeft
        End Get
        Set(value As Short)
            _lowerLeft = value
            _owner.Invalidate()
        End Set
    End Property

    Public Property LowerRight As Short
        Get
            Return _lowerRight
        End Get
        Set(value As Short)
            _lowerRight = value
            _owner.Invalidate()
        End Set
    End Property

End Class
