' The custom controls that the designer files create: each is the plain Windows Forms control it extends.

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
