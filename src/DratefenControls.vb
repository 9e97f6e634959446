''' <summary>
''' The controls that the designer creates under the maker's names: each is the Windows Forms
''' control of its kind.
''' </summary>
Public Class DratefenTabControl
    Inherits TabControl
End Class

Public Class DratefenTabPage
    Inherits TabPage
End Class

Public Class DratefenGroupBox
    Inherits GroupBox
End Class

Public Class DratefenTrackBar
    Inherits TrackBar
End Class
