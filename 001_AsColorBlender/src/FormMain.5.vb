Partial Public Class FormMain
    Inherits Form

    'PictureBoxes
End Class
