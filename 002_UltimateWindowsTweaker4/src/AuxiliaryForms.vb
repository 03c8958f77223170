' Windows that the main window's code opens through My.Forms but whose content is not part of
' this program: each is an empty window, and no control of the main window opens it.
Public Class TweakPack
    Inherits Form
End Class

Public Class Ftokens
    Inherits Form
End Class

Public Class FLinks
    Inherits Form
End Class

Public Class FAbout
    Inherits Form
End Class

Public Class FADBPN
    Inherits Form
End Class
