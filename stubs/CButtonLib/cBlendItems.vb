' Stand-in for the CButtonLib control library, which no package registry here serves.
' cBlendItems is the colour blend a CButton is filled with: iColor(i) sits at iPoint(i),
' positions running from 0 (top) to 1 (bottom).

Public Class cBlendItems

    ''' <summary>The colours of the blend, top to bottom.</summary>
    Public Property iColor As Color() = New Color() {}

    ''' <summary>Where each colour sits, from 0 (top) to 1 (bottom); one per colour.</summary>
    Public Property iPoint As Single() = New Single() {}

End Class
