' Stand-in for the control library the program was built with: the designer's helper types,
' holding what the designers set.
Namespace CustomControlsLib

    ''' <summary>Colours of a blend fill and their positions from 0 to 1.</summary>
    Public Class cBlendItems
        Public Property iColor As Color()
        Public Property iPoint As Single()
    End Class

    ''' <summary>A rectangle the designer used to place a gradient's points; only kept.</summary>
    Public Class DesignerRectTracker
        Public Property IsActive As Boolean
        Public Property TrackerRectangle As RectangleF
    End Class

    ''' <summary>Corner radii of a button; only kept.</summary>
    Public Class cCorners
        Public Property All As Short
        Public Property LowerLeft As Short
        Public Property LowerRight As Short
        Public Property UpperLeft As Short
        Public Property UpperRight As Short
    End Class

    ''' <summary>Centre and focus points of a radial fill; only kept.</summary>
    Public Class cFocalPoints
        Public Property CenterPtX As Single
        Public Property CenterPtY As Single
        Public Property FocusPtX As Single
        Public Property FocusPtY As Single
    End Class

End Namespace
